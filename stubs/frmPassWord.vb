' Stand-in for the company password-form library (frmPassWord), which can't be had.
' A masked field: Enter accepts, Esc cancels. mintPassWord is the number entered, 0 when the
' entry is empty, not a number, or cancelled.
Namespace frmPassWord

    Public Class mFrmPassWord
        Inherits Form

        Public mintPassWord As Integer
        Private ReadOnly mtxtPass As New TextBox With {.UseSystemPasswordChar = True}

        Public Sub New()
            Text = "パスワード"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ControlBox = False
            KeyPreview = True
            ClientSize = New Size(260, 70)
            Controls.Add(New Label With {.Text = "パスワードを入力してください。", .AutoSize = True, .Location = New Point(12, 10)})
            mtxtPass.SetBounds(12, 34, 236, 22)
            Controls.Add(mtxtPass)
        End Sub

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then
                mtxtPass.Text = ""
                mintPassWord = 0
                mtxtPass.Focus()
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Enter
                    If Not Integer.TryParse(mtxtPass.Text, mintPassWord) Then mintPassWord = 0
                    e.SuppressKeyPress = True
                    Close()
                Case Keys.Escape
                    mintPassWord = 0
                    Close()
            End Select
        End Sub

    End Class

End Namespace
