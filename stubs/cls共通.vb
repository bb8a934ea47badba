' Replacement for the maker's cls共通 library: the password dialog, written from what MT1201
' calls. Enter confirms the typed number, Esc cancels (0).
Namespace cls共通
    Public Class mFrmPassWord
        Inherits Form

        Public mintPassWord As Integer
        Private ReadOnly txtPassWord As New TextBox With {.PasswordChar = "*"c, .Location = New Point(12, 36), .Width = 200, .MaxLength = 9}

        Public Sub New()
            Text = "パスワード"
            ClientSize = New Size(224, 72)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            KeyPreview = True
            Controls.Add(New Label With {.Text = "パスワードを入力してください", .Location = New Point(12, 12), .AutoSize = True})
            Controls.Add(txtPassWord)
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            mintPassWord = 0
            txtPassWord.Text = ""
            txtPassWord.Focus()
            MyBase.OnShown(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then
                mintPassWord = CInt(Val(txtPassWord.Text))
                Close()
            ElseIf e.KeyCode = Keys.Escape Then
                mintPassWord = 0
                Close()
            End If
            MyBase.OnKeyDown(e)
        End Sub

    End Class
End Namespace
