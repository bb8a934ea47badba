' Sets up a company-level system master maintenance form when it is first shown, and holds the
' shared handlers for its entry boxes. The Shown handler first puts the entry boxes into
' cntTextBox slots 1 to 39 and attaches one common set of event handlers to them. It then fills in
' the header and function-key user controls, resets the mode to free, and loads the
' screen-definition XML into mudt項目Data before initializing the screen. The GotFocus and Leave
' handlers later look up mudt項目Data by each box's Tag, so they depend on that XML having been
' read. Leave runs sub入力制限 using the item's mintTag, and moves focus to the F12 execute key when
' the box just left matches gintLastWelvolor.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class mFrmMT1201
    Inherits System.Windows.Forms.Form

#Region " フォーム負荷 "

    ''' <summary>
    ''' Each step depends on the ones before it: handlers and the home control are set up first,
    ''' then the mode, then the XML-driven item data, then the screen reset. The staff lookup and
    ''' the initial focus come last.
    ''' </summary>
    Private Sub FrmMT1201_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


        ' =============================
        ' テキストボックスオブジェクトの設定
        ' =============================
        Me.cntTextBox(1) = Me.txt会社番号
        ' The slot numbers here match the indexes passed to sub各項目定義変換処理 in subXml_to_項目Data. For
        ' example, txt締日 is slot 10 in both places, which is also the case number sub入力制限 checks.
        Me.cntTextBox(2) = Me.txt会社名
        Me.cntTextBox(3) = Me.txt郵便番号
        Me.cntTextBox(4) = Me.txt住所1
        Me.cntTextBox(5) = Me.txt住所2
        Me.cntTextBox(6) = Me.txt電話番号
        Me.cntTextBox(7) = Me.txtＦＡＸ
        Me.cntTextBox(8) = Me.txt元号名
        Me.cntTextBox(9) = Me.txt暦差
        Me.cntTextBox(10) = Me.txt締日
        Me.cntTextBox(11) = Me.txt期首
        Me.cntTextBox(12) = Me.txt発注連番
        Me.cntTextBox(13) = Me.txt仕入連番
        Me.cntTextBox(14) = Me.txtタグ連番
        Me.cntTextBox(15) = Me.txt移動連番
        Me.cntTextBox(16) = Me.txt売上連番
        Me.cntTextBox(17) = Me.txt請求連番
        Me.cntTextBox(18) = Me.txt棚卸連番
        Me.cntTextBox(19) = Me.txtロス破棄
        Me.cntTextBox(20) = Me.txt価格設定1
        Me.cntTextBox(21) = Me.txt価格設定2
        Me.cntTextBox(22) = Me.txt価格設定3
        Me.cntTextBox(23) = Me.txt価格設定4
        Me.cntTextBox(24) = Me.txt価格設定5
        Me.cntTextBox(25) = Me.txt価格設定6
        Me.cntTextBox(26) = Me.txt価格設定7
        Me.cntTextBox(27) = Me.txt価格設定8
        Me.cntTextBox(28) = Me.txt自動更新開始時間
        Me.cntTextBox(29) = Me.txtジャーナル場所
        Me.cntTextBox(30) = Me.txt入力禁止日_仕入
        Me.cntTextBox(31) = Me.txt入力禁止日_売上
        Me.cntTextBox(32) = Me.txt総額表示端数処理
        Me.cntTextBox(33) = Me.txt発注伝票行数
        Me.cntTextBox(34) = Me.txt特売売価限度
        Me.cntTextBox(35) = Me.txt仕入伝票行数
        Me.cntTextBox(36) = Me.txt移動伝票行数
        Me.cntTextBox(37) = Me.txt売上伝票行数
        Me.cntTextBox(38) = Me.txt棚卸伝票行数
        Me.cntTextBox(39) = Me.txt複数税率

        ' =============================
        ' テキストボックスのイベント設定
        ' =============================
        For intI As Integer = 1 To mintMax_項目
            ' The loop runs up to mintMax_項目, so that value must not exceed the last filled slot
            ' (39). A higher value would make AddHandler reach an empty slot.
            AddHandler cntTextBox(intI).Leave, AddressOf subTextBox_Leave
            AddHandler cntTextBox(intI).GotFocus, AddressOf subTextBox_GotFocus
            AddHandler cntTextBox(intI).MouseClick, AddressOf subTextBox_MouseClick
        Next

        ' =============================
        ' タイトルユーザーコントロールの表示・初期化
        ' =============================
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()
        ' Header slots 0 to 8 hold alternating captions and values. Slot 8 holds the staff code,
        ' which the retry loop further down reads back as a number.
        CntHP.mcntHP_NAME(0) = " ｼｽﾃﾑﾏｽﾀ ﾒﾝﾃﾅﾝｽ "
        CntHP.mcntHP_NAME(1) = gstrName
        CntHP.mcntHP_NAME(2) = gstrVER
        CntHP.mcntHP_NAME(3) = "店舗番号:"
        CntHP.mcntHP_NAME(4) = gintIni店舗
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = gintIni端末
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = glngIni担当者
        CntHP.mcntHP_Disp()

        ' =============================
        ' ファンクションキーユーザーコントロールの表示・初期化
        ' =============================
        CntFP.mcntFPintF_FUNC(0) = True

        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        ' Cancel, output, search and execute start disabled, and free, new, change and delete
        ' start enabled. This matches the free mode set further down.
        CntFP.mcntFPintF_FUNC(F中止) = False
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(Fフリー) = True
        CntFP.mcntFPstrL_NAME(Fフリー) = "F5"
        CntFP.mcntFPstrB_NAME(Fフリー) = "フリー"
        CntFP.mcntFPcolBColor(Fフリー) = gcolBフリー
        CntFP.mcntFPcolFColor(Fフリー) = gcolFフリー

        CntFP.mcntFPintF_FUNC(F新規) = True
        CntFP.mcntFPstrL_NAME(F新規) = "F6"
        CntFP.mcntFPstrB_NAME(F新規) = "新規"
        CntFP.mcntFPcolBColor(F新規) = gcolB新規
        CntFP.mcntFPcolFColor(F新規) = gcolF新規

        CntFP.mcntFPintF_FUNC(F変更) = True
        CntFP.mcntFPstrL_NAME(F変更) = "F7"
        CntFP.mcntFPstrB_NAME(F変更) = "変更"
        CntFP.mcntFPcolBColor(F変更) = gcolB変更
        CntFP.mcntFPcolFColor(F変更) = gcolF変更

        CntFP.mcntFPintF_FUNC(F削除) = True
        CntFP.mcntFPstrL_NAME(F削除) = "F8"
        CntFP.mcntFPstrB_NAME(F削除) = "削除"
        CntFP.mcntFPcolBColor(F削除) = gcolB削除
        CntFP.mcntFPcolFColor(F削除) = gcolF削除

        CntFP.mcntFPintF_FUNC(F出力) = False
        CntFP.mcntFPstrL_NAME(F出力) = "F9"
        CntFP.mcntFPstrB_NAME(F出力) = "出力"
        CntFP.mcntFPcolBColor(F出力) = gcolB印字
        CntFP.mcntFPcolFColor(F出力) = gcolF印字

        CntFP.mcntFPintF_FUNC(F検索) = False
        CntFP.mcntFPstrL_NAME(F検索) = "F11"
        CntFP.mcntFPstrB_NAME(F検索) = "検索"
        CntFP.mcntFPcolBColor(F検索) = Color.LightGray
        CntFP.mcntFPcolFColor(F検索) = Color.Black

        CntFP.mcntFPintF_FUNC(F実行) = False
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        CntFP.mcntFPintF_FUNC(F担当) = True
        ' This label differs from the F終了 label only by a trailing space, so the two keys show
        ' different text for the same key number.
        CntFP.mcntFPstrL_NAME(F担当) = "F1 "
        CntFP.mcntFPstrB_NAME(F担当) = "担当者"
        CntFP.mcntFPcolBColor(F担当) = Color.LightGray
        CntFP.mcntFPcolFColor(F担当) = Color.Black

        CntFP.mcntFPintF_FUNC(F設定) = True
        CntFP.mcntFPstrL_NAME(F設定) = "F5 "
        CntFP.mcntFPstrB_NAME(F設定) = "設定"
        CntFP.mcntFPcolBColor(F設定) = Color.LightGray
        CntFP.mcntFPcolFColor(F設定) = Color.Black

        ' The key-enable state is saved in Fkey so that subFkey_Function can put it back later.
        Fkey = CntFP.mcntFPintF_FUNC
        ' ファンクションキーユーザーコントロールの再表示
        Call CntFP.cntsubFP_Disp(1)


        ' =============================
        ' HOMEポジションの設定
        ' =============================
        mconCONTROL = Me.txt会社番号


        ' =============================
        ' 処理区分の初期化
        mint処理区分 = フリー
        ' 画面設定の初期化
        Call sub処理区分画面設定()

        ' ============================================
        ' 画面定義XMLの読込
        ' ============================================
        Call subXml_画面定義_Read()

        ' =============================
        ' 画面の初期化
        ' =============================
        Call sub画面初期化()

        ' The cancel flag is cleared here so that the first Leave after the form opens runs
        ' validation.
        mblnChk_Cancel = False

        ' ログインテーブル検索（担当者情報取得）
        Call subTANTO_Get(False)

        ' 020720
        ' *** 担当者取得できない時の対応
        CntHP.mcntHP_NAME(8) = glngIni担当者
        ' Keeps calling subTANTO_Get while the staff code in header slot 8 is zero or negative.
        ' CLng throws if that slot ever holds text that is not numeric.
        While CLng(CntHP.mcntHP_NAME(8)) <= 0
            ' 担当者取得（引数 = False(入力なし)
            Call subTANTO_Get(False)
        End While
        ' *** 

        ' ＨＰにセット
        Call CntHP.mcntHP_Disp()

        ' 020606
        ' 初期処理では，フォーカスをテキストボックス上にする
        Me.txt会社名.Focus()
        ' Selecting all the text means the first keystroke replaces the current value instead of
        ' adding to it.
        Me.txt会社名.SelectAll()

    End Sub

#End Region

#Region " ファンクション キー表示 "
    '********************************************************************************
    '*  処理概要   ：ファンクションキー表示
    '*  備考       ：
    '*  引数       ：
    '*  返り値     ：
    '********************************************************************************

    Private Sub subFkey_Function()

        ' ファンクションキーユーザーコントロールの再表示
        CntFP.mcntFPintF_FUNC = Fkey
        ' Restores the key-enable array saved in the Shown handler and redraws the key strip.
        Call CntFP.cntsubFP_Disp(1)

    End Sub

#End Region

#Region " ユーザーコントロールイベント "

    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse

    End Sub

#End Region

#Region " 項目共通イベント処理 "

    ' テキストボックス上（GotFocus)
    Private Sub subTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The box's Tag is the index into mudt項目Data, so each box's Tag has to match the item slot
        ' its definition was loaded into.
        Dim Index As Integer = CInt(CType(sender, TextBox).Tag)

        ' 項目説明をラベルにセット 
        Me.lblMemo1.Text = mudt項目Data(Index).mstrMemo1

        ' 会社番号などへの逆戻り時に文字列反転
        If Me.txt会社番号.Focused Then          ' 会社番号上にある
            ' Whenever txt会社番号 has focus, focus is pushed on to the next tab stop (wrapping
            ' around), so the company number box is skipped when tabbing through the form.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

    End Sub

    ' 離れた時のイベント処理
    Private Sub subTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Index As Integer
        Dim intTag As Integer
        ' The cast requires every registered box to be an NnsTextBox. A plain TextBox here would
        ' throw an InvalidCastException.
        Dim NnsTxt As NnsTextBox.NnsTextBox = CType(sender, NnsTextBox.NnsTextBox)

        mconCONTROL = Me.ActiveControl

        ' When the cancel flag or the shared NnsTextBox error flag is set, validation is skipped
        ' and the shared exit-check flag is cleared instead.
        If mblnChk_Cancel Or NnsTextBox.NnsTextBox.NnsErrValueSh Then
            NnsTextBox.NnsTextBox.NnsExitCheckSh = False
        Else

            ' An empty active control is filled with "0" so that later numeric reads of it see
            ' zero.
            If Me.ActiveControl.Text = "" Then
                Me.ActiveControl.Text = "0"
                intTag = 0
            End If

            Index = CInt(NnsTxt.Tag)
            ' mintTag comes from the XML definition. A value of zero or less means the item has no
            ' input restriction.
            intTag = mudt項目Data(Index).mintTag
            If intTag > 0 Then
                Call sub入力制限(NnsTxt, intTag)
            End If

        End If

        ' The cancel flag only lasts for one Leave: it is reset here whichever branch ran.
        mblnChk_Cancel = False

        ' TabIndex is used both as the cntTextBox slot and for the comparison with gintLastWelvolor, so
        ' each box's TabIndex must equal its slot number.
        Dim intP As Integer = NnsTxt.TabIndex

        ' 020717
        mconCONTROL = Me.ActiveControl
        ' ***

        If gintLastWelvolor = intP Then

            ' NnsNextFocus is turned off so that the box does not move focus itself while focus
            ' goes to the F12 key. It is turned back on afterwards so that normal tabbing works
            ' again.
            cntTextBox(intP).NnsNextFocus = False

            Call subFocus実行()

            cntTextBox(intP).NnsNextFocus = True

        End If

    End Sub

    ''' <summary>
    ''' intNo is the item's mintTag. Only rule 10 (closing day) is handled here; any other value
    ''' does nothing and leaves mblnMsgErrFlag as it was.
    ''' </summary>
    Private Sub sub入力制限(ByVal NnsTxt As NnsTextBox.NnsTextBox, ByVal intNo As Integer)


        '  締日

        Select Case intNo

            Case 10 '締日
                ' And binds tighter than Or, so the valid values are 1 to 28, or 99 for month end.
                ' For example, 15 passes, while 31 is rejected and must be entered as 99. An empty
                ' box reads as 0 through Val and is rejected too.
                If Val(Me.txt締日.Text) > 0 And Val(Me.txt締日.Text) < 29 _
                    Or Val(Me.txt締日.Text) = 99 Then

                    ' mblnMsgErrFlag records the result of the last check: False means it passed
                    ' and True means the error message was shown.
                    mblnMsgErrFlag = False

                Else
                    MsgBox(" 締日を設定してください 月末(99)です。")
                    mblnMsgErrFlag = True
                    '  再度フォーカス処理（上記メッセージ表示後 FALSE をセット）
                    Me.txt締日.Focus()

                End If


        End Select

    End Sub

    Private Sub subFocus実行()

        CntFP.cntsubFP_Focus(F実行)

    End Sub

#End Region

#Region " Xml設定定義データの読込 "

    ''' <summary>
    ''' Chooses the XML path, deserializes the file, then copies its fields into mudt項目Data and sets
    ''' the captions. If the file is missing or cannot be read, a message is shown and the item data
    ''' keeps whatever it held before.
    ''' </summary>
    Private Sub subXml_画面定義_Read()

        'パスの設定
        If gobjCommDB.gintSYS_TYPE = 1 Then
            ' When system type is 1, the system directory copy is preferred and the application
            ' path is the fallback. Any other type uses only the application path.
            mstrXml画面定義_File = gobjCommDB.mstrSYSTEM_DIR & mstr画面定義_File
            If File.Exists(mstrXml画面定義_File) = False Then
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
            End If
        Else
            mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
        End If

        'ファイルの存在チェック
        If File.Exists(mstrXml画面定義_File) Then

            ' The file is read as Shift_JIS, so it must be saved in that encoding for its text to
            ' deserialize correctly.
            Dim sr As StreamReader = New StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                ' The item data has to be filled before the caption setup runs, because both run
                ' inside this Try and a failure in either one lands in the Catch.
                Me.mXml画面定義 = CType(serializer.Deserialize(sr), mFrmMT1201.XmlData)
                sr.Close()

                'Xml_画面定義>>　項目データへKeatchコピー
                Call Me.subXml_to_項目Data()

                'キャプション項目のセット処理
                Call Me.sub画面項目セット処理()

            Catch ex As Exception
                'デシリアル化失敗時にエラー

                With gobjCommDB
                    ' エラーデータ取得メッセージ開始インデックス = 90 "のデータ取得に失敗しました" + 終了インデックス =90"のデータ取得に失敗しました"
                    If .FncGET_MSG(90, 90) Then
                        ' Message 90 is fetched from the common DB object and shown only if the
                        ' fetch succeeds. Otherwise the failure is silent.
                        MsgBox(.mstrMsg_1) '"メインフォームデータ取得に失敗しました"
                    End If
                End With

                ' Closing again in Catch also covers failures after the first Close. In that case
                ' sr has already been closed once.
                sr.Close()
            End Try

        Else
            ' Exit Sub leaves mudt項目Data as it was, so GotFocus and Leave will read entries the
            ' XML never filled.
            MsgBox(mstr画面定義_File & " が見つかりません", , "注意")
            Exit Sub
        End If

    End Sub

    ''' =====================================================
    ''' <summary>
    ''' Xmlデータ(mXml画面定義)から項目定義体へのセット
    ''' </summary>
    ''' <remarks></remarks>
    ''' =====================================================
    Private Sub subXml_to_項目Data()


        ' ======================================
        ' 各項目のHome, EndポジションをmudtItemDataにセット
        ' ======================================
        mudt項目Data(0).mintHome = 14

        ' Each XML field is a comma-separated list that sub各項目定義変換処理 unpacks into the item slot
        ' given as the second argument. The slot numbers follow the same order as the cntTextBox
        ' slots.
        Dim arr() As String
        arr = Split(mXml画面定義.Xml会社番号, ",")
        Call sub各項目定義変換処理(arr, 1)

        arr = Split(mXml画面定義.Xml会社名, ",")
        Call sub各項目定義変換処理(arr, 2)

        arr = Split(mXml画面定義.Xml郵便番号, ",")
        Call sub各項目定義変換処理(arr, 3)

        arr = Split(mXml画面定義.Xml住所1, ",")
        Call sub各項目定義変換処理(arr, 4)

        arr = Split(mXml画面定義.Xml住所2, ",")
        Call sub各項目定義変換処理(arr, 5)

        arr = Split(mXml画面定義.Xml電話番号, ",")
        Call sub各項目定義変換処理(arr, 6)

        arr = Split(mXml画面定義.XmlFAX, ",")
        Call sub各項目定義変換処理(arr, 7)

        arr = Split(mXml画面定義.Xml元号名, ",")
        Call sub各項目定義変換処理(arr, 8)

        arr = Split(mXml画面定義.Xml暦差, ",")
        Call sub各項目定義変換処理(arr, 9)

        arr = Split(mXml画面定義.Xml締日, ",")
        Call sub各項目定義変換処理(arr, 10)

        arr = Split(mXml画面定義.Xml期首, ",")
        Call sub各項目定義変換処理(arr, 11)

        arr = Split(mXml画面定義.Xml発注連番, ",")
        Call sub各項目定義変換処理(arr, 12)

        arr = Split(mXml画面定義.Xml仕入連番, ",")
        Call sub各項目定義変換処理(arr, 13)

        arr = Split(mXml画面定義.Xmlタグ連番, ",")
        Call sub各項目定義変換処理(arr, 14)

        arr = Split(mXml画面定義.Xml移動連番, ",")
        Call sub各項目定義変換処理(arr, 15)

        arr = Split(mXml画面定義.Xml売上連番, ",")
        Call sub各項目定義変換処理(arr, 16)

        arr = Split(mXml画面定義.Xml請求連番, ",")
        Call sub各項目定義変換処理(arr, 17)

        arr = Split(mXml画面定義.Xml棚卸連番, ",")
        Call sub各項目定義変換処理(arr, 18)

        arr = Split(mXml画面定義.Xmlロス破棄, ",")
        Call sub各項目定義変換処理(arr, 19)

        arr = Split(mXml画面定義.Xml価格設定1, ",")
        Call sub各項目定義変換処理(arr, 20)

        arr = Split(mXml画面定義.Xml価格設定2, ",")
        Call sub各項目定義変換処理(arr, 21)

        arr = Split(mXml画面定義.Xml価格設定3, ",")
        Call sub各項目定義変換処理(arr, 22)

        arr = Split(mXml画面定義.Xml価格設定4, ",")
        Call sub各項目定義変換処理(arr, 23)

        arr = Split(mXml画面定義.Xml価格設定5, ",")
        Call sub各項目定義変換処理(arr, 24)

        arr = Split(mXml画面定義.Xml価格設定6, ",")
        Call sub各項目定義変換処理(arr, 25)

        arr = Split(mXml画面定義.Xml価格設定7, ",")
        Call sub各項目定義変換処理(arr, 26)

        arr = Split(mXml画面定義.Xml価格設定8, ",")
        Call sub各項目定義変換処理(arr, 27)

        arr = Split(mXml画面定義.Xml自動更新開始時間, ",")
        Call sub各項目定義変換処理(arr, 28)

        arr = Split(mXml画面定義.Xmlジャーナル場所, ",")
        Call sub各項目定義変換処理(arr, 29)

        arr = Split(mXml画面定義.Xml入力禁止日_仕入, ",")
        Call sub各項目定義変換処理(arr, 30)

        arr = Split(mXml画面定義.Xml入力禁止日_売上, ",")
        Call sub各項目定義変換処理(arr, 31)

        arr = Split(mXml画面定義.Xml総額表示端数処理, ",")
        Call sub各項目定義変換処理(arr, 32)

        arr = Split(mXml画面定義.Xml発注伝票行数, ",")
        Call sub各項目定義変換処理(arr, 33)

        ' For items 34 to 39 only, a missing element is skipped. In VB, "= Nothing" on a string is
        ' also true for "", so an empty element is skipped as well and that slot keeps its earlier
        ' definition.
        If mXml画面定義.Xml特売売価限度 = Nothing Then
        Else
            arr = Split(mXml画面定義.Xml特売売価限度, ",")
            Call sub各項目定義変換処理(arr, 34)

        End If

        If mXml画面定義.Xml仕入伝票行数 = Nothing Then
        Else
            arr = Split(mXml画面定義.Xml仕入伝票行数, ",")
            Call sub各項目定義変換処理(arr, 35)
        End If

        If mXml画面定義.Xml移動伝票行数 = Nothing Then
        Else
            arr = Split(mXml画面定義.Xml移動伝票行数, ",")
            Call sub各項目定義変換処理(arr, 36)
        End If

        If mXml画面定義.Xml売上伝票行数 = Nothing Then
        Else
            arr = Split(mXml画面定義.Xml売上伝票行数, ",")
            Call sub各項目定義変換処理(arr, 37)
        End If
        ' The same skip rule applies to the inventory slip row count (slot 38) and the multiple
        ' tax rate setting (slot 39).
        If mXml画面定義.Xml棚卸伝票行数 = Nothing Then
        Else
            arr = Split(mXml画面定義.Xml棚卸伝票行数, ",")
            Call sub各項目定義変換処理(arr, 38)
        End If
        If mXml画面定義.Xml複数税率 = Nothing Then
        Else
            arr = Split(mXml画面定義.Xml複数税率, ",")
            Call sub各項目定義変換処理(arr, 39)
        End If

    End Sub

#End Region

End Class
