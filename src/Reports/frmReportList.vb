' A report-picker dialog: it lists report records from a database session in a grouped grid and
' lets the user choose one, open a report file, import a file into the database, or delete
' selected reports. The grid's DataSource is the only place the list is held, and replacing it
' disposes the previous collection together with its session. The Criteria column is unbound and
' filled from parsed criteria XML cached per report. When the dialog closes with OK, the caller
' reads SelectedReport, or ReportFileToOpen if a file was chosen instead.
Imports Expand.Data
Imports Expand.Data.Objects
Imports Expand.Communication
Imports Expand.Extensions
Imports Expand.Reports
Imports Expand.xUtils
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data.Filtering
Imports DevExpress.Data
Imports DevExpress.Xpo

Namespace Reports
Public Class frmReportList
    ''' <summary>
    ''' Follows the focused grid row. The OK button will not close the dialog while this is Nothing.
    ''' </summary>
    Public SelectedReport As ReportInfo
    ''' <summary>
    ''' Parsed criteria are kept per report GUID for the life of the form, including across
    ''' refreshes; an entry is dropped when an import overwrites its report.
    ''' </summary>
    Private CriteriaCache As New Dictionary(Of Guid, ReportCriteriaCollection)
    ''' <summary>
    ''' OK closes the dialog only when a report is focused; otherwise the dialog stays open after
    ''' the message.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If SelectedReport Is Nothing Then
            XtraMessageBox.Show("Please select a report before continuing", "No Report Selected")
            Return
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' The setter points the grid at the new collection before disposing the old one and its
    ''' session, so the grid is never bound to a disposed collection. Groups are expanded again
    ''' after each replacement.
    ''' </summary>
    Private Property ReportList As XPCollection(Of ReportInfo)
        Get
            Return gcReports.DataSource
        End Get
        Set(value As XPCollection(Of ReportInfo))
            ' The old collection is captured first, because once DataSource changes the getter
            ' returns the new one.
            Dim col = ReportList
            gcReports.DataSource = value
            If col IsNot Nothing Then
                col.Session.Dispose()
                col.Dispose()
                col = Nothing
            End If
            gvReports.ExpandAllGroups()
        End Set
    End Property

    Private Sub frmReportList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RefreshReportList()
        ' In the group format, {1} is the display text of the group's value.
        gvReports.GroupFormat = "{1} Reports"
        gvReports.FocusRectStyle = DrawFocusRectStyle.RowFocus
        colIsMonitor.Bind(ReportInfo.Fields.ShowInMonitor, BindType.Default)
        colIsDetail.Bind(ReportInfo.Fields.ShowInDetail, BindType.Default)
        colIsMain.Bind(ReportInfo.Fields.ShowInMain, BindType.Default)
        colVersion.Bind(ReportInfo.Fields.Version, BindType.Default)
        colDisplayName.Bind(ReportInfo.Fields.Title, BindType.Default)
        colDataType.Bind(ReportInfo.Fields.DataType, BindType.Default)
    End Sub

    Private Sub RefreshReportList()
        ' Each refresh opens a new session from the current client, and the property setter
        ' disposes the session that was in use before.
        ReportList = New XPCollection(Of ReportInfo)(CommunicationModule.CurrentBmsClient.CreateSession())
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        RefreshReportList()
    End Sub

    Private Sub chkDescriptions_CheckedChanged(sender As Object, e As EventArgs) Handles chkDescriptions.CheckedChanged
        gvReports.OptionsView.ShowPreview = chkDescriptions.Checked
    End Sub

    ''' <summary>
    ''' Builds the Criteria cell as a comma-separated list of criterion titles. Each report's XML is
    ''' parsed only once per GUID. For example, criteria titled "Site" and "Date Range" give "Site,
    ''' Date Range", and a report with no criteria gives an empty cell.
    ''' </summary>
    Private Sub gvReports_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs) Handles gvReports.CustomUnboundColumnData
        If Not e.Column Is colCriteria Then Return
        If Not e.IsGetData Then Return
        Dim Report = TryCast(e.Row, ReportInfo)
        If Report Is Nothing Then Return
        Dim Criteria As ReportCriteriaCollection = Nothing
        If Not CriteriaCache.ContainsKey(Report.GUID) Then
            Criteria = New ReportCriteriaCollection
            Criteria.LoadXML(Report.Criteria)
            CriteriaCache.Add(Report.GUID, Criteria)
        Else
            Criteria = CriteriaCache(Report.GUID)
        End If
        Dim ConstructedCriteria = ""
        For Each Crit In Criteria
            ' A separator is added before every title except the first, decided by whether the
            ' text is still empty.
            If Not String.IsNullOrEmpty(ConstructedCriteria) Then ConstructedCriteria &= ", "
            ConstructedCriteria &= Crit.Title
        Next
        e.Value = ConstructedCriteria
    End Sub

    Private Sub gvReports_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvReports.FocusedRowChanged
        ' Every focus change, including keyboard navigation, updates the value the OK button
        ' checks.
        SelectedReport = gvReports.GetFocusedRow
    End Sub

    ''' <summary>
    ''' Delete is offered only when right-clicking a data row. It acts on every selected data row,
    ''' not only the clicked one. Three selected reports give the plural prompt; one gives a prompt
    ''' with its title.
    ''' </summary>
    Private Sub gvReports_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gvReports.PopupMenuShowing
        If e.MenuType <> DevExpress.XtraGrid.Views.Grid.GridMenuType.Row Then Return
        If Not gvReports.IsDataRow(e.HitInfo.RowHandle) Then Return
        e.Menu.Items.Add(New DevExpress.Utils.Menu.DXMenuItem("Delete",
                                                              Sub(obj, arg)
                                                                  Dim txt As String = ""
                                                                  Dim ReportList As New List(Of ReportInfo)
                                                                  For Each RowHandle In gvReports.GetSelectedRows()
                                                                      If gvReports.IsDataRow(RowHandle) Then ReportList.Add(gvReports.GetRow(RowHandle))
                                                                  Next
                                                                  If ReportList.Count = 0 Then Return
                                                                  If ReportList.Count > 1 Then
                                                                      txt = $"Are you sure you wish to delete the {ReportList.Count} selected reports?"
                                                                  Else
                                                                      txt = $"Are you sure you wish to delete report ({ReportList(0).Title})?"
                                                                  End If
                                                                  ' Only Yes goes ahead. No, Cancel and closing the
                                                                  ' box all abort.
                                                                  If DevExpress.XtraEditors.XtraMessageBox.Show(txt, "Delete Report", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then Return
                                                                  For Each report In ReportList
                                                                      report.Delete(False)
                                                                  Next
                                                                  ReportList.Clear()
                                                                  ReportList = Nothing
                                                                  ' Me.ReportList names the form property, because the
                                                                  ' local ReportList list shadows it inside this
                                                                  ' lambda. The deletions are made in the grid's
                                                                  ' session and saved only by this commit, which casts
                                                                  ' that session to UnitOfWork.
                                                                  DirectCast(Me.ReportList.Session, UnitOfWork).CommitChanges()
                                                              End Sub))
    End Sub
    ''' <summary>
    ''' Re-entrancy guard: unselecting rows inside the handler raises SelectionChanged again.
    ''' </summary>
    Private IsRunning As Boolean
    Private Sub gvReports_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvReports.SelectionChanged
        If IsRunning Then Return
        IsRunning = True
        Dim View As GridView = sender
        ' Group rows are not kept selected; a group row added to the selection is removed right
        ' away.
        If e.Action = CollectionChangeAction.Add AndAlso View.IsGroupRow(e.ControllerRow) Then
            View.UnselectRow(e.ControllerRow)
        End If

        ' A Refresh action can change many rows at once. Group rows are removed between
        ' BeginSelection and EndSelection so the grid handles the changes as one batch.
        If e.Action = CollectionChangeAction.Refresh AndAlso View.SelectedRowsCount > 0 Then
            View.BeginSelection()
            Dim rowHandle As Integer
            For Each rowHandle In View.GetSelectedRows()
                If View.IsGroupRow(rowHandle) Then
                    View.UnselectRow(rowHandle)
                End If
            Next rowHandle
            View.EndSelection()
        End If
        IsRunning = False
    End Sub

    ''' <summary>
    ''' Holds "file:" followed by the chosen path after Open succeeds; otherwise it stays empty.
    ''' </summary>
    Public ReportFileToOpen As String = ""
    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        Using OpenFile As New OpenFileDialog
            OpenFile.Title = "Select BMS Report to open"
            OpenFile.DefaultExt = "bmsreport"
            OpenFile.Filter = "BMS Report|*.bmsreport"
            If OpenFile.ShowDialog = DialogResult.OK Then
                ' The "file:" prefix marks a path to open. SelectedReport is cleared so the
                ' caller can tell this result apart from a picked report, and the OK-button check
                ' is bypassed.
                ReportFileToOpen = "file:" & OpenFile.FileName
                SelectedReport = Nothing
                Me.DialogResult = DialogResult.OK
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Loads a report layout from a file and saves it as a database record. It asks first when a
    ''' record with the same ID exists, then reloads the grid.
    ''' </summary>
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        Using OpenFile As New OpenFileDialog
            OpenFile.Title = "Select BMS Report to import into BMS"
            OpenFile.DefaultExt = "bmsreport"
            OpenFile.Filter = "BMS Report|*.bmsreport"
            If OpenFile.ShowDialog = DialogResult.OK Then
                Dim NewReport As New BmsReport()
                ' FileShare.ReadWrite lets the file be read even while another process has it open
                ' for writing.
                Using FileStream As New IO.FileStream(OpenFile.FileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                    NewReport.LoadLayout(FileStream)
                End Using
                'Check if exists in database
                Dim Sess = CommunicationModule.CurrentBmsClient.CreateSession
                ' Looks for an existing record with the layout's ReportId, using a separate
                ' session from the grid's.
                Dim ReportInfo As ReportInfo = Sess.FindObject(Of ReportInfo)(ReportInfo.Fields.GUID = CType(NewReport.ReportId, CriteriaOperator))
                If ReportInfo IsNot Nothing Then
                    Select Case XtraMessageBox.Show("A report already exists in your database ({0} v{1}){2}{2}Press YES to OVERWRITE this current report{2}Press NO to import as a new report".With(ReportInfo.Title, ReportInfo.Version, Environment.NewLine), "Report Exists", MessageBoxButtons.YesNoCancel)
                        ' No gives the layout a new GUID, so saving creates a second record. Yes
                        ' keeps the ID so the save overwrites the existing record, and drops its
                        ' cached criteria so the column parses them again. Any other answer
                        ' disposes the lookup session and stops the import.
                        Case DialogResult.No : NewReport.ReportId = Guid.NewGuid()
                        Case DialogResult.Yes : CriteriaCache.Remove(ReportInfo.GUID)
                        Case Else
                            Sess.Dispose()
                            Return
                    End Select
                End If
                ' The record returned for saving carries its own session, which is committed and
                ' disposed here. The lookup session is disposed separately, and the grid is then
                ' reloaded to show the result.
                ReportInfo = NewReport.GetReportInfoForSaving
                ReportInfo.Session.CommitChanges()

                ReportInfo.Session.Dispose()
                Sess.Dispose()
                RefreshReportList()
            End If
        End Using
    End Sub
End Class
End Namespace
