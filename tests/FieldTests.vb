Public Class FieldTests

    ' Job 11: range, date and closing-day checks on leaving a box, Enter to the next field, the
    ' help line of the focused field.
    <Fact>
    Public Sub Leaving_a_box_checks_and_formats_its_value()
        Reset()
        Run("FieldTests.Checks")
    End Sub

    Public Shared Sub Checks()
        Dim f As Form = MainForm()
        Enter(f, "txt期首", "13")
        Assert.Equal("期首月を入力してください（1-12）", Field(Of Label)(f, "lblMemo1").Text)
        PressAsync(f, Keys.Tab)
        Answer(DialogResult.OK, "入力は 1-12　です。")
        AssertFocus(f, "txt期首")
        Assert.True(NnsTextBox.NnsTextBox.NnsErrValueSh)
        Type(f, "12" & vbCr)
        AssertFocus(f, "txt発注連番")
        Assert.False(NnsTextBox.NnsTextBox.NnsErrValueSh)

        Enter(f, "txt締日", "31")
        PressAsync(f, Keys.Tab)
        Answer(DialogResult.OK, " 締日を設定してください 月末(99)です。")
        AssertFocus(f, "txt締日")
        Type(f, vbBack & vbBack)                ' an empty box is refused the same way
        PressAsync(f, Keys.Tab)
        Answer(DialogResult.OK, " 締日を設定してください 月末(99)です。")
        AssertFocus(f, "txt締日")
        Type(f, "99" & vbCr)
        Assert.Equal("99", Box(f, "txt締日").Text)

        Enter(f, "txt入力禁止日_仕入", "20261332")
        PressAsync(f, Keys.Tab)
        Answer(DialogResult.OK, "入力は　日付 までです。")
        AssertFocus(f, "txt入力禁止日_仕入")
        Enter(f, "txt入力禁止日_仕入", "20261215" & vbCr)
        Assert.Equal("2026/12/15", Box(f, "txt入力禁止日_仕入").Text)
    End Sub

    ' Typing: allowed characters, the Shift_JIS byte limit, digits only in numeric boxes; a time
    ' box shows hh:mm.
    <Fact>
    Public Sub Typing_keeps_to_the_allowed_characters_and_length()
        Reset()
        Run("FieldTests.Typing")
    End Sub

    Public Shared Sub Typing()
        Dim f As Form = MainForm()
        Enter(f, "txt電話番号", "03a-1b2")
        Assert.Equal("03-12", Box(f, "txt電話番号").Text)
        Enter(f, "txt発注連番", "1x2")
        Assert.Equal("12", Box(f, "txt発注連番").Text)
        Enter(f, "txt会社名", New String("あ"c, 30))
        Assert.Equal(New String("あ"c, 25), Box(f, "txt会社名").Text)
        Enter(f, "txt自動更新開始時間", "2400")
        PressAsync(f, Keys.Tab)
        Answer(DialogResult.OK, "入力は　時間 です。")
        Enter(f, "txt自動更新開始時間", "745" & vbCr)
        Assert.Equal("07:45", Box(f, "txt自動更新開始時間").Text)
    End Sub

End Class
