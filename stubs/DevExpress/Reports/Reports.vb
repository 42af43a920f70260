' Stand-in for DevExpress.XtraReports.UI (report, bands, labels, tables, pictures, print tool).
' Own code written from the callers in ZalleNia; not the vendor's library. Nothing is rendered
' to a page: the preview lists the texts of the report's labels and table cells.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        CSharp
        VisualBasic
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class XRControlStyleProperties
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)
        Public Sub AddRange(controls As XRControl())
            For Each c As XRControl In controls
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>A report element: position, size, looks, text and child controls.</summary>
    Public Class XRControl
        Inherits Component

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Font As DevExpress.Drawing.DXFont
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property LocationFloat As DevExpress.Utils.PointFloat
        Public Property SizeF As SizeF
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property NavigateUrl As String = ""
        Public ReadOnly Property StylePriority As New XRControlStyleProperties
        Public ReadOnly Property Controls As New XRControlCollection

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        ''' <summary>Child controls in reading order (top to bottom, left to right).</summary>
        Friend Overridable Function PrintedChildren() As IEnumerable(Of XRControl)
            Return Controls.OrderBy(Function(c) c.LocationFloat.Y).ThenBy(Function(c) c.LocationFloat.X)
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        ''' <summary>Share of the row's width.</summary>
        Public Property Weight As Double = 1.0
    End Class

    Public Class XRTableCellCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableCell)
        Public Sub AddRange(cells As XRTableCell())
            For Each c As XRTableCell In cells
                Add(c)
            Next
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New XRTableCellCollection
        Public Property Weight As Double = 1.0
        Friend Overrides Function PrintedChildren() As IEnumerable(Of XRControl)
            Return Cells
        End Function
    End Class

    Public Class XRTableRowCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableRow)
        Public Sub AddRange(rows As XRTableRow())
            For Each r As XRTableRow In rows
                Add(r)
            Next
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New XRTableRowCollection
        Friend Overrides Function PrintedChildren() As IEnumerable(Of XRControl)
            Return Rows
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class Band
        Inherits XRControl
        ''' <summary>Place of the band on a page, top to bottom.</summary>
        Friend MustOverride ReadOnly Property PageOrder As Integer
    End Class

    Public Class TopMarginBand
        Inherits Band
        Friend Overrides ReadOnly Property PageOrder As Integer = 0
    End Class

    Public Class ReportHeaderBand
        Inherits Band
        Friend Overrides ReadOnly Property PageOrder As Integer = 1
    End Class

    Public Class DetailBand
        Inherits Band
        Friend Overrides ReadOnly Property PageOrder As Integer = 2
    End Class

    Public Class PageFooterBand
        Inherits Band
        Friend Overrides ReadOnly Property PageOrder As Integer = 3
    End Class

    Public Class BottomMarginBand
        Inherits Band
        Friend Overrides ReadOnly Property PageOrder As Integer = 4
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)
        Public Sub AddRange(bands As Band())
            For Each b As Band In bands
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A report: bands with controls and page settings. Creating its document raises BeforePrint
    ''' (a handler may cancel it) and collects the printed texts.
    ''' </summary>
    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public Event BeforePrint As CancelEventHandler

        Public ReadOnly Property Bands As New BandCollection
        Public Property Margins As DevExpress.Drawing.DXMargins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As DevExpress.Drawing.Printing.DXPaperKind
        Public Property ScriptLanguage As DevExpress.XtraReports.ScriptLanguage
        Public Property Version As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overridable Sub OnBeforePrint(e As CancelEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        ''' <summary>
        ''' Raises BeforePrint and returns the texts of the visible labels and cells in page order,
        ''' one line per label or table row; Nothing when BeforePrint cancels the document.
        ''' </summary>
        Friend Function CreateDocumentLines() As List(Of String)
            Dim e As New CancelEventArgs()
            OnBeforePrint(e)
            If e.Cancel Then Return Nothing
            Dim lines As New List(Of String)
            For Each b As Band In Bands.OrderBy(Function(x) x.PageOrder)
                If b.Visible Then AddLines(b, lines)
            Next
            Return lines
        End Function

        Private Shared Sub AddLines(parent As XRControl, lines As List(Of String))
            For Each c As XRControl In parent.PrintedChildren()
                If Not c.Visible Then Continue For
                If TypeOf c Is XRTableRow Then
                    ' Each row becomes one tab-separated line of cell texts, and cell weights play
                    ' no part. DevExpress instead sizes cells by Weight and lays them out on a
                    ' page.
                    lines.Add(String.Join(vbTab, c.PrintedChildren().Where(Function(x) x.Visible).Select(Function(x) x.Text)))
                ElseIf TypeOf c Is XRLabel Then
                    If c.Text <> "" Then lines.Add(c.Text)
                Else
                    AddLines(c, lines)
                End If
            Next
        End Sub
    End Class

    ''' <summary>Previews a report in a modal window.</summary>
    Public Class ReportPrintTool

        Private ReadOnly _report As XtraReport

        Public Sub New(report As XtraReport)
            _report = report
        End Sub

        Public ReadOnly Property PrintingSystem As New PrintingSystemBase

        ''' <summary>Creates the report's document (raising BeforePrint) and shows it modally.</summary>
        Public Sub ShowPreviewDialog()
            ' This stub shows only the collected texts in a read-only monospaced text box.
            ' DevExpress's ShowPreviewDialog renders the report's pages in its own print preview
            ' window.
            Dim lines As List(Of String) = _report.CreateDocumentLines()
            If lines Is Nothing Then Exit Sub
            Using frm As New System.Windows.Forms.Form
                frm.Text = "Preview - " & _report.GetType().Name
                frm.Name = "ReportPreview"
                frm.Size = New Size(800, 900)
                frm.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
                Dim txt As New System.Windows.Forms.TextBox With {
                    .Multiline = True, .ReadOnly = True, .Dock = System.Windows.Forms.DockStyle.Fill,
                    .ScrollBars = System.Windows.Forms.ScrollBars.Both, .WordWrap = False,
                    .Font = New Font(FontFamily.GenericMonospace, 9.0F),
                    .Lines = lines.ToArray()}
                frm.Controls.Add(txt)
                frm.ShowDialog()
            End Using
        End Sub
    End Class

End Namespace
