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
    End Sub

End Class
