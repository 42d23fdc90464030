Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReportInfo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReportInfo))
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.txtDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.chkMain = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDetailed = New DevExpress.XtraEditors.CheckEdit()
        Me.chkShowInMonitor = New DevExpress.XtraEditors.CheckEdit()
        Me.txtDataType = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcRoles = New DevExpress.XtraGrid.GridControl()
        Me.gvRoles = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRoleTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rbtneRole = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.pnlReportVisibility = New DevExpress.XtraEditors.GroupControl()
        Me.chkDraft = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlCriteriaOptions = New DevExpress.XtraEditors.GroupControl()
        Me.chkMainOptions = New DevExpress.XtraEditors.CheckEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.gcCriteria = New DevExpress.XtraGrid.GridControl()
        Me.gvCriteria = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCriteria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rbteCriteria = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.txtTitle = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.components = New System.ComponentModel.Container()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDetailed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowInMonitor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDataType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcRoles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRoles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbtneRole, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlReportVisibility, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReportVisibility.SuspendLayout()
        CType(Me.chkDraft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCriteriaOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCriteriaOptions.SuspendLayout()
        CType(Me.chkMainOptions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbteCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.Location = New System.Drawing.Point(75, 52)
        Me.txtDescription.MinimumSize = New System.Drawing.Size(180, 0)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(264, 38)
        Me.txtDescription.TabIndex = 30
        '
        'chkMain
        '
        Me.chkMain.EditValue = True
        Me.chkMain.Location = New System.Drawing.Point(6, 67)
        Me.chkMain.Name = "chkMain"
        Me.chkMain.Properties.Caption = "Show in Main Window"
        Me.chkMain.Size = New System.Drawing.Size(134, 19)
        Me.chkMain.TabIndex = 26
        Me.chkMain.ToolTip = "This will list the report in the main application window under the Reports menu"
        '
        'chkDetailed
        '
        Me.chkDetailed.Location = New System.Drawing.Point(6, 23)
        Me.chkDetailed.Name = "chkDetailed"
        Me.chkDetailed.Properties.Caption = "Show in Detail Viewer"
        Me.chkDetailed.Size = New System.Drawing.Size(146, 19)
        Me.chkDetailed.TabIndex = 25
        Me.chkDetailed.ToolTip = "Is this report designed to be displayed for individual records and therefore main" &
    "ly used when in the viwer of this data type?"
        '
        'chkShowInMonitor
        '
        Me.chkShowInMonitor.Location = New System.Drawing.Point(6, 45)
        Me.chkShowInMonitor.Name = "chkShowInMonitor"
        Me.chkShowInMonitor.Properties.Caption = "Show in Monitor"
        Me.chkShowInMonitor.Size = New System.Drawing.Size(158, 19)
        Me.chkShowInMonitor.TabIndex = 32
        Me.chkShowInMonitor.ToolTip = "Is this report designed to be displayed for individual records and therefore main" &
    "ly used when in the viwer of this data type?"
        '
        'txtDataType
        '
        Me.txtDataType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataType.Location = New System.Drawing.Point(75, 5)
        Me.txtDataType.Name = "txtDataType"
        Me.txtDataType.Properties.AllowFocused = False
        Me.txtDataType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtDataType.Properties.Appearance.Options.UseBackColor = True
        Me.txtDataType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDataType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, True, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "Change the current Report Data Type, if there are linked controls on the report t" &
                "hey will be required to be relinked.", Nothing, Nothing, True)})
        Me.txtDataType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtDataType.Size = New System.Drawing.Size(264, 18)
        Me.txtDataType.TabIndex = 33
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(15, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl1.TabIndex = 34
        Me.LabelControl1.Text = "Data Type:"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl4)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl3)
        Me.XtraScrollableControl1.Controls.Add(Me.txtDescription)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl2)
        Me.XtraScrollableControl1.Controls.Add(Me.pnlReportVisibility)
        Me.XtraScrollableControl1.Controls.Add(Me.txtDataType)
        Me.XtraScrollableControl1.Controls.Add(Me.txtTitle)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl2)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(361, 481)
        Me.XtraScrollableControl1.TabIndex = 36
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(39, 100)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl4.TabIndex = 43
        Me.LabelControl4.Text = "Roles:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 55)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl3.TabIndex = 42
        Me.LabelControl3.Text = "Description:"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcRoles)
        Me.PanelControl2.Controls.Add(Me.ButtonEdit1)
        Me.PanelControl2.Location = New System.Drawing.Point(75, 96)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(264, 106)
        Me.PanelControl2.TabIndex = 41
        '
        'gcRoles
        '
        Me.gcRoles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRoles.Location = New System.Drawing.Point(2, 21)
        Me.gcRoles.MainView = Me.gvRoles
        Me.gcRoles.Name = "gcRoles"
        Me.gcRoles.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rbtneRole})
        Me.gcRoles.ShowOnlyPredefinedDetails = True
        Me.gcRoles.Size = New System.Drawing.Size(260, 83)
        Me.gcRoles.TabIndex = 0
        Me.gcRoles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRoles})
        '
        'gvRoles
        '
        Me.gvRoles.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gvRoles.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRoleTitle})
        Me.gvRoles.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.gvRoles.GridControl = Me.gcRoles
        Me.gvRoles.Name = "gvRoles"
        Me.gvRoles.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvRoles.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gvRoles.OptionsSelection.EnableAppearanceHideSelection = False
        Me.gvRoles.OptionsDetail.EnableMasterViewMode = False
        Me.gvRoles.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.gvRoles.OptionsView.ShowColumnHeaders = False
        Me.gvRoles.OptionsView.ShowGroupPanel = False
        Me.gvRoles.OptionsView.ShowIndicator = False
        '
        'colRoleTitle
        '
        Me.colRoleTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colRoleTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRoleTitle.Caption = "Title"
        Me.colRoleTitle.ColumnEdit = Me.rbtneRole
        Me.colRoleTitle.Name = "colRoleTitle"
        Me.colRoleTitle.Visible = True
        Me.colRoleTitle.VisibleIndex = 0
        '
        'rbtneRole
        '
        Me.rbtneRole.Appearance.Options.UseTextOptions = True
        Me.rbtneRole.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rbtneRole.AutoHeight = False
        Me.rbtneRole.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("rbtneRole.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, True)})
        Me.rbtneRole.LookAndFeel.SkinName = "Black"
        Me.rbtneRole.Name = "rbtneRole"
        Me.rbtneRole.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'ButtonEdit1
        '
        Me.ButtonEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonEdit1.Location = New System.Drawing.Point(2, 2)
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.ButtonEdit1.Properties.AllowFocused = False
        Me.ButtonEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ButtonEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ButtonEdit1.Properties.AutoHeight = False
        Me.ButtonEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("ButtonEdit1.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, True)})
        Me.ButtonEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ButtonEdit1.Size = New System.Drawing.Size(260, 19)
        Me.ButtonEdit1.TabIndex = 2
        '
        'pnlReportVisibility
        '
        Me.pnlReportVisibility.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlReportVisibility.Controls.Add(Me.chkDetailed)
        Me.pnlReportVisibility.Controls.Add(Me.chkDraft)
        Me.pnlReportVisibility.Controls.Add(Me.chkMain)
        Me.pnlReportVisibility.Controls.Add(Me.chkShowInMonitor)
        Me.pnlReportVisibility.Controls.Add(Me.pnlCriteriaOptions)
        Me.pnlReportVisibility.Location = New System.Drawing.Point(5, 209)
        Me.pnlReportVisibility.Name = "pnlReportVisibility"
        Me.pnlReportVisibility.Size = New System.Drawing.Size(334, 276)
        Me.pnlReportVisibility.TabIndex = 37
        Me.pnlReportVisibility.Text = "Report Visibility (1 must be ticked)"
        '
        'chkDraft
        '
        Me.chkDraft.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDraft.Location = New System.Drawing.Point(277, 23)
        Me.chkDraft.Name = "chkDraft"
        Me.chkDraft.Properties.Caption = "Draft"
        Me.chkDraft.Size = New System.Drawing.Size(50, 19)
        Me.chkDraft.TabIndex = 36
        Me.chkDraft.ToolTip = "When marked as draft the report will not be visible"
        '
        'pnlCriteriaOptions
        '
        Me.pnlCriteriaOptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCriteriaOptions.Controls.Add(Me.chkMainOptions)
        Me.pnlCriteriaOptions.Controls.Add(Me.PictureEdit1)
        Me.pnlCriteriaOptions.Controls.Add(Me.gcCriteria)
        Me.pnlCriteriaOptions.Location = New System.Drawing.Point(5, 66)
        Me.pnlCriteriaOptions.Name = "pnlCriteriaOptions"
        Me.pnlCriteriaOptions.Size = New System.Drawing.Size(324, 205)
        Me.pnlCriteriaOptions.TabIndex = 39
        '
        'chkMainOptions
        '
        Me.chkMainOptions.Location = New System.Drawing.Point(1, 1)
        Me.chkMainOptions.Name = "chkMainOptions"
        Me.chkMainOptions.Properties.Caption = "Show in Main Window - Report Criteria Options"
        Me.chkMainOptions.Size = New System.Drawing.Size(250, 19)
        Me.chkMainOptions.TabIndex = 40
        Me.chkMainOptions.ToolTip = "This will list the report in the main application window under the Reports menu"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(305, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(18, 18)
        Me.PictureEdit1.TabIndex = 39
        Me.PictureEdit1.ToolTip = resources.GetString("PictureEdit1.ToolTip")
        '
        'gcCriteria
        '
        Me.gcCriteria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCriteria.Location = New System.Drawing.Point(2, 20)
        Me.gcCriteria.MainView = Me.gvCriteria
        Me.gcCriteria.Margin = New System.Windows.Forms.Padding(5)
        Me.gcCriteria.Name = "gcCriteria"
        Me.gcCriteria.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rbteCriteria})
        Me.gcCriteria.Size = New System.Drawing.Size(320, 183)
        Me.gcCriteria.TabIndex = 38
        Me.gcCriteria.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCriteria})
        '
        'gvCriteria
        '
        Me.gvCriteria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gvCriteria.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTitle, Me.colCriteria})
        Me.gvCriteria.GridControl = Me.gcCriteria
        Me.gvCriteria.Name = "gvCriteria"
        Me.gvCriteria.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.gvCriteria.OptionsView.ShowGroupPanel = False
        Me.gvCriteria.OptionsView.ShowIndicator = False
        '
        'colTitle
        '
        Me.colTitle.Caption = "Title"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 0
        '
        'colCriteria
        '
        Me.colCriteria.Caption = "Criteria"
        Me.colCriteria.ColumnEdit = Me.rbteCriteria
        Me.colCriteria.FieldName = "Criteria"
        Me.colCriteria.Name = "colCriteria"
        Me.colCriteria.Visible = True
        Me.colCriteria.VisibleIndex = 1
        '
        'rbteCriteria
        '
        Me.rbteCriteria.AutoHeight = False
        Me.rbteCriteria.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.rbteCriteria.Name = "rbteCriteria"
        Me.rbteCriteria.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.Location = New System.Drawing.Point(75, 26)
        Me.txtTitle.MinimumSize = New System.Drawing.Size(180, 0)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(264, 20)
        Me.txtTitle.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(9, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Report Title:"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(361, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 481)
        Me.barDockControlBottom.Size = New System.Drawing.Size(361, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 481)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(361, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 481)
        '
        'ucReportInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "ucReportInfo"
        Me.Size = New System.Drawing.Size(361, 481)
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDetailed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowInMonitor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDataType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcRoles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRoles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbtneRole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlReportVisibility, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReportVisibility.ResumeLayout(False)
        CType(Me.chkDraft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCriteriaOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCriteriaOptions.ResumeLayout(False)
        CType(Me.chkMainOptions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbteCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkMain As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDetailed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkShowInMonitor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtDataType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents pnlReportVisibility As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkDraft As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlCriteriaOptions As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcCriteria As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCriteria As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCriteria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rbteCriteria As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents chkMainOptions As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcRoles As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvRoles As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRoleTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rbtneRole As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
