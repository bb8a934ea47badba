' Designer half of a Windows Forms maintenance screen: it declares the labels and the two custom
' panels, the processing-mode and function-key constants, and the per-form state arrays, and it
' disposes the designer component container. Instance field initializers run after the base
' constructor and before InitializeComponent, so arrays, the encoding and the XML serializer exist
' before any control is built. The text box array is sized from the item-count field, which must
' therefore be declared above it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmMT1201
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' On the finalizer path disposing is False, so only the base class cleans up; components
        ' stays Nothing when the designer added no components, hence the null test.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to the
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lbl会社番号 As System.Windows.Forms.Label
    Friend WithEvents lbl会社名 As System.Windows.Forms.Label
    Friend WithEvents lbl郵便番号 As System.Windows.Forms.Label
    Friend WithEvents lbl住所1 As System.Windows.Forms.Label
    Friend WithEvents lbl住所2 As System.Windows.Forms.Label
    Friend WithEvents lbl電話番号 As System.Windows.Forms.Label
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Friend WithEvents lblＦＡＸ As System.Windows.Forms.Label
    Friend WithEvents lbl元号名 As System.Windows.Forms.Label
    Friend WithEvents lbl暦差 As System.Windows.Forms.Label
    Friend WithEvents lbl締日 As System.Windows.Forms.Label
    Friend WithEvents lbl期首 As System.Windows.Forms.Label
    Friend WithEvents lbl発注連番 As System.Windows.Forms.Label
    Friend WithEvents lbl仕入連番 As System.Windows.Forms.Label
    Friend WithEvents lblタグ連番 As System.Windows.Forms.Label
    Friend WithEvents lbl移動連番 As System.Windows.Forms.Label
    Friend WithEvents lbl売上連番 As System.Windows.Forms.Label
    Friend WithEvents lbl請求連番 As System.Windows.Forms.Label
    Friend WithEvents lbl棚卸連番 As System.Windows.Forms.Label
    Friend WithEvents lblロス破棄 As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定1 As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定2 As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定3 As System.Windows.Forms.Label
    Friend WithEvents lbl総額表示端数処理コメント As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定4 As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定5 As System.Windows.Forms.Label
    Friend WithEvents lbl会社コメント As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定6 As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定7 As System.Windows.Forms.Label
    Friend WithEvents lbl価格設定8 As System.Windows.Forms.Label
    Friend WithEvents lbl自動更新開始時間 As System.Windows.Forms.Label
    Friend WithEvents lblジャーナル場所 As System.Windows.Forms.Label
    Friend WithEvents lbl入力禁止日_仕入 As System.Windows.Forms.Label
    Friend WithEvents lbl入力禁止日_売上 As System.Windows.Forms.Label
    Friend WithEvents lbl総額表示端数処理 As System.Windows.Forms.Label
    Friend WithEvents lbl発注伝票行数 As System.Windows.Forms.Label
    Friend WithEvents lbl仕入伝票行数 As System.Windows.Forms.Label
    Friend WithEvents lbl移動伝票行数 As System.Windows.Forms.Label
    Friend WithEvents lbl売上伝票行数 As System.Windows.Forms.Label
    Friend WithEvents lbl棚卸伝票行数 As System.Windows.Forms.Label
    Friend WithEvents lbl特売売価限度 As System.Windows.Forms.Label
    Friend WithEvents lbl複数税率 As System.Windows.Forms.Label
    Friend WithEvents lbl複数税率コメント As System.Windows.Forms.Label

    ' 処理区分 （Label.Text にセット）
    Private mint処理区分 As Integer                             '処理区分（0=フリー, 1=新規, 2=変更, 3=削除, 4=出力 ,5=印字, 6=設定）
    ''' <summary>
    ''' These seven values are the codes stored in mint処理区分, from 0 to 6; keep them in step with the
    ''' list in the comment above.
    ''' </summary>
    Private Const フリー As Integer = 0                         '処理区分文字列（フリー）
    Private Const 新規 As Integer = 1                           '処理区分文字列（新規）
    Private Const 変更 As Integer = 2                           '処理区分文字列（変更）
    Private Const 削除 As Integer = 3                           '処理区分文字列（削除）
    Private Const 出力 As Integer = 4                           '処理区分文字列（出力）
    Private Const 印字 As Integer = 5                           '処理区分文字列（印字）
    Private Const 設定 As Integer = 6                           '処理区分文字列（設定）

#Region " 定義 "

    ' 項目配列を構成するための構造体の定義
    Private mudt項目Data(50) As 項目
    ' 有効/無効を格納しておくための配列
    Public mbln有効(50) As Boolean                              ' フォームで保持させておくため Public にする
    ''' <summary>
    ''' Upper bound, not a count: 39 here gives cntTextBox 40 elements, indices 0 to 39, while the
    ''' item arrays above hold 51 elements, 0 to 50.
    ''' </summary>
    Private mintMax_項目 As Integer = 39                        ' コントロール内の項目数 - 1
    ''' <summary>
    ''' The relative path starts with a backslash, so it has to be appended to a base directory
    ''' rather than used on its own.
    ''' </summary>
    Private mstr画面定義_File As String = "\INI\MT1201_システムマスタメンテ.xml" ' 画面定義パス(Xml)
    Private mstrXml画面定義_File As String
    ''' <summary>
    ''' The encoding is obtained once for each form instance as that form is constructed.
    ''' </summary>
    Private Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    '読み込んだ値を格納する変数 
    Public mXml画面定義 As XmlData = Nothing
    ''' <summary>
    ''' An XmlSerializer is built for each form instance; its construction cost is paid when the
    ''' form is created, not on first read.
    ''' </summary>
    Private serializer As New System.Xml.Serialization.XmlSerializer(GetType(XmlData))
    ''' <summary>
    ''' The bound is read when this initializer runs, so mintMax_項目 must already be 39 at that
    ''' point, which holds because it is declared earlier.
    ''' </summary>
    Private cntTextBox(mintMax_項目) As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Declared with bound 24, giving indices 0 to 24; the function-key constants below run from 1
    ''' to 17.
    ''' </summary>
    Private Fkey(24) As Boolean
    Private mblnChk_Cancel As Boolean
    Private mblnERR_On As Boolean
    Private mblnFButton_On As Boolean
    Private mblnMsgErrFlag As Boolean = False
    Private mconCONTROL As New Windows.Forms.Control
    Private mlbl処理区分 As New System.Windows.Forms.Label

    Private mintKaisya As Integer

#End Region

    ' ファンクションキーの定数
    Private Const F終了 As Integer = 1
    ''' <summary>
    ''' The numbers skip 2, 4, 10 and 14 to 16, so they cannot be treated as a continuous range.
    ''' </summary>
    Private Const F中止 As Integer = 3
    Private Const Fフリー As Integer = 5
    Private Const F新規 As Integer = 6
    Private Const F変更 As Integer = 7
    Private Const F削除 As Integer = 8
    Private Const F出力 As Integer = 9
    Private Const F検索 As Integer = 11
    Private Const F実行 As Integer = 12
    Private Const F担当 As Integer = 13
    Private Const F設定 As Integer = 17

#Region " New (旧クラスの InitializeUI() の代わり) "

    ''' <summary>
    ''' MyBase.New must come first, because the field initializers above run right after it and
    ''' before InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '
        ' この呼び出しは、Windows Form デザイナで必要です。
        '
        InitializeComponent()


    End Sub

#End Region
End Class
