''' <summary>
''' The report designer's jobs, each from the start as Program.Main joins the parts (over a fresh copy
''' of the sample data), and the rules of its panels and dialogs. Modal dialogs are answered from a
''' timer while they are shown.
''' </summary>
Public Class DesignerTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own designer form, which
    ''' Dispose releases.
    ''' </summary>
    Private ReadOnly fDesigner As Expand.Reports.frmReportDesigner

    Public Sub New()
        ' The sample data is set up before the storage extension is registered and the designer is
        ' created, so both work against it from the start.
        TestData.UseSampleData()
        ' Registered globally, the storage extension is what the designer's open and save commands
        ' read and write through, and what it names files by.
        DevExpress.XtraReports.Extensions.ReportStorageExtension.RegisterExtensionGlobal(New Expand.Reports.BmsReportStorageExtension)
        DevExpress.XtraReports.Extensions.ReportDesignExtension.RegisterExtension(New Expand.Reports.BmsReportDesignExtension, Expand.Reports.BmsReportDesignExtension.Name)
        fDesigner = New Expand.Reports.frmReportDesigner
        ' DoEvents processes the messages queued by Show, so the form is loaded before the first
        ' command is run against it.
        fDesigner.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only the form is disposed; the registered extensions stay in place for the next test.
        fDesigner.Dispose()
    End Sub

#Region "Helpers"
    ''' <summary>Runs answer on the first visible form of type T (with the caption, if given) once it shows.</summary>
    Private Shared Sub WhenShown(Of T As Form)(answer As Action(Of T), Optional caption As String = Nothing)
        ' A Windows Forms timer ticks on the UI thread, and it keeps ticking inside a modal
        ' dialog's message loop. That is why polling every 50 ms can answer a dialog the command
        ' under test is blocked on.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Only a visible form counts, and the caption filter separates
                                   ' dialogs that share a type such as Form.
                                   Dim form = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (caption Is Nothing OrElse f.Text = caption))
                                   ' Nothing found yet: the timer keeps polling on the next tick.
                                   If form Is Nothing Then Return
                                   ' The timer is disposed before the answer runs, so the answer
                                   ' runs once even if it opens another modal loop in which the
                                   ' timer would otherwise tick again.
                                   timer.Dispose()
                                   answer(form)
                               End Sub
        ' The helper only arms the timer; it has to be called before the command that shows the
        ' dialog, because that command does not return until the dialog closes.
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the platform's file dialog with the caption by typing the path and pressing Save or
    ''' Open. Mono's dialog then rewrites its recent-files list in place, leaving a broken tail when
    ''' the list gets shorter (and every later dialog fails), so the list is put back as it was.
    ''' </summary>
    Private Shared Sub WhenFileDialog(caption As String, path As String)
        WhenShown(Of Form)(Sub(dialog)
                               Dim controls = dialog.Controls.Cast(Of Control)()
                               ' The file name is typed into the dialog's editable combo box,
                               ' found as the first ComboBox whose DropDownStyle is DropDown.
                               controls.First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown).Text = path
                               Dim recent = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), ".recently-used")
                               ' Nothing here means no recent-files list existed, so the Finally
                               ' block deletes the one the dialog creates.
                               Dim kept = If(IO.File.Exists(recent), IO.File.ReadAllBytes(recent), Nothing)
                               Try
                                   controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                               Finally
                                   If kept Is Nothing Then IO.File.Delete(recent) Else IO.File.WriteAllBytes(recent, kept)
                               End Try
                           End Sub, caption)
    End Sub

    ''' <summary>Presses a message box's button and keeps its text in messages.</summary>
    Private Shared Sub WhenMessage(answer As DialogResult, Optional messages As List(Of String) = Nothing)
        WhenShown(Of DevExpress.XtraEditors.XtraMessageBoxForm)(Sub(box)
                                                                    ' The message is read before the button is pressed,
                                                                    ' while the box is still open.
                                                                    If messages IsNot Nothing Then messages.Add(Find(Of Label)(box, "lblMessage").Text)
                                                                    ' The button name is built from the DialogResult
                                                                    ' name, so Yes presses "btnYes" and OK presses
                                                                    ' "btnOK".
                                                                    Find(Of Button)(box, "btn" & answer.ToString()).PerformClick()
                                                                End Sub)
    End Sub

    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        ' The search covers all nested controls. First throws if no control has the name, and the
        ' cast throws if the control is of another type.
        Return CType(parent.Controls.Find(name, True).First(), T)
    End Function

    Private Shared Sub Click(parent As Control, name As String)
        Find(Of Button)(parent, name).PerformClick()
    End Sub

    Private ReadOnly Property ReportInfoPanel As Expand.Reports.ucReportInfo
        Get
            ' The panel is looked up again on each read, so it reflects the designer's current
            ' controls.
            Return Find(Of Expand.Reports.ucReportInfo)(fDesigner, "ucReportInfo")
        End Get
    End Property

    Private Sub Exec(command As DevExpress.XtraReports.UserDesigner.ReportCommand)
        ' The command goes through the MDI controller, the same way a menu or toolbar item sends
        ' it.
        fDesigner.DesignMdiController.ExecCommand(command)
    End Sub

    ''' <summary>The New command with the data type titled typeTitle chosen.</summary>
    Private Function NewReport(typeTitle As String) As Expand.Reports.BmsReport
        ' The answer is armed before Exec, because the New command shows the data type dialog
        ' modally.
        WhenShown(Of Expand.Reports.frmSelectReportDataType)(Sub(dialog)
                                                                 Dim list = Find(Of ListBox)(dialog, "lstTypes")
                                                                 ' FindStringExact returns -1 for an unknown title,
                                                                 ' which leaves nothing selected.
                                                                 list.SelectedIndex = list.FindStringExact(typeTitle)
                                                                 Click(dialog, "btnOK")
                                                             End Sub)
        Exec(DevExpress.XtraReports.UserDesigner.ReportCommand.NewReport)
        ' The new report is the one in the active design panel once the command returns.
        Return CType(fDesigner.ActiveDesignPanel.Report, Expand.Reports.BmsReport)
    End Function

    ''' <summary>A label bound to the field in the report's Detail band, as the field list adds it.</summary>
    Private Shared Sub AddField(report As Expand.Reports.BmsReport, field As String)
        Dim label As New DevExpress.XtraReports.UI.XRLabel
        ' With Nothing as the data source, the binding falls to the report's own data source and
        ' picks the field by name.
        label.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, field))
        ' Single throws unless the report has exactly one detail band.
        report.Bands.OfType(Of DevExpress.XtraReports.UI.DetailBand)().Single().Controls.Add(label)
    End Sub

    Private Shared Function TempFile() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".bmsreport")
    End Function

    Private Shared Function StoredReports() As List(Of Expand.Data.Objects.ReportInfo)
        ' Each call opens a new session, so the list shows what is committed to the database
        ' rather than cached objects.
        Return New DevExpress.Xpo.XPCollection(Of Expand.Data.Objects.ReportInfo)(Expand.Communication.CommunicationModule.CurrentBmsClient.CreateSession()).ToList()
    End Function
