''' <summary>
''' Checks the function-key panel in a child run of the program that starts with operator level 9 in
''' the settings. The checks cover the enabled key texts, F8 to deletion mode with its back colour
''' and F7 back to change, the second row while Shift is held and the first after release, F3
''' restoring a typed-over company name, and Tab from txt複数税率 landing on F12. After the harness's F1
''' closes the program, the saved settings must hold operator 000001 at level 3.
''' </summary>
Public Class KeyTests

    ' Job 10: the function keys switch mode, clear, show the second row while Shift is held, and
    ' the operator's level goes back to the settings on closing.
    <Fact>
    Public Sub Function_keys_switch_mode_clear_and_show_the_second_row()
        Reset("Xml担当Level", "9")
        Run("KeyTests.FunctionKeys")
        Dim doc = System.Xml.Linq.XDocument.Load(SettingsFile)
        Assert.Equal("000001", doc.Root.Element("Xml担当者").Value)
        Assert.Equal("3", doc.Root.Element("Xml担当Level").Value)
    End Sub

    Public Shared Sub FunctionKeys()
        Dim f As Form = MainForm()
        Assert.Equal("F1 終了|F3 中止|F7 変更|F8 削除|F12 実行", KeyTexts(f))
        Press(f, Keys.F8)
        Assert.Equal("[ 削除処理 ]", Field(Of Label)(f, "lbl処理区分").Text)
        Assert.Equal(System.Drawing.Color.FromArgb(&HFF, &HBE, &HFF), OnUI(f, Function() f.BackColor))
        Press(f, Keys.F7)
        Assert.Equal("[ 変更処理 ]", Field(Of Label)(f, "lbl処理区分").Text)

        Press(f, Keys.ShiftKey, blnUp:=False)
        Assert.Equal("F1  担当者|F5  設定", KeyTexts(f))
        Release(f, Keys.ShiftKey)
        Assert.Equal("F1 終了|F3 中止|F7 変更|F8 削除|F12 実行", KeyTexts(f))

        Enter(f, "txt会社名", "別の名前")
        Assert.Equal("別の名前", Box(f, "txt会社名").Text)
        Press(f, Keys.F3)
        Assert.Equal("株式会社サンプル商事", Box(f, "txt会社名").Text)

        FocusBox(f, "txt複数税率")
        Press(f, Keys.Tab)
        Assert.Equal("F12" & vbCrLf & "実行", OnUI(f, Function() Field(Of UserControl)(f, "CntFP").ActiveControl.Text))
    End Sub

End Class
