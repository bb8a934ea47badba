' Handles keyboard and function-key input, screen resets and company-number validation for a form
' that maintains one company's system settings. sub画面初期化 clears the fields, fills in the company
' number from the startup settings and runs subtxt会社_LostFocus_sub. That routine reads the system
' record for the company and branches to sub会社番号判定_Get when it exists or to sub会社番号判定_Noget when
' it does not. Both branches set the processing mode, which sub処理区分画面設定 turns into form colours.
' They also set the Fkey flags, which subFkey_Function applies. mblnChk_Cancel is set before focus
' moves for navigation or lookups, so that the next company-number check is skipped.
Option Strict Off
Option Explicit On
Partial Public Class mFrmMT1201
    Inherits System.Windows.Forms.Form

#Region " 初期処理 & その他処理 "

    ''' <summary>
    ''' Copies one definition row, already split into columns, into entry intI of mudt項目Data; column
    ''' order is fixed, so the index of each column decides which field it fills.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        With mudt項目Data(intI)
            .mstrName = strData(0).Trim     '変数名
            ' With Option Strict Off the numeric columns are converted implicitly from String, so
            ' a non-numeric value in any of them throws an InvalidCastException.
            .mintLevel = strData(1)         'レベル
            .mintTag = strData(2)           'Tag
            .mintLine = strData(3)          'Line
            .mintPos1 = strData(4)          'Pos1
            .mintPos2 = strData(5)          'Pos2
            .mintPos3 = strData(6)          'Pos3
            .mintPos4 = strData(7)          'Pos4
            .mintIndex = strData(8)         'Tab順
            .mintTabStop = strData(9)       'Tabストップ
            .mintHome = strData(10)         'HOMEキー有無
            ' The definition row needs all 14 columns.
            .mstrNewSet = strData(11).Trim     '新規設定用
            .mstrMemo1 = strData(12).Trim      '予備用
            .mstrMemo2 = strData(13).Trim      '予備用
        End With
    End Sub

    ''' <summary>
    ''' Only delegates to subTextProp.
    ''' </summary>
    Private Sub sub画面項目セット処理()
        subTextProp()
    End Sub

#End Region

#Region " 画面初期化 "
    ''' <summary>
    ''' Resets every display field to empty and restores the default function-key set. Both startup
    ''' and F中止 go through here.
    ''' </summary>
    Private Sub sub画面初期化()

        '========================
        '画面前面表示項目初期化    
        lbl会社コメント.Text = ""
        txt会社名.Text = ""
        txt郵便番号.Text = ""
        txt住所1.Text = ""
        txt住所2.Text = ""
        txt電話番号.Text = ""
        txtＦＡＸ.Text = ""
        txt元号名.Text = ""
        txt暦差.Text = ""
        txt締日.Text = ""
        txt期首.Text = ""
        txt発注連番.Text = ""
        txt仕入連番.Text = ""
        txtタグ連番.Text = ""
        txt移動連番.Text = ""
        txt売上連番.Text = ""
        txt請求連番.Text = ""
        txt棚卸連番.Text = ""
        txtロス破棄.Text = ""
        txt価格設定1.Text = ""
        txt価格設定2.Text = ""
        txt価格設定3.Text = ""
        txt価格設定4.Text = ""
        txt価格設定5.Text = ""
        txt価格設定6.Text = ""
        txt価格設定7.Text = ""
        txt価格設定8.Text = ""
        txt自動更新開始時間.Text = ""
        txtジャーナル場所.Text = ""
        txt入力禁止日_仕入.Text = ""
        txt入力禁止日_売上.Text = ""
        txt総額表示端数処理.Text = ""
        txt発注伝票行数.Text = ""
        txt特売売価限度.Text = ""
        txt仕入伝票行数.Text = ""
        txt移動伝票行数.Text = ""
        txt売上伝票行数.Text = ""
        txt棚卸伝票行数.Text = ""
        txt複数税率.Text = ""

        'Fkey初期化 (true:表示する、 false:表示しない )
        Fkey(F終了) = True          '終 了
        Fkey(F中止) = True          '取 消
        Fkey(Fフリー) = True          '参 照
        Fkey(F新規) = True          '追 加
        Fkey(F変更) = True          '変 更
        Fkey(F削除) = True          '削 除
        Fkey(F出力) = False
        Fkey(F検索) = False         '検 索
        Fkey(F実行) = False         '実 行
        Fkey(F担当) = True          '担 当
        Fkey(F設定) = True         '設 定

        ' Pushes the Fkey flags set just above to the menu, so only the enabled keys are shown.
        subFkey_Function()           'メニューバーの表示を使用可能な物だけにする
        mblnChk_Cancel = False
        ' An initial mode from the startup settings is adopted only when it compares below 削除;
        ' otherwise mint処理区分 and the colours are left unchanged.
        If ModMT1201_Main.gintIniメンテMode < 削除 Then
            mint処理区分 = ModMT1201_Main.gintIniメンテMode '入力モードセットの為
            '処理区分の設定(フォームカラー設定)
            sub処理区分画面設定()
        End If

        '会社入力------からセットになります（新規処理）
        lbl会社コメント.Text = ""
        ' The "####0" pattern drops leading zeros, so a company value of 7 appears as "7".
        txt会社番号.Text = Format(ModMT1201_Main.gintIni会社, "####0")
        'ファンクションキーに対応する項目にフォーカス移動する
        txt会社番号.Focus()              '会社番号にフォーカスセット
        '次のコントロールに移動する。
        SelectNextControl(txt会社番号, True, True, True, True)
        '会社番号のLostフォーカスプロシージャ
        subtxt会社_LostFocus_sub()
        ' The company name becomes the editing start point, selected so typing replaces it.
        txt会社名.Focus()
        txt会社名.SelectAll()

    End Sub

