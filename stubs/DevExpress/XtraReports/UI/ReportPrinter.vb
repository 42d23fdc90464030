' Stand-in for the component library: the report engine. It walks a report's bands over its data
' rows and makes the document: the texts its controls print, on pages.
Namespace DevExpress.XtraReports.UI
    Friend Class ReportPrinter
        Private ReadOnly fReport As XtraReport
        Private ReadOnly fPages As New List(Of XtraPrinting.Page)
        Private ReadOnly fEvaluators As New Dictionary(Of String, Data.Filtering.Helpers.ExpressionEvaluator)
        Private ReadOnly fEntered As New HashSet(Of Band)
        Private fPage As XtraPrinting.Page
        Private fLine As Integer
        Private fUsed As Single
        Private fBreakPending As Boolean
        Private fAvailable As Single
        Private fTopMargin, fPageHeader, fPageFooter, fBottomMargin As Band

        Public Sub New(report As XtraReport)
            fReport = report
        End Sub

        Public Function Print() As List(Of XtraPrinting.Page)
            If fReport.OnBeforePrint() Then Return fPages
            fTopMargin = FindBand(Of TopMarginBand)(fReport)
            fPageHeader = FindBand(Of PageHeaderBand)(fReport)
            fPageFooter = FindBand(Of PageFooterBand)(fReport)
            fBottomMargin = FindBand(Of BottomMarginBand)(fReport)
            fAvailable = fReport.PageHeight - fReport.Margins.Top - fReport.Margins.Bottom - BandHeight(fPageHeader) - BandHeight(fPageFooter)
            NewPage()
            PrintRows(fReport, GetRows(fReport))
            ClosePage()
            ' Second pass: the page count is known now.
            For Each page In fPages
                For Each brick In page.Bricks.Where(Function(b) b.Control.HasPrintOnPage)
                    brick.Control.Text = brick.Text
                    brick.Control.OnPrintOnPage(page.Index, fPages.Count)
                    brick.Text = brick.Control.Text
                Next
            Next
            fReport.OnAfterPrint()
            Return fPages
        End Function

        Private Shared Function FindBand(Of T As Band)(container As XtraReportBase) As T
            Return container.Bands.OfType(Of T)().FirstOrDefault(Function(b) b.Visible)
        End Function

        Private Function BandHeight(band As Band) As Single
            If band Is Nothing OrElse Not band.Visible Then Return 0
            Return band.HeightF * fReport.Dpi / band.Dpi
        End Function

#Region "Pages"
        Private Sub NewPage()
            If fPage IsNot Nothing Then ClosePage()
            fPage = New XtraPrinting.Page(fPages.Count)
            fPages.Add(fPage)
            fUsed = 0
            PrintBand(fTopMargin, False)
            PrintBand(fPageHeader, False)
        End Sub

        Private Sub ClosePage()
            PrintBand(fPageFooter, False)
            PrintBand(fBottomMargin, False)
        End Sub
#End Region

