' Maintains a company's system-master record from this form. It fills the screen from row 0 of
' gobjSystm and looks up the person in charge entered in CntHP, asking for a password when one is
' set. It fills the address fields from a postal-code lookup, and it inserts, updates or deletes
' the record chosen by mint処理区分 for mintKaisya. The lookups report problems through the shared
' flag mblnERR_On. sub実行処理 re-reads the record just before writing, so a change made elsewhere
' since the screen was loaded is caught.
Option Explicit On

Imports System.io
Imports System.Drawing
Imports System.windows.forms
Imports System.Data.OracleClient

Partial Class mFrmMT1201
    Inherits System.Windows.Forms.Form

#Region "定数宣言"
#End Region

#Region "変数宣言"

#End Region

#Region "システム内容表示"
    ''' <summary>
    ''' Copies every field of row 0 into its text box, so gobjSystm.mudtSYSTM must already hold at
    ''' least one loaded element when this runs.
    ''' </summary>
    Private Sub subシステム内容表示()

        With gobjSystm
            ' Only the first row is ever shown; the index stays 0.
            Dim lngRow As Integer = 0

            txt会社名.Text = .mudtSYSTM(lngRow).mstrNM
            txt郵便番号.Text = .mudtSYSTM(lngRow).mstrZIPCD
            txt住所1.Text = .mudtSYSTM(lngRow).mstrADDR1
            txt住所2.Text = .mudtSYSTM(lngRow).mstrADDR2
            txt電話番号.Text = .mudtSYSTM(lngRow).mstrTEL
            txtＦＡＸ.Text = .mudtSYSTM(lngRow).mstrFAX
            txt元号名.Text = .mudtSYSTM(lngRow).mstrGENGONM
            ' With "#0" a zero value shows as "0" instead of an empty box.
            txt暦差.Text = Format(.mudtSYSTM(lngRow).mintHOSEI, "#0")
            txt締日.Text = Format(.mudtSYSTM(lngRow).mintSIME, "#0")
            txt期首.Text = Format(.mudtSYSTM(lngRow).mintHAJIME, "#0")
            txt発注連番.Text = Format(.mudtSYSTM(lngRow).mintHABAN, "#######0")
            txt仕入連番.Text = Format(.mudtSYSTM(lngRow).mintSNBAN, "#######0")
            txtタグ連番.Text = Format(.mudtSYSTM(lngRow).mintTGBAN, "#######0")
            txt移動連番.Text = Format(.mudtSYSTM(lngRow).mintIDBAN, "#######0")
            txt売上連番.Text = Format(.mudtSYSTM(lngRow).mintUKBAN, "#######0")
            txt請求連番.Text = Format(.mudtSYSTM(lngRow).mintSEIKY, "#######0")
            txt棚卸連番.Text = Format(.mudtSYSTM(lngRow).mintTNBAN, "#######0")
            txtロス破棄.Text = Format(.mudtSYSTM(lngRow).mintMCBAN, "#######0")
            txt価格設定1.Text = Format(.mudtSYSTM(lngRow).mdecPRICE1, "######0")
            txt価格設定2.Text = Format(.mudtSYSTM(lngRow).mdecPRICE2, "######0")
            txt価格設定3.Text = Format(.mudtSYSTM(lngRow).mdecPRICE3, "######0")
            txt価格設定4.Text = Format(.mudtSYSTM(lngRow).mdecPRICE4, "######0")
            txt価格設定5.Text = Format(.mudtSYSTM(lngRow).mdecPRICE5, "######0")
            txt価格設定6.Text = Format(.mudtSYSTM(lngRow).mdecPRICE6, "######0")
            txt価格設定7.Text = Format(.mudtSYSTM(lngRow).mdecPRICE7, "######0")
            txt価格設定8.Text = Format(.mudtSYSTM(lngRow).mdecPRICE8, "######0")
            ' The start time is an integer formatted with a literal colon, e.g. 830 becomes
            ' "08:30".
            txt自動更新開始時間.Text = Format(.mudtSYSTM(lngRow).mintS_TIME, "00:00")
            txtジャーナル場所.Text = .mudtSYSTM(lngRow).mstrJANALDIR
            ' The lock day is an integer split by the pattern, e.g. 12345678 becomes "1234/56/78".
            txt入力禁止日_仕入.Text = Format(.mudtSYSTM(lngRow).mintSIRLOCK, "0000/00/00")
            txt入力禁止日_売上.Text = Format(.mudtSYSTM(lngRow).mintURILOCK, "0000/00/00")
            txt総額表示端数処理.Text = Format(.mudtSYSTM(lngRow).mintHASU, "0")
            txt発注伝票行数.Text = Format(.mudtSYSTM(lngRow).mintHADENGYO, "0")
            txt特売売価限度.Text = Format(.mudtSYSTM(lngRow).mintTOKGENDO, "0")
            txt仕入伝票行数.Text = Format(.mudtSYSTM(lngRow).mintSIDENGYO, "0")
            txt移動伝票行数.Text = Format(.mudtSYSTM(lngRow).mintIDDENGYO, "0")
            txt売上伝票行数.Text = Format(.mudtSYSTM(lngRow).mintURDENGYO, "0")
            txt棚卸伝票行数.Text = Format(.mudtSYSTM(lngRow).mintTADENGYO, "0")
            txt複数税率.Text = Format(.mudtSYSTM(lngRow).mintMULTI_TAX, "0")
        End With
    End Sub
