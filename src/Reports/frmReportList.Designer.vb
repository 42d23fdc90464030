Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReportList
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportList))
        Me.gcReports = New DevExpress.XtraGrid.GridControl()
        Me.gvReports = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIsImport = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsAuditing = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsAuditingAsync = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHasErrors = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsModified = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsNew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedByFullName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastModifiedOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDisplayName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDataType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCriteria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsDetail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsMain = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnOpen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.chkDescriptions = New DevExpress.XtraEditors.CheckEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.colIsMonitor = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.gcReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.chkDescriptions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcReports
        '
        Me.gcReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcReports.Location = New System.Drawing.Point(0, 0)
        Me.gcReports.MainView = Me.gvReports
        Me.gcReports.Name = "gcReports"
        Me.gcReports.ShowOnlyPredefinedDetails = True
        Me.gcReports.Size = New System.Drawing.Size(611, 445)
        Me.gcReports.TabIndex = 1
        Me.gcReports.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReports})
        '
        'gvReports
        '
        Me.gvReports.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gvReports.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIsImport, Me.colIsAuditing, Me.colIsAuditingAsync, Me.GridColumn1, Me.GridColumn2, Me.colHasErrors, Me.colGUID, Me.colIsModified, Me.colIsNew, Me.GridColumn3, Me.GridColumn4, Me.colCreatedByFullName, Me.GridColumn5, Me.GridColumn6, Me.colCreatedOn, Me.GridColumn7, Me.GridColumn8, Me.colLastModifiedOn, Me.colDisplayName, Me.colDataType, Me.colCriteria, Me.colIsDetail, Me.colIsMain, Me.colVersion, Me.colIsMonitor})
        Me.gvReports.GridControl = Me.gcReports
        Me.gvReports.GroupCount = 1
        Me.gvReports.Name = "gvReports"
        Me.gvReports.OptionsBehavior.Editable = False
        Me.gvReports.OptionsDetail.EnableMasterViewMode = False
        Me.gvReports.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvReports.OptionsSelection.MultiSelect = True
        Me.gvReports.OptionsView.ShowGroupPanel = False
        Me.gvReports.PreviewFieldName = "Description"
        Me.gvReports.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDataType, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colIsImport
        '
        Me.colIsImport.FieldName = "IsImport"
        Me.colIsImport.Name = "colIsImport"
        '
        'colIsAuditing
        '
        Me.colIsAuditing.FieldName = "IsAuditing"
        Me.colIsAuditing.Name = "colIsAuditing"
        '
        'colIsAuditingAsync
        '
        Me.colIsAuditingAsync.FieldName = "IsAuditingAsync"
        Me.colIsAuditingAsync.Name = "colIsAuditingAsync"
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "CurrentLock!"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "CurrentLock!Key"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        '
        'colHasErrors
        '
        Me.colHasErrors.FieldName = "HasErrors"
        Me.colHasErrors.Name = "colHasErrors"
        Me.colHasErrors.OptionsColumn.ReadOnly = True
        '
        'colGUID
        '
        Me.colGUID.FieldName = "GUID"
        Me.colGUID.Name = "colGUID"
        '
        'colIsModified
        '
        Me.colIsModified.FieldName = "IsModified"
        Me.colIsModified.Name = "colIsModified"
        Me.colIsModified.OptionsColumn.ReadOnly = True
        '
        'colIsNew
        '
        Me.colIsNew.FieldName = "IsNew"
        Me.colIsNew.Name = "colIsNew"
        Me.colIsNew.OptionsColumn.ReadOnly = True
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "CurrentUser!"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "CurrentUser!Key"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        '
        'colCreatedByFullName
        '
        Me.colCreatedByFullName.FieldName = "CreatedByFullName"
        Me.colCreatedByFullName.Name = "colCreatedByFullName"
        Me.colCreatedByFullName.OptionsColumn.ReadOnly = True
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "CreatedBy!"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "CreatedBy!Key"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'colCreatedOn
        '
        Me.colCreatedOn.FieldName = "CreatedOn"
        Me.colCreatedOn.Name = "colCreatedOn"
        '
        'GridColumn7
        '
        Me.GridColumn7.FieldName = "LastModifiedBy!"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.FieldName = "LastModifiedBy!Key"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'colLastModifiedOn
        '
        Me.colLastModifiedOn.FieldName = "LastModifiedOn"
        Me.colLastModifiedOn.Name = "colLastModifiedOn"
        '
        'colDisplayName
        '
        Me.colDisplayName.FieldName = "Title"
        Me.colDisplayName.Name = "colDisplayName"
        Me.colDisplayName.OptionsColumn.AllowShowHide = False
        Me.colDisplayName.Visible = True
        Me.colDisplayName.VisibleIndex = 0
        Me.colDisplayName.Width = 292
        '
        'colDataType
        '
        Me.colDataType.FieldName = "DataType"
        Me.colDataType.Name = "colDataType"
        '
        'colCriteria
        '
        Me.colCriteria.Caption = "Criterias"
        Me.colCriteria.FieldName = "colCriteria"
        Me.colCriteria.Name = "colCriteria"
        Me.colCriteria.OptionsColumn.FixedWidth = True
        Me.colCriteria.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colCriteria.Visible = True
        Me.colCriteria.VisibleIndex = 1
        Me.colCriteria.Width = 120
        '
        'colIsDetail
        '
        Me.colIsDetail.FieldName = "IsDetail"
        Me.colIsDetail.Name = "colIsDetail"
        Me.colIsDetail.OptionsColumn.FixedWidth = True
        Me.colIsDetail.Visible = True
        Me.colIsDetail.VisibleIndex = 2
        Me.colIsDetail.Width = 60
        '
        'colIsMain
        '
        Me.colIsMain.FieldName = "IsMain"
        Me.colIsMain.Name = "colIsMain"
        Me.colIsMain.OptionsColumn.FixedWidth = True
        Me.colIsMain.Visible = True
        Me.colIsMain.VisibleIndex = 3
        Me.colIsMain.Width = 60
        '
        'colVersion
        '
        Me.colVersion.FieldName = "Version"
        Me.colVersion.Name = "colVersion"
        Me.colVersion.OptionsColumn.FixedWidth = True
        Me.colVersion.Visible = True
        Me.colVersion.VisibleIndex = 5
        Me.colVersion.Width = 60
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 1
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(611, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 480)
        Me.barDockControlBottom.Size = New System.Drawing.Size(611, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 480)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(611, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 480)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Edit"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnOpen)
        Me.PanelControl1.Controls.Add(Me.btnImport)
        Me.PanelControl1.Controls.Add(Me.chkDescriptions)
        Me.PanelControl1.Controls.Add(Me.btnRefresh)
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.btnOK)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 445)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(611, 35)
        Me.PanelControl1.TabIndex = 6
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(86, 6)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnOpen.TabIndex = 5
        Me.btnOpen.Text = "&Open File..."
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(5, 6)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 23)
        Me.btnImport.TabIndex = 4
        Me.btnImport.Text = "&Import..."
        '
        'chkDescriptions
        '
        Me.chkDescriptions.Location = New System.Drawing.Point(203, 8)
        Me.chkDescriptions.MenuManager = Me.BarManager1
        Me.chkDescriptions.Name = "chkDescriptions"
        Me.chkDescriptions.Properties.AutoWidth = True
        Me.chkDescriptions.Properties.Caption = "Show Descriptions"
        Me.chkDescriptions.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDescriptions.Size = New System.Drawing.Size(109, 19)
        Me.chkDescriptions.TabIndex = 3
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(331, 6)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "&Refresh"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(529, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Cancel"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(430, 6)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "&OK"
        '
        'colIsMonitor
        '
        Me.colIsMonitor.Caption = "Is Monitor"
        Me.colIsMonitor.Name = "colIsMonitor"
        Me.colIsMonitor.OptionsColumn.FixedWidth = True
        Me.colIsMonitor.Visible = True
        Me.colIsMonitor.VisibleIndex = 4
        Me.colIsMonitor.Width = 60
        '
        'frmReportList
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(611, 480)
        Me.Controls.Add(Me.gcReports)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReportList"
        Me.Text = "Report List"
        CType(Me.gcReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.chkDescriptions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcReports As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvReports As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIsImport As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsAuditing As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsAuditingAsync As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasErrors As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsModified As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsNew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedByFullName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastModifiedOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDisplayName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDataType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCriteria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsDetail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsMain As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkDescriptions As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colIsMonitor As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
