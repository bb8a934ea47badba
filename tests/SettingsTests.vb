Public Class SettingsTests

    ' Job 9: Shift+F5 opens the settings behind the supervisor password; a wrong one closes it.
    <Fact>
    Public Sub Settings_open_only_with_the_supervisor_password()
        Reset()
        Run("SettingsTests.Settings")
    End Sub

    Public Shared Sub Settings()
        Dim f As Form = MainForm()
        Press(f, Keys.ShiftKey, blnUp:=False)
        PressAsync(f, Keys.F5)
        WaitForm("FrmMT1201_設定")
        PassWord("1")
        Answer(DialogResult.OK, "パスワードが違います。処理を終了します。")
        WaitForm("FrmMT1201_設定", blnGone:=True)
        WaitUntil(Function() KeyTexts(f).StartsWith("F1 終了"))

        Press(f, Keys.ShiftKey, blnUp:=False)
        PressAsync(f, Keys.F5)
        Dim dlg As Form = WaitForm("FrmMT1201_設定")
        PassWord("9999")
        Assert.Equal("＜＜ システムマスター メンテナンス　設定 ＞＞", Header(dlg, 0))
        Assert.True(OnUI(dlg, Function() dlg.Visible))
        Press(dlg, Keys.F1, blnUp:=False)       ' the closed dialog is disposed before a key-up
        WaitForm("FrmMT1201_設定", blnGone:=True)
        Release(f, Keys.ShiftKey)
    End Sub

End Class