#End Region

#Region "担当者データ取得処理"
    '========================================================================================
    '   Module         : 担当者データ取得処理
    '   Function       : Sub subTANTO_Get(ByVal blnCheck As Boolean)
    '   Argument       : 
    '   Return         : 
    '   data           : 09/02/04
    '   last Update    : 
    '   Comment        : 使用場所 subHP_Check,subCancelコントロールより呼出
    '   Notice         : 
    '========================================================================================
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        Dim blnRc As Boolean
        Dim lngTANTO As Long

        ' The flag starts True, so every path except a successful subTANTO_OK leaves the error
        ' state set for the caller.
        mblnERR_On = True

        ' When a cancel is pending, the lookup is skipped but the display refresh and the flag
        ' reset below still run.
        If mblnChk_Cancel = False Then

            ' Slot 8 of mcntHP_NAME holds the entered code and slot 9 the name shown beside it.
            lngTANTO = CntHP.mcntHP_NAME(8)
            With gobjTanto
                .mintKAISYA = gintIni会社
                .mlngCD = lngTANTO
                ' The check uses the company from gintIni会社 together with the entered code, so the
                ' same code under another company does not match.
                blnRc = .fncTANTO_Check()
            End With

            If blnRc = True Then    '該当する会社、担当者が存在された場合

                ' A caller passing False skips the password entirely, and a stored password of 0
                ' means none is required.
                If blnCheck = False Then
                    subTANTO_OK(lngTANTO)           '担当者データを取得
                ElseIf gobjTanto.mintPassWord = 0 Then  'パスワードを見ない場合
                    subTANTO_OK(lngTANTO)           '担当者データを取得
                Else
                    ' The dialog is modal, and its entered value is compared with the stored one
                    ' only after it closes.
                    gobjPassWord.ShowDialog()
                    If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                        subTANTO_OK(lngTANTO)       '担当者データを取得
                    Else
                        MsgBox("パスワードが違います。担当者入力できません")
                        mblnERR_On = True
                        subHome_Key_Down(0)         'この処理を入れないとsubTANTO_Getが呼ばれる
                    End If
                End If

            Else
                '該当する会社、及び担当者が存在されない場合
                CntHP.mcntHP_NAME(9) = "担当者未登録"       'Doubleクリック対応
                mblnERR_On = True
            End If

        End If

        ' The display is redrawn on every path, including cancel and not-found.
        CntHP.mcntHP_Disp()
        ' The cancel request is one-shot and is cleared after each call.
        mblnChk_Cancel = False
    End Sub
