Option Strict On

Imports System.Data.OracleClient

Partial Public Class mFrmMT1201
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The text boxes are Private, so code outside this class cannot reach them. The labels are
    ''' Friend, so the rest of the assembly can reach those.
    ''' </summary>
    Private WithEvents txt会社番号 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Like every box in this region, this one is declared WithEvents, which lets the class's other
    ''' partial files attach handlers with Handles clauses; declaring a field without WithEvents
    ''' makes any Handles clause that names it fail to compile.
    ''' </summary>
    Private WithEvents txt会社名 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' The TextEvents part handles this box's LostFocus with a Handles clause. That handler calls
    ''' subZIPMF_Get, strips dashes and rewrites the text as the first three characters, a dash and
    ''' the rest, so renaming this field breaks that part.
    ''' </summary>
    Private WithEvents txt郵便番号 As NnsTextBox.NnsTextBox
    Private WithEvents txt住所1 As NnsTextBox.NnsTextBox
    Private WithEvents txt住所2 As NnsTextBox.NnsTextBox
    Private WithEvents txt電話番号 As NnsTextBox.NnsTextBox
    Private WithEvents txtＦＡＸ As NnsTextBox.NnsTextBox
    Private WithEvents txt元号名 As NnsTextBox.NnsTextBox
    Private WithEvents txt暦差 As NnsTextBox.NnsTextBox
    Private WithEvents txt締日 As NnsTextBox.NnsTextBox
    Private WithEvents txt期首 As NnsTextBox.NnsTextBox
    Private WithEvents txt発注連番 As NnsTextBox.NnsTextBox
    Private WithEvents txt仕入連番 As NnsTextBox.NnsTextBox
    Private WithEvents txtタグ連番 As NnsTextBox.NnsTextBox
    Private WithEvents txt移動連番 As NnsTextBox.NnsTextBox
    Private WithEvents txt売上連番 As NnsTextBox.NnsTextBox
    Private WithEvents txt請求連番 As NnsTextBox.NnsTextBox
    Private WithEvents txt棚卸連番 As NnsTextBox.NnsTextBox
    Private WithEvents txtロス破棄 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' The price-setting series runs from txt価格設定1 here to txt価格設定8, continuing at txt価格設定6 after
    ''' the next summary, so the eight boxes sit in two blocks of this region.
    ''' </summary>
    Private WithEvents txt価格設定1 As NnsTextBox.NnsTextBox
    Private WithEvents txt価格設定2 As NnsTextBox.NnsTextBox
    Private WithEvents txt価格設定3 As NnsTextBox.NnsTextBox
    Private WithEvents txt価格設定4 As NnsTextBox.NnsTextBox
    Private WithEvents txt価格設定5 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Declaration order here does not set tab order or layout, so these fields can sit apart from
    ''' their labels.
    ''' </summary>
    Private WithEvents txt価格設定6 As NnsTextBox.NnsTextBox
    Private WithEvents txt価格設定7 As NnsTextBox.NnsTextBox
    Private WithEvents txt価格設定8 As NnsTextBox.NnsTextBox
    Private WithEvents txt自動更新開始時間 As NnsTextBox.NnsTextBox
    Private WithEvents txtジャーナル場所 As NnsTextBox.NnsTextBox
    Private WithEvents txt入力禁止日_仕入 As NnsTextBox.NnsTextBox
    Private WithEvents txt入力禁止日_売上 As NnsTextBox.NnsTextBox
    Private WithEvents txt総額表示端数処理 As NnsTextBox.NnsTextBox
    Private WithEvents txt発注伝票行数 As NnsTextBox.NnsTextBox
    Private WithEvents txt仕入伝票行数 As NnsTextBox.NnsTextBox
    Private WithEvents txt移動伝票行数 As NnsTextBox.NnsTextBox
    Private WithEvents txt売上伝票行数 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' A Handles clause in the TextEvents part binds this box's TextChanged, so the field must keep
    ''' this name and stay WithEvents for that part to compile.
    ''' </summary>
    Private WithEvents txt棚卸伝票行数 As NnsTextBox.NnsTextBox
    Private WithEvents txt特売売価限度 As NnsTextBox.NnsTextBox
    Private WithEvents txt複数税率 As NnsTextBox.NnsTextBox
#End Region

End Class