#End Region

#Region " ファンクションキーによる処理 "
#Region " Key Down"
    ''' <summary>
    ''' Form-level key handler, so navigation keys work whichever input control has focus.
    ''' </summary>
    Private Sub FrmMT1201_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Shiftキーが押されたか調べる
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(2)              'メニューの表示
            '//その他のキーが押された場合
        ElseIf e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then
            ' Keys.F1 is 112, so subtracting 111 gives the function-key number: F1 → 1, F12 → 12,
            ' F24 → 24.
            CntFP.cntFkey_Down_Chk(e.KeyCode - 111)
        ElseIf e.KeyCode = Keys.Home Then    '//各項目のHOMEキーが押された場合
            '現在アクティブのコントロールのTagを取得して項目DATAをチェックする
            Dim i As Integer = ActiveControl.Tag
            ' Only items whose definition has a positive HOME value open a lookup, and that value
            ' picks which master list is shown.
            If mudt項目Data(i).mintHome > 0 Then subHome_Key_Down(i)
        ElseIf e.KeyCode = Keys.Up Then
            ' Moving back from the company name returns focus to the company number. The flag
            ' makes the company check triggered by this navigation skip its lookup.
            If ActiveControl.Name = "txt会社名" Then mblnChk_Cancel = True '会社番号がUPキーで戻る為のCancel処理
            ' Moves backward in tab order and wraps at the first control.
            SelectNextControl(ActiveControl, False, True, True, True)
        ElseIf e.KeyCode = Keys.Down Then
            SelectNextControl(ActiveControl, True, True, True, True)
        ElseIf e.KeyCode = Keys.PageUp Then  'PgUpが押されたら、
            '編集のきかない項目でエラーとならないための処理
            If txt会社名.Enabled = True Then
                'フォームの最初のコントロールにフォーカスをセットする
                txt会社名.Focus()
            Else
                ' If the company name is disabled, focus goes to the next control after it.
                SelectNextControl(txt会社名, True, True, True, True)
            End If
        ElseIf e.KeyCode = Keys.PageDown Then   'PgDownが押されたら、
            'フォームの最後のコントロールにフォーカスをセットする
            SelectNextControl(txt会社名, False, True, True, True)
        End If
    End Sub
#End Region
#Region " Key Up"
    Private Sub FrmMT1201_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        'Shiftキーが放されたか調べる
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(1)              'メニューの非表示
        End If
    End Sub
#End Region
#Region " Fkey"
    ''' <summary>
    ''' Receives the function-key number raised by CntFP and acts on it according to the current
    ''' mode.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了 '終了(1)
                subResetErr()                                   'エラーがある場合はエラーリセット関数を通る
                Close()
            ' Clears any error state, then runs the full screen reset.
            Case F中止 '取消(3)
                subResetErr()                                   'エラーがある場合はエラーリセット関数を通る
                '//画面部クリア
                Call sub画面初期化()
            ' F フリー, F新規, F変更 and F削除 only change mint処理区分 and recolour the form; no data is read
            ' here.
            Case Fフリー '参照(5)
                '参照処理
                mint処理区分 = フリー    '参照処理
                '処理区分の設定
                sub処理区分画面設定()
            Case F新規 '追加(6)
                '追加処理
                mint処理区分 = 新規    '新規処理
                '処理区分の設定
                sub処理区分画面設定()
            Case F変更 '変更(7)
                '変更処理
                mint処理区分 = 変更    '訂正処理
                '処理区分の設定
                sub処理区分画面設定()
            Case F削除 '削除(8)
                '削除処理
                mint処理区分 = 削除    '削除処理
                '処理区分の設定
                sub処理区分画面設定()
                '検索(11)
            Case F検索
                '使用不可
            Case F実行 '実行(12)
                ' A pending input error on any NnsTextBox blocks the execute step.
                If NnsTextBox.NnsTextBox.NnsErrValueSh Then
                    Exit Select
                End If
                ' When a message error is still flagged, focus moves on from the key panel instead
                ' of running the update.
                If mblnMsgErrFlag Then
                    SelectNextControl(CntFP, True, True, True, True)
                Else
                    '実行関数
                    sub実行処理()
                End If
            ' Opens the lookup defined for item 0. Passing 0 also makes subHome_Key_Down refresh
            ' the function keys when the lookup is cancelled.
            Case F担当 '担当(13)
                mblnChk_Cancel = True
                subHome_Key_Down(0)  '//クリア
            Case F設定   '設定(17)
                ' The settings dialog is modal. After it closes it is disposed and the key menu is
                ' hidden again.
                Dim frmSetting As FrmMT1201_設定 = New FrmMT1201_設定()
                frmSetting.ShowDialog()
                frmSetting.Dispose()
                frmSetting = Nothing
                CntFP.cntsubFP_Disp(1)
        End Select
        e = 0
    End Sub
