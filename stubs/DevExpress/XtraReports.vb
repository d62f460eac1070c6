' Stand-in for DevExpress.XtraReports.UI (the commercial DevExpress XtraReports 8.2 report engine, which no
' registry here serves). It keeps what the report's designer and the bill print set on it, the bands,
' controls, texts, data source and bindings, so that a host can read the filled report; it draws nothing.
Namespace DevExpress.XtraReports.UI
    Public Class XtraReport
        Inherits XRControl

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Landscape As Boolean
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public ReadOnly Property Watermark As New Drawing.Watermark
    End Class

    Public Class StyleProperties
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    ''' <summary>One binding of a control's property to a column of the data source.</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(propertyName, dataSource, dataMember, Nothing)
        End Sub

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString})
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property Borders As BorderSide
        Public Property BorderWidth As Integer
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StyleProperties
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Public Property Height As Integer
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
        Public Property CanShrink As Boolean
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New List(Of XRTableRow)
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRRichText
        Inherits XRControl
        Public Property SerializableRtfString As String

        ''' <summary>Loads the RTF document at path as the control's content.</summary>
        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = System.IO.File.ReadAllText(path)
        End Sub
    End Class
End Namespace
