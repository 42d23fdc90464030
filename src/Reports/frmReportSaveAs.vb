Namespace Reports
''' <summary>
''' Asks for the report's title and description before it is saved; chkFile chooses a .bmsreport
''' file instead of the database. OK writes the title and description back to the report.
''' </summary>
Public Class frmReportSaveAs
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtTitle As New DevExpress.XtraEditors.TextEdit With {.Name = "txtTitle", .Location = New Point(85, 10), .Width = 300}
    Friend WithEvents txtDescription As New DevExpress.XtraEditors.MemoEdit With {.Name = "txtDescription", .Location = New Point(85, 38), .Size = New Size(300, 80)}
    ''' <summary>
    ''' Public, unlike the other controls, so the caller can read whether a file was chosen after
    ''' the dialog closes.
    ''' </summary>
    Public WithEvents chkFile As New DevExpress.XtraEditors.CheckEdit With {.Name = "chkFile", .Location = New Point(82, 126), .Width = 300}
    Friend WithEvents btnOK As New DevExpress.XtraEditors.SimpleButton With {.Name = "btnOK", .Text = "OK", .Location = New Point(229, 156)}
    ''' <summary>
    ''' Its DialogResult closes the dialog with Cancel without any handler, leaving the report
    ''' untouched.
    ''' </summary>
    Friend WithEvents btnCancel As New DevExpress.XtraEditors.SimpleButton With {.Name = "btnCancel", .Text = "Cancel", .Location = New Point(310, 156), .DialogResult = DialogResult.Cancel}

    ''' <summary>
    ''' The report whose title and description this dialog edits.
    ''' </summary>
    Private fReport As BmsReport

    Public Sub New(report As BmsReport)
        fReport = report
        Text = "Save Report"
        ClientSize = New Size(400, 190)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        chkFile.Properties.Caption = "Save to a file instead of the database"
        Controls.AddRange(New Control() {New Label With {.Text = "Title:", .Location = New Point(10, 13), .AutoSize = True},
                                         New Label With {.Text = "Description:", .Location = New Point(10, 41), .AutoSize = True},
                                         txtTitle, txtDescription, chkFile, btnOK, btnCancel})
        ' Enter runs btnOK's click, and Escape runs btnCancel.
        AcceptButton = btnOK
        CancelButton = btnCancel
        ' The fields start from the report's current title and description.
        txtTitle.EditValue = report.DisplayName
        txtDescription.EditValue = report.Description
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' EditValue is an Object and is converted on assignment. The report changes only here, on
        ' OK.
        fReport.DisplayName = txtTitle.EditValue
        fReport.Description = txtDescription.EditValue
        ' btnOK has no DialogResult of its own, so setting it here closes the modal dialog after
        ' the values are written.
        DialogResult = DialogResult.OK
    End Sub
End Class
End Namespace
