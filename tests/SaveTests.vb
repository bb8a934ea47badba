Public Class SaveTests

    Private Shared Function Row(ByVal strColumns As String, ByVal intKaisya As Integer) As String
        Return CStr(Scalar("SELECT concat_ws('|', " & strColumns & ") FROM systm WHERE kaisya = " & intKaisya))
    End Function

    ' Job 3: F12 on a changed company updates its row; the tag number goes to its own column.
    ' The user moves with Enter, so every stored value on the way must pass its box's check.
    <Fact>
    Public Sub Change_updates_the_row()
        Reset()
        Run("SaveTests.Change")
        Assert.Equal("新しい会社|111|200|333", Row("nm, haban, snban, tgban", 1))
    End Sub

    Public Shared Sub Change()
        Dim f As Form = MainForm()
        Type(f, "新しい会社" & vbCr)           ' the start selects 会社名
        For i As Integer = 1 To 9               ' 郵便番号 to 期首
            Type(f, vbCr)
        Next
        AssertFocus(f, "txt発注連番")
        Type(f, "111" & vbCr)
        Type(f, vbCr)
        AssertFocus(f, "txtタグ連番")
        Type(f, "333" & vbCr)
        PressAsync(f, Keys.F12)
        Answer(DialogResult.Yes, "変更登録処理")
        AssertFocus(f, "txt会社名")             ' the program stays and the screen starts over
        Assert.Equal("新しい会社", Box(f, "txt会社名").Text)
    End Sub

    ' A company deleted elsewhere during the change is reported, and nothing is written; the
    ' screen starts over and asks to register it.
    <Fact>
    Public Sub Change_of_a_company_deleted_meanwhile_fails()
        Reset()
        Run("SaveTests.ChangeDeleted")
        Assert.Null(Scalar("SELECT nm FROM systm WHERE kaisya = 1"))
    End Sub

    Public Shared Sub ChangeDeleted()
        Dim f As Form = MainForm()
        Scalar("DELETE FROM systm WHERE kaisya = 1")
        PressAsync(f, Keys.F12)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK, "まだ登録されていません。")
        Answer(DialogResult.OK, "会社番号 : 1 の登録(削除)に失敗しました。")
        Finish()
        Answer(DialogResult.No, "新規登録になります。")
    End Sub

    ' Job 4: a company number with no row asks to register, shows the defaults, and F12 inserts it.
    <Fact>
    Public Sub Register_inserts_the_row()
        Reset("Xml会社", "2")
        Run("SaveTests.Register")
        Assert.Equal("新会社|令和|18|99|4|930|1|1", Row("nm, gengonm, hosei, sime, hajime, s_time, tgban, tanto", 2))
    End Sub

    ' The start looks the company up twice (leaving the company number box, then once more), so
    ' the registration prompt comes twice.
    Friend Shared Sub AcceptRegistration()
        Answer(DialogResult.Yes, "新規登録になります。")
        Answer(DialogResult.Yes, "新規登録になります。")
    End Sub

    Public Shared Sub Register()
        AcceptRegistration()
        Dim f As Form = MainForm()
        Assert.Equal("[ 新規処理 ]", Field(Of Label)(f, "lbl処理区分").Text)
        Assert.Equal("令和", Box(f, "txt元号名").Text)
        Assert.Equal("00:00", Box(f, "txt自動更新開始時間").Text)
        Enter(f, "txt会社名", "新会社")
        FocusBox(f, "txt暦差")
        Type(f, vbCr)
        AssertFocus(f, "txt締日")
        Enter(f, "txt自動更新開始時間", "930" & vbCr)
        PressAsync(f, Keys.F12)
        Answer(DialogResult.Yes, "新規登録処理")
        WaitUntil(Function() Field(Of Label)(f, "lbl処理区分").Text = "[ 変更処理 ]")
        Assert.Equal("[ 変更処理 ]", Field(Of Label)(f, "lbl処理区分").Text)
    End Sub

    ' No to the registration prompt ends the program; a company registered meanwhile is reported.
    <Fact>
    Public Sub Register_refused_or_registered_meanwhile_writes_nothing()
        Reset("Xml会社", "2")
        Run("SaveTests.RegisterNo")
        Assert.Null(Scalar("SELECT nm FROM systm WHERE kaisya = 2"))
        Run("SaveTests.RegisterMeanwhile")
        Assert.Equal("他社", Scalar("SELECT nm FROM systm WHERE kaisya = 2"))
    End Sub

    Public Shared Sub RegisterNo()
        WaitForm("MessageBoxForm")
        Finish()
        Answer(DialogResult.No, "新規登録になります。")
    End Sub

    Public Shared Sub RegisterMeanwhile()
        AcceptRegistration()
        Dim f As Form = MainForm()
        Scalar("CREATE TEMP TABLE other AS SELECT * FROM systm WHERE kaisya = 1; UPDATE other SET kaisya = 2, nm = '他社'; INSERT INTO systm SELECT * FROM other")
        PressAsync(f, Keys.F12)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK, "すでに登録されています。")
        Answer(DialogResult.OK, "会社番号 : 2 の登録(削除)に失敗しました。")
    End Sub

    ' Job 5: F8, F12, the supervisor password deletes the row; the screen starts over and asks to
    ' register the company again.
    <Fact>
    Public Sub Delete_with_the_supervisor_password_deletes_the_row()
        Reset()
        Run("SaveTests.Delete")
        Assert.Null(Scalar("SELECT nm FROM systm WHERE kaisya = 1"))
    End Sub

    Public Shared Sub Delete()
        Dim f As Form = MainForm()
        Press(f, Keys.F8)
        PressAsync(f, Keys.F12)
        Answer(DialogResult.Yes, "削除処理")
        PassWord("9999")
        Finish()
        Answer(DialogResult.No, "新規登録になります。")
    End Sub

    ' A wrong password deletes nothing and says so.
    <Fact>
    Public Sub Delete_with_a_wrong_password_keeps_the_row()
        Reset()
        Run("SaveTests.DeleteWrongPassword")
        Assert.Equal("株式会社サンプル商事", Scalar("SELECT nm FROM systm WHERE kaisya = 1"))
    End Sub

    Public Shared Sub DeleteWrongPassword()
        Dim f As Form = MainForm()
        Press(f, Keys.F8)
        PressAsync(f, Keys.F12)
        Answer(DialogResult.Yes)
        PassWord("1234")
        Answer(DialogResult.OK, "パスワードが違います。処理を終了します。")
        Answer(DialogResult.OK, "会社番号 : 1 の登録(削除)に失敗しました。")
    End Sub

End Class