#End Region

#Region " Fkey共通ファンクション"
    '共通ファンクション
    Private Sub subResetErr()

        '----------------------------------------------
        'エラー発生中かどうかフラグをチェックして
        'エラー中ならエラー解除処理を行う。
        '----------------------------------------------
        If mblnERR_On = True Then
            ' Clearing the flag is all the reset does; callers proceed immediately afterwards.
            mblnERR_On = False
            Exit Sub
        End If
    End Sub
#End Region
#End Region

#Region " 処理区分によるファンクションキーの表示チェック "
    '処理取消による リセット処理
    Private Sub sub処理区分画面設定()

        '--------------------------------
        '処理区分によるフォームの色設定
        '--------------------------------

        '処理区分の色設定（参照、新規、訂正、削除）
        Select Case mint処理区分

            '参照（フリー）処理
            Case フリー
                ' Each mode takes its background colour, label colour and label text from
                ' ModMT1201_Main; an unknown mode leaves the form unchanged. Focus then returns to
                ' mconCONTROL, the control that was active when the company check last ran.
                Me.BackColor = ModMT1201_Main.gcolBフリー
                Me.lbl処理区分.ForeColor = ModMT1201_Main.gcolFフリー
                Me.lbl処理区分.Text = ModMT1201_Main.gstrフリー処理

                '新規処理
            Case 新規
                Me.BackColor = ModMT1201_Main.gcolB新規
                Me.lbl処理区分.Text = ModMT1201_Main.gstr新規処理
                Me.lbl処理区分.ForeColor = ModMT1201_Main.gcolF新規
                Me.lbl処理区分.Text = ModMT1201_Main.gstr新規処理

                '訂正処理
            Case 変更
                Me.BackColor = ModMT1201_Main.gcolB変更
                Me.lbl処理区分.Text = ModMT1201_Main.gstr新規処理
                Me.lbl処理区分.ForeColor = ModMT1201_Main.gcolF変更
                Me.lbl処理区分.Text = ModMT1201_Main.gstr変更処理

                '削除処理
            Case 削除
                Me.BackColor = ModMT1201_Main.gcolB削除
                Me.lbl処理区分.Text = ModMT1201_Main.gstr新規処理
                Me.lbl処理区分.ForeColor = ModMT1201_Main.gcolF削除
                Me.lbl処理区分.Text = ModMT1201_Main.gstr削除処理
            Case Else
        End Select

        '先頭項目にフォーカスをセットする
        mconCONTROL.Focus()

    End Sub

