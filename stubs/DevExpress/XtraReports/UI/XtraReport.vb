' Stand-in for the component library: the report. It keeps the page settings the report designer
' files make, prints its bands over its data into a document of texts on pages (ReportPrinter),
' shows that document in a plain preview window, exports it to HTML and saves/loads its layout as
' XML (ReportLayout).
Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        VisualBasic
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    Public Class ReportDesignerOptions
        Public Property ShowExportWarnings As Boolean = True
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Implements System.ComponentModel.ISupportInitialize

        Private fPages As List(Of XtraPrinting.Page)

        Public Property DisplayName As String = ""
        Public Property Margins As New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Public Property ReportUnit As ReportUnit
        Public Property Version As String
        Public Property ScriptLanguage As ScriptLanguage
        Public Property ScriptsSource As String
        Public Property SnapGridSize As Single
        Public ReadOnly Property DesignerOptions As New ReportDesignerOptions()
        Public ReadOnly Property StyleSheet As New RangeCollection(Of XRControlStyle)()
        Public ReadOnly Property CalculatedFields As New RangeCollection(Of CalculatedField)()
        Public ReadOnly Property CrossBandControls As New RangeCollection(Of XRCrossBandControl)()

        ''' <summary>The report that prints this one as a subreport (set while it prints).</summary>
        Public Property MasterReport As XtraReport

        ''' <summary>The document made by the last CreateDocument: its pages of printed texts.</summary>
        Public ReadOnly Property Pages As List(Of XtraPrinting.Page)
            Get
                If fPages Is Nothing Then fPages = New List(Of XtraPrinting.Page)
                Return fPages
            End Get
        End Property

        Public Sub CreateDocument()
            ' The printed values go into the controls' Text while the document is made; afterwards
            ' the report keeps the texts it had, so a designed report is saved as designed.
            Dim texts = AllControls(Me).ToDictionary(Function(c) c, Function(c) c.Text)
            fPages = New ReportPrinter(Me).Print()
            For Each kv In texts
                kv.Key.Text = kv.Value
            Next
        End Sub

        Private Shared Iterator Function AllControls(parent As XRControl) As IEnumerable(Of XRControl)
            For Each c As XRControl In parent.Controls
                Yield c
                For Each child In AllControls(c)
                    Yield child
                Next
            Next
        End Function

        ''' <summary>A plain preview window with the text of each page of the document.</summary>
        Public Sub ShowPreviewDialog()
            If fPages Is Nothing Then CreateDocument()
            Using form As New Form()
                form.Text = If(String.IsNullOrEmpty(DisplayName), Name, DisplayName)
                form.Size = New Size(800, 600)
                form.StartPosition = FormStartPosition.CenterScreen
                Dim box As New TextBox() With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
                    .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
                box.Text = String.Join(Environment.NewLine, fPages.Select(Function(p) $"----- Page {p.Index + 1} of {fPages.Count} -----{Environment.NewLine}{p.Text}"))
                form.Controls.Add(box)
                AddHandler form.Shown, Sub() box.Select(0, 0)
                form.ShowDialog()
            End Using
        End Sub

        Public Sub ExportToHtml(path As String)
            Using stream As New IO.FileStream(path, IO.FileMode.Create)
                ExportToHtml(stream)
            End Using
        End Sub

        ''' <summary>
        ''' Writes the document as HTML: a block per page, a line per printed band. HtmlItemCreated
        ''' is raised for each printed text with a copy of its brick, whose Text is then written.
        ''' </summary>
        Public Sub ExportToHtml(stream As IO.Stream)
            If fPages Is Nothing Then CreateDocument()
            Dim html As New System.Text.StringBuilder()
            html.AppendLine("<!DOCTYPE html>").AppendLine("<html><head><meta charset=""utf-8"" />")
            html.Append("<title>").Append(Net.WebUtility.HtmlEncode(DisplayName)).AppendLine("</title></head><body>")
            For Each page In fPages
                html.AppendLine("<div class=""page"">")
                For Each line In page.Bricks.GroupBy(Function(b) b.Line)
                    html.Append("<div>")
                    For Each brick In line
                        Dim copy = brick.Copy()
                        copy.Control.OnHtmlItemCreated(copy)
                        html.Append("<span>").Append(Net.WebUtility.HtmlEncode(copy.Text)).Append("</span> ")
                    Next
                    html.AppendLine("</div>")
                Next
                html.AppendLine("</div>")
            Next
            html.AppendLine("</body></html>")
            Dim bytes = System.Text.Encoding.UTF8.GetBytes(html.ToString())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Public Sub SaveLayout(fileName As String)
            Using stream As New IO.FileStream(fileName, IO.FileMode.Create)
                SaveLayoutToXml(stream)
            End Using
        End Sub

        Public Sub SaveLayoutToXml(stream As IO.Stream)
            ReportLayout.Save(Me, stream)
        End Sub

        ''' <summary>Replaces the report's bands and settings with those of a saved layout.</summary>
        Public Overridable Sub LoadLayout(stream As IO.Stream)
            ReportLayout.Load(Me, ReportLayout.Read(stream))
        End Sub

        ''' <summary>Creates an instance of the report class a layout names and loads the layout into it.</summary>
        Public Shared Function FromStream(stream As IO.Stream, loadState As Boolean) As XtraReport
            Dim layout = ReportLayout.Read(stream)
            Dim report = CType(Activator.CreateInstance(ReportLayout.ReportType(layout)), XtraReport)
            Using copy As New IO.MemoryStream()
                layout.Save(copy)
                copy.Position = 0
                report.LoadLayout(copy)
            End Using
            Return report
        End Function

        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
