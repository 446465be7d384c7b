' Plain stand-in for the report library (DevExpress.XtraReports.UI): it holds the layout that the
' designer file builds and the data bindings that CreatePrint adds. It is no renderer: it lays out
' no pages and draws nothing, and its one output is the report written as text (ExportToText).

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As Printing.Margins
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Writes the bands in print order, a line for each table row or label. The detail band is
        ''' written once for each row of the table that its bindings name.
        ''' </summary>
        Public Sub ExportToText(ByVal path As String)
            Dim lines As New List(Of String)
            For Each kind In {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(ReportFooterBand), GetType(PageFooterBand)}
                For Each band In Bands.Where(Function(b) b.GetType() Is kind)
                    Dim binding = band.AllBindings().FirstOrDefault()
                    Dim count = If(kind Is GetType(DetailBand) AndAlso binding IsNot Nothing, binding.Table().Rows.Count, 1)
                    For row = 0 To count - 1
                        lines.AddRange(band.ControlLines(row))
                    Next
                Next
            Next
            File.WriteAllLines(path, lines)
        End Sub
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        ' A row whose cells hold no controls is one line. Any other control that holds controls
        ' prints those instead of its own text.
        Friend Function Lines(ByVal row As Integer) As IEnumerable(Of String)
            If Controls.Count = 0 Then Return {TextAt(row)}
            If TypeOf Me Is XRTableRow AndAlso Controls.All(Function(c) c.Controls.Count = 0) Then
                Return {String.Join(" | ", Controls.Select(Function(c) c.TextAt(row)))}
            End If
            Return ControlLines(row)
        End Function

        ' The held controls from top to bottom and left to right, as they stand on the page.
        Friend Function ControlLines(ByVal row As Integer) As IEnumerable(Of String)
            Return Controls.OrderBy(Function(c) c.Location.Y).ThenBy(Function(c) c.Location.X).SelectMany(Function(c) c.Lines(row))
        End Function

        Friend Function AllBindings() As IEnumerable(Of XRBinding)
            Return DataBindings.Concat(Controls.SelectMany(Function(c) c.AllBindings()))
        End Function

        Private Function TextAt(ByVal row As Integer) As String
            Dim binding = DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
            Return If(binding Is Nothing, Text, binding.Text(row))
        End Function
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = Nothing)
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString})
        End Sub
    End Class

    Public Class XRBinding
        Public PropertyName, DataMember, FormatString As String
        Public DataSource As Object

        ''' <summary>The table that DataMember names: "Products" of "Products.ProductCode".</summary>
        Public Function Table() As DataTable
            Return CType(DataSource, DataSet).Tables(DataMember.Substring(0, DataMember.LastIndexOf("."c)))
        End Function

        ''' <summary>The bound column in the given row, through the format string; empty for a null.</summary>
        Public Function Text(ByVal row As Integer) As String
            Dim value = Table().Rows(row)(DataMember.Substring(DataMember.LastIndexOf("."c) + 1))
            If IsDBNull(value) Then Return ""
            If FormatString Is Nothing Then Return value.ToString()
            Return String.Format(FormatString, value)
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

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

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

End Namespace
