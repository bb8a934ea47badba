''' <summary>
''' This is the program's entry point. main starts the shared common object, opens the database,
''' gives its connection and the common object to each master helper, copies the XML startup
''' settings into module globals, and then shows mFrmMT1201 modally. When that form closes, main
''' writes the staff code, staff level and last CSV write path back to the XML settings, ends the
''' common object, closes the connection and releases the shared objects. If either startup step
''' fails, main shows a message and returns before any helper is wired, so no form appears. The
''' colors and caption strings are shared by the screens.
''' </summary>
Module ModMT1201_Main

    '------------------------------------------------------------------------------------------------------
    '   初期処理
    '------------------------------------------------------------------------------------------------------
    Public gstrName As String = "WELVOLOR_MATE"
    Public gstrVER As String = "Ver 1.00 "
    Public gstrPGMID As String = "MT1201"

    '------------------------------------------------------------------------------------------------------
    '   初データ設定
    '------------------------------------------------------------------------------------------------------
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    Public glngIni担当者 As Long
    Public gintIni複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    ''' <summary>
    ''' FrmMT1201_設定 compares its entered password against this value.
    ''' </summary>
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    ''' <summary>
    ''' These hold the date and time read from gobjCommDB after pfcGetSysdate, kept as integers.
    ''' </summary>
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer

    '------------------------------------------------------------------------------------------------------
    '   オリジナル設定
    '------------------------------------------------------------------------------------------------------
    Public gobjCommDB As New clsCommDB.mclsCommDB

    '２０１７年１２月１２日　高速化対応
    Public gobjSystm As New clsSYSTM.mclsSYSTM
    ''' <summary>
    ''' The helpers exist from module start, but they receive their connection and the common object
    ''' only in main, after the database has opened.
    ''' </summary>
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjZipmf As New clsZIPMF.mclsZIPMF
    Public gobjPassWord As New cls共通.mFrmPassWord
    Public gFrmMs_Get As New frmMASTER_GET.mfrmMASTER_GET


    '色設定
    Public gcolFフリー As System.Drawing.Color = System.Drawing.Color.Black
    ''' <summary>
    ''' The colors are grouped by the same mode suffixes as the caption strings below; the 印字 mode's
    ''' caption reads 出力処理.
    ''' </summary>
    Public gcolF新規 As System.Drawing.Color = System.Drawing.Color.FromArgb(&H28, &HFF, &H28)
    Public gcolF変更 As System.Drawing.Color = System.Drawing.Color.FromArgb(&HFF, &H82, &H0)
    Public gcolF削除 As System.Drawing.Color = System.Drawing.Color.FromArgb(&HFF, &H0, &H82)
    Public gcolF印字 As System.Drawing.Color = System.Drawing.Color.FromArgb(&H0, &H82, &HFF)
    Public gcolBフリー As System.Drawing.Color = System.Drawing.Color.FromArgb(&HEB, &HEB, &HEB)
    Public gcolB新規 As System.Drawing.Color = System.Drawing.Color.FromArgb(&HBE, &HFF, &HBE)
    Public gcolB変更 As System.Drawing.Color = System.Drawing.Color.FromArgb(&HFF, &HFF, &HBE)
    Public gcolB削除 As System.Drawing.Color = System.Drawing.Color.FromArgb(&HFF, &HBE, &HFF)
    Public gcolB印字 As System.Drawing.Color = System.Drawing.Color.FromArgb(&HBE, &HFF, &HFF)

    'フォームタイトル設定
    Public gstrフリー処理 As String = ""
    Public gstr新規処理 As String = "[ 新規処理 ]"
    Public gstr変更処理 As String = "[ 変更処理 ]"
    Public gstr削除処理 As String = "[ 削除処理 ]"
    Public gstr印字処理 As String = "[ 出力処理 ]"

    Public gstrAPL_PATH As String   'アプリケーションディレクトリ
    ''' <summary>
    ''' sub最後のテキスト in mFrmMT1201 raises this value and never lowers it.
    ''' </summary>
    Public gintLastWelvolor As Integer 'WELVOLOR↓を使用している最大のコントロールインデックス

    <STAThread()> _
    Sub main()
        '始業処理
        gstrAPL_PATH = Application.StartupPath  'アプリケーションディレクトリ取得
        ' The path is set before pfc共通開始 so the common object has the application directory when
        ' it starts.
        gobjCommDB.mstrPATH = gstrAPL_PATH      'アプリケーションディレクトリ設定
        ' On failure main returns, which ends the program with no form shown.
        If Not gobjCommDB.pfc共通開始(Nothing) Then
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            Exit Sub
        End If

        'ＤＢ Open
        If Not gobjCommDB.pfcDBOpen Then
            MsgBox("データベースに接続できませんでした。強制終了いたします。")
            Exit Sub
        End If

        '２０１７年１２月１２日　高速化対応
        'パラメータ設定 
        '共通クラスがデータベースに接続しているコネクションオブジェクトを設定
        '共通クラスのFｗを設定
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjZipmf.mcnnMate = gobjCommDB.mcnnMate
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate

        gobjSystm.mobjcommDB = gobjCommDB
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjZipmf.mobjcommDB = gobjCommDB
        gFrmMs_Get.mobjCmn = gobjCommDB


        'システムデート・タイム取得
        gobjCommDB.pfcGetSysdate()
        ' These are read after pfcGetSysdate because that call fills mintSYSDATE and
        ' mintSYSDATE_Time.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time


        '共通パラメータ取得
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        ' The values are copied once, so later changes to Xml初期設定 do not reach these globals and
        ' the reverse is also true.
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者
        gintIni複数起動 = gobjCommDB.Xml初期設定.Xml複数起動
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG
        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord
        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo
        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索

        '起動処理
        Dim obj As New mFrmMT1201
        ' ShowDialog blocks until the main form closes, so the exit steps below run only after
        ' that.
        obj.ShowDialog()
        obj = Nothing

        '終了処理
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "000000")
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        ' psb共通終了 runs while the connection is still open, before the explicit Close.
        gobjCommDB.psb共通終了()
        gobjCommDB.mcnnMate.Close()
        gobjCommDB = Nothing
        ' The helpers are released only after the connection they share has been closed.
        gobjSystm = Nothing
        gobjTenpo = Nothing
        gobjTanto = Nothing
        gobjZipmf = Nothing
        gFrmMs_Get = Nothing

    End Sub

End Module