#End Region
#Region "担当者データセット処理"
    '========================================================================================
    '   Module         : 担当者データセット処理
    '   Function       : Private Sub subTANTO_OK(ByVal lngTANTO As Long)
    '   Argument       : lngTANTO  ：入力された担当者コード
    '   Return         : 
    '   data           : 09/02/04
    '   last Update    : 
    '   Comment        : 
    '   Notice         : 
    '========================================================================================
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        ' Writing back the numeric form normalises the entry, e.g. "007" is shown as "7".
        CntHP.mcntHP_NAME(8) = Format(lngTANTO, "0")          'データセット
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name       '担当者名

        ' These globals carry the signed-in person and level to the rest of the program.
        glngIni担当者 = lngTANTO                            'Ini更新
        gintIni担当Level = gobjTanto.mintLevel              'Ini更新

        ' This is the only place the lookup clears the error flag.
        mblnERR_On = False

        ' Focus moves to the company number if it can take it, otherwise to the next tab stop
        ' after it.
        If txt会社番号.Enabled = True Then
            txt会社番号.Focus()
        Else
            Me.SelectNextControl(txt会社番号, True, True, True, True)
        End If

        '----- ADD 2012/09/17 (標準変更) --------------------------------------------------
        sub画面項目セット処理()
        '----- ADD 2012/09/17 (標準変更)ここまで -----------------------------------------
    End Sub
#End Region

#Region "郵便番号データ取得処理"
    '========================================================================================
    '   Module         : 郵便番号データ取得処理
    '   Function       : Private Sub subZIPMF_Get()
    '   Argument       : 
    '   Return         : 
    '   data           : 09/02/04
    '   last Update    : 
    '   Comment        : 使用場所 ValidatingHandler
    '   Notice         : 
    '========================================================================================
    Private Sub subZIPMF_Get()
        Dim blnRc As Boolean
        Dim lngZIP As Integer = 0

        ' The flag starts False here and is set only when the code is not found.
        mblnERR_On = False

        ' An empty box or a lone hyphen becomes "0", and the lookup still runs with code 0.
        If txt郵便番号.Text = "" Or txt郵便番号.Text.Trim = "-" Then
            txt郵便番号.Text = 0
        Else
            ' Hyphens are stripped before the implicit conversion to Integer, e.g. "123-4567"
            ' becomes 1234567. The text must otherwise be numeric.
            lngZIP = Replace(txt郵便番号.Text.Trim, "-", "")
        End If

        ' A fresh one-element array replaces the buffer, so row 0 holds only this query's key and
        ' result.
        gobjZipmf.mudtZIPMF = New clsZIPMF.mclsZIPMF.Data(0) {}
        With gobjZipmf
            .mudtZIPMF(0).mintCD = lngZIP
            blnRc = gobjZipmf.fnc郵便番号_get()
        End With

        If blnRc = True Then    '該当する郵便番号が存在された場合
            ' Address lines are filled only when blank, so anything the user already typed is
            ' kept.
            If txt住所1.Text.Trim = "" Then
                txt住所1.Text = gobjZipmf.mudtZIPMF(0).mstrNM1
            End If
            If txt住所2.Text.Trim = "" Then
                txt住所2.Text = gobjZipmf.mudtZIPMF(0).mstrNM2
            End If
        Else
            MsgBox("入力された郵便番号は存在しません。")
            mblnERR_On = True
        End If

        Exit Sub
    End Sub
#End Region

