Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportPreviewFilter
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.chkDetail = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMonitor = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMain = New DevExpress.XtraEditors.CheckEdit()
        Me.txtDetail = New DevExpress.XtraEditors.TextEdit()
        Me.luMain = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlDetail = New DevExpress.XtraEditors.PanelControl()
        Me.lblDetail = New DevExpress.XtraEditors.LabelControl()
        Me.pnlMonitor = New DevExpress.XtraEditors.PanelControl()
        Me.lblMonitor = New DevExpress.XtraEditors.LabelControl()
        Me.btneMonitor = New DevExpress.XtraEditors.ButtonEdit()
        Me.pnlMain = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlButton = New DevExpress.XtraEditors.PanelControl()
        CType(Me.chkDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMonitor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.luMain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDetail.SuspendLayout()
        CType(Me.pnlMonitor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMonitor.SuspendLayout()
        CType(Me.btneMonitor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.pnlButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkDetail
        '
        Me.chkDetail.Location = New System.Drawing.Point(3, 3)
        Me.chkDetail.Name = "chkDetail"
        Me.chkDetail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkDetail.Properties.Appearance.Options.UseFont = True
        Me.chkDetail.Properties.AutoWidth = True
        Me.chkDetail.Properties.Caption = "Detail Report"
        Me.chkDetail.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDetail.Properties.RadioGroupIndex = 1
        Me.chkDetail.Size = New System.Drawing.Size(97, 19)
        Me.chkDetail.TabIndex = 0
        Me.chkDetail.TabStop = False
        '
        'chkMonitor
        '
        Me.chkMonitor.Location = New System.Drawing.Point(3, 3)
        Me.chkMonitor.Name = "chkMonitor"
        Me.chkMonitor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkMonitor.Properties.Appearance.Options.UseFont = True
        Me.chkMonitor.Properties.AutoWidth = True
        Me.chkMonitor.Properties.Caption = "Monitor Report"
        Me.chkMonitor.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMonitor.Properties.RadioGroupIndex = 1
        Me.chkMonitor.Size = New System.Drawing.Size(108, 19)
        Me.chkMonitor.TabIndex = 1
        Me.chkMonitor.TabStop = False
        '
        'chkMain
        '
        Me.chkMain.Location = New System.Drawing.Point(3, 3)
        Me.chkMain.Name = "chkMain"
        Me.chkMain.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkMain.Properties.Appearance.Options.UseFont = True
        Me.chkMain.Properties.AutoWidth = True
        Me.chkMain.Properties.Caption = "Main Window Report"
        Me.chkMain.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMain.Properties.RadioGroupIndex = 1
        Me.chkMain.Size = New System.Drawing.Size(138, 19)
        Me.chkMain.TabIndex = 2
        Me.chkMain.TabStop = False
        '
        'txtDetail
        '
        Me.txtDetail.Location = New System.Drawing.Point(164, 25)
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(75, 20)
        Me.txtDetail.TabIndex = 3
        '
        'luMain
        '
        Me.luMain.Location = New System.Drawing.Point(127, 25)
        Me.luMain.Name = "luMain"
        Me.luMain.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.luMain.Size = New System.Drawing.Size(214, 20)
        Me.luMain.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(9, 15)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(266, 15)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'pnlDetail
        '
        Me.pnlDetail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Controls.Add(Me.chkDetail)
        Me.pnlDetail.Controls.Add(Me.txtDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDetail.Location = New System.Drawing.Point(0, 0)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(351, 56)
        Me.pnlDetail.TabIndex = 7
        '
        'lblDetail
        '
        Me.lblDetail.Location = New System.Drawing.Point(21, 28)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(137, 13)
        Me.lblDetail.TabIndex = 4
        Me.lblDetail.Text = "Specify record ID to preview"
        '
        'pnlMonitor
        '
        Me.pnlMonitor.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlMonitor.Controls.Add(Me.lblMonitor)
        Me.pnlMonitor.Controls.Add(Me.btneMonitor)
        Me.pnlMonitor.Controls.Add(Me.chkMonitor)
        Me.pnlMonitor.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMonitor.Location = New System.Drawing.Point(0, 56)
        Me.pnlMonitor.Name = "pnlMonitor"
        Me.pnlMonitor.Size = New System.Drawing.Size(351, 56)
        Me.pnlMonitor.TabIndex = 8
        '
        'lblMonitor
        '
        Me.lblMonitor.Location = New System.Drawing.Point(20, 28)
        Me.lblMonitor.Name = "lblMonitor"
        Me.lblMonitor.Size = New System.Drawing.Size(60, 13)
        Me.lblMonitor.TabIndex = 5
        Me.lblMonitor.Text = "Specify filter"
        '
        'btneMonitor
        '
        Me.btneMonitor.Location = New System.Drawing.Point(86, 25)
        Me.btneMonitor.Name = "btneMonitor"
        Me.btneMonitor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btneMonitor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.btneMonitor.Size = New System.Drawing.Size(255, 20)
        Me.btneMonitor.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlMain.Controls.Add(Me.LabelControl3)
        Me.pnlMain.Controls.Add(Me.chkMain)
        Me.pnlMain.Controls.Add(Me.luMain)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMain.Location = New System.Drawing.Point(0, 112)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(351, 56)
        Me.pnlMain.TabIndex = 9
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(20, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(101, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Specify which criteria"
        '
        'pnlButton
        '
        Me.pnlButton.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlButton.Controls.Add(Me.btnOK)
        Me.pnlButton.Controls.Add(Me.btnCancel)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlButton.Location = New System.Drawing.Point(0, 168)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(351, 44)
        Me.pnlButton.TabIndex = 10
        '
        'frmReportPreviewFilter
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(351, 244)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlButton)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlMonitor)
        Me.Controls.Add(Me.pnlDetail)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmReportPreviewFilter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report Data"
        CType(Me.chkDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMonitor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.luMain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDetail.ResumeLayout(False)
        Me.pnlDetail.PerformLayout()
        CType(Me.pnlMonitor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMonitor.ResumeLayout(False)
        Me.pnlMonitor.PerformLayout()
        CType(Me.btneMonitor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.pnlButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkDetail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMonitor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMain As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtDetail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents luMain As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlDetail As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlMonitor As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblDetail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMonitor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btneMonitor As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
