Namespace Reports
''' <summary>
''' Lists the persistent classes of Expand.Data.Objects by title; SelectedDataType is the one chosen
''' with OK (or a double click).
''' </summary>
Public Class frmSelectReportDataType
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' IntegralHeight is off, so the list fills its docked area exactly.
    ''' </summary>
    Friend WithEvents lstTypes As New ListBox With {.Name = "lstTypes", .Dock = DockStyle.Fill, .IntegralHeight = False}
    Friend WithEvents btnOK As New DevExpress.XtraEditors.SimpleButton With {.Name = "btnOK", .Text = "OK", .Location = New Point(130, 8)}
    Friend WithEvents btnCancel As New DevExpress.XtraEditors.SimpleButton With {.Name = "btnCancel", .Text = "Cancel", .Location = New Point(210, 8), .DialogResult = DialogResult.Cancel}

    Private fSelectedDataType As Type
    Public ReadOnly Property SelectedDataType As Type
        Get
            Return fSelectedDataType
        End Get
    End Property

    Public Sub New()
        Text = "Select Report Data Type"
        ClientSize = New Size(300, 360)
        StartPosition = FormStartPosition.CenterParent
        Dim pnlButtons As New Panel With {.Dock = DockStyle.Bottom, .Height = 40}
        pnlButtons.Controls.AddRange(New Control() {btnOK, btnCancel})
        Controls.Add(lstTypes)
        ' The button panel is added last, so WinForms docks it to the bottom first and the list
        ' fills the space left above it.
        Controls.Add(pnlButtons)
        AcceptButton = btnOK
        CancelButton = btnCancel

        Dim types As New BmsReportDataTypeCollection
        ' Only the assembly that defines BaseObject is scanned.
        For Each t In GetType(Data.BaseObject).Assembly.GetTypes()
            ' The namespace must match exactly, so nested namespaces are left out, and
            ' IsSubclassOf leaves out BaseObject itself.
            If t.Namespace = "Expand.Data.Objects" AndAlso Not t.IsAbstract AndAlso t.IsSubclassOf(GetType(Data.BaseObject)) Then
                types.Add(New BmsReportDataType(t))
            End If
        Next
        types.Sort()
        lstTypes.DataSource = types
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, lstTypes.DoubleClick
        Dim item = TryCast(lstTypes.SelectedItem, BmsReportDataType)
        ' With nothing selected, the dialog stays open and SelectedDataType keeps its value, which
        ' is Nothing until an OK.
        If item Is Nothing Then Return
        fSelectedDataType = item.DataType
        ' Setting DialogResult closes the modal dialog with OK.
        DialogResult = DialogResult.OK
    End Sub
End Class
End Namespace