#Region "システムマスター及び郵便番号マスター及び担当者マスターの更新処理＆削除処理"
    '========================================================================================
    '   Module         : システムマスター及び郵便番号マスター及び担当者マスターの更新処理＆削除処理（sub実行処理）
    '   Function       : Private Sub sub実行処理()
    '   Argument       : 
    '   Return         : 
    '   data           : 09/02/04
    '   last Update    : 
    '   Comment        : 
    '   Notice         : 
    '========================================================================================
    Private Sub sub実行処理()
        Dim strMODE As String = ""
        Dim blnRc As Boolean
        Dim ret As DialogResult

        ' When the confirmation setting is off, the question is skipped and the action runs
        ' directly.
        If gblnIni実行chk = False Then
            GoTo SKIP_実行処理
        End If

        If mint処理区分 = 新規 Then
            strMODE = "　新規登録処理　を実行してもいいですか？　"
        ElseIf mint処理区分 = 変更 Then
            strMODE = "　変更登録処理　を実行してもいいですか？　"
        ElseIf mint処理区分 = 削除 Then
            strMODE = "　削除処理　を実行してもいいですか？　"
        End If

        ret = MessageBox.Show(strMODE, "確認", System.Windows.Forms.MessageBoxButtons.YesNo)

        ' Answering No returns before the screen is reset, so the entered data stays on screen.
        If ret = DialogResult.No Then
            Exit Sub
        End If

SKIP_実行処理:

        '---------------------------------------------------
        '--　システムマスターの該当データ存在チェック　----
        '---------------------------------------------------
        gobjSystm.mudtSYSTM(0).mintKAISYA = mintKaisya
        ' This reload also overwrites row 0 of gobjSystm with the stored record when it exists.
        blnRc = gobjSystm.fncシステム_get()
        ' A new record requires the key to be absent; a change or delete requires it to be
        ' present.
        If mint処理区分 = 新規 Then

            '---------------------------------------------------
            '--           新規登録処理          --
            '---------------------------------------------------
            If blnRc = True Then        'データが存在した場合
                Call MsgBox("すでに登録されています。" _
                    & vbCrLf & vbCrLf _
                    & "メンテナンス中に他で登録されたと思われます。",
                    MsgBoxStyle.OkOnly, "警告")
                ' The result is forced to False so the closing section reports failure after the
                ' warning.
                blnRc = False
                GoTo SKIP_実行終了処理
            Else                        'データが存在しない場合
                blnRc = fnc新規登録処理()
            End If
        Else
            If blnRc = False Then       'データが存在しない場合
                Call MsgBox("まだ登録されていません。" _
                    & vbCrLf & vbCrLf _
                    & "メンテナンス中に他で削除されたと思われます。",
                    MsgBoxStyle.OkOnly, "警告")
                ' The same applies here: the end section reports failure.
                blnRc = False
                GoTo SKIP_実行終了処理
            End If

            If mint処理区分 = 変更 Then

                '---------------------------------------------------
                '--           変更処理           --
                '---------------------------------------------------
                blnRc = fnc変更処理()
            Else

                '---------------------------------------------------
                '--           削除処理           --
                '---------------------------------------------------
                blnRc = fnc削除処理()
            End If
        End If

' Both success and failure paths meet here to report the result for the company number.
SKIP_実行終了処理:
        If blnRc = True Then
            If mint処理区分 = 新規 Then
                CntFP.mcntFPstrMsg = "会社番号 : " & mintKaisya & " を新規登録しました。"
            ElseIf mint処理区分 = 変更 Then
                CntFP.mcntFPstrMsg = "会社番号 : " & mintKaisya & " を変更登録しました。"
            ElseIf mint処理区分 = 削除 Then
                CntFP.mcntFPstrMsg = "会社番号 : " & mintKaisya & " を削除しました。"
            End If
            ' On success the message is shown through the CntFP control.
            CntFP.cntsubFP_Disp(5)
        Else
            Call MsgBox("会社番号 : " & mintKaisya & " の登録(削除)に失敗しました。")
        End If

        ' The screen is reset after every attempt, whether it succeeded or failed.
        Call sub画面初期化()

    End Sub
#End Region

#Region "画面項目　プロパティ"

#End Region

End Class
