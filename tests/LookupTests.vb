Public Class LookupTests

    ' Job 6: leaving the postal code box fills the empty address boxes (those of a new company)
    ' and leaves a typed one alone. (Tab would move into the empty address box, which the form
    ' fills with 0 on arrival, so the test leaves for the telephone box.)
    <Fact>
    Public Sub Postal_code_fills_the_empty_address_boxes()
        Reset("Xml会社", "2")
        Run("LookupTests.PostalCode")
    End Sub

    Public Shared Sub PostalCode()
        SaveTests.AcceptRegistration()
        Dim f As Form = MainForm()
        Enter(f, "txt郵便番号", "1500001")
        FocusBox(f, "txt電話番号")
        Assert.Equal("150-0001", Box(f, "txt郵便番号").Text)
        Assert.Equal("東京都渋谷区", Box(f, "txt住所1").Text)
        Assert.Equal("神宮前", Box(f, "txt住所2").Text)

        Enter(f, "txt住所1", "大阪市内")
        Enter(f, "txt郵便番号", "5300001")
        FocusBox(f, "txt電話番号")
        Assert.Equal("大阪市内", Box(f, "txt住所1").Text)
        Assert.Equal("神宮前", Box(f, "txt住所2").Text)
    End Sub

    ' An unknown code and an empty box both say the code does not exist.
    <Fact>
    Public Sub Unknown_or_empty_postal_code_does_not_exist()
        Reset()
        Run("LookupTests.PostalCodeUnknown")
    End Sub

    Public Shared Sub PostalCodeUnknown()
        Dim f As Form = MainForm()
        For Each strCode As String In {"9999999", vbBack}
            Enter(f, "txt郵便番号", strCode)
            PressAsync(f, Keys.Tab)
            Answer(DialogResult.OK, "入力された郵便番号は存在しません。")
        Next
    End Sub

    ' Job 7: Home on the postal code box lists the postal code master; the chosen code comes back.
    <Fact>
    Public Sub Home_on_the_postal_code_box_lists_the_codes()
        Reset()
        Run("LookupTests.PostalCodeList")
    End Sub

    Private Shared Function Pick(ByVal strCode As String) As Form
        Dim dlg As Form = WaitForm("mfrmMASTER_GET")
        OnUI(dlg, Function()
                      Dim lvw As ListView = dlg.Controls.OfType(Of ListView)().First()
                      lvw.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = strCode).Selected = True
                      Return lvw.Items.Count
                  End Function)
        Return dlg
    End Function

    Public Shared Sub PostalCodeList()
        Dim f As Form = MainForm()
        FocusBox(f, "txt郵便番号")
        PressAsync(f, Keys.Home)
        Dim dlg As Form = Pick("5300001")
        Assert.Equal("1000001|1500001|4600001|5300001", OnUI(dlg, Function() String.Join("|", dlg.Controls.OfType(Of ListView)().First().Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))))
        Press(dlg, Keys.Enter)
        WaitForm("mfrmMASTER_GET", blnGone:=True)
        Sync()
        Assert.Equal("530-0001", Box(f, "txt郵便番号").Text)
    End Sub

    ' Job 8: Shift+F1 lists the staff; the chosen operator, with the right password, takes over
    ' the header, the field levels and, on closing, the settings.
    <Fact>
    Public Sub Change_of_operator_asks_the_password_and_follows_the_level()
        Reset()
        Run("LookupTests.Operator")
        Dim doc = System.Xml.Linq.XDocument.Load(SettingsFile)
        Assert.Equal("000002", doc.Root.Element("Xml担当者").Value)
        Assert.Equal("1", doc.Root.Element("Xml担当Level").Value)
    End Sub

    Private Shared Sub ChooseOperator(ByVal f As Form, ByVal strCode As String, ByVal strPassWord As String)
        Press(f, Keys.ShiftKey, blnUp:=False)
        PressAsync(f, Keys.F1)
        Press(Pick(strCode), Keys.Enter)
        PassWord(strPassWord)
    End Sub

    Public Shared Sub [Operator]()
        Dim f As Form = MainForm()
        Assert.False(Box(f, "txt特売売価限度").Visible)
        ChooseOperator(f, "2", "1234")
        Release(f, Keys.ShiftKey)
        Assert.Equal("2", Header(f, 8))
        Assert.Equal("佐藤花子", Header(f, 9))
        Assert.True(Box(f, "txt特売売価限度").Visible)
    End Sub

    ' A wrong password says so, opens the list again, and the operator in force stays; an operator
    ' with no staff row is named as such.
    <Fact>
    Public Sub Wrong_password_or_unknown_operator_keeps_the_operator_out()
        Reset()
        Run("LookupTests.OperatorWrongPassword")
        Reset("Xml担当者", "000009")
        Run("LookupTests.OperatorUnknown")
    End Sub

    Public Shared Sub OperatorWrongPassword()
        Dim f As Form = MainForm()
        ChooseOperator(f, "2", "1111")
        Answer(DialogResult.OK, "パスワードが違います。担当者入力できません")
        Press(WaitForm("mfrmMASTER_GET"), Keys.Escape)
        WaitForm("mfrmMASTER_GET", blnGone:=True)
        Release(f, Keys.ShiftKey)
        Assert.Equal("山田太郎", Header(f, 9))
        Assert.Equal(1L, CLng(Glob("glngIni担当者")))
        Assert.False(Box(f, "txt特売売価限度").Visible)
    End Sub

    Public Shared Sub OperatorUnknown()
        Assert.Equal("担当者未登録", Header(MainForm(), 9))
    End Sub

End Class
