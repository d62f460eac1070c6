Namespace Web.Help
    Public Enum ErrorMsgFormat
        Text
    End Enum

    ''' <summary>
    ''' The site's database access, store options, amount formats and wording. The database is the one
    ''' that the connection string "Shopaid" in the site's configuration names, through its provider.
    ''' </summary>
    Public Class Helper
        Shared Sub New()
            ' Lets Npgsql run CommandType.StoredProcedure as a call of the function of that name.
            AppContext.SetSwitch("Npgsql.EnableStoredProcedureCompatMode", True)
        End Sub

        Private Shared Function Provider() As DbProviderFactory
            Return DbProviderFactories.GetFactory(ConfigurationManager.ConnectionStrings("Shopaid").ProviderName)
        End Function

        ''' <summary>A new, closed connection to the site's database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Dim con As DbConnection = Provider().CreateConnection()
            con.ConnectionString = ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString
            Return con
        End Function

        Public Shared Function GetCommand() As DbCommand
            Return Provider().CreateCommand()
        End Function

        Public Shared Function GetDataAdapter() As DbDataAdapter
            Return Provider().CreateDataAdapter()
        End Function

        ''' <summary>The store's value for the option key, or Nothing where the store has none.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal key As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal transaction As DbTransaction) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.Transaction = transaction
                cmd.CommandText = "SELECT OptionValue FROM dbo.StoreOptions WHERE ParamKey = @ParamKey AND StoreCode = @StoreCode"
                cmd.Parameters.Add(Factory.CreateParameter(con, "@ParamKey", key))
                cmd.Parameters.Add(Factory.CreateParameter(con, "@StoreCode", storeCode))
                Dim value As Object = cmd.ExecuteScalar()
                If value Is Nothing OrElse IsDBNull(value) Then
                    Return Nothing
                End If
                Return CStr(value)
            End Using
        End Function

        ''' <summary>The format of amounts in transactions, a named format such as "Fixed".</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return ConfigurationManager.AppSettings("Precision4Trans")
        End Function

        ''' <summary>The format of amounts in reports, a named format such as "Fixed".</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return ConfigurationManager.AppSettings("Precision4Reports")
        End Function

        Private Shared ReadOnly Units() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>A number below one hundred in words; empty for zero.</summary>
        Private Shared Function Below100(ByVal n As Integer) As String
            If n < 20 Then
                Return Units(n)
            End If
            Return Trim(Tens(n \ 10) & " " & Units(n Mod 10))
        End Function

        ''' <summary>A whole number in words with Indian grouping: crore, lakh, thousand, hundred.</summary>
        Private Shared Function InWords(ByVal n As Long) As String
            Dim words As New StringBuilder
            If n >= 10000000 Then
                words.Append(InWords(n \ 10000000) & " Crore ")
                n = n Mod 10000000
            End If
            For Each group As KeyValuePair(Of Long, String) In {New KeyValuePair(Of Long, String)(100000, " Lakh "), _
                                                                 New KeyValuePair(Of Long, String)(1000, " Thousand "), _
                                                                 New KeyValuePair(Of Long, String)(100, " Hundred ")}
                If n >= group.Key Then
                    words.Append(Below100(CInt(n \ group.Key)) & group.Value)
                    n = n Mod group.Key
                End If
            Next
            words.Append(Below100(CInt(n)))
            Return words.ToString.Trim
        End Function

        ''' <summary>The amount in words, e.g. 1250.5 gives "Rupees One Thousand Two Hundred Fifty and Fifty Paise Only".</summary>
        Public Shared Function AmountInWords(ByVal amount As Double) As String
            Dim paiseTotal As Long = CLng(Math.Round(Math.Abs(amount) * 100, MidpointRounding.AwayFromZero))
            Dim rupees As Long = paiseTotal \ 100
            Dim paise As Integer = CInt(paiseTotal Mod 100)
            Dim words As String = "Rupees " & If(rupees = 0, "Zero", InWords(rupees))
            If paise > 0 Then
                words &= " and " & Below100(paise) & " Paise"
            End If
            Return words & " Only"
        End Function

        ''' <summary>Formats the error as the format asks and writes it to the trace.</summary>
        Public Shared Function FormatErrorMessage(ByVal ex As Exception, ByVal format As ErrorMsgFormat) As String
            Dim message As String = ex.GetType().Name & ": " & ex.Message
            Trace.WriteLine(message)
            Return message
        End Function
    End Class
End Namespace
