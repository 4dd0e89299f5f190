' Stand-in for DevExpress XtraReports (namespace DevExpress.XtraReports.UI), a report engine that no
' registry here serves: only the types and members that the report and SylaRen use. It holds what the
' designer sets, binds the detail band to the rows of the DataSource and lays the filled report out as
' plain text. It draws nothing: fonts, borders, sizes and pages are only held.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Text
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Class PrintOnPageEventArgs
        Inherits EventArgs
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRControlStyle
        Public Property Name As String
    End Class

    ' A control property bound to a column of the report's data; the column is the data member's last part.
    Public Class XRBinding
        Public PropertyName, Column, FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = "{0}")
            Add(New XRBinding With {.PropertyName = propertyName, .Column = dataMember.Substring(dataMember.LastIndexOf("."c) + 1), .FormatString = formatString})
        End Sub
    End Class

    Public Class XRControl
        Public Event PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Multiline As Boolean
        Public Property Location As Point
        Public Property Size As Size
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property Top As Integer
            Get
                Return Location.Y
            End Get
            Set(ByVal value As Integer)
                Location = New Point(Location.X, value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        ' Sets the bound properties from the data row (if any), then raises PrintOnPage.
        Friend Sub Prepare(ByVal row As DataRow)
            If row IsNot Nothing Then
                For Each binding In DataBindings
                    CallByName(Me, binding.PropertyName, CallType.Set, String.Format(binding.FormatString, row(binding.Column)))
                Next
            End If
            RaiseEvent PrintOnPage(Me, New PrintOnPageEventArgs)
        End Sub

        Friend Overridable Sub Print(ByVal output As StringBuilder, ByVal row As DataRow)
            If Not Visible Then Return
            Prepare(row)
            output.AppendLine(Text)
            PrintControls(output, row)
        End Sub

        ' The inner controls, from top to bottom, then from left to right.
        Friend Sub PrintControls(ByVal output As StringBuilder, ByVal row As DataRow)
            For Each control In Controls.OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Location.X)
                control.Print(output, row)
            Next
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    ' A row prints as its visible cells' texts on one line, then the controls inside those cells.
    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Friend Overrides Sub Print(ByVal output As StringBuilder, ByVal row As DataRow)
            If Not Visible Then Return
            Dim shown = Cells.Where(Function(c) c.Visible).ToList()
            shown.ForEach(Sub(c) c.Prepare(row))
            output.AppendLine(String.Join(" | ", shown.Select(Function(c) c.Text)))
            shown.ForEach(Sub(c) c.PrintControls(output, row))
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Friend Overrides Sub Print(ByVal output As StringBuilder, ByVal row As DataRow)
            If Not Visible Then Return
            Rows.ForEach(Sub(r) r.Print(output, row))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class Band
        Inherits XRControl

        Friend Overrides Sub Print(ByVal output As StringBuilder, ByVal row As DataRow)
            If Visible Then PrintControls(output, row)
        End Sub
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public Property Margins As Margins
        Public Property PaperKind As PaperKind
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property Version As String
        ' The rows of the detail band: a DataTable.
        Public Property DataSource As Object
        Public Property DataMember As String

        ' The filled report as plain text: the bands in print order, the detail band once for each data row.
        Public Function PlainTextLayout() As String
            Dim output As New StringBuilder
            For Each kind In {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}
                For Each band In Bands.Where(Function(b) b.GetType() Is kind)
                    If kind Is GetType(DetailBand) Then
                        For Each row As DataRow In CType(DataSource, DataTable).Rows
                            band.Print(output, row)
                        Next
                    Else
                        band.Print(output, Nothing)
                    End If
                Next
            Next
            Return output.ToString()
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
