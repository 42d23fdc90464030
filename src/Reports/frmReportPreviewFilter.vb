' Shows a dialog for choosing how to filter a report before preview: by one key value, by a
' predefined criterion from the report's list, or by a filter string built in the DevExpress
' filter editor. The constructor takes the report from the designer's active panel, and SetOptions
' shows only the panels that report enables. The OK handler checks the chosen option before
' closing the dialog. GetCriteria then turns the checked option into a criteria string.
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UserDesigner

Namespace Reports
Public Class frmReportPreviewFilter

    Dim controller As XRDesignMdiController
    ''' <summary>
    ''' Stays Nothing when no design panel is active at construction, and SetOptions then leaves
    ''' every panel as designed.
    ''' </summary>
    Dim report As BmsReport

    Sub New(controller As XRDesignMdiController)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.controller = controller
        If controller.ActiveDesignPanel IsNot Nothing Then
            report = CType(controller.ActiveDesignPanel.Report, BmsReport)
        End If
        SetOptions()
    End Sub

    ''' <summary>
    ''' Each panel's visibility follows its ShowIn flag.
    ''' </summary>
    Private Sub SetOptions()
        'check order - detail, monitor, main
        If report IsNot Nothing Then
            If report.ShowInDetail Then
                pnlDetail.Show()
                'hide checkbox if it is the only option
                If Not report.ShowInMonitor And Not report.ShowInMain Then
                    ' Forcing Checked on the sole option makes GetCriteria and the OK checks treat
                    ' it as chosen without user input.
                    chkDetail.Properties.CheckStyle = CheckStyles.UserDefined
                    chkDetail.Checked = True
                Else
                    chkDetail.Properties.CheckStyle = CheckStyles.Standard
                End If
            Else
                pnlDetail.Hide()
            End If
            If report.ShowInMonitor Then
                pnlMonitor.Show()
                'hide checkbox if it is the only option
                If Not report.ShowInDetail And Not report.ShowInMain Then
                    chkMonitor.Properties.CheckStyle = CheckStyles.UserDefined
                    chkMonitor.Checked = True
                Else
                    chkMonitor.Properties.CheckStyle = CheckStyles.Standard
                End If
            Else
                pnlMonitor.Hide()
            End If
            If report.ShowInMain Then
                pnlMain.Show()
                ' GetCriteria casts the selected item to ReportCriteria, so each entry in
                ' Criterias must be one.
                luMain.Properties.DataSource = report.Criterias
                luMain.Properties.DisplayMember = "Title"
                'hide checkbox if it is the only option
                If Not report.ShowInDetail And Not report.ShowInMonitor Then
                    chkMain.Properties.CheckStyle = CheckStyles.UserDefined
                    chkMain.Checked = True
                Else
                    chkMain.Properties.CheckStyle = CheckStyles.Standard
                End If
            Else
                pnlMain.Hide()
            End If
            ' Ends the client area at the button panel's bottom edge and keeps the width.
            ClientSize = New Drawing.Size(ClientSize.Width, pnlButton.Bottom)
        End If
    End Sub

    ''' <summary>
    ''' Opens the filter string editor on the active report's designer, starting from the text box's
    ''' current value. The result is written back only when it differs.
    ''' </summary>
    Private Sub btneMonitor_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btneMonitor.ButtonClick
        If controller IsNot Nothing AndAlso controller.ActiveDesignPanel IsNot Nothing Then
            Dim edHost As System.ComponentModel.Design.IDesignerHost = TryCast(controller.ActiveDesignPanel.GetService(GetType(System.ComponentModel.Design.IDesignerHost)), System.ComponentModel.Design.IDesignerHost)
            Dim editor As DevExpress.XtraReports.Design.FilterStringEditor = New DevExpress.XtraReports.Design.FilterStringEditor()
            Dim designDocument As DevExpress.XtraReports.UI.XtraReport = controller.ActiveDesignPanel.Report
            Dim componentDesigner As System.ComponentModel.Design.IDesigner = edHost.GetDesigner(designDocument)
            Dim descriptor As System.ComponentModel.PropertyDescriptor = System.ComponentModel.TypeDescriptor.GetProperties(btneMonitor)("EditValue")
            Dim edContext As New DevExpress.Utils.Design.EditorContextHelper(componentDesigner, descriptor, Nothing)
            Dim newValue As Object = editor.EditValue(edContext, edContext, btneMonitor.EditValue)
            If newValue <> btneMonitor.EditValue Then
                btneMonitor.EditValue = newValue
            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks run in order: a checked detail needs an ID, then a checked main needs a selected
    ''' criterion, then at least one box must be ticked if any panel is visible. On failure a
    ''' message is shown and DialogResult is not set, so the form stays open. With no panel visible,
    ''' OK closes without a choice.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If chkDetail.Checked And String.IsNullOrEmpty(txtDetail.EditValue) Then
            XtraMessageBox.Show("Please enter an ID before proceeding")
        ElseIf chkMain.Checked And luMain.EditValue Is Nothing Then
            XtraMessageBox.Show("Please select a Main Window criteria before proceeding")
        ElseIf Not chkMain.Checked And Not chkDetail.Checked And Not chkMonitor.Checked And (pnlMain.Visible Or pnlDetail.Visible Or pnlMonitor.Visible) Then
            XtraMessageBox.Show("Please select an option before proceeding")
        Else
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Checkboxes are read in the order detail, main, monitor, and the first checked one wins.
    ''' Detail builds an equality test on the source class's key property against the entered ID, in
    ''' the form [Key] = value. If none is checked, the result is an empty string.
    ''' </summary>
    Function GetCriteria() As String
        If chkDetail.Checked Then
            Return New BinaryOperator(New OperandProperty(report.SourceCollection.ObjectClassInfo.KeyProperty.Name), New OperandValue(txtDetail.EditValue), BinaryOperatorType.Equal).ToString
        ElseIf chkMain.Checked Then
            Return DirectCast(luMain.EditValue, ReportCriteria).Criteria
        ElseIf chkMonitor.Checked Then
            Return btneMonitor.EditValue
        End If
        Return ""
    End Function

End Class
End Namespace