#End Region

#Region "Jobs"
    <Fact>
    Public Sub NewReport_OpensAReportOfTheChosenDataType()
        Dim report = NewReport("Job")

        ' A new report is titled from its data type, and the info panel is switched to it.
        Assert.Equal("New Job Report", report.DisplayName)
        Assert.Equal(GetType(Expand.Data.Objects.Job), CType(report.DataSource, DevExpress.Xpo.XPCollection).ObjectType)
        Assert.Same(report, ReportInfoPanel.Report)
    End Sub

    <Fact>
    Public Sub ReportDetails_EditTitleDataTypeAndRoles()
        Dim report = NewReport("Job")
        Dim info = ReportInfoPanel
        ' A bound field makes the data type change below raise its warning.
        AddField(report, "ID")

        Find(Of DevExpress.XtraEditors.TextEdit)(info, "txtTitle").EditValue = "Job Sheet"
        Dim messages As New List(Of String)
        ' The two handlers poll separately for different form types, so it does not matter whether
        ' the warning or the type dialog comes first.
        WhenMessage(DialogResult.Yes, messages)
        WhenShown(Of Expand.Reports.frmSelectReportDataType)(Sub(dialog)
                                                                 Dim list = Find(Of ListBox)(dialog, "lstTypes")
                                                                 list.SelectedIndex = list.FindStringExact("Sale")
                                                                 Click(dialog, "btnOK")
                                                             End Sub)
        Dim dataType = Find(Of DevExpress.XtraEditors.ButtonEdit)(info, "txtDataType")
        ' Pressing the data type editor's first button opens the selection dialog; both armed
        ' answers run while it is shown.
        dataType.PerformClick(dataType.Properties.Buttons(0))
        Dim roles = Find(Of DevExpress.XtraEditors.ButtonEdit)(info, "ButtonEdit1")
        roles.PerformClick(roles.Properties.Buttons(0))
        ' The roles menu is a non-public property of the panel, reached by reflection so one of
        ' its items can be clicked.
        Dim menu = CType(GetType(Expand.Reports.ucReportInfo).GetProperty("PopupMenu1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(info), DevExpress.XtraBars.PopupMenu)
        ' Picking Manager gives the report role 2, as the last assertion checks.
        menu.ItemLinks.First(Function(link) link.Item.Caption = "Manager").Item.PerformClick()

        Assert.Equal("Job Sheet", report.DisplayName)
        Assert.StartsWith("WARNING: You have already linked fields to the Job data type", messages.Single())
        Assert.Equal("Expand.Data.Objects.Sale", report.DataTypeString)
        Assert.Equal("Sale", dataType.EditValue)
        Assert.Equal(2, report.Roles.Single().RoleId)
    End Sub

    <Fact>
    Public Sub Save_StoresTheReportInTheDatabase()
        Dim report = NewReport("Job")
        ' The role is added directly on the report so the save has something to write to both the
        ' record and the layout.
        report.Roles.Add(New Expand.Reports.ReportRole(2))
        WhenShown(Of Expand.Reports.frmReportSaveAs)(Sub(dialog)
                                                         Find(Of DevExpress.XtraEditors.TextEdit)(dialog, "txtTitle").EditValue = "Job Sheet"
                                                         Click(dialog, "btnOK")
                                                     End Sub)
        ' The report has never been stored, so SaveFile shows the Save As dialog that the armed
        ' answer fills in.
        Exec(DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile)

        Dim stored = StoredReports().Single()
        ' The record's fields are compared as one tuple; the role's ID is compared as text.
        Assert.Equal(("Job Sheet", 1, "Job", "2"), (stored.Title, stored.Version, stored.DataType, stored.UserRoles.Single().ID.ToString()))
        Using layout As New IO.MemoryStream(stored.Layout)
            ' The roles are kept inside the saved layout too: loading it back gives a report whose
            ' RoleIds is "2".
            Assert.Equal("2", CType(DevExpress.XtraReports.UI.XtraReport.FromStream(layout, True), Expand.Reports.BmsReport).RoleIds)
        End Using
        ' After a database save, the panel's file name is the report's GUID text.
        Assert.Equal(report.ReportId.ToString(), fDesigner.ActiveDesignPanel.FileName)
    End Sub

    <Fact>
    Public Sub SaveAs_WritesABmsreportFile()
        Dim report = NewReport("Job")
        Dim path = TempFile()
        WhenShown(Of Expand.Reports.frmReportSaveAs)(Sub(dialog)
                                                         ' Ticking the file option makes OK go on to the
                                                         ' platform's file dialog, whose answer is armed
                                                         ' next.
                                                         dialog.chkFile.Checked = True
                                                         Click(dialog, "btnOK")
                                                     End Sub)
        WhenFileDialog("Save BMS Report to file", path)
        Exec(DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFileAs)

        Using file = IO.File.OpenRead(path)
            Dim saved = CType(DevExpress.XtraReports.UI.XtraReport.FromStream(file, True), Expand.Reports.BmsReport)
            Assert.Equal(("New Job Report", GetType(Expand.Data.Objects.Job)), (saved.DisplayName, saved.DataType))
        End Using
        ' Writing the file marks the panel as saved.
        Assert.Equal(DevExpress.XtraReports.UserDesigner.ReportState.Saved, fDesigner.ActiveDesignPanel.ReportState)
    End Sub

    <Fact>
    Public Sub Open_FromTheListOrAFile()
        Dim report = NewReport("Job")
        report.DisplayName = "Stored"
        ' Committing the session from GetReportInfoForSaving stores the report as "Stored" without
        ' any dialog.
        report.GetReportInfoForSaving().Session.CommitChanges()
        Dim path = TempFile()
        report.DisplayName = "From File"
        ' The same report is then written to a file under another title, so the two open paths can
        ' be told apart.
        report.SaveLayout(path)

        WhenShown(Of Expand.Reports.frmReportList)(Sub(list)
                                                       ' Row 0 is the only stored report.
                                                       CType(Find(Of DevExpress.XtraGrid.GridControl)(list, "gcReports").MainView, DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = 0
                                                       Click(list, "btnOK")
                                                   End Sub)
        Exec(DevExpress.XtraReports.UserDesigner.ReportCommand.OpenFile)
        Assert.Equal("Stored", fDesigner.ActiveDesignPanel.Report.DisplayName)

        ' The list's Open button leads to the file dialog instead of a stored report.
        WhenShown(Of Expand.Reports.frmReportList)(Sub(list) Click(list, "btnOpen"))
        WhenFileDialog("Select BMS Report to open", path)
        Exec(DevExpress.XtraReports.UserDesigner.ReportCommand.OpenFile)
        ' A report opened from a file gets the "file:" prefix and path as its file name, the same
        ' form GetData reads.
        Assert.Equal(("From File", "file:" & path), (fDesigner.ActiveDesignPanel.Report.DisplayName, fDesigner.ActiveDesignPanel.FileName))
        Assert.Same(fDesigner.ActiveDesignPanel.Report, ReportInfoPanel.Report)
    End Sub

    <Fact>
    Public Sub ImportAndDelete_InTheReportList()
        Dim report = NewReport("Job")
        ' The report is stored first as "New Job Report"; the file written next shares its report
        ' id.
        report.GetReportInfoForSaving().Session.CommitChanges()
        Dim path = TempFile()
        report.DisplayName = "Imported"
        report.SaveLayout(path)

        Using list As New Expand.Reports.frmReportList
            list.Show()
            ' Answering No keeps the stored record and adds the file as a second one, giving the
            ' two titles checked next.
            WhenFileDialog("Select BMS Report to import into BMS", path)
            WhenMessage(DialogResult.No)
            Click(list, "btnImport")
            Assert.Equal({"Imported", "New Job Report"}, StoredReports().Select(Function(r) r.Title).OrderBy(Function(t) t))

            WhenFileDialog("Select BMS Report to import into BMS", path)
            ' Answering Yes changes the earlier record to the file's title, so two records remain
            ' and both read "Imported".
            WhenMessage(DialogResult.Yes)
            Click(list, "btnImport")
            Assert.Equal({"Imported", "Imported"}, StoredReports().Select(Function(r) r.Title))

            Dim view = CType(Find(Of DevExpress.XtraGrid.GridControl)(list, "gcReports").MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim menu As New DevExpress.Utils.Menu.DXSubMenuItem
            view.SelectRow(0)
            ' The grid's popup handler is called through reflection for a row hit on row 0. It
            ' fills the given menu just as a right-click would, so Delete can be clicked without a
            ' mouse.
            GetType(Expand.Reports.frmReportList).GetMethod("gvReports_PopupMenuShowing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list,
                {view, New DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs(DevExpress.XtraGrid.Views.Grid.GridMenuType.Row, menu, New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo(0, Nothing, True))})
            ' The delete asks for confirmation first; Yes lets it go ahead.
            WhenMessage(DialogResult.Yes)
            menu.Items.Single(Function(item) item.Caption = "Delete").PerformClick()
            ' One of the two imported records remains.
            Assert.Single(StoredReports())
        End Using
    End Sub

    <Fact>
    Public Sub Preview_ShowsTheRowsOfTheFilter()
        Dim report = NewReport("Job")
        AddField(report, "ID")
        ' With the detail option on, the preview filter asks for an ID.
        report.ShowInDetail = True

        ' Cancel in the filter stops the preview, so no document is built and Pages stays empty.
        WhenShown(Of Expand.Reports.frmReportPreviewFilter)(Sub(dialog) Click(dialog, "btnCancel"))
        Exec(DevExpress.XtraReports.UserDesigner.ReportCommand.ShowPreviewTab)
        Assert.Empty(report.Pages)

        Dim preview As String = Nothing
        WhenShown(Of Expand.Reports.frmReportPreviewFilter)(Sub(dialog)
                                                                ' ID 2 is entered, so the preview should hold only
                                                                ' that job.
                                                                Find(Of DevExpress.XtraEditors.TextEdit)(dialog, "txtDetail").EditValue = "2"
                                                                Click(dialog, "btnOK")
                                                            End Sub)
        ' The preview window carries the report's title as its caption. Its text is captured and
        ' the window closed so the command can return.
        WhenShown(Of Form)(Sub(window)
                               preview = window.Controls.OfType(Of TextBox)().Single().Text
                               window.Close()
                           End Sub, "New Job Report")
        Exec(DevExpress.XtraReports.UserDesigner.ReportCommand.ShowPreviewTab)
        ' The page text is split into lines, and blank lines are dropped and the rest trimmed.
        ' Only "2" may remain, the one job with that ID.
        Assert.Equal({"2"}, report.Pages.Single().Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(line) line.Trim()))
        Assert.Contains("2", preview)
    End Sub
#End Region

#Region "Rules"
    <Fact>
    Public Sub ReportDetails_DraftIsTickedExactlyWhenNoOtherOptionIs()
        Dim report = NewReport("Job")
        Dim info = ReportInfoPanel
        Dim draft = Find(Of DevExpress.XtraEditors.CheckEdit)(info, "chkDraft")
        Dim main = Find(Of DevExpress.XtraEditors.CheckEdit)(info, "chkMain")
        Dim detail = Find(Of DevExpress.XtraEditors.CheckEdit)(info, "chkDetailed")

        ' Ticking main and detail clears Draft and sets both report flags.
        main.Checked = True
        detail.Checked = True
        Assert.Equal((False, True, True), (draft.Checked, report.ShowInMain, report.ShowInDetail))
        ' Ticking Draft clears both options and both report flags.
        draft.Checked = True
        Assert.Equal((False, False, False, False), (main.Checked, detail.Checked, report.ShowInMain, report.ShowInDetail))
        ' Unticking Draft while nothing else is ticked puts the tick straight back.
        draft.Checked = False
        Assert.True(draft.Checked)
        detail.Checked = True
        ' Unticking the last other option ticks Draft again.
        detail.Checked = False
        Assert.True(draft.Checked)
    End Sub

    <Fact>
    Public Sub PreviewFilter_TheOnlyOptionIsCheckedAndTheOthersHidden()
        Dim report = NewReport("Job")
        ' Only the monitor option is set, so the filter has a single choice to show.
        report.ShowInMonitor = True
        Using filter As New Expand.Reports.frmReportPreviewFilter(fDesigner.DesignMdiController)
            filter.Show()
            Dim monitor = Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkMonitor")

            ' The only option comes up already checked, with a user-defined check style.
            Assert.Equal((True, DevExpress.XtraEditors.Controls.CheckStyles.UserDefined), (monitor.Checked, monitor.Properties.CheckStyle))
            ' Only the monitor panel is visible; the detail and main panels are hidden.
            Assert.Equal((False, True, False), (Find(Of Control)(filter, "pnlDetail").Visible, Find(Of Control)(filter, "pnlMonitor").Visible, Find(Of Control)(filter, "pnlMain").Visible))
        End Using
    End Sub

    <Fact>
    Public Sub PreviewFilter_OKAsksForEachMissingChoice()
        Dim report = NewReport("Job")
        report.ShowInDetail = True
        report.ShowInMain = True
        report.ShowInMonitor = True
        Using filter As New Expand.Reports.frmReportPreviewFilter(fDesigner.DesignMdiController)
            filter.Show()
            Dim messages As New List(Of String)
            ' Each WhenMessage answers exactly one box, because the timer stops after its first
            ' answer, so one is armed before every click.
            WhenMessage(DialogResult.OK, messages)
            ' With no option checked, the first press asks for an option. Detail checked without
            ' an ID asks for the ID, and main checked without a criteria asks for one.
            Click(filter, "btnOK")
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkDetail").Checked = True
            WhenMessage(DialogResult.OK, messages)
            Click(filter, "btnOK")
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkDetail").Checked = False
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkMain").Checked = True
            WhenMessage(DialogResult.OK, messages)
            Click(filter, "btnOK")

            Assert.Equal({"Please select an option before proceeding", "Please enter an ID before proceeding",
                          "Please select a Main Window criteria before proceeding"}, messages)
            ' None means no press of OK closed the form while a choice was missing.
            Assert.Equal(DialogResult.None, filter.DialogResult)
        End Using

        ' With two options shown one must still be chosen; a draft report shows none and needs none.
        report.ShowInMonitor = False
        Using filter As New Expand.Reports.frmReportPreviewFilter(fDesigner.DesignMdiController)
            filter.Show()
            Dim messages As New List(Of String)
            WhenMessage(DialogResult.OK, messages)
            Click(filter, "btnOK")
            Assert.Equal({"Please select an option before proceeding"}, messages)
        End Using
        report.ShowInDetail = False
        report.ShowInMain = False
        Using filter As New Expand.Reports.frmReportPreviewFilter(fDesigner.DesignMdiController)
            filter.Show()
            Click(filter, "btnOK")
            ' A draft report shows no options, so OK closes the filter at once with OK.
            Assert.Equal(DialogResult.OK, filter.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewFilter_GetCriteriaFollowsTheCheckedOption()
        Dim report = NewReport("Job")
        report.ShowInDetail = True
        report.ShowInMain = True
        report.ShowInMonitor = True
        report.Criterias.Add(New Expand.Reports.ReportCriteria With {.Title = "Installations", .Criteria = "[Category.Title] = 'Installation'"})
        Using filter As New Expand.Reports.frmReportPreviewFilter(fDesigner.DesignMdiController)
            ' With nothing checked, GetCriteria returns an empty string.
            Dim criteria As New List(Of String) From {filter.GetCriteria()}
            Find(Of DevExpress.XtraEditors.TextEdit)(filter, "txtDetail").EditValue = "2"
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkDetail").Checked = True
            ' The detail ID is quoted as a string: 2 becomes "[ID] = '2'".
            criteria.Add(filter.GetCriteria())
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkDetail").Checked = False
            ' The lookup holds a ReportCriteria object, and GetCriteria returns its Criteria text.
            Find(Of DevExpress.XtraEditors.LookUpEdit)(filter, "luMain").EditValue = report.Criterias(0)
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkMain").Checked = True
            criteria.Add(filter.GetCriteria())
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkMain").Checked = False
            ' The monitor criteria is returned exactly as typed.
            Find(Of DevExpress.XtraEditors.ButtonEdit)(filter, "btneMonitor").EditValue = "[ID] > 1"
            Find(Of DevExpress.XtraEditors.CheckEdit)(filter, "chkMonitor").Checked = True
            criteria.Add(filter.GetCriteria())

            Assert.Equal({"", "[ID] = '2'", "[Category.Title] = 'Installation'", "[ID] > 1"}, criteria)
        End Using
    End Sub

    <Fact>
    Public Sub NewCommandHandler_ClaimsNewReportAndAddChartPanelOnly()
        Dim handler As DevExpress.XtraReports.UserDesigner.ICommandHandler = New Expand.Reports.BmsDesignerNewCommandHandler(fDesigner.DesignMdiController)
        Dim claims As New List(Of (Boolean, Boolean))
        For Each cmd In {DevExpress.XtraReports.UserDesigner.ReportCommand.NewReport, DevExpress.XtraReports.UserDesigner.ReportCommand.AddChartPanel, DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile}
            ' useNextHandler starts as True, so the result shows whether the handler cleared it.
            Dim useNextHandler = True
            claims.Add((handler.CanHandleCommand(cmd, useNextHandler), useNextHandler))
        Next

        ' NewReport and AddChartPanel are claimed and stop the handler chain; SaveFile is refused
        ' and passed on.
        Assert.Equal({(True, False), (True, False), (False, True)}, claims)
    End Sub

    <Fact>
    Public Sub StorageGetData_ReadsAFileOrAStoredReportElseNothing()
        Dim storage As New Expand.Reports.BmsReportStorageExtension
        Dim path = TempFile()
        IO.File.WriteAllBytes(path, {1, 2, 3})

        ' The "file:" prefix makes GetData read the bytes straight from disk.
        Assert.Equal(New Byte() {1, 2, 3}, storage.GetData("file:" & path))
        ' A missing file gives an empty array rather than Nothing or an exception.
        Assert.Empty(storage.GetData("file:" & path & ".missing"))
        ' An unknown GUID gives an empty array as well.
        Assert.Empty(storage.GetData(Guid.NewGuid().ToString()))
    End Sub
#End Region
End Class
