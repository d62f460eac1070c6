Namespace Shopaid
    Public Class CustomerNotFoundException
        Inherits ApplicationException
        Public Sub New(ByVal filter As String)
            MyBase.New("Customer not found: " & filter)
        End Sub
    End Class

    Public Class CPaymentInformationNotFoundException
        Inherits ApplicationException
    End Class

    Public Class CPaymentInformation
        Public Property Remarks As String
    End Class

    Public Class Customer
        ''' <summary>
        ''' Loads the customer that the filter names, e.g. "CustomerCode=5"; the value is passed as a
        ''' parameter. Throws CustomerNotFoundException where there is none.
        ''' </summary>
        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim parts() As String = filter.Split("="c)
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT CustomerName FROM dbo.Customers WHERE " & parts(0).Trim() & " = @Value"
                cmd.Parameters.Add(Factory.CreateParameter(con, "@Value", Integer.Parse(parts(1))))
                If cmd.ExecuteScalar() Is Nothing Then
                    Throw New CustomerNotFoundException(filter)
                End If
            End Using
        End Sub
    End Class
End Namespace
