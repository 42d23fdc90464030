Imports DevExpress.XtraEditors

Namespace xUtils
Public Module Messages
    ''' <summary>
    ''' Shows the message in an error box.
    ''' </summary>
    Public Sub xError(ByVal message As String)
        XtraMessageBox.Show(message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Module
End Namespace
