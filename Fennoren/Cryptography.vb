Namespace Security.Cryptography
    Public Class Cryptography
        ''' <summary>
        ''' Decrypts base64 text made by AES-256-CBC with the key (base64) of the appSetting
        ''' "CryptographyKey": the first 16 bytes are the IV, the rest the UTF-8 text, PKCS7-padded.
        ''' </summary>
        Public Shared Function DecryptData(ByVal text As String) As String
            Dim data() As Byte = Convert.FromBase64String(text)
            Using aes As Global.System.Security.Cryptography.Aes = Global.System.Security.Cryptography.Aes.Create()
                aes.Key = Convert.FromBase64String(ConfigurationManager.AppSettings("CryptographyKey"))
                Dim iv(15) As Byte
                Array.Copy(data, iv, 16)
                aes.IV = iv
                Using decryptor As Global.System.Security.Cryptography.ICryptoTransform = aes.CreateDecryptor()
                    Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, 16, data.Length - 16))
                End Using
            End Using
        End Function
    End Class
End Namespace
