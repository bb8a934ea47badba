Public Class StartTests

    ' Job 1 and 2: the start path opens company 1 from the settings in change mode.
    <Fact>
    Public Sub Start_shows_the_company_and_the_operator()
        Reset()
        Run("StartTests.Start")
    End Sub

    Public Shared Sub Start()
        Dim f As Form = MainForm()
        Assert.Equal("株式会社サンプル商事", Box(f, "txt会社名").Text)
        Assert.Equal("09:30", Box(f, "txt自動更新開始時間").Text)
        Assert.Equal("1", Header(f, 8))
        Assert.Equal("山田太郎", Header(f, 9))
        Assert.Equal("[ 変更処理 ]", Field(Of Label)(f, "lbl処理区分").Text)
        Dim note As Control = Field(Of Control)(f, "lbl複数税率コメント")   ' hides no other field
        Assert.Empty(OnUI(f, Function() f.Controls.Cast(Of Control)().Where(Function(c) c IsNot note AndAlso c.Visible AndAlso c.Bounds.IntersectsWith(note.Bounds)).Select(Function(c) c.Name).ToArray()))
    End Sub

    ' An unreachable database says so and ends the program.
    <Fact>
    Public Sub Unreachable_database_ends_with_a_message()
        Reset("Xmlオラクル", "Host=localhost;Port=1;Database=mt1201;Username=mt1201;Password=mt1201")
        Run("StartTests.NoDatabase")
    End Sub

    Public Shared Sub NoDatabase()
        WaitForm("MessageBoxForm")
        Finish()
        Answer(DialogResult.OK, "データベースに接続できませんでした。強制終了いたします。")
    End Sub

End Class