#Region "Data"
        ''' <summary>The value at a property path of a row; Nothing when a part is missing.</summary>
        Private Function Evaluate(row As Object, path As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(path) Then Return Nothing
            Dim evaluator As Data.Filtering.Helpers.ExpressionEvaluator = Nothing
            If Not fEvaluators.TryGetValue(path, evaluator) Then
                evaluator = New Data.Filtering.Helpers.ExpressionEvaluator(Nothing, New Data.Filtering.OperandProperty(path))
                fEvaluators.Add(path, evaluator)
            End If
            Try
                Return evaluator.Evaluate(row)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Shared Function Items(source As Object) As IEnumerable(Of Object)
            If source Is Nothing Then Return Enumerable.Empty(Of Object)()
            If TypeOf source Is IEnumerable AndAlso TypeOf source IsNot String Then Return CType(source, IEnumerable).Cast(Of Object)()
            Return {source}
        End Function

        ''' <summary>The objects a dotted path leads to from a row; collections on the way are flattened.</summary>
        Private Function Follow(row As Object, path As String) As List(Of Object)
            Dim current As New List(Of Object) From {row}
            For Each part In path.Split("."c)
                current = current.SelectMany(Function(o) Items(Evaluate(o, part))).ToList()
            Next
            Return current
        End Function

        Private Shared Function SourceOf(container As XtraReportBase) As Object
            While container.DataSource Is Nothing AndAlso TypeOf container.Parent Is XtraReportBase
                container = CType(container.Parent, XtraReportBase)
            End While
            Return container.DataSource
        End Function

        ''' <summary>
        ''' The rows a report or detail report band prints: its data source's rows, or, for a detail
        ''' report band, its DataMember followed from the current row of the enclosing band whose
        ''' DataMember begins it; then filtered by its FilterString.
        ''' </summary>
        Private Function GetRows(container As XtraReportBase) As List(Of Object)
            Dim member = If(container.DataMember, "")
            Dim rows As List(Of Object) = Nothing
            If TypeOf container Is DetailReportBand Then
                Dim master = CType(container.Parent, XtraReportBase)
                If member = "" Then
                    rows = If(container.DataSource Is Nothing, New List(Of Object) From {master.CurrentRow}, Items(container.DataSource).ToList())
                Else
                    Dim ancestor = master
                    While ancestor IsNot Nothing AndAlso rows Is Nothing
                        Dim prefix = If(ancestor.DataMember, "")
                        If (container.DataSource Is Nothing OrElse container.DataSource Is SourceOf(ancestor)) AndAlso
                            (prefix = "" OrElse member.StartsWith(prefix & ".")) Then
                            rows = Follow(ancestor.CurrentRow, If(prefix = "", member, member.Substring(prefix.Length + 1)))
                        End If
                        ancestor = TryCast(ancestor.Parent, XtraReportBase)
                    End While
                End If
            ElseIf container.DataSource Is Nothing Then
                rows = New List(Of Object) From {Nothing}
            End If
            If rows Is Nothing Then
                rows = Items(container.DataSource).SelectMany(Function(r) If(member = "", New List(Of Object) From {r}, Follow(r, member))).ToList()
            End If
            If Not String.IsNullOrEmpty(container.FilterString) Then
                Dim filter As New Data.Filtering.Helpers.ExpressionEvaluator(Nothing, Data.Filtering.CriteriaOperator.Parse(container.FilterString))
                rows = rows.Where(Function(r) filter.Fit(r)).ToList()
            End If
            Return rows
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            If a Is Nothing OrElse b Is Nothing Then Return If(a Is Nothing, 0, 1) - If(b Is Nothing, 0, 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
        End Function

        Private Function SortRows(rows As List(Of Object), fields As IEnumerable(Of GroupField)) As List(Of Object)
            Dim keys = fields.Where(Function(f) f.SortOrder <> XRColumnSortOrder.None AndAlso Not String.IsNullOrEmpty(f.FieldName)).ToList()
            Dim indexed = rows.Select(Function(r, i) New With {.Row = r, .Index = i}).ToList()
            indexed.Sort(Function(x, y)
                             For Each key In keys
                                 Dim c = CompareValues(Evaluate(x.Row, key.FieldName), Evaluate(y.Row, key.FieldName))
                                 If c <> 0 Then Return If(key.SortOrder = XRColumnSortOrder.Descending, -c, c)
                             Next
                             Return x.Index.CompareTo(y.Index)
                         End Function)
            Return indexed.Select(Function(x) x.Row).ToList()
        End Function
#End Region

#Region "Bands"
        ''' <summary>
        ''' Prints a report's (or detail report band's) report header, then per row its group headers
        ''' where a group starts, its detail band and its detail report bands, its group footers where
        ''' a group ends, and last its report footer.
        ''' </summary>
        Private Sub PrintRows(container As XtraReportBase, rows As List(Of Object))
            Dim bands = container.Bands.OfType(Of Band)().Where(Function(b) b.Visible).ToList()
            If rows.Count = 0 AndAlso TypeOf container Is DetailReportBand AndAlso
                Not CType(container, DetailReportBand).PrintOnEmptyDataSource Then Return
            Dim detail = bands.OfType(Of DetailBand)().FirstOrDefault()
            Dim headers = bands.OfType(Of GroupHeaderBand)().ToList()
            Dim footers = bands.OfType(Of GroupFooterBand)().ToList()
            ' Group levels, outermost (highest Level) first.
            Dim levels = headers.Select(Function(h) h.Level).Union(footers.Select(Function(f) f.Level)).OrderByDescending(Function(l) l).ToList()
            Dim levelHeaders = levels.Select(Function(l) headers.FirstOrDefault(Function(h) h.Level = l)).ToList()
            Dim levelFooters = levels.Select(Function(l) footers.FirstOrDefault(Function(f) f.Level = l)).ToList()
            Dim detailReports = bands.OfType(Of DetailReportBand)().OrderBy(Function(d) d.Level).ToList()
            Dim groupFields = levelHeaders.Where(Function(h) h IsNot Nothing).SelectMany(Function(h) h.GroupFields.Cast(Of GroupField)())
            If detail IsNot Nothing Then groupFields = groupFields.Concat(detail.SortFields)
            rows = SortRows(rows, groupFields.ToList())

            container.CurrentRow = rows.FirstOrDefault()
            PrintBand(bands.OfType(Of ReportHeaderBand)().FirstOrDefault(), True)
            Dim previous As List(Of Object)() = Nothing
            For i = 0 To rows.Count - 1
                Dim row = rows(i)
                Dim keys = levelHeaders.Select(Function(h) If(h Is Nothing, New List(Of Object), h.GroupFields.Cast(Of GroupField)().Select(Function(f) Evaluate(row, f.FieldName)).ToList())).ToArray()
                ' The outermost level whose group changes at this row.
                Dim changed = 0
                If previous IsNot Nothing Then
                    While changed < levels.Count AndAlso keys(changed).SequenceEqual(previous(changed))
                        changed += 1
                    End While
                    container.CurrentRow = rows(i - 1)
                    For level = levels.Count - 1 To changed Step -1
                        PrintBand(levelFooters(level), True)
                        ' Footers printed here are not the last entry of their group level.
                        If levelFooters(level)?.PageBreak = PageBreak.AfterBandExceptLastEntry Then fBreakPending = True
                    Next
                End If
                container.CurrentRow = row
                For level = changed To levels.Count - 1
                    PrintBand(levelHeaders(level), True)
                Next
                PrintBand(detail, True)
                For Each detailReport In detailReports
                    PrintRows(detailReport, GetRows(detailReport))
                Next
                previous = keys
            Next
            container.CurrentRow = rows.LastOrDefault()
            If rows.Count > 0 Then
                For level = levels.Count - 1 To 0 Step -1
                    PrintBand(levelFooters(level), True)
                Next
            End If
            PrintBand(bands.OfType(Of ReportFooterBand)().FirstOrDefault(), True)
        End Sub

        ''' <summary>
        ''' Prints one band: puts bound values into its controls, raises the band's BeforePrint, then
        ''' that of each visible control (a parent before its children); unless cancelled, the texts
        ''' of the printed controls make a line of the page (a new page is begun when the band does
        ''' not fit or its PageBreak asks for one), and subreports print after it.
        ''' </summary>
        Private Sub PrintBand(band As Band, paged As Boolean)
            If band Is Nothing OrElse Not band.Visible Then Return
            For Each control As XRControl In band.Controls
                Bind(control)
            Next
            If band.OnBeforePrint() Then Return
            Dim cancelled As New HashSet(Of XRControl)
            For Each control As XRControl In band.Controls
                Prepare(control, cancelled)
            Next
            If paged Then
                Dim height = BandHeight(band)
                Dim breakBefore = band.PageBreak = PageBreak.BeforeBandExceptFirstEntry AndAlso Not fEntered.Add(band)
                If fUsed > 0 AndAlso (breakBefore OrElse fBreakPending OrElse fUsed + height > fAvailable) Then NewPage()
                fBreakPending = False
                fUsed += height
            End If
            fLine += 1
            Dim subreports As New List(Of XRSubreport)
            For Each control As XRControl In band.Controls
                Collect(control, cancelled, subreports)
            Next
            band.OnAfterPrint()
            For Each subreport In subreports
                PrintSubreport(subreport)
            Next
        End Sub

        ''' <summary>Sets the bound text of a control and of its children.</summary>
        Private Sub Bind(control As XRControl)
            For Each binding In control.DataBindings.Where(Function(b) b.PropertyName = "Text")
                Dim label = TryCast(control, XRLabel)
                If label IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None Then
                    ' Summaries are not computed.
                    control.Text = ""
                Else
                    Dim value = BoundValue(control, binding.DataMember)
                    control.Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "",
                        If(String.IsNullOrEmpty(binding.FormatString), value.ToString(), String.Format(binding.FormatString, value)))
                End If
            Next
            Dim pageInfo = TryCast(control, XRPageInfo)
            If pageInfo IsNot Nothing AndAlso pageInfo.PageInfo = XtraPrinting.PageInfo.DateTime Then pageInfo.Text = DateTime.Now.ToString()
            For Each child As XRControl In control.Controls
                Bind(child)
            Next
        End Sub

        ''' <summary>Raises the BeforePrint of a visible control, then of its children.</summary>
        Private Sub Prepare(control As XRControl, cancelled As HashSet(Of XRControl))
            If Not control.Visible Then Return
            If control.OnBeforePrint() Then
                cancelled.Add(control)
            Else
                For Each child As XRControl In control.Controls
                    Prepare(child, cancelled)
                Next
            End If
        End Sub

        ''' <summary>
        ''' A binding's value: its path, less the DataMember of the nearest enclosing report or
        ''' detail report band that begins it, read from that band's current row.
        ''' </summary>
        Private Function BoundValue(control As XRControl, path As String) As Object
            Dim parent = control.Parent
            While parent IsNot Nothing
                Dim container = TryCast(parent, XtraReportBase)
                If container IsNot Nothing Then
                    Dim prefix = If(container.DataMember, "")
                    If prefix = "" Then Return Evaluate(container.CurrentRow, path)
                    If path.StartsWith(prefix & ".") Then Return Evaluate(container.CurrentRow, path.Substring(prefix.Length + 1))
                End If
                parent = parent.Parent
            End While
            Return Nothing
        End Function

        ''' <summary>Adds the texts of a printed control (and of its printed children) to the page.</summary>
        Private Sub Collect(control As XRControl, cancelled As HashSet(Of XRControl), subreports As List(Of XRSubreport))
            If Not control.Visible OrElse cancelled.Contains(control) Then Return
            If TypeOf control Is XRLabel OrElse TypeOf control Is XRPageInfo OrElse TypeOf control Is XRBarCode Then
                fPage.Bricks.Add(New XtraPrinting.VisualBrick With {.Text = control.Text, .Control = control, .Line = fLine})
            ElseIf TypeOf control Is XRSubreport Then
                subreports.Add(CType(control, XRSubreport))
            End If
            For Each child As XRControl In control.Controls
                Collect(child, cancelled, subreports)
            Next
            control.OnAfterPrint()
        End Sub

        ''' <summary>Prints a subreport's bands in place, with the printing report as its master.</summary>
        Private Sub PrintSubreport(subreport As XRSubreport)
            Dim source = subreport.ReportSource
            If source Is Nothing Then Return
            Dim master As XRControl = subreport
            While TypeOf master IsNot XtraReport
                master = master.Parent
            End While
            source.MasterReport = CType(master, XtraReport)
            If source.OnBeforePrint() Then Return
            PrintRows(source, GetRows(source))
            source.OnAfterPrint()
        End Sub
#End Region
    End Class
End Namespace
