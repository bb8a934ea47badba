Partial Class mFrmMT1201
    Inherits System.Windows.Forms.Form

#Region " Windows Form デザイナで生成されたコード "

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lbl会社番号 = New System.Windows.Forms.Label
        Me.lbl会社名 = New System.Windows.Forms.Label
        Me.lbl郵便番号 = New System.Windows.Forms.Label
        Me.lbl住所1 = New System.Windows.Forms.Label
        Me.lbl住所2 = New System.Windows.Forms.Label
        Me.lbl電話番号 = New System.Windows.Forms.Label
        Me.lblMemo1 = New System.Windows.Forms.Label
        Me.lbl処理区分 = New System.Windows.Forms.Label
        Me.lblＦＡＸ = New System.Windows.Forms.Label
        Me.lbl元号名 = New System.Windows.Forms.Label
        Me.lbl暦差 = New System.Windows.Forms.Label
        Me.lbl締日 = New System.Windows.Forms.Label
        Me.lbl期首 = New System.Windows.Forms.Label
        Me.lbl発注連番 = New System.Windows.Forms.Label
        Me.lbl仕入連番 = New System.Windows.Forms.Label
        Me.lblタグ連番 = New System.Windows.Forms.Label
        Me.lbl移動連番 = New System.Windows.Forms.Label
        Me.lbl売上連番 = New System.Windows.Forms.Label
        Me.lbl請求連番 = New System.Windows.Forms.Label
        Me.lbl棚卸連番 = New System.Windows.Forms.Label
        Me.lblロス破棄 = New System.Windows.Forms.Label
        Me.lbl価格設定1 = New System.Windows.Forms.Label
        Me.lbl価格設定2 = New System.Windows.Forms.Label
        Me.lbl価格設定3 = New System.Windows.Forms.Label
        Me.lbl総額表示端数処理コメント = New System.Windows.Forms.Label
        Me.lbl価格設定4 = New System.Windows.Forms.Label
        Me.lbl価格設定5 = New System.Windows.Forms.Label
        Me.lbl会社コメント = New System.Windows.Forms.Label
        Me.lbl価格設定6 = New System.Windows.Forms.Label
        Me.lbl価格設定7 = New System.Windows.Forms.Label
        Me.lbl価格設定8 = New System.Windows.Forms.Label
        Me.lbl自動更新開始時間 = New System.Windows.Forms.Label
        Me.lblジャーナル場所 = New System.Windows.Forms.Label
        Me.lbl入力禁止日_仕入 = New System.Windows.Forms.Label
        Me.lbl入力禁止日_売上 = New System.Windows.Forms.Label
        Me.lbl総額表示端数処理 = New System.Windows.Forms.Label
        Me.txt総額表示端数処理 = New NnsTextBox.NnsTextBox
        Me.txt入力禁止日_売上 = New NnsTextBox.NnsTextBox
        Me.txt入力禁止日_仕入 = New NnsTextBox.NnsTextBox
        Me.txtジャーナル場所 = New NnsTextBox.NnsTextBox
        Me.txt自動更新開始時間 = New NnsTextBox.NnsTextBox
        Me.txt価格設定8 = New NnsTextBox.NnsTextBox
        Me.txt価格設定7 = New NnsTextBox.NnsTextBox
        Me.txt価格設定6 = New NnsTextBox.NnsTextBox
        Me.txt価格設定5 = New NnsTextBox.NnsTextBox
        Me.txt価格設定4 = New NnsTextBox.NnsTextBox
        Me.txt価格設定3 = New NnsTextBox.NnsTextBox
        Me.txt価格設定2 = New NnsTextBox.NnsTextBox
        Me.txt価格設定1 = New NnsTextBox.NnsTextBox
        Me.txtロス破棄 = New NnsTextBox.NnsTextBox
        Me.txt棚卸連番 = New NnsTextBox.NnsTextBox
        Me.txt請求連番 = New NnsTextBox.NnsTextBox
        Me.txt売上連番 = New NnsTextBox.NnsTextBox
        Me.txt移動連番 = New NnsTextBox.NnsTextBox
        Me.txtタグ連番 = New NnsTextBox.NnsTextBox
        Me.txt仕入連番 = New NnsTextBox.NnsTextBox
        Me.txt発注連番 = New NnsTextBox.NnsTextBox
        Me.txt期首 = New NnsTextBox.NnsTextBox
        Me.txt締日 = New NnsTextBox.NnsTextBox
        Me.txt暦差 = New NnsTextBox.NnsTextBox
        Me.txt元号名 = New NnsTextBox.NnsTextBox
        Me.txtＦＡＸ = New NnsTextBox.NnsTextBox
        Me.CntHP = New cntHaedPanel.cntHeadPanel
        Me.txt電話番号 = New NnsTextBox.NnsTextBox
        Me.txt住所2 = New NnsTextBox.NnsTextBox
        Me.txt住所1 = New NnsTextBox.NnsTextBox
        Me.txt郵便番号 = New NnsTextBox.NnsTextBox
        Me.txt会社名 = New NnsTextBox.NnsTextBox
        Me.txt会社番号 = New NnsTextBox.NnsTextBox
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel
        Me.lbl発注伝票行数 = New System.Windows.Forms.Label
        Me.txt発注伝票行数 = New NnsTextBox.NnsTextBox
        Me.txt仕入伝票行数 = New NnsTextBox.NnsTextBox
        Me.lbl仕入伝票行数 = New System.Windows.Forms.Label
        Me.txt移動伝票行数 = New NnsTextBox.NnsTextBox
        Me.lbl移動伝票行数 = New System.Windows.Forms.Label
        Me.txt売上伝票行数 = New NnsTextBox.NnsTextBox
        Me.lbl売上伝票行数 = New System.Windows.Forms.Label
        Me.txt棚卸伝票行数 = New NnsTextBox.NnsTextBox
        Me.lbl棚卸伝票行数 = New System.Windows.Forms.Label
        Me.txt特売売価限度 = New NnsTextBox.NnsTextBox
        Me.lbl特売売価限度 = New System.Windows.Forms.Label
        Me.txt複数税率 = New NnsTextBox.NnsTextBox
        Me.lbl複数税率 = New System.Windows.Forms.Label
        Me.lbl複数税率コメント = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbl会社番号
        '
        Me.lbl会社番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl会社番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl会社番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl会社番号.Location = New System.Drawing.Point(12, 112)
        Me.lbl会社番号.Name = "lbl会社番号"
        Me.lbl会社番号.Size = New System.Drawing.Size(166, 22)
        Me.lbl会社番号.TabIndex = 0
        Me.lbl会社番号.Text = "会社番号:"
        Me.lbl会社番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl会社名
        '
        Me.lbl会社名.BackColor = System.Drawing.Color.Transparent
        Me.lbl会社名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl会社名.Location = New System.Drawing.Point(12, 140)
        Me.lbl会社名.Name = "lbl会社名"
        Me.lbl会社名.Size = New System.Drawing.Size(166, 22)
        Me.lbl会社名.TabIndex = 0
        Me.lbl会社名.Text = "会社名:"
        Me.lbl会社名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl郵便番号
        '
        Me.lbl郵便番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl郵便番号.Location = New System.Drawing.Point(12, 168)
        Me.lbl郵便番号.Name = "lbl郵便番号"
        Me.lbl郵便番号.Size = New System.Drawing.Size(166, 22)
        Me.lbl郵便番号.TabIndex = 0
        Me.lbl郵便番号.Text = "郵便番号:"
        Me.lbl郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl住所1
        '
        Me.lbl住所1.BackColor = System.Drawing.Color.Transparent
        Me.lbl住所1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl住所1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl住所1.Location = New System.Drawing.Point(12, 196)
        Me.lbl住所1.Name = "lbl住所1"
        Me.lbl住所1.Size = New System.Drawing.Size(166, 22)
        Me.lbl住所1.TabIndex = 0
        Me.lbl住所1.Text = "住所1:"
        Me.lbl住所1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl住所2
        '
        Me.lbl住所2.BackColor = System.Drawing.Color.Transparent
        Me.lbl住所2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl住所2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl住所2.Location = New System.Drawing.Point(12, 224)
        Me.lbl住所2.Name = "lbl住所2"
        Me.lbl住所2.Size = New System.Drawing.Size(166, 22)
        Me.lbl住所2.TabIndex = 0
        Me.lbl住所2.Text = "住所2:"
        Me.lbl住所2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl電話番号
        '
        Me.lbl電話番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl電話番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl電話番号.Location = New System.Drawing.Point(12, 252)
        Me.lbl電話番号.Name = "lbl電話番号"
        Me.lbl電話番号.Size = New System.Drawing.Size(166, 22)
        Me.lbl電話番号.TabIndex = 0
        Me.lbl電話番号.Text = "電話番号:"
        Me.lbl電話番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(8, 592)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(996, 24)
        Me.lblMemo1.TabIndex = 0
        Me.lblMemo1.Text = "会社番号を入力してください　１－９９９"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(4, 60)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(256, 32)
        Me.lbl処理区分.TabIndex = 0
        '
        'lblＦＡＸ
        '
        Me.lblＦＡＸ.BackColor = System.Drawing.Color.Transparent
        Me.lblＦＡＸ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblＦＡＸ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblＦＡＸ.Location = New System.Drawing.Point(12, 280)
        Me.lblＦＡＸ.Name = "lblＦＡＸ"
        Me.lblＦＡＸ.Size = New System.Drawing.Size(166, 22)
        Me.lblＦＡＸ.TabIndex = 8
        Me.lblＦＡＸ.Text = "ＦＡＸ:"
        Me.lblＦＡＸ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl元号名
        '
        Me.lbl元号名.BackColor = System.Drawing.Color.Transparent
        Me.lbl元号名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl元号名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl元号名.Location = New System.Drawing.Point(12, 308)
        Me.lbl元号名.Name = "lbl元号名"
        Me.lbl元号名.Size = New System.Drawing.Size(166, 22)
        Me.lbl元号名.TabIndex = 11
        Me.lbl元号名.Text = "元号名:"
        Me.lbl元号名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl暦差
        '
        Me.lbl暦差.BackColor = System.Drawing.Color.Transparent
        Me.lbl暦差.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl暦差.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl暦差.Location = New System.Drawing.Point(12, 336)
        Me.lbl暦差.Name = "lbl暦差"
        Me.lbl暦差.Size = New System.Drawing.Size(166, 22)
        Me.lbl暦差.TabIndex = 14
        Me.lbl暦差.Text = "暦差:"
        Me.lbl暦差.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl締日
        '
        Me.lbl締日.BackColor = System.Drawing.Color.Transparent
        Me.lbl締日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl締日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl締日.Location = New System.Drawing.Point(12, 364)
        Me.lbl締日.Name = "lbl締日"
        Me.lbl締日.Size = New System.Drawing.Size(166, 22)
        Me.lbl締日.TabIndex = 15
        Me.lbl締日.Text = "締日:"
        Me.lbl締日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl期首
        '
        Me.lbl期首.BackColor = System.Drawing.Color.Transparent
        Me.lbl期首.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl期首.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl期首.Location = New System.Drawing.Point(12, 392)
        Me.lbl期首.Name = "lbl期首"
        Me.lbl期首.Size = New System.Drawing.Size(166, 22)
        Me.lbl期首.TabIndex = 18
        Me.lbl期首.Text = "期首:"
        Me.lbl期首.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl発注連番
        '
        Me.lbl発注連番.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注連番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発注連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注連番.Location = New System.Drawing.Point(12, 420)
        Me.lbl発注連番.Name = "lbl発注連番"
        Me.lbl発注連番.Size = New System.Drawing.Size(166, 22)
        Me.lbl発注連番.TabIndex = 21
        Me.lbl発注連番.Text = "発注連番:"
        Me.lbl発注連番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl仕入連番
        '
        Me.lbl仕入連番.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入連番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入連番.Location = New System.Drawing.Point(12, 448)
        Me.lbl仕入連番.Name = "lbl仕入連番"
        Me.lbl仕入連番.Size = New System.Drawing.Size(166, 22)
        Me.lbl仕入連番.TabIndex = 23
        Me.lbl仕入連番.Text = "仕入連番:"
        Me.lbl仕入連番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblタグ連番
        '
        Me.lblタグ連番.BackColor = System.Drawing.Color.Transparent
        Me.lblタグ連番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblタグ連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblタグ連番.Location = New System.Drawing.Point(12, 476)
        Me.lblタグ連番.Name = "lblタグ連番"
        Me.lblタグ連番.Size = New System.Drawing.Size(166, 22)
        Me.lblタグ連番.TabIndex = 26
        Me.lblタグ連番.Text = "タグ連番:"
        Me.lblタグ連番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl移動連番
        '
        Me.lbl移動連番.BackColor = System.Drawing.Color.Transparent
        Me.lbl移動連番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl移動連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl移動連番.Location = New System.Drawing.Point(12, 504)
        Me.lbl移動連番.Name = "lbl移動連番"
        Me.lbl移動連番.Size = New System.Drawing.Size(166, 22)
        Me.lbl移動連番.TabIndex = 29
        Me.lbl移動連番.Text = "移動連番:"
        Me.lbl移動連番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl売上連番
        '
        Me.lbl売上連番.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上連番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上連番.Location = New System.Drawing.Point(12, 532)
        Me.lbl売上連番.Name = "lbl売上連番"
        Me.lbl売上連番.Size = New System.Drawing.Size(166, 22)
        Me.lbl売上連番.TabIndex = 33
        Me.lbl売上連番.Text = "売上連番:"
        Me.lbl売上連番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl請求連番
        '
        Me.lbl請求連番.BackColor = System.Drawing.Color.Transparent
        Me.lbl請求連番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl請求連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl請求連番.Location = New System.Drawing.Point(499, 110)
        Me.lbl請求連番.Name = "lbl請求連番"
        Me.lbl請求連番.Size = New System.Drawing.Size(166, 22)
        Me.lbl請求連番.TabIndex = 36
        Me.lbl請求連番.Text = "請求連番:"
        Me.lbl請求連番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl棚卸連番
        '
        Me.lbl棚卸連番.BackColor = System.Drawing.Color.Transparent
        Me.lbl棚卸連番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl棚卸連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl棚卸連番.Location = New System.Drawing.Point(499, 140)
        Me.lbl棚卸連番.Name = "lbl棚卸連番"
        Me.lbl棚卸連番.Size = New System.Drawing.Size(166, 22)
        Me.lbl棚卸連番.TabIndex = 39
        Me.lbl棚卸連番.Text = "         棚卸連番:"
        Me.lbl棚卸連番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblロス破棄
        '
        Me.lblロス破棄.BackColor = System.Drawing.Color.Transparent
        Me.lblロス破棄.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblロス破棄.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblロス破棄.Location = New System.Drawing.Point(499, 168)
        Me.lblロス破棄.Name = "lblロス破棄"
        Me.lblロス破棄.Size = New System.Drawing.Size(166, 22)
        Me.lblロス破棄.TabIndex = 42
        Me.lblロス破棄.Text = "ロス破棄:"
        Me.lblロス破棄.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl価格設定1
        '
        Me.lbl価格設定1.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定1.Location = New System.Drawing.Point(499, 196)
        Me.lbl価格設定1.Name = "lbl価格設定1"
        Me.lbl価格設定1.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定1.TabIndex = 44
        Me.lbl価格設定1.Text = "価格設定1:"
        Me.lbl価格設定1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl価格設定2
        '
        Me.lbl価格設定2.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定2.Location = New System.Drawing.Point(499, 224)
        Me.lbl価格設定2.Name = "lbl価格設定2"
        Me.lbl価格設定2.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定2.TabIndex = 46
        Me.lbl価格設定2.Text = "価格設定2:"
        Me.lbl価格設定2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl価格設定3
        '
        Me.lbl価格設定3.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定3.Location = New System.Drawing.Point(499, 252)
        Me.lbl価格設定3.Name = "lbl価格設定3"
        Me.lbl価格設定3.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定3.TabIndex = 48
        Me.lbl価格設定3.Text = "価格設定3:"
        Me.lbl価格設定3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl総額表示端数処理コメント
        '
        Me.lbl総額表示端数処理コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl総額表示端数処理コメント.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl総額表示端数処理コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl総額表示端数処理コメント.Location = New System.Drawing.Point(512, 548)
        Me.lbl総額表示端数処理コメント.Name = "lbl総額表示端数処理コメント"
        Me.lbl総額表示端数処理コメント.Size = New System.Drawing.Size(199, 22)
        Me.lbl総額表示端数処理コメント.TabIndex = 52
        Me.lbl総額表示端数処理コメント.Text = "0-切り捨て　1-四捨五入　2-切り上げ"
        Me.lbl総額表示端数処理コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl価格設定4
        '
        Me.lbl価格設定4.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定4.Location = New System.Drawing.Point(499, 280)
        Me.lbl価格設定4.Name = "lbl価格設定4"
        Me.lbl価格設定4.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定4.TabIndex = 51
        Me.lbl価格設定4.Text = "価格設定4:"
        Me.lbl価格設定4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl価格設定5
        '
        Me.lbl価格設定5.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定5.Location = New System.Drawing.Point(499, 308)
        Me.lbl価格設定5.Name = "lbl価格設定5"
        Me.lbl価格設定5.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定5.TabIndex = 54
        Me.lbl価格設定5.Text = "価格設定5:"
        Me.lbl価格設定5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl会社コメント
        '
        Me.lbl会社コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl会社コメント.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl会社コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl会社コメント.Location = New System.Drawing.Point(224, 112)
        Me.lbl会社コメント.Name = "lbl会社コメント"
        Me.lbl会社コメント.Size = New System.Drawing.Size(218, 22)
        Me.lbl会社コメント.TabIndex = 0
        Me.lbl会社コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl価格設定6
        '
        Me.lbl価格設定6.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定6.Location = New System.Drawing.Point(499, 336)
        Me.lbl価格設定6.Name = "lbl価格設定6"
        Me.lbl価格設定6.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定6.TabIndex = 55
        Me.lbl価格設定6.Text = "価格設定6:"
        Me.lbl価格設定6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl価格設定7
        '
        Me.lbl価格設定7.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定7.Location = New System.Drawing.Point(499, 364)
        Me.lbl価格設定7.Name = "lbl価格設定7"
        Me.lbl価格設定7.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定7.TabIndex = 56
        Me.lbl価格設定7.Text = "価格設定7:"
        Me.lbl価格設定7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl価格設定8
        '
        Me.lbl価格設定8.BackColor = System.Drawing.Color.Transparent
        Me.lbl価格設定8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl価格設定8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl価格設定8.Location = New System.Drawing.Point(499, 392)
        Me.lbl価格設定8.Name = "lbl価格設定8"
        Me.lbl価格設定8.Size = New System.Drawing.Size(166, 22)
        Me.lbl価格設定8.TabIndex = 57
        Me.lbl価格設定8.Text = "価格設定8:"
        Me.lbl価格設定8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl自動更新開始時間
        '
        Me.lbl自動更新開始時間.BackColor = System.Drawing.Color.Transparent
        Me.lbl自動更新開始時間.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自動更新開始時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自動更新開始時間.Location = New System.Drawing.Point(499, 420)
        Me.lbl自動更新開始時間.Name = "lbl自動更新開始時間"
        Me.lbl自動更新開始時間.Size = New System.Drawing.Size(166, 22)
        Me.lbl自動更新開始時間.TabIndex = 58
        Me.lbl自動更新開始時間.Text = "自動更新開始時間:"
        Me.lbl自動更新開始時間.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblジャーナル場所
        '
        Me.lblジャーナル場所.BackColor = System.Drawing.Color.Transparent
        Me.lblジャーナル場所.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblジャーナル場所.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblジャーナル場所.Location = New System.Drawing.Point(288, 448)
        Me.lblジャーナル場所.Name = "lblジャーナル場所"
        Me.lblジャーナル場所.Size = New System.Drawing.Size(166, 22)
        Me.lblジャーナル場所.TabIndex = 59
        Me.lblジャーナル場所.Text = "ジャーナル場所:"
        Me.lblジャーナル場所.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl入力禁止日_仕入
        '
        Me.lbl入力禁止日_仕入.BackColor = System.Drawing.Color.Transparent
        Me.lbl入力禁止日_仕入.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl入力禁止日_仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl入力禁止日_仕入.Location = New System.Drawing.Point(284, 480)
        Me.lbl入力禁止日_仕入.Name = "lbl入力禁止日_仕入"
        Me.lbl入力禁止日_仕入.Size = New System.Drawing.Size(166, 22)
        Me.lbl入力禁止日_仕入.TabIndex = 60
        Me.lbl入力禁止日_仕入.Text = "入力禁止日（仕入）:"
        Me.lbl入力禁止日_仕入.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl入力禁止日_売上
        '
        Me.lbl入力禁止日_売上.BackColor = System.Drawing.Color.Transparent
        Me.lbl入力禁止日_売上.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl入力禁止日_売上.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl入力禁止日_売上.Location = New System.Drawing.Point(284, 508)
        Me.lbl入力禁止日_売上.Name = "lbl入力禁止日_売上"
        Me.lbl入力禁止日_売上.Size = New System.Drawing.Size(166, 22)
        Me.lbl入力禁止日_売上.TabIndex = 61
        Me.lbl入力禁止日_売上.Text = "入力禁止日（売上）:"
        Me.lbl入力禁止日_売上.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl総額表示端数処理
        '
        Me.lbl総額表示端数処理.BackColor = System.Drawing.Color.Transparent
        Me.lbl総額表示端数処理.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl総額表示端数処理.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl総額表示端数処理.Location = New System.Drawing.Point(278, 546)
        Me.lbl総額表示端数処理.Name = "lbl総額表示端数処理"
        Me.lbl総額表示端数処理.Size = New System.Drawing.Size(166, 22)
        Me.lbl総額表示端数処理.TabIndex = 62
        Me.lbl総額表示端数処理.Text = "総額表示端数処理:"
        Me.lbl総額表示端数処理.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt総額表示端数処理
        '
        Me.txt総額表示端数処理.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt総額表示端数処理.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt総額表示端数処理.Location = New System.Drawing.Point(450, 548)
        Me.txt総額表示端数処理.MaxLength = 1
        Me.txt総額表示端数処理.Name = "txt総額表示端数処理"
        Me.txt総額表示端数処理.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt総額表示端数処理.NnsDecimal = 0
        Me.txt総額表示端数処理.NnsDefault = ""
        Me.txt総額表示端数処理.NnsErrValue = False
        Me.txt総額表示端数処理.NnsExitCheck = True
        Me.txt総額表示端数処理.NnsFormat = "0"
        Me.txt総額表示端数処理.NnsMaxByte = 1
        Me.txt総額表示端数処理.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txt総額表示端数処理.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt総額表示端数処理.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt総額表示端数処理.NnsMsg = "入力は 0-2　です。"
        Me.txt総額表示端数処理.NnsNextFocus = True
        Me.txt総額表示端数処理.NnsOnlyChar = ""
        Me.txt総額表示端数処理.NnsSelAll = True
        Me.txt総額表示端数処理.Nnsﾏｲﾅｽ = False
        Me.txt総額表示端数処理.Size = New System.Drawing.Size(28, 22)
        Me.txt総額表示端数処理.TabIndex = 32
        Me.txt総額表示端数処理.Tag = "32"
        Me.txt総額表示端数処理.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt入力禁止日_売上
        '
        Me.txt入力禁止日_売上.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt入力禁止日_売上.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt入力禁止日_売上.Location = New System.Drawing.Point(450, 516)
        Me.txt入力禁止日_売上.MaxLength = 8
        Me.txt入力禁止日_売上.Name = "txt入力禁止日_売上"
        Me.txt入力禁止日_売上.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt入力禁止日_売上.NnsDecimal = 0
        Me.txt入力禁止日_売上.NnsDefault = ""
        Me.txt入力禁止日_売上.NnsErrValue = False
        Me.txt入力禁止日_売上.NnsExitCheck = True
        Me.txt入力禁止日_売上.NnsFormat = "0000/00/00"
        Me.txt入力禁止日_売上.NnsMaxByte = 8
        Me.txt入力禁止日_売上.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt入力禁止日_売上.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt入力禁止日_売上.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付型
        Me.txt入力禁止日_売上.NnsMsg = "入力は　日付 までです。"
        Me.txt入力禁止日_売上.NnsNextFocus = True
        Me.txt入力禁止日_売上.NnsOnlyChar = ""
        Me.txt入力禁止日_売上.NnsSelAll = True
        Me.txt入力禁止日_売上.Nnsﾏｲﾅｽ = False
        Me.txt入力禁止日_売上.Size = New System.Drawing.Size(90, 22)
        Me.txt入力禁止日_売上.TabIndex = 31
        Me.txt入力禁止日_売上.Tag = "31"
        Me.txt入力禁止日_売上.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt入力禁止日_仕入
        '
        Me.txt入力禁止日_仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt入力禁止日_仕入.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt入力禁止日_仕入.Location = New System.Drawing.Point(450, 480)
        Me.txt入力禁止日_仕入.MaxLength = 8
        Me.txt入力禁止日_仕入.Name = "txt入力禁止日_仕入"
        Me.txt入力禁止日_仕入.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt入力禁止日_仕入.NnsDecimal = 0
        Me.txt入力禁止日_仕入.NnsDefault = ""
        Me.txt入力禁止日_仕入.NnsErrValue = False
        Me.txt入力禁止日_仕入.NnsExitCheck = True
        Me.txt入力禁止日_仕入.NnsFormat = "0000/00/00"
        Me.txt入力禁止日_仕入.NnsMaxByte = 8
        Me.txt入力禁止日_仕入.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt入力禁止日_仕入.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt入力禁止日_仕入.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付型
        Me.txt入力禁止日_仕入.NnsMsg = "入力は　日付 までです。"
        Me.txt入力禁止日_仕入.NnsNextFocus = True
        Me.txt入力禁止日_仕入.NnsOnlyChar = ""
        Me.txt入力禁止日_仕入.NnsSelAll = True
        Me.txt入力禁止日_仕入.Nnsﾏｲﾅｽ = False
        Me.txt入力禁止日_仕入.Size = New System.Drawing.Size(90, 22)
        Me.txt入力禁止日_仕入.TabIndex = 30
        Me.txt入力禁止日_仕入.Tag = "30"
        Me.txt入力禁止日_仕入.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtジャーナル場所
        '
        Me.txtジャーナル場所.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtジャーナル場所.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtジャーナル場所.Location = New System.Drawing.Point(477, 448)
        Me.txtジャーナル場所.MaxLength = 40
        Me.txtジャーナル場所.Name = "txtジャーナル場所"
        Me.txtジャーナル場所.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txtジャーナル場所.NnsDecimal = 0
        Me.txtジャーナル場所.NnsDefault = ""
        Me.txtジャーナル場所.NnsErrValue = False
        Me.txtジャーナル場所.NnsExitCheck = True
        Me.txtジャーナル場所.NnsFormat = ""
        Me.txtジャーナル場所.NnsMaxByte = 40
        Me.txtジャーナル場所.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtジャーナル場所.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtジャーナル場所.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.英数字型
        Me.txtジャーナル場所.NnsMsg = ""
        Me.txtジャーナル場所.NnsNextFocus = True
        Me.txtジャーナル場所.NnsOnlyChar = ""
        Me.txtジャーナル場所.NnsSelAll = True
        Me.txtジャーナル場所.Nnsﾏｲﾅｽ = False
        Me.txtジャーナル場所.Size = New System.Drawing.Size(328, 22)
        Me.txtジャーナル場所.TabIndex = 29
        Me.txtジャーナル場所.Tag = "29"
        Me.txtジャーナル場所.Text = "1234567890123456789012345678901234567890"
        '
        'txt自動更新開始時間
        '
        Me.txt自動更新開始時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自動更新開始時間.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt自動更新開始時間.Location = New System.Drawing.Point(672, 420)
        Me.txt自動更新開始時間.MaxLength = 4
        Me.txt自動更新開始時間.Name = "txt自動更新開始時間"
        Me.txt自動更新開始時間.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt自動更新開始時間.NnsDecimal = 0
        Me.txt自動更新開始時間.NnsDefault = ""
        Me.txt自動更新開始時間.NnsErrValue = False
        Me.txt自動更新開始時間.NnsExitCheck = True
        Me.txt自動更新開始時間.NnsFormat = "00:00"
        Me.txt自動更新開始時間.NnsMaxByte = 4
        Me.txt自動更新開始時間.NnsMaxValue = New Decimal(New Integer() {2359, 0, 0, 0})
        Me.txt自動更新開始時間.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自動更新開始時間.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.時間型
        Me.txt自動更新開始時間.NnsMsg = "入力は　時間 です。"
        Me.txt自動更新開始時間.NnsNextFocus = True
        Me.txt自動更新開始時間.NnsOnlyChar = ""
        Me.txt自動更新開始時間.NnsSelAll = True
        Me.txt自動更新開始時間.Nnsﾏｲﾅｽ = False
        Me.txt自動更新開始時間.Size = New System.Drawing.Size(56, 22)
        Me.txt自動更新開始時間.TabIndex = 28
        Me.txt自動更新開始時間.Tag = "28"
        Me.txt自動更新開始時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt価格設定8
        '
        Me.txt価格設定8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定8.Location = New System.Drawing.Point(672, 392)
        Me.txt価格設定8.MaxLength = 7
        Me.txt価格設定8.Name = "txt価格設定8"
        Me.txt価格設定8.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定8.NnsDecimal = 0
        Me.txt価格設定8.NnsDefault = ""
        Me.txt価格設定8.NnsErrValue = False
        Me.txt価格設定8.NnsExitCheck = True
        Me.txt価格設定8.NnsFormat = "######0"
        Me.txt価格設定8.NnsMaxByte = 7
        Me.txt価格設定8.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定8.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定8.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定8.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定8.NnsNextFocus = True
        Me.txt価格設定8.NnsOnlyChar = ""
        Me.txt価格設定8.NnsSelAll = True
        Me.txt価格設定8.Nnsﾏｲﾅｽ = False
        Me.txt価格設定8.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定8.TabIndex = 27
        Me.txt価格設定8.Tag = "27"
        Me.txt価格設定8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt価格設定7
        '
        Me.txt価格設定7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定7.Location = New System.Drawing.Point(672, 364)
        Me.txt価格設定7.MaxLength = 7
        Me.txt価格設定7.Name = "txt価格設定7"
        Me.txt価格設定7.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定7.NnsDecimal = 0
        Me.txt価格設定7.NnsDefault = ""
        Me.txt価格設定7.NnsErrValue = False
        Me.txt価格設定7.NnsExitCheck = True
        Me.txt価格設定7.NnsFormat = "######0"
        Me.txt価格設定7.NnsMaxByte = 7
        Me.txt価格設定7.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定7.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定7.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定7.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定7.NnsNextFocus = True
        Me.txt価格設定7.NnsOnlyChar = ""
        Me.txt価格設定7.NnsSelAll = True
        Me.txt価格設定7.Nnsﾏｲﾅｽ = False
        Me.txt価格設定7.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定7.TabIndex = 26
        Me.txt価格設定7.Tag = "26"
        Me.txt価格設定7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt価格設定6
        '
        Me.txt価格設定6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定6.Location = New System.Drawing.Point(672, 336)
        Me.txt価格設定6.MaxLength = 7
        Me.txt価格設定6.Name = "txt価格設定6"
        Me.txt価格設定6.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定6.NnsDecimal = 0
        Me.txt価格設定6.NnsDefault = ""
        Me.txt価格設定6.NnsErrValue = False
        Me.txt価格設定6.NnsExitCheck = True
        Me.txt価格設定6.NnsFormat = "######0"
        Me.txt価格設定6.NnsMaxByte = 7
        Me.txt価格設定6.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定6.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定6.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定6.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定6.NnsNextFocus = True
        Me.txt価格設定6.NnsOnlyChar = ""
        Me.txt価格設定6.NnsSelAll = True
        Me.txt価格設定6.Nnsﾏｲﾅｽ = False
        Me.txt価格設定6.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定6.TabIndex = 25
        Me.txt価格設定6.Tag = "25"
        Me.txt価格設定6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt価格設定5
        '
        Me.txt価格設定5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定5.Location = New System.Drawing.Point(672, 307)
        Me.txt価格設定5.MaxLength = 7
        Me.txt価格設定5.Name = "txt価格設定5"
        Me.txt価格設定5.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定5.NnsDecimal = 0
        Me.txt価格設定5.NnsDefault = ""
        Me.txt価格設定5.NnsErrValue = False
        Me.txt価格設定5.NnsExitCheck = True
        Me.txt価格設定5.NnsFormat = "######0"
        Me.txt価格設定5.NnsMaxByte = 7
        Me.txt価格設定5.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定5.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定5.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定5.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定5.NnsNextFocus = True
        Me.txt価格設定5.NnsOnlyChar = ""
        Me.txt価格設定5.NnsSelAll = True
        Me.txt価格設定5.Nnsﾏｲﾅｽ = False
        Me.txt価格設定5.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定5.TabIndex = 24
        Me.txt価格設定5.Tag = "24"
        Me.txt価格設定5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt価格設定4
        '
        Me.txt価格設定4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定4.Location = New System.Drawing.Point(672, 279)
        Me.txt価格設定4.MaxLength = 7
        Me.txt価格設定4.Name = "txt価格設定4"
        Me.txt価格設定4.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定4.NnsDecimal = 0
        Me.txt価格設定4.NnsDefault = ""
        Me.txt価格設定4.NnsErrValue = False
        Me.txt価格設定4.NnsExitCheck = True
        Me.txt価格設定4.NnsFormat = "######0"
        Me.txt価格設定4.NnsMaxByte = 7
        Me.txt価格設定4.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定4.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定4.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定4.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定4.NnsNextFocus = True
        Me.txt価格設定4.NnsOnlyChar = ""
        Me.txt価格設定4.NnsSelAll = True
        Me.txt価格設定4.Nnsﾏｲﾅｽ = False
        Me.txt価格設定4.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定4.TabIndex = 23
        Me.txt価格設定4.Tag = "23"
        Me.txt価格設定4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt価格設定3
        '
        Me.txt価格設定3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定3.Location = New System.Drawing.Point(672, 251)
        Me.txt価格設定3.MaxLength = 7
        Me.txt価格設定3.Name = "txt価格設定3"
        Me.txt価格設定3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定3.NnsDecimal = 0
        Me.txt価格設定3.NnsDefault = ""
        Me.txt価格設定3.NnsErrValue = False
        Me.txt価格設定3.NnsExitCheck = True
        Me.txt価格設定3.NnsFormat = "######0"
        Me.txt価格設定3.NnsMaxByte = 7
        Me.txt価格設定3.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定3.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定3.NnsNextFocus = True
        Me.txt価格設定3.NnsOnlyChar = ""
        Me.txt価格設定3.NnsSelAll = True
        Me.txt価格設定3.Nnsﾏｲﾅｽ = False
        Me.txt価格設定3.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定3.TabIndex = 22
        Me.txt価格設定3.Tag = "22"
        Me.txt価格設定3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt価格設定2
        '
        Me.txt価格設定2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定2.Location = New System.Drawing.Point(672, 223)
        Me.txt価格設定2.MaxLength = 7
        Me.txt価格設定2.Name = "txt価格設定2"
        Me.txt価格設定2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定2.NnsDecimal = 0
        Me.txt価格設定2.NnsDefault = ""
        Me.txt価格設定2.NnsErrValue = False
        Me.txt価格設定2.NnsExitCheck = True
        Me.txt価格設定2.NnsFormat = "######0"
        Me.txt価格設定2.NnsMaxByte = 7
        Me.txt価格設定2.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定2.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定2.NnsNextFocus = True
        Me.txt価格設定2.NnsOnlyChar = ""
        Me.txt価格設定2.NnsSelAll = True
        Me.txt価格設定2.Nnsﾏｲﾅｽ = False
        Me.txt価格設定2.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定2.TabIndex = 21
        Me.txt価格設定2.Tag = "21"
        Me.txt価格設定2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt価格設定1
        '
        Me.txt価格設定1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt価格設定1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt価格設定1.Location = New System.Drawing.Point(672, 195)
        Me.txt価格設定1.MaxLength = 7
        Me.txt価格設定1.Name = "txt価格設定1"
        Me.txt価格設定1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt価格設定1.NnsDecimal = 0
        Me.txt価格設定1.NnsDefault = ""
        Me.txt価格設定1.NnsErrValue = False
        Me.txt価格設定1.NnsExitCheck = True
        Me.txt価格設定1.NnsFormat = "######0"
        Me.txt価格設定1.NnsMaxByte = 7
        Me.txt価格設定1.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt価格設定1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt価格設定1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt価格設定1.NnsMsg = "入力は　0-9999999 です。"
        Me.txt価格設定1.NnsNextFocus = True
        Me.txt価格設定1.NnsOnlyChar = ""
        Me.txt価格設定1.NnsSelAll = True
        Me.txt価格設定1.Nnsﾏｲﾅｽ = False
        Me.txt価格設定1.Size = New System.Drawing.Size(90, 22)
        Me.txt価格設定1.TabIndex = 20
        Me.txt価格設定1.Tag = "20"
        Me.txt価格設定1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロス破棄
        '
        Me.txtロス破棄.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtロス破棄.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtロス破棄.Location = New System.Drawing.Point(672, 167)
        Me.txtロス破棄.MaxLength = 8
        Me.txtロス破棄.Name = "txtロス破棄"
        Me.txtロス破棄.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txtロス破棄.NnsDecimal = 0
        Me.txtロス破棄.NnsDefault = ""
        Me.txtロス破棄.NnsErrValue = False
        Me.txtロス破棄.NnsExitCheck = True
        Me.txtロス破棄.NnsFormat = "#######0"
        Me.txtロス破棄.NnsMaxByte = 8
        Me.txtロス破棄.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtロス破棄.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtロス破棄.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txtロス破棄.NnsMsg = "入力は　0-99999999 までです。"
        Me.txtロス破棄.NnsNextFocus = True
        Me.txtロス破棄.NnsOnlyChar = ""
        Me.txtロス破棄.NnsSelAll = True
        Me.txtロス破棄.Nnsﾏｲﾅｽ = False
        Me.txtロス破棄.Size = New System.Drawing.Size(90, 22)
        Me.txtロス破棄.TabIndex = 19
        Me.txtロス破棄.Tag = "19"
        Me.txtロス破棄.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt棚卸連番
        '
        Me.txt棚卸連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt棚卸連番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt棚卸連番.Location = New System.Drawing.Point(672, 139)
        Me.txt棚卸連番.MaxLength = 8
        Me.txt棚卸連番.Name = "txt棚卸連番"
        Me.txt棚卸連番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt棚卸連番.NnsDecimal = 0
        Me.txt棚卸連番.NnsDefault = ""
        Me.txt棚卸連番.NnsErrValue = False
        Me.txt棚卸連番.NnsExitCheck = True
        Me.txt棚卸連番.NnsFormat = "#######0"
        Me.txt棚卸連番.NnsMaxByte = 8
        Me.txt棚卸連番.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt棚卸連番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt棚卸連番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt棚卸連番.NnsMsg = "入力は 1-99999999　です。"
        Me.txt棚卸連番.NnsNextFocus = True
        Me.txt棚卸連番.NnsOnlyChar = ""
        Me.txt棚卸連番.NnsSelAll = True
        Me.txt棚卸連番.Nnsﾏｲﾅｽ = False
        Me.txt棚卸連番.Size = New System.Drawing.Size(90, 22)
        Me.txt棚卸連番.TabIndex = 18
        Me.txt棚卸連番.Tag = "18"
        Me.txt棚卸連番.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt請求連番
        '
        Me.txt請求連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt請求連番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt請求連番.Location = New System.Drawing.Point(672, 111)
        Me.txt請求連番.MaxLength = 8
        Me.txt請求連番.Name = "txt請求連番"
        Me.txt請求連番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt請求連番.NnsDecimal = 0
        Me.txt請求連番.NnsDefault = ""
        Me.txt請求連番.NnsErrValue = False
        Me.txt請求連番.NnsExitCheck = True
        Me.txt請求連番.NnsFormat = "#######0"
        Me.txt請求連番.NnsMaxByte = 8
        Me.txt請求連番.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt請求連番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt請求連番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt請求連番.NnsMsg = "入力は 0-99999999　です。"
        Me.txt請求連番.NnsNextFocus = True
        Me.txt請求連番.NnsOnlyChar = ""
        Me.txt請求連番.NnsSelAll = True
        Me.txt請求連番.Nnsﾏｲﾅｽ = False
        Me.txt請求連番.Size = New System.Drawing.Size(90, 22)
        Me.txt請求連番.TabIndex = 17
        Me.txt請求連番.Tag = "17"
        Me.txt請求連番.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt売上連番
        '
        Me.txt売上連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上連番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt売上連番.Location = New System.Drawing.Point(180, 533)
        Me.txt売上連番.MaxLength = 8
        Me.txt売上連番.Name = "txt売上連番"
        Me.txt売上連番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt売上連番.NnsDecimal = 0
        Me.txt売上連番.NnsDefault = ""
        Me.txt売上連番.NnsErrValue = False
        Me.txt売上連番.NnsExitCheck = True
        Me.txt売上連番.NnsFormat = "#######0"
        Me.txt売上連番.NnsMaxByte = 8
        Me.txt売上連番.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt売上連番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上連番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt売上連番.NnsMsg = "入力は 0-99999999　です。"
        Me.txt売上連番.NnsNextFocus = True
        Me.txt売上連番.NnsOnlyChar = ""
        Me.txt売上連番.NnsSelAll = True
        Me.txt売上連番.Nnsﾏｲﾅｽ = False
        Me.txt売上連番.Size = New System.Drawing.Size(89, 22)
        Me.txt売上連番.TabIndex = 16
        Me.txt売上連番.Tag = "16"
        Me.txt売上連番.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt移動連番
        '
        Me.txt移動連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt移動連番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt移動連番.Location = New System.Drawing.Point(180, 507)
        Me.txt移動連番.MaxLength = 8
        Me.txt移動連番.Name = "txt移動連番"
        Me.txt移動連番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt移動連番.NnsDecimal = 0
        Me.txt移動連番.NnsDefault = ""
        Me.txt移動連番.NnsErrValue = False
        Me.txt移動連番.NnsExitCheck = True
        Me.txt移動連番.NnsFormat = "#######0"
        Me.txt移動連番.NnsMaxByte = 8
        Me.txt移動連番.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt移動連番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt移動連番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt移動連番.NnsMsg = "入力は 0-99999999　です。"
        Me.txt移動連番.NnsNextFocus = True
        Me.txt移動連番.NnsOnlyChar = ""
        Me.txt移動連番.NnsSelAll = True
        Me.txt移動連番.Nnsﾏｲﾅｽ = False
        Me.txt移動連番.Size = New System.Drawing.Size(89, 22)
        Me.txt移動連番.TabIndex = 15
        Me.txt移動連番.Tag = "15"
        Me.txt移動連番.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtタグ連番
        '
        Me.txtタグ連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtタグ連番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtタグ連番.Location = New System.Drawing.Point(180, 479)
        Me.txtタグ連番.MaxLength = 8
        Me.txtタグ連番.Name = "txtタグ連番"
        Me.txtタグ連番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txtタグ連番.NnsDecimal = 0
        Me.txtタグ連番.NnsDefault = ""
        Me.txtタグ連番.NnsErrValue = False
        Me.txtタグ連番.NnsExitCheck = True
        Me.txtタグ連番.NnsFormat = "#######0"
        Me.txtタグ連番.NnsMaxByte = 8
        Me.txtタグ連番.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtタグ連番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtタグ連番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txtタグ連番.NnsMsg = "入力は 0-99999999　です。"
        Me.txtタグ連番.NnsNextFocus = True
        Me.txtタグ連番.NnsOnlyChar = ""
        Me.txtタグ連番.NnsSelAll = True
        Me.txtタグ連番.Nnsﾏｲﾅｽ = False
        Me.txtタグ連番.Size = New System.Drawing.Size(89, 22)
        Me.txtタグ連番.TabIndex = 14
        Me.txtタグ連番.Tag = "14"
        Me.txtタグ連番.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入連番
        '
        Me.txt仕入連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入連番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入連番.Location = New System.Drawing.Point(180, 451)
        Me.txt仕入連番.MaxLength = 8
        Me.txt仕入連番.Name = "txt仕入連番"
        Me.txt仕入連番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt仕入連番.NnsDecimal = 0
        Me.txt仕入連番.NnsDefault = ""
        Me.txt仕入連番.NnsErrValue = False
        Me.txt仕入連番.NnsExitCheck = True
        Me.txt仕入連番.NnsFormat = "#######0"
        Me.txt仕入連番.NnsMaxByte = 8
        Me.txt仕入連番.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt仕入連番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入連番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt仕入連番.NnsMsg = "入力は 0-99999999　です。"
        Me.txt仕入連番.NnsNextFocus = True
        Me.txt仕入連番.NnsOnlyChar = ""
        Me.txt仕入連番.NnsSelAll = True
        Me.txt仕入連番.Nnsﾏｲﾅｽ = False
        Me.txt仕入連番.Size = New System.Drawing.Size(89, 22)
        Me.txt仕入連番.TabIndex = 13
        Me.txt仕入連番.Tag = "13"
        Me.txt仕入連番.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt発注連番
        '
        Me.txt発注連番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発注連番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発注連番.Location = New System.Drawing.Point(180, 423)
        Me.txt発注連番.MaxLength = 8
        Me.txt発注連番.Name = "txt発注連番"
        Me.txt発注連番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt発注連番.NnsDecimal = 0
        Me.txt発注連番.NnsDefault = ""
        Me.txt発注連番.NnsErrValue = False
        Me.txt発注連番.NnsExitCheck = True
        Me.txt発注連番.NnsFormat = "#######0"
        Me.txt発注連番.NnsMaxByte = 8
        Me.txt発注連番.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt発注連番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt発注連番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt発注連番.NnsMsg = "入力は　0-99999999 までです。"
        Me.txt発注連番.NnsNextFocus = True
        Me.txt発注連番.NnsOnlyChar = ""
        Me.txt発注連番.NnsSelAll = True
        Me.txt発注連番.Nnsﾏｲﾅｽ = False
        Me.txt発注連番.Size = New System.Drawing.Size(89, 22)
        Me.txt発注連番.TabIndex = 12
        Me.txt発注連番.Tag = "12"
        Me.txt発注連番.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt期首
        '
        Me.txt期首.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt期首.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt期首.Location = New System.Drawing.Point(180, 395)
        Me.txt期首.MaxLength = 2
        Me.txt期首.Name = "txt期首"
        Me.txt期首.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt期首.NnsDecimal = 0
        Me.txt期首.NnsDefault = ""
        Me.txt期首.NnsErrValue = False
        Me.txt期首.NnsExitCheck = True
        Me.txt期首.NnsFormat = "00"
        Me.txt期首.NnsMaxByte = 2
        Me.txt期首.NnsMaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txt期首.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt期首.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt期首.NnsMsg = "入力は 1-12　です。"
        Me.txt期首.NnsNextFocus = True
        Me.txt期首.NnsOnlyChar = ""
        Me.txt期首.NnsSelAll = True
        Me.txt期首.Nnsﾏｲﾅｽ = False
        Me.txt期首.Size = New System.Drawing.Size(28, 22)
        Me.txt期首.TabIndex = 11
        Me.txt期首.Tag = "11"
        Me.txt期首.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt締日
        '
        Me.txt締日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt締日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt締日.Location = New System.Drawing.Point(180, 367)
        Me.txt締日.MaxLength = 2
        Me.txt締日.Name = "txt締日"
        Me.txt締日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt締日.NnsDecimal = 0
        Me.txt締日.NnsDefault = ""
        Me.txt締日.NnsErrValue = False
        Me.txt締日.NnsExitCheck = True
        Me.txt締日.NnsFormat = "#0"
        Me.txt締日.NnsMaxByte = 2
        Me.txt締日.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt締日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt締日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt締日.NnsMsg = "月末は99 です。"
        Me.txt締日.NnsNextFocus = True
        Me.txt締日.NnsOnlyChar = ""
        Me.txt締日.NnsSelAll = True
        Me.txt締日.Nnsﾏｲﾅｽ = False
        Me.txt締日.Size = New System.Drawing.Size(28, 22)
        Me.txt締日.TabIndex = 10
        Me.txt締日.Tag = "10"
        Me.txt締日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt暦差
        '
        Me.txt暦差.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt暦差.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt暦差.Location = New System.Drawing.Point(180, 339)
        Me.txt暦差.Name = "txt暦差"
        Me.txt暦差.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt暦差.NnsDecimal = 0
        Me.txt暦差.NnsDefault = ""
        Me.txt暦差.NnsErrValue = False
        Me.txt暦差.NnsExitCheck = True
        Me.txt暦差.NnsFormat = "#0"
        Me.txt暦差.NnsMaxByte = 2
        Me.txt暦差.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt暦差.NnsMinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txt暦差.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt暦差.NnsMsg = "入力は　-99から99 までです。"
        Me.txt暦差.NnsNextFocus = True
        Me.txt暦差.NnsOnlyChar = ""
        Me.txt暦差.NnsSelAll = True
        Me.txt暦差.Nnsﾏｲﾅｽ = True
        Me.txt暦差.Size = New System.Drawing.Size(36, 22)
        Me.txt暦差.TabIndex = 9
        Me.txt暦差.Tag = "9"
        Me.txt暦差.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt元号名
        '
        Me.txt元号名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt元号名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt元号名.Location = New System.Drawing.Point(180, 311)
        Me.txt元号名.MaxLength = 10
        Me.txt元号名.Name = "txt元号名"
        Me.txt元号名.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt元号名.NnsDecimal = 0
        Me.txt元号名.NnsDefault = ""
        Me.txt元号名.NnsErrValue = False
        Me.txt元号名.NnsExitCheck = True
        Me.txt元号名.NnsFormat = ""
        Me.txt元号名.NnsMaxByte = 10
        Me.txt元号名.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt元号名.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt元号名.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.英数字型
        Me.txt元号名.NnsMsg = ""
        Me.txt元号名.NnsNextFocus = True
        Me.txt元号名.NnsOnlyChar = ""
        Me.txt元号名.NnsSelAll = True
        Me.txt元号名.Nnsﾏｲﾅｽ = False
        Me.txt元号名.Size = New System.Drawing.Size(102, 22)
        Me.txt元号名.TabIndex = 8
        Me.txt元号名.Tag = "8"
        '
        'txtＦＡＸ
        '
        Me.txtＦＡＸ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtＦＡＸ.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtＦＡＸ.Location = New System.Drawing.Point(180, 283)
        Me.txtＦＡＸ.MaxLength = 15
        Me.txtＦＡＸ.Name = "txtＦＡＸ"
        Me.txtＦＡＸ.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txtＦＡＸ.NnsDecimal = 0
        Me.txtＦＡＸ.NnsDefault = ""
        Me.txtＦＡＸ.NnsErrValue = False
        Me.txtＦＡＸ.NnsExitCheck = True
        Me.txtＦＡＸ.NnsFormat = ""
        Me.txtＦＡＸ.NnsMaxByte = 15
        Me.txtＦＡＸ.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtＦＡＸ.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtＦＡＸ.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字_英数_記号型
        Me.txtＦＡＸ.NnsMsg = ""
        Me.txtＦＡＸ.NnsNextFocus = True
        Me.txtＦＡＸ.NnsOnlyChar = "0,1,2,3,4,5,6,7,8,9,-"
        Me.txtＦＡＸ.NnsSelAll = True
        Me.txtＦＡＸ.Nnsﾏｲﾅｽ = False
        Me.txtＦＡＸ.Size = New System.Drawing.Size(128, 22)
        Me.txtＦＡＸ.TabIndex = 7
        Me.txtＦＡＸ.Tag = "7"
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'txt電話番号
        '
        Me.txt電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt電話番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt電話番号.Location = New System.Drawing.Point(180, 255)
        Me.txt電話番号.MaxLength = 15
        Me.txt電話番号.Name = "txt電話番号"
        Me.txt電話番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt電話番号.NnsDecimal = 0
        Me.txt電話番号.NnsDefault = ""
        Me.txt電話番号.NnsErrValue = False
        Me.txt電話番号.NnsExitCheck = True
        Me.txt電話番号.NnsFormat = ""
        Me.txt電話番号.NnsMaxByte = 15
        Me.txt電話番号.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt電話番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt電話番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字_英数_記号型
        Me.txt電話番号.NnsMsg = ""
        Me.txt電話番号.NnsNextFocus = True
        Me.txt電話番号.NnsOnlyChar = "0,1,2,3,4,5,6,7,8,9,-"
        Me.txt電話番号.NnsSelAll = True
        Me.txt電話番号.Nnsﾏｲﾅｽ = False
        Me.txt電話番号.Size = New System.Drawing.Size(128, 22)
        Me.txt電話番号.TabIndex = 6
        Me.txt電話番号.Tag = "6"
        '
        'txt住所2
        '
        Me.txt住所2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt住所2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt住所2.Location = New System.Drawing.Point(180, 227)
        Me.txt住所2.MaxLength = 50
        Me.txt住所2.Name = "txt住所2"
        Me.txt住所2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt住所2.NnsDecimal = 0
        Me.txt住所2.NnsDefault = ""
        Me.txt住所2.NnsErrValue = False
        Me.txt住所2.NnsExitCheck = True
        Me.txt住所2.NnsFormat = ""
        Me.txt住所2.NnsMaxByte = 50
        Me.txt住所2.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txt住所2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt住所2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字_英数_記号型
        Me.txt住所2.NnsMsg = ""
        Me.txt住所2.NnsNextFocus = True
        Me.txt住所2.NnsOnlyChar = ""
        Me.txt住所2.NnsSelAll = True
        Me.txt住所2.Nnsﾏｲﾅｽ = False
        Me.txt住所2.Size = New System.Drawing.Size(410, 22)
        Me.txt住所2.TabIndex = 5
        Me.txt住所2.Tag = "5"
        '
        'txt住所1
        '
        Me.txt住所1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt住所1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt住所1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt住所1.Location = New System.Drawing.Point(180, 199)
        Me.txt住所1.MaxLength = 50
        Me.txt住所1.Name = "txt住所1"
        Me.txt住所1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt住所1.NnsDecimal = 0
        Me.txt住所1.NnsDefault = ""
        Me.txt住所1.NnsErrValue = False
        Me.txt住所1.NnsExitCheck = True
        Me.txt住所1.NnsFormat = ""
        Me.txt住所1.NnsMaxByte = 50
        Me.txt住所1.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt住所1.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt住所1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字_英数_記号型
        Me.txt住所1.NnsMsg = "入力は 1-9999　です。"
        Me.txt住所1.NnsNextFocus = True
        Me.txt住所1.NnsOnlyChar = ""
        Me.txt住所1.NnsSelAll = True
        Me.txt住所1.Nnsﾏｲﾅｽ = False
        Me.txt住所1.Size = New System.Drawing.Size(410, 22)
        Me.txt住所1.TabIndex = 4
        Me.txt住所1.Tag = "4"
        '
        'txt郵便番号
        '
        Me.txt郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt郵便番号.Location = New System.Drawing.Point(180, 171)
        Me.txt郵便番号.MaxLength = 8
        Me.txt郵便番号.Name = "txt郵便番号"
        Me.txt郵便番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt郵便番号.NnsDecimal = 0
        Me.txt郵便番号.NnsDefault = ""
        Me.txt郵便番号.NnsErrValue = False
        Me.txt郵便番号.NnsExitCheck = True
        Me.txt郵便番号.NnsFormat = ""
        Me.txt郵便番号.NnsMaxByte = 8
        Me.txt郵便番号.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt郵便番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt郵便番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字_英数_記号_日付型
        Me.txt郵便番号.NnsMsg = ""
        Me.txt郵便番号.NnsNextFocus = True
        Me.txt郵便番号.NnsOnlyChar = ""
        Me.txt郵便番号.NnsSelAll = True
        Me.txt郵便番号.Nnsﾏｲﾅｽ = False
        Me.txt郵便番号.Size = New System.Drawing.Size(102, 22)
        Me.txt郵便番号.TabIndex = 3
        Me.txt郵便番号.Tag = "3"
        '
        'txt会社名
        '
        Me.txt会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt会社名.Location = New System.Drawing.Point(180, 141)
        Me.txt会社名.MaxLength = 50
        Me.txt会社名.Name = "txt会社名"
        Me.txt会社名.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt会社名.NnsDecimal = 0
        Me.txt会社名.NnsDefault = ""
        Me.txt会社名.NnsErrValue = False
        Me.txt会社名.NnsExitCheck = True
        Me.txt会社名.NnsFormat = ""
        Me.txt会社名.NnsMaxByte = 50
        Me.txt会社名.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt会社名.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt会社名.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字_英数_記号型
        Me.txt会社名.NnsMsg = ""
        Me.txt会社名.NnsNextFocus = True
        Me.txt会社名.NnsOnlyChar = ""
        Me.txt会社名.NnsSelAll = True
        Me.txt会社名.Nnsﾏｲﾅｽ = False
        Me.txt会社名.Size = New System.Drawing.Size(410, 22)
        Me.txt会社名.TabIndex = 2
        Me.txt会社名.Tag = "2"
        '
        'txt会社番号
        '
        Me.txt会社番号.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt会社番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt会社番号.HideSelection = False
        Me.txt会社番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt会社番号.Location = New System.Drawing.Point(180, 113)
        Me.txt会社番号.MaxLength = 3
        Me.txt会社番号.Name = "txt会社番号"
        Me.txt会社番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt会社番号.NnsDecimal = 0
        Me.txt会社番号.NnsDefault = ""
        Me.txt会社番号.NnsErrValue = False
        Me.txt会社番号.NnsExitCheck = False
        Me.txt会社番号.NnsFormat = "000"
        Me.txt会社番号.NnsMaxByte = 3
        Me.txt会社番号.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt会社番号.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt会社番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt会社番号.NnsMsg = "入力は 1-999 です。"
        Me.txt会社番号.NnsNextFocus = True
        Me.txt会社番号.NnsOnlyChar = ""
        Me.txt会社番号.NnsSelAll = False
        Me.txt会社番号.Nnsﾏｲﾅｽ = False
        Me.txt会社番号.ReadOnly = True
        Me.txt会社番号.Size = New System.Drawing.Size(44, 22)
        Me.txt会社番号.TabIndex = 1
        Me.txt会社番号.Tag = "1"
        Me.txt会社番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lbl発注伝票行数
        '
        Me.lbl発注伝票行数.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注伝票行数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発注伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注伝票行数.Location = New System.Drawing.Point(770, 110)
        Me.lbl発注伝票行数.Name = "lbl発注伝票行数"
        Me.lbl発注伝票行数.Size = New System.Drawing.Size(166, 22)
        Me.lbl発注伝票行数.TabIndex = 63
        Me.lbl発注伝票行数.Text = "発注伝票行数:"
        Me.lbl発注伝票行数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl発注伝票行数.Visible = False
        '
        'txt発注伝票行数
        '
        Me.txt発注伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発注伝票行数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発注伝票行数.Location = New System.Drawing.Point(940, 108)
        Me.txt発注伝票行数.MaxLength = 3
        Me.txt発注伝票行数.Name = "txt発注伝票行数"
        Me.txt発注伝票行数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt発注伝票行数.NnsDecimal = 0
        Me.txt発注伝票行数.NnsDefault = ""
        Me.txt発注伝票行数.NnsErrValue = False
        Me.txt発注伝票行数.NnsExitCheck = True
        Me.txt発注伝票行数.NnsFormat = ""
        Me.txt発注伝票行数.NnsMaxByte = 3
        Me.txt発注伝票行数.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt発注伝票行数.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt発注伝票行数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt発注伝票行数.NnsMsg = "入力は　1-999"
        Me.txt発注伝票行数.NnsNextFocus = True
        Me.txt発注伝票行数.NnsOnlyChar = ""
        Me.txt発注伝票行数.NnsSelAll = True
        Me.txt発注伝票行数.Nnsﾏｲﾅｽ = False
        Me.txt発注伝票行数.Size = New System.Drawing.Size(46, 22)
        Me.txt発注伝票行数.TabIndex = 64
        Me.txt発注伝票行数.Tag = "33"
        Me.txt発注伝票行数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt発注伝票行数.Visible = False
        '
        'txt仕入伝票行数
        '
        Me.txt仕入伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入伝票行数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入伝票行数.Location = New System.Drawing.Point(942, 138)
        Me.txt仕入伝票行数.MaxLength = 3
        Me.txt仕入伝票行数.Name = "txt仕入伝票行数"
        Me.txt仕入伝票行数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt仕入伝票行数.NnsDecimal = 0
        Me.txt仕入伝票行数.NnsDefault = ""
        Me.txt仕入伝票行数.NnsErrValue = False
        Me.txt仕入伝票行数.NnsExitCheck = True
        Me.txt仕入伝票行数.NnsFormat = ""
        Me.txt仕入伝票行数.NnsMaxByte = 3
        Me.txt仕入伝票行数.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt仕入伝票行数.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt仕入伝票行数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt仕入伝票行数.NnsMsg = "入力は　1-999"
        Me.txt仕入伝票行数.NnsNextFocus = True
        Me.txt仕入伝票行数.NnsOnlyChar = ""
        Me.txt仕入伝票行数.NnsSelAll = True
        Me.txt仕入伝票行数.Nnsﾏｲﾅｽ = False
        Me.txt仕入伝票行数.Size = New System.Drawing.Size(46, 22)
        Me.txt仕入伝票行数.TabIndex = 66
        Me.txt仕入伝票行数.Tag = "35"
        Me.txt仕入伝票行数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt仕入伝票行数.Visible = False
        '
        'lbl仕入伝票行数
        '
        Me.lbl仕入伝票行数.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入伝票行数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入伝票行数.Location = New System.Drawing.Point(772, 140)
        Me.lbl仕入伝票行数.Name = "lbl仕入伝票行数"
        Me.lbl仕入伝票行数.Size = New System.Drawing.Size(166, 22)
        Me.lbl仕入伝票行数.TabIndex = 65
        Me.lbl仕入伝票行数.Text = "仕入伝票行数:"
        Me.lbl仕入伝票行数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl仕入伝票行数.Visible = False
        '
        'txt移動伝票行数
        '
        Me.txt移動伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt移動伝票行数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt移動伝票行数.Location = New System.Drawing.Point(942, 166)
        Me.txt移動伝票行数.MaxLength = 3
        Me.txt移動伝票行数.Name = "txt移動伝票行数"
        Me.txt移動伝票行数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt移動伝票行数.NnsDecimal = 0
        Me.txt移動伝票行数.NnsDefault = ""
        Me.txt移動伝票行数.NnsErrValue = False
        Me.txt移動伝票行数.NnsExitCheck = True
        Me.txt移動伝票行数.NnsFormat = ""
        Me.txt移動伝票行数.NnsMaxByte = 3
        Me.txt移動伝票行数.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt移動伝票行数.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt移動伝票行数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt移動伝票行数.NnsMsg = "入力は　1-999"
        Me.txt移動伝票行数.NnsNextFocus = True
        Me.txt移動伝票行数.NnsOnlyChar = ""
        Me.txt移動伝票行数.NnsSelAll = True
        Me.txt移動伝票行数.Nnsﾏｲﾅｽ = False
        Me.txt移動伝票行数.Size = New System.Drawing.Size(46, 22)
        Me.txt移動伝票行数.TabIndex = 68
        Me.txt移動伝票行数.Tag = "36"
        Me.txt移動伝票行数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt移動伝票行数.Visible = False
        '
        'lbl移動伝票行数
        '
        Me.lbl移動伝票行数.BackColor = System.Drawing.Color.Transparent
        Me.lbl移動伝票行数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl移動伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl移動伝票行数.Location = New System.Drawing.Point(772, 168)
        Me.lbl移動伝票行数.Name = "lbl移動伝票行数"
        Me.lbl移動伝票行数.Size = New System.Drawing.Size(166, 22)
        Me.lbl移動伝票行数.TabIndex = 67
        Me.lbl移動伝票行数.Text = "移動伝票行数:"
        Me.lbl移動伝票行数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl移動伝票行数.Visible = False
        '
        'txt売上伝票行数
        '
        Me.txt売上伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上伝票行数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt売上伝票行数.Location = New System.Drawing.Point(942, 194)
        Me.txt売上伝票行数.MaxLength = 3
        Me.txt売上伝票行数.Name = "txt売上伝票行数"
        Me.txt売上伝票行数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt売上伝票行数.NnsDecimal = 0
        Me.txt売上伝票行数.NnsDefault = ""
        Me.txt売上伝票行数.NnsErrValue = False
        Me.txt売上伝票行数.NnsExitCheck = True
        Me.txt売上伝票行数.NnsFormat = ""
        Me.txt売上伝票行数.NnsMaxByte = 3
        Me.txt売上伝票行数.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt売上伝票行数.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt売上伝票行数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt売上伝票行数.NnsMsg = "入力は　1-999"
        Me.txt売上伝票行数.NnsNextFocus = True
        Me.txt売上伝票行数.NnsOnlyChar = ""
        Me.txt売上伝票行数.NnsSelAll = True
        Me.txt売上伝票行数.Nnsﾏｲﾅｽ = False
        Me.txt売上伝票行数.Size = New System.Drawing.Size(46, 22)
        Me.txt売上伝票行数.TabIndex = 70
        Me.txt売上伝票行数.Tag = "37"
        Me.txt売上伝票行数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上伝票行数.Visible = False
        '
        'lbl売上伝票行数
        '
        Me.lbl売上伝票行数.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上伝票行数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上伝票行数.Location = New System.Drawing.Point(772, 196)
        Me.lbl売上伝票行数.Name = "lbl売上伝票行数"
        Me.lbl売上伝票行数.Size = New System.Drawing.Size(166, 22)
        Me.lbl売上伝票行数.TabIndex = 69
        Me.lbl売上伝票行数.Text = "売上伝票行数:"
        Me.lbl売上伝票行数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上伝票行数.Visible = False
        '
        'txt棚卸伝票行数
        '
        Me.txt棚卸伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt棚卸伝票行数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt棚卸伝票行数.Location = New System.Drawing.Point(942, 222)
        Me.txt棚卸伝票行数.MaxLength = 3
        Me.txt棚卸伝票行数.Name = "txt棚卸伝票行数"
        Me.txt棚卸伝票行数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt棚卸伝票行数.NnsDecimal = 0
        Me.txt棚卸伝票行数.NnsDefault = ""
        Me.txt棚卸伝票行数.NnsErrValue = False
        Me.txt棚卸伝票行数.NnsExitCheck = True
        Me.txt棚卸伝票行数.NnsFormat = ""
        Me.txt棚卸伝票行数.NnsMaxByte = 3
        Me.txt棚卸伝票行数.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt棚卸伝票行数.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt棚卸伝票行数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt棚卸伝票行数.NnsMsg = "入力は　1-999"
        Me.txt棚卸伝票行数.NnsNextFocus = True
        Me.txt棚卸伝票行数.NnsOnlyChar = ""
        Me.txt棚卸伝票行数.NnsSelAll = True
        Me.txt棚卸伝票行数.Nnsﾏｲﾅｽ = False
        Me.txt棚卸伝票行数.Size = New System.Drawing.Size(46, 22)
        Me.txt棚卸伝票行数.TabIndex = 72
        Me.txt棚卸伝票行数.Tag = "38"
        Me.txt棚卸伝票行数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt棚卸伝票行数.Visible = False
        '
        'lbl棚卸伝票行数
        '
        Me.lbl棚卸伝票行数.BackColor = System.Drawing.Color.Transparent
        Me.lbl棚卸伝票行数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl棚卸伝票行数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl棚卸伝票行数.Location = New System.Drawing.Point(772, 224)
        Me.lbl棚卸伝票行数.Name = "lbl棚卸伝票行数"
        Me.lbl棚卸伝票行数.Size = New System.Drawing.Size(166, 22)
        Me.lbl棚卸伝票行数.TabIndex = 71
        Me.lbl棚卸伝票行数.Text = "棚卸伝票行数:"
        Me.lbl棚卸伝票行数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl棚卸伝票行数.Visible = False
        '
        'txt特売売価限度
        '
        Me.txt特売売価限度.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt特売売価限度.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt特売売価限度.Location = New System.Drawing.Point(936, 332)
        Me.txt特売売価限度.MaxLength = 3
        Me.txt特売売価限度.Name = "txt特売売価限度"
        Me.txt特売売価限度.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt特売売価限度.NnsDecimal = 0
        Me.txt特売売価限度.NnsDefault = ""
        Me.txt特売売価限度.NnsErrValue = False
        Me.txt特売売価限度.NnsExitCheck = True
        Me.txt特売売価限度.NnsFormat = ""
        Me.txt特売売価限度.NnsMaxByte = 3
        Me.txt特売売価限度.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt特売売価限度.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt特売売価限度.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt特売売価限度.NnsMsg = "入力は　1-999"
        Me.txt特売売価限度.NnsNextFocus = True
        Me.txt特売売価限度.NnsOnlyChar = ""
        Me.txt特売売価限度.NnsSelAll = True
        Me.txt特売売価限度.Nnsﾏｲﾅｽ = False
        Me.txt特売売価限度.Size = New System.Drawing.Size(46, 22)
        Me.txt特売売価限度.TabIndex = 74
        Me.txt特売売価限度.Tag = "34"
        Me.txt特売売価限度.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt特売売価限度.Visible = False
        '
        'lbl特売売価限度
        '
        Me.lbl特売売価限度.BackColor = System.Drawing.Color.Transparent
        Me.lbl特売売価限度.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl特売売価限度.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl特売売価限度.Location = New System.Drawing.Point(766, 334)
        Me.lbl特売売価限度.Name = "lbl特売売価限度"
        Me.lbl特売売価限度.Size = New System.Drawing.Size(166, 22)
        Me.lbl特売売価限度.TabIndex = 73
        Me.lbl特売売価限度.Text = "特売売価限度:"
        Me.lbl特売売価限度.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl特売売価限度.Visible = False
        '
        'txt複数税率
        '
        Me.txt複数税率.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt複数税率.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt複数税率.Location = New System.Drawing.Point(732, 480)
        Me.txt複数税率.MaxLength = 1
        Me.txt複数税率.Name = "txt複数税率"
        Me.txt複数税率.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ハンカクデータ
        Me.txt複数税率.NnsDecimal = 0
        Me.txt複数税率.NnsDefault = ""
        Me.txt複数税率.NnsErrValue = False
        Me.txt複数税率.NnsExitCheck = True
        Me.txt複数税率.NnsFormat = "0"
        Me.txt複数税率.NnsMaxByte = 1
        Me.txt複数税率.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt複数税率.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt複数税率.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.有効範囲
        Me.txt複数税率.NnsMsg = "入力は 0-1　です。"
        Me.txt複数税率.NnsNextFocus = True
        Me.txt複数税率.NnsOnlyChar = ""
        Me.txt複数税率.NnsSelAll = True
        Me.txt複数税率.Nnsﾏｲﾅｽ = False
        Me.txt複数税率.Size = New System.Drawing.Size(28, 22)
        Me.txt複数税率.TabIndex = 75
        Me.txt複数税率.Tag = "75"
        Me.txt複数税率.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl複数税率
        '
        Me.lbl複数税率.BackColor = System.Drawing.Color.Transparent
        Me.lbl複数税率.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl複数税率.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl複数税率.Location = New System.Drawing.Point(560, 478)
        Me.lbl複数税率.Name = "lbl複数税率"
        Me.lbl複数税率.Size = New System.Drawing.Size(166, 22)
        Me.lbl複数税率.TabIndex = 77
        Me.lbl複数税率.Text = "複数税率:"
        Me.lbl複数税率.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl複数税率コメント
        '
        Me.lbl複数税率コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl複数税率コメント.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl複数税率コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl複数税率コメント.Location = New System.Drawing.Point(794, 480)
        Me.lbl複数税率コメント.Name = "lbl複数税率コメント"
        Me.lbl複数税率コメント.Size = New System.Drawing.Size(199, 22)
        Me.lbl複数税率コメント.TabIndex = 76
        Me.lbl複数税率コメント.Text = " 0-対応しない　1-対応"
        Me.lbl複数税率コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mFrmMT1201
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt複数税率)
        Me.Controls.Add(Me.lbl複数税率)
        Me.Controls.Add(Me.lbl複数税率コメント)
        Me.Controls.Add(Me.txt特売売価限度)
        Me.Controls.Add(Me.lbl特売売価限度)
        Me.Controls.Add(Me.txt棚卸伝票行数)
        Me.Controls.Add(Me.lbl棚卸伝票行数)
        Me.Controls.Add(Me.txt売上伝票行数)
        Me.Controls.Add(Me.lbl売上伝票行数)
        Me.Controls.Add(Me.txt移動伝票行数)
        Me.Controls.Add(Me.lbl移動伝票行数)
        Me.Controls.Add(Me.txt仕入伝票行数)
        Me.Controls.Add(Me.lbl仕入伝票行数)
        Me.Controls.Add(Me.txt発注伝票行数)
        Me.Controls.Add(Me.lbl発注伝票行数)
        Me.Controls.Add(Me.txt総額表示端数処理)
        Me.Controls.Add(Me.txt入力禁止日_売上)
        Me.Controls.Add(Me.txt入力禁止日_仕入)
        Me.Controls.Add(Me.txtジャーナル場所)
        Me.Controls.Add(Me.txt自動更新開始時間)
        Me.Controls.Add(Me.txt価格設定8)
        Me.Controls.Add(Me.txt価格設定7)
        Me.Controls.Add(Me.txt価格設定6)
        Me.Controls.Add(Me.lbl総額表示端数処理)
        Me.Controls.Add(Me.lbl入力禁止日_売上)
        Me.Controls.Add(Me.lbl入力禁止日_仕入)
        Me.Controls.Add(Me.lblジャーナル場所)
        Me.Controls.Add(Me.lbl自動更新開始時間)
        Me.Controls.Add(Me.lbl価格設定8)
        Me.Controls.Add(Me.lbl価格設定7)
        Me.Controls.Add(Me.lbl価格設定6)
        Me.Controls.Add(Me.lbl価格設定5)
        Me.Controls.Add(Me.txt価格設定5)
        Me.Controls.Add(Me.lbl総額表示端数処理コメント)
        Me.Controls.Add(Me.lbl価格設定4)
        Me.Controls.Add(Me.txt価格設定4)
        Me.Controls.Add(Me.lbl価格設定3)
        Me.Controls.Add(Me.txt価格設定3)
        Me.Controls.Add(Me.lbl価格設定2)
        Me.Controls.Add(Me.txt価格設定2)
        Me.Controls.Add(Me.lbl価格設定1)
        Me.Controls.Add(Me.txt価格設定1)
        Me.Controls.Add(Me.lblロス破棄)
        Me.Controls.Add(Me.txtロス破棄)
        Me.Controls.Add(Me.lbl棚卸連番)
        Me.Controls.Add(Me.txt棚卸連番)
        Me.Controls.Add(Me.lbl請求連番)
        Me.Controls.Add(Me.txt請求連番)
        Me.Controls.Add(Me.lbl売上連番)
        Me.Controls.Add(Me.txt売上連番)
        Me.Controls.Add(Me.lbl移動連番)
        Me.Controls.Add(Me.txt移動連番)
        Me.Controls.Add(Me.lblタグ連番)
        Me.Controls.Add(Me.txtタグ連番)
        Me.Controls.Add(Me.lbl仕入連番)
        Me.Controls.Add(Me.txt仕入連番)
        Me.Controls.Add(Me.lbl発注連番)
        Me.Controls.Add(Me.txt発注連番)
        Me.Controls.Add(Me.lbl期首)
        Me.Controls.Add(Me.txt期首)
        Me.Controls.Add(Me.lbl締日)
        Me.Controls.Add(Me.txt締日)
        Me.Controls.Add(Me.lbl暦差)
        Me.Controls.Add(Me.txt暦差)
        Me.Controls.Add(Me.lbl元号名)
        Me.Controls.Add(Me.txt元号名)
        Me.Controls.Add(Me.lblＦＡＸ)
        Me.Controls.Add(Me.txtＦＡＸ)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lbl会社コメント)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.lbl電話番号)
        Me.Controls.Add(Me.txt電話番号)
        Me.Controls.Add(Me.lbl住所2)
        Me.Controls.Add(Me.txt住所2)
        Me.Controls.Add(Me.lbl住所1)
        Me.Controls.Add(Me.txt住所1)
        Me.Controls.Add(Me.lbl郵便番号)
        Me.Controls.Add(Me.txt郵便番号)
        Me.Controls.Add(Me.lbl会社名)
        Me.Controls.Add(Me.txt会社名)
        Me.Controls.Add(Me.lbl会社番号)
        Me.Controls.Add(Me.txt会社番号)
        Me.Controls.Add(Me.CntFP)
        Me.KeyPreview = True
        Me.Name = "mFrmMT1201"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "MT1201システムメンテナンス"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
