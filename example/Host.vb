''' <summary>
''' Does the web host's part for one bill: creates an ASP.NET application over the site folder, and inside
''' it sets the bill's keys on the plug-in, calls CreatePrint and writes out the report it returns.
''' Usage: Example.exe StoreCode TerminalNumber yyyy-MM-dd Series Number [Type]
''' </summary>
Public Class Host
    Inherits MarshalByRefObject

    Public Shared Function Main(ByVal args() As String) As Integer
        Try
            ' The program is built into the site's bin folder.
            Console.Write(Run(Path.GetDirectoryName(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)), args))
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.GetType().Name & ": " & ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>Prints the bill that args name inside an ASP.NET application over sitePath.</summary>
    Public Shared Function Run(ByVal sitePath As String, ByVal args() As String) As String
        Dim app As Host = CType(ApplicationHost.CreateApplicationHost(GetType(Host), "/", sitePath), Host)
        Return app.Print(args)
    End Function

    Public Function Print(ByVal args() As String) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", TextWriter.Null))
        Dim bill As IBillPrint = New Fennoren.Bill.Transaction.DortaTia
        bill.StoreCode = CInt(args(0))
        bill.TerminalNumber = CInt(args(1))
        bill.TransactionDate = Date.ParseExact(args(2), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        bill.TransactionSeries = args(3)
        bill.TransactionNumber = CInt(args(4))
        bill.Type = If(args.Length > 5, args(5), "")
        Dim report As XtraReport = CType(bill.CreatePrint(), XtraReport)

        Dim out As New StringBuilder
        Dim columns As New List(Of String)
        For Each band As Band In report.Bands
            out.AppendLine("[" & band.Name & "]")
            Write(band, out, columns)
        Next
        If Not String.IsNullOrEmpty(report.Watermark.Text) Then
            out.AppendLine("Watermark: " & report.Watermark.Text)
        End If
        For Each row As DataRow In CType(report.DataSource, DataSet).Tables(report.DataMember).Rows
            out.AppendLine(report.DataMember & ": " & String.Join("; ", columns.Select(Function(c) c & "=" & row(c).ToString())))
        Next
        Return out.ToString()
    End Function

    ''' <summary>Writes the control's text, or the RTF of a rich text, where it shows, and those of the controls in it.</summary>
    Private Sub Write(ByVal control As XRControl, ByVal out As StringBuilder, ByVal columns As List(Of String))
        Dim text As String = If(TypeOf control Is XRRichText, CType(control, XRRichText).SerializableRtfString, control.Text)
        If control.Visible AndAlso Trim(text) <> "" Then
            out.AppendLine(control.Name & ": " & text.Replace(vbCrLf, " / "))
        End If
        columns.AddRange(control.DataBindings.Select(Function(b) b.DataMember.Substring(b.DataMember.IndexOf(".") + 1)))
        Dim children As IEnumerable(Of XRControl) = control.Controls
        If TypeOf control Is XRTable Then
            children = children.Concat(CType(control, XRTable).Rows)
        ElseIf TypeOf control Is XRTableRow Then
            children = children.Concat(CType(control, XRTableRow).Cells)
        End If
        For Each child As XRControl In children
            Write(child, out, columns)
        Next
    End Sub
End Class
