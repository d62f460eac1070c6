Namespace Web.Util4BillPrint
    ''' <summary>
    ''' Runs the bill print's stored procedures. Each returns the procedure's XML text, or the error's
    ''' text where the call fails.
    ''' </summary>
    Public Class BillPrintHelper
        Public Shared Function GetBillCopyHeader4Print(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal n As Integer) As String
            Return GetResult(con, "ssp_BillCopyHeader4Print", ht)
        End Function

        Public Shared Function GetBillCopyDetail4Print(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal n As Integer) As String
            Return GetResult(con, "ssp_BillCopyDetail4Print", ht)
        End Function

        ''' <summary>Runs the procedure for the store on a connection of its own.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal storeCode As Integer) As String
            Using con As DbConnection = Help.Helper.GetConnection()
                Return GetResult(con, procedureName, New Hashtable From {{"StoreCode", storeCode}})
            End Using
        End Function

        ''' <summary>Runs the procedure on the connection, opened if closed, with one parameter per hashtable entry.</summary>
        Private Shared Function GetResult(ByVal con As DbConnection, ByVal procedureName As String, ByVal ht As Hashtable) As String
            Try
                If con.State <> ConnectionState.Open Then
                    con.Open()
                End If
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = procedureName
                    For Each entry As DictionaryEntry In ht
                        cmd.Parameters.Add(Factory.CreateParameter(con, CStr(entry.Key), entry.Value))
                    Next
                    Return Convert.ToString(cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function
    End Class
End Namespace
