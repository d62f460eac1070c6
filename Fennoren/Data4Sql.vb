Namespace Shopaid.Data4Sql
    Public Class Factory
        ''' <summary>A parameter of the connection's provider with the given name and value.</summary>
        Public Shared Function CreateParameter(ByVal con As DbConnection, ByVal name As String, ByVal value As Object) As DbParameter
            Dim param As DbParameter = DbProviderFactories.GetFactory(con).CreateParameter()
            param.ParameterName = name
            param.Value = value
            Return param
        End Function
    End Class

    Public Class Setup
        ''' <summary>The client's name from the setup table.</summary>
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT ClientName FROM dbo.Setup"
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function
    End Class
End Namespace
