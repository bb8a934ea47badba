' Collects the company-wide settings typed on this form into the single record
' gobjSystm.mudtSYSTM(0) and passes it to gobjSystm to insert, update or delete. Every path first
' stamps the operator from glngIni担当者 and keys the record by the company code mintKaisya. Insert
' and delete reset the record with subシステム_Clear_All before filling it. Update writes over
' whatever the record already holds. Box text is trimmed, blank numeric boxes become 0, other
' numeric text goes through CInt, and the postal code box is rewritten in place in 3-digit-hyphen
' form. Insert fills a field only when its mbln有効 slot is True, update fills its fields with no
' such check, and delete runs only after the password dialog returns the super password.
Option Strict Off
Option Explicit On
Imports NnsTextBox
Partial Public Class mFrmMT1201
    Inherits System.Windows.Forms.Form
#Region "メソッド"
    '----------------------------------------------------------------------
    '機能:新規登録処理
    '引数:なし
    '戻値:True  = 成功
    '     False = 失敗
    '備考:
    '----------------------------------------------------------------------
    Private Function fnc新規登録処理() As Boolean
        ' strWork holds the postal code with its hyphens removed, so the formatted value can be
        ' rebuilt from the bare characters.
        Dim strWork As String

        ' Resetting the shared record first means that any field whose mbln有効 slot is False
        ' reaches fncシステム_新規 with the value the clear left, not a value kept from an earlier load
        ' or edit.
        gobjSystm.subシステム_Clear_All()

        gobjSystm.mlngTANTO = glngIni担当者

        ' All settings are written to element 0 of mudtSYSTM, one row keyed by the company code
        ' set just below.
        With gobjSystm.mudtSYSTM(0)

            .mintKAISYA = mintKaisya

            '会社名
            If mbln有効(2) Then
                .mstrNM = txt会社名.Text.Trim()
            End If

            '郵便番号
            If mbln有効(3) Then
                ' The hyphen is stripped and then put back after the third character, so both
                ' 1234567 and 123-4567 end as 123-4567, in the record and in the box itself.
                ' Mid(strWork, 4, 7) keeps at most seven characters after the hyphen. An empty box
                ' becomes the single character "-", and "12" becomes "12-".
                strWork = txt郵便番号.Text.Replace("-", "")
                txt郵便番号.Text = strWork
                txt郵便番号.Text = Mid(strWork, 1, 3) & "-" & Mid(strWork, 4, 7)
                ' The record takes the reformatted box text, not strWork, so it always carries the
                ' inserted hyphen.
                .mstrZIPCD = txt郵便番号.Text.Trim()
            End If

            '住所1
            If mbln有効(4) Then
                .mstrADDR1 = txt住所1.Text.Trim()
            End If

            '住所2
            If mbln有効(5) Then
                .mstrADDR2 = txt住所2.Text.Trim()
            End If

            '電話番号
            If mbln有効(6) Then
                .mstrTEL = txt電話番号.Text.Trim()
            End If

            'ＦＡＸ
            If mbln有効(7) Then
                .mstrFAX = txtＦＡＸ.Text.Trim()
            End If

            '元号名
            If mbln有効(8) Then
                .mstrGENGONM = txt元号名.Text.Trim()
            End If

            '暦差
            If mbln有効(9) Then
                ' A blank box becomes 0 and never reaches CInt, which raises an exception on an
                ' empty string. The blank test uses the untrimmed text, so a box holding only
                ' spaces passes the test and reaches CInt as an empty string after Trim.
                If txt暦差.Text = "" Then
                    .mintHOSEI = 0
                Else
                    ' CInt rounds fractional text to the nearest whole number, with halves going
                    ' to the even neighbour: "2.5" gives 2 and "3.5" gives 4. Text that is not a
                    ' number raises an exception that this function does not catch.
                    .mintHOSEI = CInt(txt暦差.Text.Trim())
                End If
            End If

            '締日
            If mbln有効(10) Then
                If txt締日.Text = "" Then
                    .mintSIME = 0
                Else
                    .mintSIME = CInt(txt締日.Text.Trim())
                End If
            End If

            '期首
            If mbln有効(11) Then
                If txt期首.Text = "" Then
                    .mintHAJIME = 0
                Else
                    .mintHAJIME = CInt(txt期首.Text.Trim())
                End If
            End If

            '発注連番
            If mbln有効(12) Then
                If txt発注連番.Text = "" Then
                    .mintHABAN = 0
                Else
                    .mintHABAN = CInt(txt発注連番.Text.Trim())
                End If
            End If

            '仕入連番
            If mbln有効(13) Then
                If txt仕入連番.Text = "" Then
                    .mintSNBAN = 0
                Else
                    .mintSNBAN = CInt(txt仕入連番.Text.Trim())
                End If
            End If

            'ﾀｸﾞ連番
            If mbln有効(14) Then
                ' Only this box is trimmed before the blank test, so a box holding only spaces
                ' counts as blank and stores 0.
                If txtタグ連番.Text.Trim() = "" Then
                    .mintTGBAN = 0
                Else
                    .mintTGBAN = CInt(txtタグ連番.Text.Trim())
                End If
            End If

            '移動連番
            If mbln有効(15) Then
                If txt移動連番.Text = "" Then
                    .mintIDBAN = 0
                Else
                    .mintIDBAN = CInt(txt移動連番.Text.Trim())
                End If
            End If

            '売上連番
            If mbln有効(16) Then
                If txt売上連番.Text = "" Then
                    .mintUKBAN = 0
                Else
                    .mintUKBAN = CInt(txt売上連番.Text.Trim())
                End If
            End If

            '請求連番
            If mbln有効(17) Then
                If txt請求連番.Text = "" Then
                    .mintSEIKY = 0
                Else
                    .mintSEIKY = CInt(txt請求連番.Text.Trim())
                End If
            End If

            '棚卸連番
            If mbln有効(18) Then
                If txt棚卸連番.Text = "" Then
                    .mintTNBAN = 0
                Else
                    .mintTNBAN = CInt(txt棚卸連番.Text.Trim())
                End If
            End If

            'ロス処理連番
            If mbln有効(19) Then
                If txtロス破棄.Text = "" Then
                    .mintMCBAN = 0
                Else
                    .mintMCBAN = CInt(txtロス破棄.Text.Trim())
                End If
            End If

            '価格設定1
            If mbln有効(20) Then
                ' Each price goes through CInt, so only whole values are stored. For example,
                ' "98.5" stores 98 and "99.5" stores 100.
                If txt価格設定1.Text = "" Then
                    .mdecPRICE1 = 0
                Else
                    .mdecPRICE1 = CInt(txt価格設定1.Text.Trim())
                End If
            End If

            '価格設定2
            If mbln有効(21) Then
                If txt価格設定2.Text = "" Then
                    .mdecPRICE2 = 0
                Else
                    .mdecPRICE2 = CInt(txt価格設定2.Text.Trim())
                End If
            End If

            '価格設定3
            If mbln有効(22) Then
                If txt価格設定3.Text = "" Then
                    .mdecPRICE3 = 0
                Else
                    .mdecPRICE3 = CInt(txt価格設定3.Text.Trim())
                End If
            End If

            '価格設定4
            If mbln有効(23) Then
                If txt価格設定4.Text = "" Then
                    .mdecPRICE4 = 0
                Else
                    .mdecPRICE4 = CInt(txt価格設定4.Text.Trim())
                End If
            End If

            '価格設定5
            If mbln有効(24) Then
                If txt価格設定5.Text = "" Then
                    .mdecPRICE5 = 0
                Else
                    .mdecPRICE5 = CInt(txt価格設定5.Text.Trim())
                End If
            End If

            '価格設定6
            If mbln有効(25) Then
                If txt価格設定6.Text = "" Then
                    .mdecPRICE6 = 0
                Else
                    .mdecPRICE6 = CInt(txt価格設定6.Text.Trim())
                End If
            End If

            '価格設定7
            If mbln有効(26) Then
                If txt価格設定7.Text = "" Then
                    .mdecPRICE7 = 0
                Else
                    .mdecPRICE7 = CInt(txt価格設定7.Text.Trim())
                End If
            End If

            '価格設定8
            If mbln有効(27) Then
                If txt価格設定8.Text = "" Then
                    .mdecPRICE8 = 0
                Else
                    .mdecPRICE8 = CInt(txt価格設定8.Text.Trim())
                End If
            End If

            '自動更新開始時間
            If mbln有効(28) Then
                If txt自動更新開始時間.Text = "" Then
                    .mintS_TIME = 0
                Else
                    ' Removing the colon turns an hours:minutes entry into hours times 100 plus
                    ' minutes: "09:30" becomes "0930", which CInt turns into 930, and "9:05" gives
                    ' 905.
                    .mintS_TIME = _
                     CInt(Replace(txt自動更新開始時間.Text.Trim(), ":", ""))
                End If
            End If

            'ジャーナル場所
            If mbln有効(29) Then
                .mstrJANALDIR = txtジャーナル場所.Text.Trim()
            End If

            '入力禁止日_仕入
            If mbln有効(30) Then
                If txt入力禁止日_仕入.Text = "" Then
                    .mintSIRLOCK = 0
                Else
                    ' Removing the slashes turns a date typed as yyyy/MM/dd into one eight-digit
                    ' yyyyMMdd integer. A date typed without leading zeros gives fewer digits.
                    .mintSIRLOCK = _
                     CInt(Replace(txt入力禁止日_仕入.Text.Trim(), "/", ""))
                End If
            End If

            '入力禁止日_売上
            If mbln有効(31) Then
                If txt入力禁止日_売上.Text = "" Then
                    .mintURILOCK = 0
                Else
                    ' This uses the same slash-stripping rule as the purchase lock date, so both
                    ' lock dates are stored in the same integer form.
                    .mintURILOCK = _
                     CInt(Replace(txt入力禁止日_売上.Text.Trim(), "/", ""))
                End If
            End If

            '総額表示端数処理
            If mbln有効(32) Then
                If txt総額表示端数処理.Text = "" Then
                    .mintHASU = 0
                Else
                    .mintHASU = CInt(txt総額表示端数処理.Text.Trim())
                End If
            End If

            '発注伝票行数
            If mbln有効(33) Then
                If txt発注伝票行数.Text = "" Then
                    .mintHADENGYO = 0
                Else
                    .mintHADENGYO = CInt(txt発注伝票行数.Text.Trim())
                End If
            End If

            '特売売価限度
            If mbln有効(34) Then
                If txt特売売価限度.Text = "" Then
                    .mintTOKGENDO = 0
                Else
                    .mintTOKGENDO = CInt(txt特売売価限度.Text.Trim())
                End If
            End If

            '仕入伝票行数
            If mbln有効(35) Then
                If txt仕入伝票行数.Text = "" Then
                    .mintSIDENGYO = 0
                Else
                    .mintSIDENGYO = CInt(txt仕入伝票行数.Text.Trim())
                End If
            End If

            '移動伝票行数
            If mbln有効(36) Then
                If txt移動伝票行数.Text = "" Then
                    .mintIDDENGYO = 0
                Else
                    .mintIDDENGYO = CInt(txt移動伝票行数.Text.Trim())
                End If
            End If

            '売上伝票行数
            If mbln有効(37) Then
                If txt売上伝票行数.Text = "" Then
                    .mintURDENGYO = 0
                Else
                    .mintURDENGYO = CInt(txt売上伝票行数.Text.Trim())
                End If
            End If

            '棚卸伝票行数
            If mbln有効(38) Then
                If txt棚卸伝票行数.Text = "" Then
                    .mintTADENGYO = 0
                Else
                    .mintTADENGYO = CInt(txt棚卸伝票行数.Text.Trim())
                End If
            End If

            '複数税率
            If mbln有効(39) Then
                If txt複数税率.Text = "" Then
                    .mintMULTI_TAX = 0
                Else
                    ' This is the last field under an mbln有効 check. The terminal number and
                    ' program id that follow are written on every insert, whatever the flags say.
                    .mintMULTI_TAX = CInt(txt複数税率.Text.Trim())
                End If
            End If

            '端末№
            .mintTNMTNO = gintIni端末

            'ＰＧＭＩＤ
            .mstrPGMID = gstrPGMID

        End With

        '更新用に追加
        fnc新規登録処理 = gobjSystm.fncシステム_新規()

    End Function

    '----------------------------------------------------------------------
    '機能:変更処理
    '引数:無し
    '戻値:変更成功     = True
    '     変更失敗     = False
    '----------------------------------------------------------------------
    Private Function fnc変更処理() As Boolean
        ' This variable plays the same role as in the insert function: it holds the postal code
        ' with no hyphens.
        Dim strWork As String

        ' Unlike insert and delete, this function does not call subシステム_Clear_All. Every field it
        ' does not assign goes to fncシステム_変更 with whatever mudtSYSTM(0) already held.
        gobjSystm.mlngTANTO = glngIni担当者


        ' Fields here are written with no mbln有効 check, so every box below overwrites its field
        ' with the box contents. Price settings 1 to 8 are not assigned in this function.
        With gobjSystm.mudtSYSTM(0)

            .mintKAISYA = mintKaisya

            '会社名
            .mstrNM = txt会社名.Text.Trim()

            '郵便番号
            strWork = txt郵便番号.Text.Replace("-", "")
            txt郵便番号.Text = strWork
            ' This reformat matches the one in the insert function: the hyphen goes after the
            ' third character, and an empty box becomes "-".
            txt郵便番号.Text = Mid(strWork, 1, 3) & "-" & Mid(strWork, 4, 7)
            .mstrZIPCD = txt郵便番号.Text.Trim()

            '住所1
            .mstrADDR1 = txt住所1.Text.Trim()

            '住所2
            .mstrADDR2 = txt住所2.Text.Trim()

            '電話番号
            .mstrTEL = txt電話番号.Text.Trim()

            'ＦＡＸ
            .mstrFAX = txtＦＡＸ.Text.Trim()

            '元号名
            .mstrGENGONM = txt元号名.Text.Trim()

            '暦差
            If txt暦差.Text = "" Then
                ' A blank box stores 0. The test uses the untrimmed text, as in the insert
                ' function.
                .mintHOSEI = 0
            Else
                .mintHOSEI = CInt(txt暦差.Text.Trim())
            End If

            '締日
            If txt締日.Text = "" Then
                .mintSIME = 0
            Else
                .mintSIME = CInt(txt締日.Text.Trim())
            End If

            '期首
            If txt期首.Text = "" Then
                .mintHAJIME = 0
            Else
                .mintHAJIME = CInt(txt期首.Text.Trim())
            End If

            '発注連番
            If txt発注連番.Text = "" Then
                .mintHABAN = 0
            Else
                .mintHABAN = CInt(txt発注連番.Text.Trim())
            End If

            '仕入連番
            If txt仕入連番.Text = "" Then
                .mintSNBAN = 0
            Else
                .mintSNBAN = CInt(txt仕入連番.Text.Trim())
            End If

            'ﾀｸﾞ連番
            If txtタグ連番.Text.Trim() = "" Then
                ' As on insert, this is the only box trimmed before the blank test.
                .mintTGBAN = 0
            Else
                .mintTGBAN = CInt(txtタグ連番.Text.Trim())
            End If

            '移動連番
            If txt移動連番.Text = "" Then
                .mintIDBAN = 0
            Else
                .mintIDBAN = CInt(txt移動連番.Text.Trim())
            End If

            '売上連番
            If txt売上連番.Text = "" Then
                .mintUKBAN = 0
            Else
                .mintUKBAN = CInt(txt売上連番.Text.Trim())
            End If

            '請求連番
            If txt請求連番.Text = "" Then
                .mintSEIKY = 0
            Else
                .mintSEIKY = CInt(txt請求連番.Text.Trim())
            End If

            '棚卸連番
            If txt棚卸連番.Text = "" Then
                .mintTNBAN = 0
            Else
                .mintTNBAN = CInt(txt棚卸連番.Text.Trim())
            End If

            'ロス処理連番
            If txtロス破棄.Text = "" Then
                .mintMCBAN = 0
            Else
                .mintMCBAN = CInt(txtロス破棄.Text.Trim())
            End If

            '自動更新開始時間
            If txt自動更新開始時間.Text = "" Then
                .mintS_TIME = 0
            Else
                ' "09:30" becomes 930 here too, so both save paths store the time in the same
                ' form.
                .mintS_TIME = _
                 CInt(Replace(txt自動更新開始時間.Text.Trim(), ":", ""))
            End If

            'ジャーナル場所
            .mstrJANALDIR = txtジャーナル場所.Text.Trim()

            '入力禁止日_仕入
            If txt入力禁止日_仕入.Text = "" Then
                .mintSIRLOCK = 0
            Else
                ' The slashes are stripped, so a yyyy/MM/dd entry is stored as an eight-digit
                ' integer, matching the insert path.
                .mintSIRLOCK = _
                 CInt(Replace(txt入力禁止日_仕入.Text.Trim(), "/", ""))
            End If

            '入力禁止日_売上
            If txt入力禁止日_売上.Text = "" Then
                .mintURILOCK = 0
            Else
                .mintURILOCK = _
                 CInt(Replace(txt入力禁止日_売上.Text.Trim(), "/", ""))
            End If

            '総額表示端数処理
            If txt総額表示端数処理.Text = "" Then
                .mintHASU = 0
            Else
                .mintHASU = CInt(txt総額表示端数処理.Text.Trim())
            End If

            '発注伝票行数
            If txt発注伝票行数.Text = "" Then
                .mintHADENGYO = 0
            Else
                .mintHADENGYO = CInt(txt発注伝票行数.Text.Trim())
            End If

            '特売売価限度
            If txt特売売価限度.Text = "" Then
                .mintTOKGENDO = 0
            Else
                .mintTOKGENDO = CInt(txt特売売価限度.Text.Trim())
            End If

            '仕入伝票行数
            If txt仕入伝票行数.Text = "" Then
                .mintSIDENGYO = 0
            Else
                .mintSIDENGYO = CInt(txt仕入伝票行数.Text.Trim())
            End If

            '移動伝票行数
            If txt移動伝票行数.Text = "" Then
                .mintIDDENGYO = 0
            Else
                .mintIDDENGYO = CInt(txt移動伝票行数.Text.Trim())
            End If

            '売上伝票行数
            If txt売上伝票行数.Text = "" Then
                .mintURDENGYO = 0
            Else
                .mintURDENGYO = CInt(txt売上伝票行数.Text.Trim())
            End If

            '棚卸伝票行数
            If txt棚卸伝票行数.Text = "" Then
                .mintTADENGYO = 0
            Else
                .mintTADENGYO = CInt(txt棚卸伝票行数.Text.Trim())
            End If

            '複数税率
            If txt複数税率.Text = "" Then
                .mintMULTI_TAX = 0
            Else
                ' After this field, the terminal number and program id are stamped on every
                ' update, as on insert.
                .mintMULTI_TAX = CInt(txt複数税率.Text.Trim())
            End If

            '端末№
            .mintTNMTNO = gintIni端末

            'ＰＧＭＩＤ
            .mstrPGMID = gstrPGMID

        End With

        '更新用に追加

        fnc変更処理 = gobjSystm.fncシステム_変更()

    End Function

    '----------------------------------------------------------------------
    '機能:削除
    '引数:無し
    '戻値:削除成功     = True
    '     削除失敗     = False
    '----------------------------------------------------------------------
    Private Function fnc削除処理() As Boolean

        ' ShowDialog blocks until the password form closes. The value entered is then read from
        ' its mintPassWord field.
        Call gobjPassWord.ShowDialog()

        ' The delete goes ahead only when the entered value equals gintIniSuperPassWord.
        If gobjPassWord.mintPassWord = gintIniSuperPassWord Then
            ' Here the operator is stamped before the clear, while the insert function stamps it
            ' after. The delete record therefore carries the operator only if subシステム_Clear_All
            ' leaves mlngTANTO alone.
            gobjSystm.mlngTANTO = glngIni担当者
            ' Clearing first means that only the company code set below is taken from this form
            ' for the delete request. All other fields are left as the clear set them.
            gobjSystm.subシステム_Clear_All()
            With gobjSystm.mudtSYSTM(0)
                ' mintKaisya is the only value put into the record here, and it identifies which
                ' company row fncシステム_削除 acts on.
                .mintKAISYA = mintKaisya
            End With

            '削除用に追加
            fnc削除処理 = gobjSystm.fncシステム_削除()
        Else
            ' A wrong password shows the message and skips the delete.
            MsgBox("パスワードが違います。処理を終了します。")
            ' Returning False lets the caller treat a wrong password the same as a failed delete.
            fnc削除処理 = False
        End If

    End Function
#End Region
End Class