#End Region

#Region " HOMEキーによる値取得処理 "
    ''' <summary>
    ''' Opens the shared master lookup dialog for the item at intTag. It is configured from that
    ''' item's HOME value and copies a chosen code back into the screen.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        '------------------------------------------------------
        '各項目にてHOMEキーが押された場合の値設定処理プロシージャ
        '------------------------------------------------------
        Dim mintMaster As Integer                   '処理区分格納変数
        Dim mfrmMASTER_GET As frmMASTER_GET.mfrmMASTER_GET    '処理呼出情報

        mintMaster = mudt項目Data(intTag).mintHome

        ' Master 1 does not open the lookup when automatic search is switched on in the startup
        ' settings.
        If mintMaster = 1 And ModMT1201_Main.gintIni検索 = 1 Then
            ' 自動検索の場合ヘルプをコールしない
            Exit Sub
        End If

        ' The dialog instance is shared through ModMT1201_Main, so every input condition is reset
        ' below; otherwise values from the previous lookup would carry over.
        mfrmMASTER_GET = ModMT1201_Main.gFrmMs_Get

        '                                                                    '初期化処理
        mfrmMASTER_GET.mblnInCond1_Flag = False                              'ﾁｪｯｸ
        mfrmMASTER_GET.mstrInCond1_Name = ""                                '１項目名
        mfrmMASTER_GET.mlngInCond1_From = 0                                '１項目From
        mfrmMASTER_GET.mlngInCond1_To = 0                                '１項目To

        mfrmMASTER_GET.mblnInCond2_Flag = False                              'チェック
        mfrmMASTER_GET.mstrInCond2_Name = ""                                '２項目名
        mfrmMASTER_GET.mlngInCond2_From = 0                                '２項目From
        mfrmMASTER_GET.mlngInCond2_To = 0                                '２項目To

        mfrmMASTER_GET.mintInMaster = mintMaster                 'マスターコード
        mfrmMASTER_GET.mintInKaisya = ModMT1201_Main.gintIni会社                       '会社コード

        ' Focus leaves the form while the dialog is open, so the company check must not react to
        ' that focus loss.
        mblnChk_Cancel = True                       'Cancel処理をセット

        '検索条件Flagをセット
        Select Case mfrmMASTER_GET.mintInMaster
            ' Master 24 searches with one range condition from 0 to 9999999, which covers the
            ' seven digits that are later shown as "000-0000".
            Case 24
                mfrmMASTER_GET.mblnInCond1_Flag = True
                mfrmMASTER_GET.mstrInCond1_Name = ""
                mfrmMASTER_GET.mlngInCond1_From = 0
                mfrmMASTER_GET.mlngInCond1_To = 9999999
        End Select
        '検索条件の有無により画面の高さをセット
        If mfrmMASTER_GET.mblnInCond1_Flag Then
            ' The dialog is made taller for each active search condition: 500 with one and 525
            ' with two. Without conditions its height is left as it is.
            mfrmMASTER_GET.Height = 500
            If mfrmMASTER_GET.mblnInCond2_Flag Then
                mfrmMASTER_GET.Height = 525
            End If
        End If
        Call mfrmMASTER_GET.ShowDialog()                 '各マスターヘルプ呼出しコール

        '値が取得できた場合
        If mfrmMASTER_GET.mblnOutFlag Then

            Select Case mfrmMASTER_GET.mintInMaster
                Case 14

                    ' Master 14 writes the chosen code into slot 8 of the header panel, then
                    ' clears the cancel flag, loads the person with subTANTO_Get and returns focus
                    ' to the company name.
                    CntHP.mcntHP_NAME(8) = Format(mfrmMASTER_GET.mlngOutCD, "0")
                    mblnChk_Cancel = False

                    subTANTO_Get(True)
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
                    subFkey_Function()

                    txt会社名.Focus()

                Case 24

                    ' Master 24 formats the code as a postal code, so 1234567 becomes "123-4567"
                    ' and 12345 becomes "001-2345".
                    txt郵便番号.Text = Format(mfrmMASTER_GET.mlngOutCD, "000-0000")

                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case Else

            End Select
        Else
            ' When nothing was chosen, the key menu is refreshed only for the F担当 path, where
            ' intTag is 0.
            If intTag = 0 Then subFkey_Function() '取消ボタンから来たときは残す
        End If

        mfrmMASTER_GET = Nothing

    End Sub

#End Region

#Region " 個別入力チェック"

    Private Sub txt会社番号_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt会社番号.LostFocus
        '-----------------------------------------------
        '会社番号に入力がないときはリターンする
        '-----------------------------------------------
        subtxt会社_LostFocus_sub()
    End Sub
    '会社番号のLostフォーカスプロシージャ
    Private Sub subtxt会社_LostFocus_sub()
        ' Runs when the company number loses focus, and directly from sub画面初期化. It decides whether
        ' the screen edits an existing company or registers a new one.
        Dim mfncret As Boolean
        Dim ret As DialogResult
        Dim intKaisya As Integer
        Dim mstrMsg新規 As String


        mstrMsg新規 = "　新規登録になります。" & ControlChars.CrLf &
            "  処理を続行していいいですか？" & ControlChars.CrLf &
            ControlChars.CrLf &
            "  はい=続行　いいえ=終了 "

        ' Records the active control; sub処理区分画面設定 later returns focus to it.
        mconCONTROL = Me.ActiveControl

        ' Nothing happens when navigation or a lookup set the cancel flag or the box reports an
        ' invalid value. The flag is cleared at the end in every case, so it suppresses only one
        ' check.
        If mblnChk_Cancel = True Or txt会社番号.NnsErrValue Then
        ElseIf txt会社番号.Text = vbNullString Then
            '会社番号のセット
            txt会社番号.Focus()
            mblnERR_On = True
        Else
            ' Only the first five characters are used, so "123" gives 123. Non-numeric text would
            ' throw during conversion.
            intKaisya = CType(Mid(txt会社番号.Text, 1, 5), Integer)
            'システムマスターの読処理・・・
            ModMT1201_Main.gobjSystm.mudtSYSTM = New clsSYSTM.mclsSYSTM.Data(0) {}   'レイアウト情報の初期化
            ' A fresh one-element record carries the company key into the read; fncシステム_get
            ' returns True when a system record exists.
            ModMT1201_Main.gobjSystm.mudtSYSTM(0).mintKAISYA = intKaisya
            mfncret = ModMT1201_Main.gobjSystm.fncシステム_get()

            '伝票マスター検索（処理区分にかかわらず検索）
            If mfncret = True Then
                Call sub会社番号判定_Get(intKaisya)
            Else
                ' The default button is No. Answering No ends the application at once, without
                ' going through the Close path that F終了 uses.
                ret = MessageBox.Show(mstrMsg新規, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If ret = DialogResult.No Then
                    End
                End If
                Call sub会社番号判定_Noget(intKaisya)
            End If
        End If


        'Cancel処理解除
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Handles a company that already has a system record. Adding is refused; in reference, change
    ''' or delete mode the stored settings are shown.
    ''' </summary>
    Private Sub sub会社番号判定_Get(ByVal intKaisya As Integer)
        If mint処理区分 = フリー Or mint処理区分 = 変更 Or mint処理区分 = 削除 Then
        Else
            ' The "000" pattern pads to three digits, so company 7 appears as "007".
            lbl会社コメント.Text = Format(intKaisya, "000") & " は登録済みです。"
            MsgBox("すでに会社番号登録済みです。", , "注意")
            mblnERR_On = True
            txt会社番号.Text = ""
            txt会社番号.Focus()
            Exit Sub
        End If

        Call subシステム内容表示()

        lbl会社コメント.Text = ""
        ' Finding a record while in reference mode switches to change mode, so execute will update
        ' it.
        If mint処理区分 = フリー Then mint処理区分 = 変更
        '処理区分の設定
        sub処理区分画面設定()
        'Fkey初期化 (true:表示する、 false:表示しない )
        Fkey(F終了) = True          '終 了
        Fkey(F中止) = True          '取 消
        ' With a record loaded, switching to reference or add is disabled while change, delete and
        ' execute stay enabled.
        Fkey(Fフリー) = False         '参 照
        Fkey(F新規) = False         '追 加
        Fkey(F変更) = True          '変 更
        Fkey(F削除) = True          '削 除
        Fkey(F出力) = False
        Fkey(F検索) = False         '検 索
        Fkey(F実行) = True         '実 行
        Fkey(F担当) = True          '担 当
        Fkey(F設定) = True         '設 定
        subFkey_Function()

        mblnERR_On = False
        Call txt会社名.Focus()
        ' The company number is locked so it cannot change while its record is being edited.
        txt会社番号.Enabled = False

        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)
        ' The accepted company number is kept in mintKaisya for the later steps.
        mintKaisya = intKaisya
    End Sub

    ''' <summary>
    ''' Handles a company with no system record, which is allowed only in reference or new mode. It
    ''' switches to new mode and fills the form with default values from the definition table.
    ''' </summary>
    Private Sub sub会社番号判定_Noget(ByVal intKaisya As Integer)
        If mint処理区分 = フリー Or mint処理区分 = 新規 Then
        Else
            lbl会社コメント.Text = Format(intKaisya, "000") & " は未登録です。"
            MsgBox("会社番号は未登録です。", , "注意")
            mblnERR_On = True
            txt会社番号.Text = ""
            txt会社名.Text = ""
            txt会社番号.Focus()
            Exit Sub
        End If
        lbl会社コメント.Text = ""

        mint処理区分 = 新規
        ' Items 2 to 39 of mudt項目Data line up with the fields in screen order, and each supplies
        ' its new-record default.
        txt会社名.Text = mudt項目Data(2).mstrNewSet
        txt郵便番号.Text = mudt項目Data(3).mstrNewSet
        txt住所1.Text = mudt項目Data(4).mstrNewSet
        txt住所2.Text = mudt項目Data(5).mstrNewSet
        txt電話番号.Text = mudt項目Data(6).mstrNewSet
        txtＦＡＸ.Text = mudt項目Data(7).mstrNewSet
        txt元号名.Text = mudt項目Data(8).mstrNewSet
        ' Numeric defaults are converted before formatting, so a blank or non-numeric default
        ' throws here.
        txt暦差.Text = Format(CDec(mudt項目Data(9).mstrNewSet.Trim), "#0")
        txt締日.Text = Format(CInt(mudt項目Data(10).mstrNewSet.Trim), "#0")
        txt期首.Text = Format(CInt(mudt項目Data(11).mstrNewSet.Trim), "#0")
        txt発注連番.Text = Format(CInt(mudt項目Data(12).mstrNewSet.Trim), "#######0")
        txt仕入連番.Text = Format(CInt(mudt項目Data(13).mstrNewSet.Trim), "#######0")
        txtタグ連番.Text = Format(CInt(mudt項目Data(14).mstrNewSet.Trim), "#######0")
        txt移動連番.Text = Format(CInt(mudt項目Data(15).mstrNewSet.Trim), "#######0")
        txt売上連番.Text = Format(CInt(mudt項目Data(16).mstrNewSet.Trim), "#######0")
        txt請求連番.Text = Format(CInt(mudt項目Data(17).mstrNewSet.Trim), "#######0")
        txt棚卸連番.Text = Format(CInt(mudt項目Data(18).mstrNewSet.Trim), "#######0")
        txtロス破棄.Text = Format(CDec(mudt項目Data(19).mstrNewSet.Trim), "#######0")
        txt価格設定1.Text = Format(CInt(mudt項目Data(20).mstrNewSet.Trim), "######0")
        txt価格設定2.Text = Format(CInt(mudt項目Data(21).mstrNewSet.Trim), "######0")
        txt価格設定3.Text = Format(CInt(mudt項目Data(22).mstrNewSet.Trim), "######0")
        txt価格設定4.Text = Format(CInt(mudt項目Data(23).mstrNewSet.Trim), "######0")
        txt価格設定5.Text = Format(CInt(mudt項目Data(24).mstrNewSet.Trim), "######0")
        txt価格設定6.Text = Format(CInt(mudt項目Data(25).mstrNewSet.Trim), "######0")
        txt価格設定7.Text = Format(CInt(mudt項目Data(26).mstrNewSet.Trim), "######0")
        txt価格設定8.Text = Format(CInt(mudt項目Data(27).mstrNewSet.Trim), "######0")
        ' An integer such as 830 is shown as "08:30".
        txt自動更新開始時間.Text = Format(CInt(mudt項目Data(28).mstrNewSet.Trim), "00:00")
        txtジャーナル場所.Text = mudt項目Data(29).mstrNewSet
        ' An integer default is shown as eight digits in groups of four, two and two, separated by
        ' slashes.
        txt入力禁止日_仕入.Text = Format(CInt(mudt項目Data(30).mstrNewSet.Trim), "0000/00/00")
        txt入力禁止日_売上.Text = Format(CInt(mudt項目Data(31).mstrNewSet.Trim), "0000/00/00")
        txt総額表示端数処理.Text = Format(CInt(mudt項目Data(32).mstrNewSet.Trim), "0")
        ' CStr(CInt(...)) normalises the default, so " 010" becomes "10".
        txt発注伝票行数.Text = CStr(CInt(mudt項目Data(33).mstrNewSet.Trim))
        txt特売売価限度.Text = CStr(CInt(mudt項目Data(34).mstrNewSet.Trim))
        txt仕入伝票行数.Text = CStr(CInt(mudt項目Data(35).mstrNewSet.Trim))
        txt移動伝票行数.Text = CStr(CInt(mudt項目Data(36).mstrNewSet.Trim))
        txt売上伝票行数.Text = CStr(CInt(mudt項目Data(37).mstrNewSet.Trim))
        txt棚卸伝票行数.Text = CStr(CInt(mudt項目Data(38).mstrNewSet.Trim))
        txt複数税率.Text = CStr(CInt(mudt項目Data(39).mstrNewSet.Trim))

        sub処理区分画面設定()

        'Fkey初期化 (true:表示する、 false:表示しない )
        Fkey(F終了) = True          '終 了
        Fkey(F中止) = False         '取 消
        Fkey(Fフリー) = False         '参 照
        Fkey(F新規) = False         '追 加
        Fkey(F変更) = False         '変 更
        Fkey(F削除) = False         '削 除
        Fkey(F出力) = False
        Fkey(F検索) = False         '検 索
        ' During a new registration only end and execute stay available.
        Fkey(F実行) = True         '実 行
        Fkey(F担当) = False          '担 当
        Fkey(F設定) = False         '設 定

        mblnERR_On = False
        txt会社番号.Enabled = False
        subFkey_Function()
        Call txt会社番号.Focus()

        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)
        mintKaisya = intKaisya
    End Sub

#End Region

End Class
