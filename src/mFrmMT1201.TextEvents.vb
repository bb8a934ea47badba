' Reformats the postal code box when it loses focus, after calling subZIPMF_Get, and selects all
' text in whichever text box raises the click handler.
Partial Public Class mFrmMT1201
    Inherits System.Windows.Forms.Form

    '----------------------------------------------
    '　名　称：郵便番号Textboxのfocus lost時処理
    '----------------------------------------------
    Private Sub txt郵便番号_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt郵便番号.LostFocus
        Call subZIPMF_Get()
        Dim W_txt郵便番号 As String = txt郵便番号.Text.Replace("-", "") '郵便番号
        ' VB string comparison treats Nothing as empty, so a blank or hyphen-only entry exits and
        ' leaves the box unchanged.
        If W_txt郵便番号 = Nothing Then
            Exit Sub
        End If

        txt郵便番号.Text = W_txt郵便番号
        ' For example, "1234567" becomes "123-4567"; Mid from position 4 takes up to seven of the
        ' remaining characters.
        txt郵便番号.Text = Mid(W_txt郵便番号, 1, 3) & "-" & Mid(W_txt郵便番号, 4, 7)
    End Sub

    '--------------------------------------
    '　名　称：TextBox全選択
    '--------------------------------------
    Private Sub subTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub txt棚卸伝票行数_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt棚卸伝票行数.TextChanged

    End Sub
End Class
