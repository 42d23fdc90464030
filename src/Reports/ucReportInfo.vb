' Provides a docked "Report Details" panel in the report designer for editing a BmsReport's title,
' description, visibility flags, data type, role restrictions and filter criteria. The constructor
' places the control as a new tab beside the designer's field list. Assigning Report copies its
' values into the editors and subscribes to its PropertyChanged so that later changes mark the
' designer's report as changed. Editor events write values back to the report. The Roles map of
' role id to title is filled asynchronously on Load and is used both for role names in the grid
' and for the add-role popup menu. ProcessingCheckEdits keeps the visibility check boxes from
' re-entering while they set each other.
Imports DevExpress.Data.Extensions
Imports DevExpress.Utils.Menu
Imports DevExpress.Xpo
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraReports.UI
Imports Expand.Data.Objects
Imports Expand.Extensions
Imports Expand.xUtils
Imports System.ComponentModel
Imports System.ComponentModel.Design

Namespace Reports
Public Class ucReportInfo

    Private fDesigner As frmReportDesigner
    Public ReadOnly Property Designer As frmReportDesigner
        Get
            Return fDesigner
        End Get
    End Property
    ''' <summary>
    ''' Takes the first FieldListDockPanel in the designer's dock manager and adds a sibling panel
    ''' at index 0 in the same container, making it the active tab.
    ''' </summary>
    Public Sub New(ByVal Designer As frmReportDesigner)

        ' This call is required by the designer.
        InitializeComponent()
        fDesigner = Designer
        Dim fDockPanel As DevExpress.XtraBars.Docking.DockPanel = Nothing
        For Each pnl As DevExpress.XtraBars.Docking.DockPanel In Designer.DesignDockManager.Panels
            If TypeOf pnl Is DevExpress.XtraReports.UserDesigner.FieldListDockPanel Then
                fDockPanel = pnl.ParentPanel.AddPanel
                fDockPanel.Index = 0
                pnl.ParentPanel.ActiveChild = fDockPanel
                Exit For
            End If
        Next

        ' Runs the setter's Nothing branch, so the control stays disabled with cleared editors
        ' until a report is assigned.
        Report = Nothing
        Dock = DockStyle.Fill
        ' Add any initialization after the InitializeComponent() call.
        Try
            ' If no field-list panel was found, fDockPanel is still Nothing and the exception
            ' raised here goes to xError instead of escaping the constructor.
            fDockPanel.ControlContainer.Controls.Add(Me)
            fDockPanel.Text = "Report Details"
            fDockPanel.Name = "pnlReportInfo"
            ' The width is set on the container two levels above the new panel.
            fDockPanel.ParentPanel.ParentPanel.Width = 350

        Catch ex As Exception
            xError(ex.ToFullMessage)
        End Try
    End Sub
    Private fReport As BmsReport
    Property Report() As BmsReport
        Get
            Return fReport
        End Get
        Set(value As BmsReport)
            ' The old report is unsubscribed before the new one is wired up, so PropertyChanged
            ' events from a replaced report no longer reach Report_PropertyChanged.
            Dim aOld = fReport
            fReport = value
            If Not aOld Is Nothing Then
                RemoveHandler aOld.PropertyChanged, AddressOf Report_PropertyChanged
            End If
            If Not Report Is Nothing Then

                Me.Enabled = True
                ' While set, chk_CheckChanged exits at once, so loading the check boxes neither
                ' recomputes Draft nor writes flags back to the report.
                ProcessingCheckEdits = True
                txtDescription.EditValue = Report.Description
                txtTitle.EditValue = Report.DisplayName
                chkDetailed.Checked = Report.ShowInDetail
                ' Draft is derived rather than stored: it is checked only when all three show
                ' flags are False; for example ShowInMain True gives Draft False.
                chkDraft.Checked = Not Report.ShowInDetail And Not Report.ShowInMain And Not Report.ShowInMonitor
                chkShowInMonitor.Checked = Report.ShowInMonitor
                chkMain.Checked = Report.ShowInMain
                chkMainOptions.Checked = Report.ShowInMain
                txtDataType.DataBindings.Clear()
                ' Clearing first keeps reassignment of Report from adding a second binding to
                ' EditValue. DataSourceUpdateMode.Never makes the binding one-way, which is why
                ' the data-type handler refreshes it with ReadValue.
                txtDataType.DataBindings.Add("EditValue", Report, "DataTypeDisplayName", False, DataSourceUpdateMode.Never)
                gcRoles.DataSource = Report.Roles
                ' The column holds the numeric RoleId, and gvRoles_CustomColumnDisplayText swaps
                ' in the role title.
                colRoleTitle.FieldName = NameOf(ReportRole.RoleId)
                gcCriteria.DataSource = Report.Criterias
                AddHandler Report.PropertyChanged, AddressOf Report_PropertyChanged
                ProcessingCheckEdits = False
            Else
                Me.Enabled = False
                txtDescription.EditValue = ""
                txtTitle.EditValue = ""
                chkDetailed.Checked = False
                chkShowInMonitor.Checked = False
                chkMain.Checked = False
                txtDataType.EditValue = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Changes the report's data type. Confirmation is requested only when the report already has
    ''' criteria or any control in its tree has data bindings, and only Yes continues.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDataType.ButtonClick
        Dim msgs As New List(Of String)
        ' Declared as Nothing before it is assigned so the lambda can call itself for each child
        ' control.
        Dim hasBindings As Func(Of XRControl, Boolean) = Nothing
        hasBindings = Function(ctl As XRControl) As Boolean
                          If ctl.DataBindings.Count > 0 Then Return True
                          For Each child As XRControl In ctl.Controls
                              If hasBindings(child) Then Return True
                          Next
                          Return False
                      End Function
        ' Or is not short-circuiting, so the control tree is walked even when criteria exist. When
        ' neither exists, OrElse skips the message box entirely.
        If Not (Report.Criterias.Count > 0 Or hasBindings(Report)) OrElse DevExpress.XtraEditors.XtraMessageBox.Show(
            $"WARNING: You have already linked fields to the {Report.DataTypeDisplayName} data type, if you change this you will need to relink your fields to the new type.{Environment.NewLine}{Environment.NewLine}Are you sure you wish to continue?",
            "Change Data Type", MessageBoxButtons.YesNoCancel,
            MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            Using dlg As New frmSelectReportDataType
                If dlg.ShowDialog = DialogResult.OK Then
                    ' Picking the type that is already set does nothing.
                    If Report.DataTypeString <> dlg.SelectedDataType.FullName Then


                        ' The old source collection is removed from the designer container first,
                        ' and any failure is ignored so the type change still goes ahead. The new
                        ' collection is then added under the new display name, and the field list
                        ' is rebuilt.
                        Dim designerHost = TryCast(Designer.ActiveDesignPanel.GetService(GetType(IDesignerHost)), IDesignerHost)
                        If Not Report.SourceCollection Is Nothing Then
                            Try
                                DesignToolHelper.RemoveFromContainer(designerHost, Report.SourceCollection)
                            Catch ex As Exception

                            End Try
                        End If
                        Report.DataTypeString = dlg.SelectedDataType.FullName
                        ' With update mode Never the binding must be pulled by hand. Index 0 is
                        ' the only binding because the Report setter clears the bindings before
                        ' adding.
                        txtDataType.DataBindings(0).ReadValue()
                        DesignToolHelper.AddToContainer(designerHost, Report.SourceCollection,
                            Report.DataTypeDisplayName)
                        Designer.UpdateFieldList()
                    End If
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' DisplayName is already written by txtTitle_EditValueChanged, so the designer is only told to
    ''' refresh once the editor loses focus.
    ''' </summary>
    Private Sub txtTitle_Leave(sender As Object, e As EventArgs) Handles txtTitle.Leave

        Designer.UpdateDisplayName()
    End Sub

    ''' <summary>
    ''' Shows only the short type Name and stays blank when there is no report or no data type.
    ''' </summary>
    Private Sub txtDataType_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles txtDataType.CustomDisplayText
        e.DisplayText = ""
        If Not Report Is Nothing Then
            If Not Report.DataType Is Nothing Then
                e.DisplayText = Report.DataType.Name
            End If

        End If
    End Sub

    Private Sub XtraScrollableControl1_Click(sender As Object, e As EventArgs) Handles XtraScrollableControl1.Click

    End Sub

    ''' <summary>
    ''' The grid is bound to Report.Roles, so ListSourceRowIndex indexes that list directly. An id
    ''' missing from Roles, which includes every id before Load has filled it, shows "&lt;unknown
    ''' role&gt;", and an out-of-range index leaves the text unchanged.
    ''' </summary>
    Private Sub gvRoles_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gvRoles.CustomColumnDisplayText
        Dim aReportRole As ReportRole = Nothing
        If Not Report Is Nothing Then

            If Report.Roles.IsValidIndex(e.ListSourceRowIndex) Then

                aReportRole = Report.Roles(e.ListSourceRowIndex)
            End If
            If Not aReportRole Is Nothing Then
                If Roles.ContainsKey(aReportRole.RoleId) Then
                    e.DisplayText = Roles(aReportRole.RoleId)
                Else
                    e.DisplayText = "<unknown role>"
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' DataRowCount 0 means no roles are assigned at all, which leaves the report visible to every
    ''' user. Otherwise rows exist but the filter hides them. The message is drawn in skin-adjusted
    ''' grey text over the empty-rows area.
    ''' </summary>
    Private Sub gvRoles_CustomDrawEmptyForeground(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomDrawEventArgs) Handles gvRoles.CustomDrawEmptyForeground
        Dim view = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)

        Dim message As String
        If view.DataRowCount = 0 Then
            message = "All users can see this report as no roles assigned"
        Else
            message = "No records match current filter"
        End If
        Dim foreColor = DevExpress.Skins.CommonSkins.GetSkin(DevExpress.LookAndFeel.UserLookAndFeel.Default).TranslateColor(SystemColors.GrayText)
        Dim backColor = Color.Empty
        Using textApp As DevExpress.Utils.AppearanceObject = New DevExpress.Utils.AppearanceObject(DevExpress.Utils.AppearanceObject.EmptyAppearance)
            textApp.ForeColor = foreColor
            textApp.BackColor = backColor
            textApp.TextOptions.WordWrap = CType(-1, DevExpress.Utils.WordWrap)
            textApp.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top

            Dim viewInfo = CType(view.GetViewInfo, GridViewInfo)
            Dim textBounds = New Rectangle(viewInfo.ViewRects.EmptyRows.Left + 5, viewInfo.ViewRects.EmptyRows.Top + 5, viewInfo.ViewRects.EmptyRows.Width - 5, viewInfo.ViewRects.EmptyRows.Height - 5)
            textApp.DrawBackground(e.Cache, viewInfo.ViewRects.EmptyRows)
            textApp.DrawString(e.Cache, message, textBounds)
        End Using
    End Sub

    ''' <summary>
    ''' chkMain and chkMainOptions mirror each other. A change on chkMainOptions copies into
    ''' chkMain, which raises this handler again with chkMain as sender. That pass shows the
    ''' criteria options, syncs chkMainOptions back (no event when the value is unchanged) and hides
    ''' chkMain while it is checked. It then resizes the visibility panel to end 5 pixels below
    ''' whichever control is now last.
    ''' </summary>
    Private Sub chkMain_CheckedChanged(sender As Object, e As EventArgs) Handles chkMain.CheckedChanged, chkMainOptions.CheckedChanged
        If sender Is chkMainOptions Then
            chkMain.Checked = chkMainOptions.Checked
        Else
            pnlCriteriaOptions.Visible = chkMain.Checked
            chkMainOptions.Checked = chkMain.Checked
            chkMain.Visible = Not chkMain.Checked

            pnlReportVisibility.SuspendLayout()
            If chkMain.Checked Then
                pnlReportVisibility.Height = pnlCriteriaOptions.Bottom + 5
            Else
                pnlReportVisibility.Height = chkMain.Bottom + 5
            End If
            pnlReportVisibility.ResumeLayout()

        End If
    End Sub

    ''' <summary>
    ''' Re-entrancy guard for chk_CheckChanged, also raised during the Report setter.
    ''' </summary>
    Private ProcessingCheckEdits As Boolean = False
    ''' <summary>
    ''' Role id to title, empty until ucReportInfo_Load finishes.
    ''' </summary>
    Private Roles As New Dictionary(Of Integer, String)

    ''' <summary>
    ''' Keeps Draft exclusive of the three show flags. Checking Draft clears Main, Detailed and
    ''' Monitor, and the CheckedChanged events those raise exit on the guard. Unchecking the last
    ''' show flag re-checks Draft, checking any show flag clears it, and unchecking Draft while
    ''' nothing else is set puts it straight back. The three flags are then written to the report.
    ''' </summary>
    Private Sub chk_CheckChanged(sender As Object, e As EventArgs) Handles chkDetailed.CheckedChanged, chkMain.CheckedChanged, chkDraft.CheckedChanged, chkShowInMonitor.CheckedChanged
        If ProcessingCheckEdits Then Exit Sub
        ProcessingCheckEdits = True
        Dim checked = chkMain.Checked Or chkShowInMonitor.Checked Or chkDetailed.Checked
        If sender Is chkDraft AndAlso chkDraft.Checked Then
            chkMain.Checked = False
            chkDetailed.Checked = False
            chkShowInMonitor.Checked = False
        ElseIf Not checked Then
            chkDraft.Checked = True
        Else
            chkDraft.Checked = False
        End If
        If Not Report Is Nothing Then
            Report.ShowInDetail = chkDetailed.Checked
            Report.ShowInMain = chkMain.Checked
            Report.ShowInMonitor = chkShowInMonitor.Checked
        End If
        ProcessingCheckEdits = False
    End Sub

    ''' <summary>
    ''' Restores always-visible buttons when the pointer leaves the grid somewhere other than over a
    ''' row.
    ''' </summary>
    Private Sub gvRoles_MouseLeave(sender As Object, e As EventArgs) Handles gvRoles.MouseLeave
        Dim info = gvRoles.CalcHitInfo(gcRoles.PointToClient(MousePosition))
        If Not info.InRow Then
            gvRoles.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        End If

    End Sub

    ''' <summary>
    ''' Hovering focuses the row under the pointer, so the row's delete button in luRole_ButtonClick
    ''' acts on the hovered row. Over rows, buttons show only in the editor. The comparisons avoid
    ''' reassigning an unchanged value on every mouse move.
    ''' </summary>
    Private Sub gvRoles_MouseMove(sender As Object, e As MouseEventArgs) Handles gvRoles.MouseMove
        Dim info = gvRoles.CalcHitInfo(New Point(e.X, e.Y))
        If info.InRow Then
            If Not gvRoles.FocusedRowHandle = info.RowHandle Then gvRoles.FocusedRowHandle = info.RowHandle
        End If
        If info.InRow Then
            If gvRoles.ShowButtonMode <> DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowOnlyInEditor Then
                gvRoles.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowOnlyInEditor
            End If
        Else
            If gvRoles.ShowButtonMode <> DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways Then
                gvRoles.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
            End If
        End If
    End Sub

    Private Sub ButtonEdit1_ButtonClick1(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick

        ' The popup is anchored at the bottom-left corner of the pressed button, converted to
        ' screen coordinates.
        Dim info = CType(ButtonEdit1.GetViewInfo, DevExpress.XtraEditors.ViewInfo.ButtonEditViewInfo).ButtonInfoByButton(e.Button)
        Dim channel = New Point(info.Bounds.Left, info.Bounds.Bottom)
        channel = ButtonEdit1.PointToScreen(channel)


        ' Items from the previous opening are disposed and unlinked so the menu is rebuilt from
        ' scratch each time.
        While PopupMenu1.ItemLinks.Count <> 0
            Dim link As BarItemLink = PopupMenu1.ItemLinks(0)
            link.Item.Dispose()
            PopupMenu1.RemoveLink(link)
            link.Dispose()
        End While
        ' One menu item is added per known role that is not yet in Report.Roles, with the role id
        ' kept in Tag. If every role is assigned, the menu opens empty.
        For Each kvp In Roles
            Dim assigned = False
            For Each role As ReportRole In Report.Roles
                If kvp.Key = role.RoleId Then
                    assigned = True
                    Exit For
                End If
            Next
            If Not assigned Then
                Dim ilAdd As BarButtonItemLink = CType(PopupMenu1.AddItem(New BarButtonItem()), BarButtonItemLink)
                ilAdd.Item.Caption = kvp.Value
                ilAdd.Item.Tag = kvp.Key
                AddHandler ilAdd.Item.ItemClick,
                    Sub(obj, arg)

                        Dim roleId As Integer
                        If Not arg.Item.Tag Is Nothing AndAlso TypeOf arg.Item.Tag Is Integer Then
                            roleId = CInt(arg.Item.Tag)
                        End If
                        ' roleId stays 0 when Tag is not an Integer, so such an item, or an id of
                        ' 0 or below, adds nothing.
                        If roleId > 0 Then
                            Report.Roles.Add(New ReportRole(roleId))
                        End If
                    End Sub
            End If
        Next
        PopupMenu1.ShowPopup(channel)
    End Sub
    ''' <summary>
    ''' Button index 0 deletes the focused row. The editor is closed first so it is not left open on
    ''' the row being removed.
    ''' </summary>
    Private Sub luRole_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles rbtneRole.ButtonPressed
        If e.Button.Index = 0 Then
            Dim row = gvRoles.FocusedRowHandle
            gvRoles.CloseEditor()
            gvRoles.DeleteRow(row)
        End If
    End Sub

    Private Sub gvRoles_RowCountChanged(sender As Object, e As EventArgs) Handles gvRoles.RowCountChanged

    End Sub

    ''' <summary>
    ''' Opens the designer's filter-string editor for the focused criteria's Criteria property in
    ''' the context of the report's designer.
    ''' </summary>
    Private Sub rbteCriteria_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles rbteCriteria.ButtonClick
        If Not Designer Is Nothing AndAlso Not Designer.ActiveDesignPanel Is Nothing Then
            Dim criteria = TryCast(gvCriteria.GetFocusedRow, ReportCriteria)
            If Not criteria Is Nothing Then
                Dim trueFilterString As Object
                Dim designerHost = TryCast(Designer.ActiveDesignPanel.GetService(GetType(IDesignerHost)), IDesignerHost)
                Dim editor = New FilterStringEditor()
                Dim designer2 As IDesigner = designerHost.GetDesigner(Report)

                Dim propertyDescriptor = System.ComponentModel.TypeDescriptor.GetProperties(criteria)("Criteria")
                Dim helper = New DevExpress.Utils.Design.EditorContextHelper(designer2, propertyDescriptor, Nothing)
                trueFilterString = editor.EditValue(helper, helper, criteria.Criteria)

                ' The result is passed through XtraReportBase's non-public GetRealFilterString by
                ' reflection. If that method is not found, the editor's raw result is kept.
                Dim method = GetType(XtraReportBase).GetMethod("GetRealFilterString", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
                If Not method Is Nothing Then trueFilterString = method.Invoke(Report, New Object() {trueFilterString})

                ' Only a changed value is pushed into the cell editor and posted to the row.
                If trueFilterString <> criteria.Criteria Then
                    CType(sender, DevExpress.XtraEditors.ButtonEdit).EditValue = trueFilterString
                    gvCriteria.PostEditor()
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' Adds a Delete item to the grid menu each time it opens; it removes the focused criteria from
    ''' Report.Criterias.
    ''' </summary>
    Private Sub gvCriteria_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gvCriteria.PopupMenuShowing
        CType(e.Menu, DXSubMenuItem).Items.Add(New DXMenuItem("Delete", Sub(o As Object, a As EventArgs)
                                                                            Dim aCriteria = TryCast(gvCriteria.GetFocusedRow, ReportCriteria)
                                                                            If Not aCriteria Is Nothing Then
                                                                                Report.Criterias.Remove(aCriteria)
                                                                            End If
                                                                        End Sub))
    End Sub

    Private Sub txtDescription_EditValueChanged(sender As Object, e As EventArgs) Handles txtDescription.EditValueChanged
        If Not Report Is Nothing Then
            ' Both sides are coalesced to "", so Nothing and an empty string count as equal. This
            ' also stops the setter's own load of the editor from writing the same value back.
            If If(Report.Description, "") <> If(txtDescription.EditValue, "") Then
                Report.Description = txtDescription.EditValue
            End If
        End If
    End Sub

    Private Sub txtTitle_EditValueChanged(sender As Object, e As EventArgs) Handles txtTitle.EditValueChanged
        If Not Report Is Nothing Then
            If If(txtTitle.EditValue, "") <> If(Report.DisplayName, "") Then
                Report.DisplayName = txtTitle.EditValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the design panel changed only when the sender is the current report and it is not
    ''' loading. Events from other objects, or those raised while IsLoading, are ignored.
    ''' </summary>
    Private Sub Report_PropertyChanged(obj As Object, arg As PropertyChangedEventArgs)
        If Not Report Is Nothing AndAlso Not Report.IsLoading Then
            If Not Designer Is Nothing Then
                If Not Designer.ActiveDesignPanel Is Nothing Then
                    If Not Report Is Nothing Then
                        If obj Is Report Then
                            Designer.ActiveDesignPanel.ReportState = DevExpress.XtraReports.UserDesigner.ReportState.Changed
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads every UserRole through ViewCache into Roles. Dictionary.Add throws if the same ID
    ''' arrives twice or the handler runs again.
    ''' </summary>
    Private Async Sub ucReportInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim bindingInfo = GetType(UserRole).GetBindingInfo()
        For Each record As ViewRecord In Await ViewCache.GetAsync(GetType(UserRole), bindingInfo.Properties.ToArray(), Nothing, Nothing, False, False)
            Roles.Add(CInt(record(UserRole.Fields.ID)), CStr(record(UserRole.Fields.Title)))
        Next
        ' Unless the guard is set, checking Draft goes through chk_CheckChanged, which clears the
        ' other three boxes and writes their False values to any report already assigned.
        chkDraft.Checked = True
    End Sub
End Class
End Namespace
