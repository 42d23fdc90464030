' Stand-in for the component library: the message box, written from the project's callers. It is a
' small modal form of its own (so it can be found in Application.OpenForms and answered).

Namespace DevExpress.XtraEditors

    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(text As String) As DialogResult
            Return Show(text, "", MessageBoxButtons.OK, MessageBoxIcon.None)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return Show(text, caption, MessageBoxButtons.OK, MessageBoxIcon.None)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return Show(text, caption, buttons, MessageBoxIcon.None)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using frm As New XtraMessageBoxForm(text, caption, buttons, icon)
                Return frm.ShowDialog(Form.ActiveForm)
            End Using
        End Function
    End Class

    ''' <summary>The message box window: the text, an icon and one button per possible answer.</summary>
    Public Class XtraMessageBoxForm
        Inherits Form

        Public Sub New(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon)
            Me.Text = caption
            FormBorderStyle = FormBorderStyle.FixedDialog
            MinimizeBox = False
            MaximizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            Dim left = 12
            Dim img = IconFor(icon)
            If img IsNot Nothing Then
                Controls.Add(New PictureBox With {.Image = img.ToBitmap(), .Location = New Point(12, 12), .Size = New Size(32, 32)})
                left = 56
            End If
            Dim textSize = TextRenderer.MeasureText(text, Font, New Size(420, 0), TextFormatFlags.WordBreak) + New Size(8, 8)
            Dim lbl As New Label With {.Name = "lblMessage", .Text = text, .Size = textSize, .Location = New Point(left, 14)}
            Controls.Add(lbl)
            Dim answers = AnswersFor(buttons)
            Dim top = Math.Max(56, 14 + textSize.Height + 16)
            Dim buttonsWidth = answers.Length * 81 - 6
            ClientSize = New Size(Math.Max(left + textSize.Width + 16, buttonsWidth + 24), top + 35)
            Dim x = (ClientSize.Width - buttonsWidth) \ 2
            For Each answer In answers
                ' The button captions are the DialogResult names, such as "OK" or "Retry", not the
                ' localized strings that the library's message box shows.
                Dim btn As New Button With {.Text = answer.ToString(), .Name = "btn" & answer.ToString(), .DialogResult = answer,
                    .Location = New Point(x, top), .Size = New Size(75, 23)}
                Controls.Add(btn)
                If AcceptButton Is Nothing Then AcceptButton = btn
                If answer = DialogResult.Cancel OrElse answers.Length = 1 Then CancelButton = btn
                x += 81
            Next
        End Sub

        Private Shared Function AnswersFor(buttons As MessageBoxButtons) As DialogResult()
            Select Case buttons
                Case MessageBoxButtons.OKCancel : Return {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : Return {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.YesNoCancel : Return {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.RetryCancel : Return {DialogResult.Retry, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : Return {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case Else : Return {DialogResult.OK}
            End Select
        End Function

        Private Shared Function IconFor(icon As MessageBoxIcon) As Icon
            Select Case icon
                Case MessageBoxIcon.Question : Return SystemIcons.Question
                Case MessageBoxIcon.Exclamation : Return SystemIcons.Exclamation
                Case MessageBoxIcon.Error : Return SystemIcons.Error
                Case MessageBoxIcon.Information : Return SystemIcons.Information
                Case Else : Return Nothing
            End Select
        End Function
    End Class

End Namespace
