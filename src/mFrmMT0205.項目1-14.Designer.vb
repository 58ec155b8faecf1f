Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart2()
        '
        'txt9クラスTo
        '
        Me.txt9クラスTo.Size = New System.Drawing.Size(183, 28)
        Me.txt9クラスTo.TabIndex = 82
        Me.txt9クラスTo.Tag = "18"
        Me.txt9クラスTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt9クラスTo.Visible = False
        '
        'txt8メーカーTo
        '
        Me.txt8メーカーTo.Enabled = False
        Me.txt8メーカーTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt8メーカーTo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt8メーカーTo.Location = New System.Drawing.Point(515, 414)
        Me.txt8メーカーTo.MaxLength = 9
        Me.txt8メーカーTo.Name = "txt8メーカーTo"
        Me.txt8メーカーTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt8メーカーTo.NnsDecimal = 0
        Me.txt8メーカーTo.NnsDefault = ""
        Me.txt8メーカーTo.NnsErrValue = False
        Me.txt8メーカーTo.NnsExitCheck = True
        Me.txt8メーカーTo.NnsFormat = "########0"
        Me.txt8メーカーTo.NnsMaxByte = 9
        Me.txt8メーカーTo.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt8メーカーTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt8メーカーTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt8メーカーTo.NnsMsg = "入力は 0-999999999 です。"
        Me.txt8メーカーTo.NnsNextFocus = True
        Me.txt8メーカーTo.NnsOnlyChar = ""
        Me.txt8メーカーTo.NnsSelAll = True
        Me.txt8メーカーTo.Nnsﾏｲﾅｽ = False
        Me.txt8メーカーTo.Size = New System.Drawing.Size(183, 28)
        Me.txt8メーカーTo.TabIndex = 81
        Me.txt8メーカーTo.Tag = "16"
        Me.txt8メーカーTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt8メーカーTo.Visible = False
        '
        'txt7仕入To
        '
        Me.txt7仕入To.Enabled = False
        Me.txt7仕入To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt7仕入To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt7仕入To.Location = New System.Drawing.Point(515, 367)
        Me.txt7仕入To.MaxLength = 6
        Me.txt7仕入To.Name = "txt7仕入To"
        Me.txt7仕入To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt7仕入To.NnsDecimal = 0
        Me.txt7仕入To.NnsDefault = ""
        Me.txt7仕入To.NnsErrValue = False
        Me.txt7仕入To.NnsExitCheck = True
        Me.txt7仕入To.NnsFormat = "#####0"
        Me.txt7仕入To.NnsMaxByte = 6
        Me.txt7仕入To.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt7仕入To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt7仕入To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt7仕入To.NnsMsg = "入力は 0-999999 です。"
        Me.txt7仕入To.NnsNextFocus = True
        Me.txt7仕入To.NnsOnlyChar = ""
        Me.txt7仕入To.NnsSelAll = True
        Me.txt7仕入To.Nnsﾏｲﾅｽ = False
        Me.txt7仕入To.Size = New System.Drawing.Size(183, 28)
        Me.txt7仕入To.TabIndex = 80
        Me.txt7仕入To.Tag = "14"
        Me.txt7仕入To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt7仕入To.Visible = False
        '
        'txt1日付To
        '
        Me.txt1日付To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt1日付To.Enabled = False
        Me.txt1日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1日付To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt1日付To.Location = New System.Drawing.Point(515, 96)
        Me.txt1日付To.MaxLength = 8
        Me.txt1日付To.Name = "txt1日付To"
        Me.txt1日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt1日付To.NnsDecimal = 0
        Me.txt1日付To.NnsDefault = ""
        Me.txt1日付To.NnsErrValue = False
        Me.txt1日付To.NnsExitCheck = True
        Me.txt1日付To.NnsFormat = "0000/00/00"
        Me.txt1日付To.NnsMaxByte = 8
        Me.txt1日付To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt1日付To.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt1日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt1日付To.NnsMsg = "入力は 日付 です。"
        Me.txt1日付To.NnsNextFocus = True
        Me.txt1日付To.NnsOnlyChar = ""
        Me.txt1日付To.NnsSelAll = True
        Me.txt1日付To.Nnsﾏｲﾅｽ = False
        Me.txt1日付To.Size = New System.Drawing.Size(183, 28)
        Me.txt1日付To.TabIndex = 74
        Me.txt1日付To.Tag = "2"
        Me.txt1日付To.Text = "12345678901234"
        Me.txt1日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt1日付To.Visible = False
        '
        'txt6部門To
        '
        Me.txt6部門To.Enabled = False
        Me.txt6部門To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt6部門To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt6部門To.Location = New System.Drawing.Point(515, 326)
        Me.txt6部門To.MaxLength = 5
        Me.txt6部門To.Name = "txt6部門To"
        Me.txt6部門To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt6部門To.NnsDecimal = 0
        Me.txt6部門To.NnsDefault = ""
        Me.txt6部門To.NnsErrValue = False
        Me.txt6部門To.NnsExitCheck = True
        Me.txt6部門To.NnsFormat = "###0"
        Me.txt6部門To.NnsMaxByte = 4
        Me.txt6部門To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt6部門To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt6部門To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt6部門To.NnsMsg = "入力は 0-9999 です。"
        Me.txt6部門To.NnsNextFocus = True
        Me.txt6部門To.NnsOnlyChar = ""
        Me.txt6部門To.NnsSelAll = True
        Me.txt6部門To.Nnsﾏｲﾅｽ = False
        Me.txt6部門To.Size = New System.Drawing.Size(183, 28)
        Me.txt6部門To.TabIndex = 79
        Me.txt6部門To.Tag = "12"
        Me.txt6部門To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt6部門To.Visible = False
        '
        'txt5分類To
        '
        Me.txt5分類To.Enabled = False
        Me.txt5分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5分類To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt5分類To.Location = New System.Drawing.Point(515, 273)
        Me.txt5分類To.MaxLength = 4
        Me.txt5分類To.Name = "txt5分類To"
        Me.txt5分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt5分類To.NnsDecimal = 0
        Me.txt5分類To.NnsDefault = ""
        Me.txt5分類To.NnsErrValue = False
        Me.txt5分類To.NnsExitCheck = True
        Me.txt5分類To.NnsFormat = "###0"
        Me.txt5分類To.NnsMaxByte = 4
        Me.txt5分類To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt5分類To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt5分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt5分類To.NnsNextFocus = True
        Me.txt5分類To.NnsOnlyChar = ""
        Me.txt5分類To.NnsSelAll = True
        Me.txt5分類To.Nnsﾏｲﾅｽ = False
        Me.txt5分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt5分類To.TabIndex = 78
        Me.txt5分類To.Tag = "10"
        Me.txt5分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt5分類To.Visible = False
        '
        'txt4大分類To
        '
        Me.txt4大分類To.Enabled = False
        Me.txt4大分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4大分類To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt4大分類To.Location = New System.Drawing.Point(515, 228)
        Me.txt4大分類To.MaxLength = 5
        Me.txt4大分類To.Name = "txt4大分類To"
        Me.txt4大分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt4大分類To.NnsDecimal = 0
        Me.txt4大分類To.NnsDefault = ""
        Me.txt4大分類To.NnsErrValue = False
        Me.txt4大分類To.NnsExitCheck = True
        Me.txt4大分類To.NnsFormat = "###0"
        Me.txt4大分類To.NnsMaxByte = 4
        Me.txt4大分類To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt4大分類To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4大分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt4大分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt4大分類To.NnsNextFocus = True
        Me.txt4大分類To.NnsOnlyChar = ""
        Me.txt4大分類To.NnsSelAll = True
        Me.txt4大分類To.Nnsﾏｲﾅｽ = False
        Me.txt4大分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt4大分類To.TabIndex = 77
        Me.txt4大分類To.Tag = "8"
        Me.txt4大分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt4大分類To.Visible = False
        '
        'txt3店舗To
        '
        Me.txt3店舗To.Enabled = False
        Me.txt3店舗To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3店舗To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt3店舗To.Location = New System.Drawing.Point(515, 181)
        Me.txt3店舗To.MaxLength = 5
        Me.txt3店舗To.Name = "txt3店舗To"
        Me.txt3店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt3店舗To.NnsDecimal = 0
        Me.txt3店舗To.NnsDefault = ""
        Me.txt3店舗To.NnsErrValue = False
        Me.txt3店舗To.NnsExitCheck = True
        Me.txt3店舗To.NnsFormat = "####0"
        Me.txt3店舗To.NnsMaxByte = 5
        Me.txt3店舗To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt3店舗To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt3店舗To.NnsMsg = "入力は 0-99999 です。"
        Me.txt3店舗To.NnsNextFocus = True
        Me.txt3店舗To.NnsOnlyChar = ""
        Me.txt3店舗To.NnsSelAll = True
        Me.txt3店舗To.Nnsﾏｲﾅｽ = False
        Me.txt3店舗To.Size = New System.Drawing.Size(183, 28)
        Me.txt3店舗To.TabIndex = 76
        Me.txt3店舗To.Tag = "6"
        Me.txt3店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt3店舗To.Visible = False
        '
        'txt2時間To
        '
        Me.txt2時間To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt2時間To.Enabled = False
        Me.txt2時間To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2時間To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2時間To.Location = New System.Drawing.Point(515, 140)
        Me.txt2時間To.MaxLength = 4
        Me.txt2時間To.Name = "txt2時間To"
        Me.txt2時間To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt2時間To.NnsDecimal = 0
        Me.txt2時間To.NnsDefault = ""
        Me.txt2時間To.NnsErrValue = False
        Me.txt2時間To.NnsExitCheck = True
        Me.txt2時間To.NnsFormat = "00:00"
        Me.txt2時間To.NnsMaxByte = 4
        Me.txt2時間To.NnsMaxValue = New Decimal(New Integer() {2359, 0, 0, 0})
        Me.txt2時間To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2時間To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.時分秒
        Me.txt2時間To.NnsMsg = "入力は 時分　です。"
        Me.txt2時間To.NnsNextFocus = True
        Me.txt2時間To.NnsOnlyChar = ""
        Me.txt2時間To.NnsSelAll = True
        Me.txt2時間To.Nnsﾏｲﾅｽ = False
        Me.txt2時間To.Size = New System.Drawing.Size(183, 28)
        Me.txt2時間To.TabIndex = 75
        Me.txt2時間To.Tag = "4"
        Me.txt2時間To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt2時間To.Visible = False
        '
        'lbl10商品から
        '
        Me.lbl10商品から.BackColor = System.Drawing.Color.Transparent
        Me.lbl10商品から.Enabled = False
        Me.lbl10商品から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10商品から.Location = New System.Drawing.Point(436, 512)
        Me.lbl10商品から.Name = "lbl10商品から"
        Me.lbl10商品から.Size = New System.Drawing.Size(73, 22)
        Me.lbl10商品から.TabIndex = 93
        Me.lbl10商品から.Text = "から"
        Me.lbl10商品から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl10商品から.Visible = False
        '
        'lbl9クラスから
        '
        Me.lbl9クラスから.BackColor = System.Drawing.Color.Transparent
        Me.lbl9クラスから.Enabled = False
        Me.lbl9クラスから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9クラスから.Location = New System.Drawing.Point(436, 465)
        Me.lbl9クラスから.Name = "lbl9クラスから"
        Me.lbl9クラスから.Size = New System.Drawing.Size(73, 22)
        Me.lbl9クラスから.TabIndex = 92
        Me.lbl9クラスから.Text = "から"
        Me.lbl9クラスから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl9クラスから.Visible = False
        '
        'lbl8メーカーから
        '
        Me.lbl8メーカーから.BackColor = System.Drawing.Color.Transparent
        Me.lbl8メーカーから.Enabled = False
        Me.lbl8メーカーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8メーカーから.Location = New System.Drawing.Point(436, 415)
        Me.lbl8メーカーから.Name = "lbl8メーカーから"
        Me.lbl8メーカーから.Size = New System.Drawing.Size(73, 22)
        Me.lbl8メーカーから.TabIndex = 91
        Me.lbl8メーカーから.Text = "から"
        Me.lbl8メーカーから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl8メーカーから.Visible = False
        '
        'lbl7仕入から
        '
        Me.lbl7仕入から.BackColor = System.Drawing.Color.Transparent
        Me.lbl7仕入から.Enabled = False
        Me.lbl7仕入から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7仕入から.Location = New System.Drawing.Point(436, 372)
        Me.lbl7仕入から.Name = "lbl7仕入から"
        Me.lbl7仕入から.Size = New System.Drawing.Size(73, 22)
        Me.lbl7仕入から.TabIndex = 90
        Me.lbl7仕入から.Text = "から"
        Me.lbl7仕入から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl7仕入から.Visible = False
        '
        'lbl1日付から
        '
        Me.lbl1日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl1日付から.Enabled = False
        Me.lbl1日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1日付から.Location = New System.Drawing.Point(436, 95)
        Me.lbl1日付から.Name = "lbl1日付から"
        Me.lbl1日付から.Size = New System.Drawing.Size(73, 22)
        Me.lbl1日付から.TabIndex = 89
        Me.lbl1日付から.Text = "から"
        Me.lbl1日付から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1日付から.Visible = False
        '
        'lbl6部門から
        '
        Me.lbl6部門から.BackColor = System.Drawing.Color.Transparent
        Me.lbl6部門から.Enabled = False
        Me.lbl6部門から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6部門から.Location = New System.Drawing.Point(436, 327)
        Me.lbl6部門から.Name = "lbl6部門から"
        Me.lbl6部門から.Size = New System.Drawing.Size(73, 22)
        Me.lbl6部門から.TabIndex = 88
        Me.lbl6部門から.Text = "から"
        Me.lbl6部門から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6部門から.Visible = False
        '
        'lbl5分類から
        '
        Me.lbl5分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl5分類から.Enabled = False
        Me.lbl5分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5分類から.Location = New System.Drawing.Point(436, 274)
        Me.lbl5分類から.Name = "lbl5分類から"
        Me.lbl5分類から.Size = New System.Drawing.Size(73, 22)
        Me.lbl5分類から.TabIndex = 85
        Me.lbl5分類から.Text = "から"
        Me.lbl5分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl5分類から.Visible = False
        '
        'lbl4大分類から
        '
        Me.lbl4大分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl4大分類から.Enabled = False
        Me.lbl4大分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4大分類から.Location = New System.Drawing.Point(436, 229)
        Me.lbl4大分類から.Name = "lbl4大分類から"
        Me.lbl4大分類から.Size = New System.Drawing.Size(73, 22)
        Me.lbl4大分類から.TabIndex = 84
        Me.lbl4大分類から.Text = "から"
        Me.lbl4大分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl4大分類から.Visible = False
        '
        'lbl3店舗から
        '
        Me.lbl3店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl3店舗から.Enabled = False
        Me.lbl3店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3店舗から.Location = New System.Drawing.Point(436, 182)
        Me.lbl3店舗から.Name = "lbl3店舗から"
        Me.lbl3店舗から.Size = New System.Drawing.Size(73, 22)
        Me.lbl3店舗から.TabIndex = 87
        Me.lbl3店舗から.Text = "から"
        Me.lbl3店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl3店舗から.Visible = False
        '
        'lbl2時間から
        '
        Me.lbl2時間から.BackColor = System.Drawing.Color.Transparent
        Me.lbl2時間から.Enabled = False
        Me.lbl2時間から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2時間から.Location = New System.Drawing.Point(436, 141)
        Me.lbl2時間から.Name = "lbl2時間から"
        Me.lbl2時間から.Size = New System.Drawing.Size(73, 22)
        Me.lbl2時間から.TabIndex = 86
        Me.lbl2時間から.Text = "から"
        Me.lbl2時間から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2時間から.Visible = False
        '
        'lbl10商品迄
        '
        Me.lbl10商品迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl10商品迄.Enabled = False
        Me.lbl10商品迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10商品迄.Location = New System.Drawing.Point(707, 512)
        Me.lbl10商品迄.Name = "lbl10商品迄"
        Me.lbl10商品迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl10商品迄.TabIndex = 103
        Me.lbl10商品迄.Text = "迄"
        Me.lbl10商品迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl10商品迄.Visible = False
        '
        'lbl9クラス迄
        '
        Me.lbl9クラス迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl9クラス迄.Enabled = False
        Me.lbl9クラス迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9クラス迄.Location = New System.Drawing.Point(707, 272)
        Me.lbl9クラス迄.Name = "lbl9クラス迄"
        Me.lbl9クラス迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl9クラス迄.TabIndex = 102
        Me.lbl9クラス迄.Text = "迄"
        Me.lbl9クラス迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl9クラス迄.Visible = False
        '
        'lbl8メーカー迄
        '
        Me.lbl8メーカー迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl8メーカー迄.Enabled = False
        Me.lbl8メーカー迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8メーカー迄.Location = New System.Drawing.Point(707, 250)
        Me.lbl8メーカー迄.Name = "lbl8メーカー迄"
        Me.lbl8メーカー迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl8メーカー迄.TabIndex = 101
        Me.lbl8メーカー迄.Text = "迄"
        Me.lbl8メーカー迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl8メーカー迄.Visible = False
        '
        'lbl7仕入迄
        '
        Me.lbl7仕入迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl7仕入迄.Enabled = False
        Me.lbl7仕入迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7仕入迄.Location = New System.Drawing.Point(707, 228)
        Me.lbl7仕入迄.Name = "lbl7仕入迄"
        Me.lbl7仕入迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl7仕入迄.TabIndex = 100
        Me.lbl7仕入迄.Text = "迄"
        Me.lbl7仕入迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl7仕入迄.Visible = False
        '
        'lbl1日付迄
        '
        Me.lbl1日付迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl1日付迄.Enabled = False
        Me.lbl1日付迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1日付迄.Location = New System.Drawing.Point(707, 96)
        Me.lbl1日付迄.Name = "lbl1日付迄"
        Me.lbl1日付迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl1日付迄.TabIndex = 99
        Me.lbl1日付迄.Text = "迄"
        Me.lbl1日付迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1日付迄.Visible = False
        '
        'lbl6部門迄
        '
        Me.lbl6部門迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl6部門迄.Enabled = False
        Me.lbl6部門迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6部門迄.Location = New System.Drawing.Point(707, 206)
        Me.lbl6部門迄.Name = "lbl6部門迄"
        Me.lbl6部門迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl6部門迄.TabIndex = 98
        Me.lbl6部門迄.Text = "迄"
        Me.lbl6部門迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6部門迄.Visible = False
        '
        'lbl5分類迄
        '
        Me.lbl5分類迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl5分類迄.Enabled = False
        Me.lbl5分類迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5分類迄.Location = New System.Drawing.Point(707, 184)
        Me.lbl5分類迄.Name = "lbl5分類迄"
        Me.lbl5分類迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl5分類迄.TabIndex = 95
        Me.lbl5分類迄.Text = "迄"
        Me.lbl5分類迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl5分類迄.Visible = False
        '
        'lbl4大分類迄
        '
        Me.lbl4大分類迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl4大分類迄.Enabled = False
        Me.lbl4大分類迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4大分類迄.Location = New System.Drawing.Point(707, 162)
        Me.lbl4大分類迄.Name = "lbl4大分類迄"
        Me.lbl4大分類迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl4大分類迄.TabIndex = 94
        Me.lbl4大分類迄.Text = "迄"
        Me.lbl4大分類迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl4大分類迄.Visible = False
        '
        'lbl3店舗迄
        '
        Me.lbl3店舗迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl3店舗迄.Enabled = False
        Me.lbl3店舗迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3店舗迄.Location = New System.Drawing.Point(707, 140)
        Me.lbl3店舗迄.Name = "lbl3店舗迄"
        Me.lbl3店舗迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl3店舗迄.TabIndex = 97
        Me.lbl3店舗迄.Text = "迄"
        Me.lbl3店舗迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl3店舗迄.Visible = False
        '
        'lbl2時間迄
        '
        Me.lbl2時間迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl2時間迄.Enabled = False
        Me.lbl2時間迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2時間迄.Location = New System.Drawing.Point(707, 118)
        Me.lbl2時間迄.Name = "lbl2時間迄"
        Me.lbl2時間迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl2時間迄.TabIndex = 96
        Me.lbl2時間迄.Text = "迄"
        Me.lbl2時間迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2時間迄.Visible = False
        '
        'lbl11担当迄
        '
        Me.lbl11担当迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl11担当迄.Enabled = False
        Me.lbl11担当迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11担当迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl11担当迄.Name = "lbl11担当迄"
        Me.lbl11担当迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl11担当迄.TabIndex = 107
        Me.lbl11担当迄.Text = "迄"
        Me.lbl11担当迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl11担当迄.Visible = False
        '
        'lbl11担当から
        '
        Me.lbl11担当から.BackColor = System.Drawing.Color.Transparent
        Me.lbl11担当から.Enabled = False
        Me.lbl11担当から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11担当から.Location = New System.Drawing.Point(436, 570)
        Me.lbl11担当から.Name = "lbl11担当から"
        Me.lbl11担当から.Size = New System.Drawing.Size(73, 22)
        Me.lbl11担当から.TabIndex = 106
        Me.lbl11担当から.Text = "から"
        Me.lbl11担当から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl11担当から.Visible = False
        '
        'txt11担当To
        '
        Me.txt11担当To.Enabled = False
        Me.txt11担当To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt11担当To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt11担当To.Location = New System.Drawing.Point(515, 570)
        Me.txt11担当To.MaxLength = 5
        Me.txt11担当To.Name = "txt11担当To"
        Me.txt11担当To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt11担当To.NnsDecimal = 0
        Me.txt11担当To.NnsDefault = ""
        Me.txt11担当To.NnsErrValue = False
        Me.txt11担当To.NnsExitCheck = True
        Me.txt11担当To.NnsFormat = "####0"
        Me.txt11担当To.NnsMaxByte = 5
        Me.txt11担当To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt11担当To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt11担当To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt11担当To.NnsMsg = "入力は 0-99999 です。"
        Me.txt11担当To.NnsNextFocus = True
        Me.txt11担当To.NnsOnlyChar = ""
        Me.txt11担当To.NnsSelAll = True
        Me.txt11担当To.Nnsﾏｲﾅｽ = False
        Me.txt11担当To.Size = New System.Drawing.Size(183, 28)
        Me.txt11担当To.TabIndex = 105
        Me.txt11担当To.Tag = "22"
        Me.txt11担当To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt11担当To.Visible = False
        '
        'txt11担当From
        '
        Me.txt11担当From.Enabled = False
        Me.txt11担当From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt11担当From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt11担当From.Location = New System.Drawing.Point(168, 570)
        Me.txt11担当From.MaxLength = 5
        Me.txt11担当From.Name = "txt11担当From"
        Me.txt11担当From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt11担当From.NnsDecimal = 0
        Me.txt11担当From.NnsDefault = ""
        Me.txt11担当From.NnsErrValue = False
        Me.txt11担当From.NnsExitCheck = True
        Me.txt11担当From.NnsFormat = "####0"
        Me.txt11担当From.NnsMaxByte = 5
        Me.txt11担当From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt11担当From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt11担当From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt11担当From.NnsMsg = "入力は 0-99999 です。"
        Me.txt11担当From.NnsNextFocus = True
        Me.txt11担当From.NnsOnlyChar = ""
        Me.txt11担当From.NnsSelAll = True
        Me.txt11担当From.Nnsﾏｲﾅｽ = False
        Me.txt11担当From.Size = New System.Drawing.Size(183, 28)
        Me.txt11担当From.TabIndex = 104
        Me.txt11担当From.Tag = "21"
        Me.txt11担当From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt11担当From.Visible = False
        '
        'lbl12顧客迄
        '
        Me.lbl12顧客迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl12顧客迄.Enabled = False
        Me.lbl12顧客迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12顧客迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl12顧客迄.Name = "lbl12顧客迄"
        Me.lbl12顧客迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl12顧客迄.TabIndex = 111
        Me.lbl12顧客迄.Text = "迄"
        Me.lbl12顧客迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl12顧客迄.Visible = False
        '
        'lbl12顧客から
        '
        Me.lbl12顧客から.BackColor = System.Drawing.Color.Transparent
        Me.lbl12顧客から.Enabled = False
        Me.lbl12顧客から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12顧客から.Location = New System.Drawing.Point(436, 570)
        Me.lbl12顧客から.Name = "lbl12顧客から"
        Me.lbl12顧客から.Size = New System.Drawing.Size(73, 22)
        Me.lbl12顧客から.TabIndex = 110
        Me.lbl12顧客から.Text = "から"
        Me.lbl12顧客から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl12顧客から.Visible = False
        '
        'txt12顧客To
        '
        Me.txt12顧客To.Enabled = False
        Me.txt12顧客To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt12顧客To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt12顧客To.Location = New System.Drawing.Point(515, 570)
        Me.txt12顧客To.MaxLength = 13
        Me.txt12顧客To.Name = "txt12顧客To"
        Me.txt12顧客To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt12顧客To.NnsDecimal = 0
        Me.txt12顧客To.NnsDefault = ""
        Me.txt12顧客To.NnsErrValue = False
        Me.txt12顧客To.NnsExitCheck = True
        Me.txt12顧客To.NnsFormat = "############0"
        Me.txt12顧客To.NnsMaxByte = 13
        Me.txt12顧客To.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt12顧客To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt12顧客To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt12顧客To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt12顧客To.NnsNextFocus = True
        Me.txt12顧客To.NnsOnlyChar = ""
        Me.txt12顧客To.NnsSelAll = True
        Me.txt12顧客To.Nnsﾏｲﾅｽ = False
        Me.txt12顧客To.Size = New System.Drawing.Size(183, 28)
        Me.txt12顧客To.TabIndex = 109
        Me.txt12顧客To.Tag = "24"
        Me.txt12顧客To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt12顧客To.Visible = False
        '
        'txt12顧客From
        '
        Me.txt12顧客From.Enabled = False
        Me.txt12顧客From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt12顧客From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt12顧客From.Location = New System.Drawing.Point(168, 570)
        Me.txt12顧客From.MaxLength = 13
        Me.txt12顧客From.Name = "txt12顧客From"
        Me.txt12顧客From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt12顧客From.NnsDecimal = 0
        Me.txt12顧客From.NnsDefault = ""
        Me.txt12顧客From.NnsErrValue = False
        Me.txt12顧客From.NnsExitCheck = True
        Me.txt12顧客From.NnsFormat = "############0"
        Me.txt12顧客From.NnsMaxByte = 13
        Me.txt12顧客From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt12顧客From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt12顧客From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt12顧客From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt12顧客From.NnsNextFocus = True
        Me.txt12顧客From.NnsOnlyChar = ""
        Me.txt12顧客From.NnsSelAll = True
        Me.txt12顧客From.Nnsﾏｲﾅｽ = False
        Me.txt12顧客From.Size = New System.Drawing.Size(183, 28)
        Me.txt12顧客From.TabIndex = 108
        Me.txt12顧客From.Tag = "23"
        Me.txt12顧客From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt12顧客From.Visible = False
        '
        'lbl13客層迄
        '
        Me.lbl13客層迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl13客層迄.Enabled = False
        Me.lbl13客層迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13客層迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl13客層迄.Name = "lbl13客層迄"
        Me.lbl13客層迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl13客層迄.TabIndex = 115
        Me.lbl13客層迄.Text = "迄"
        Me.lbl13客層迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl13客層迄.Visible = False
        '
        'lbl13客層から
        '
        Me.lbl13客層から.BackColor = System.Drawing.Color.Transparent
        Me.lbl13客層から.Enabled = False
        Me.lbl13客層から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13客層から.Location = New System.Drawing.Point(436, 570)
        Me.lbl13客層から.Name = "lbl13客層から"
        Me.lbl13客層から.Size = New System.Drawing.Size(73, 22)
        Me.lbl13客層から.TabIndex = 114
        Me.lbl13客層から.Text = "から"
        Me.lbl13客層から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl13客層から.Visible = False
        '
        'txt13客層To
        '
        Me.txt13客層To.Enabled = False
        Me.txt13客層To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt13客層To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt13客層To.Location = New System.Drawing.Point(515, 570)
        Me.txt13客層To.MaxLength = 3
        Me.txt13客層To.Name = "txt13客層To"
        Me.txt13客層To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt13客層To.NnsDecimal = 0
        Me.txt13客層To.NnsDefault = ""
        Me.txt13客層To.NnsErrValue = False
        Me.txt13客層To.NnsExitCheck = True
        Me.txt13客層To.NnsFormat = "##0"
        Me.txt13客層To.NnsMaxByte = 3
        Me.txt13客層To.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt13客層To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt13客層To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt13客層To.NnsMsg = "入力は 0-999 です。"
        Me.txt13客層To.NnsNextFocus = True
        Me.txt13客層To.NnsOnlyChar = ""
        Me.txt13客層To.NnsSelAll = True
        Me.txt13客層To.Nnsﾏｲﾅｽ = False
        Me.txt13客層To.Size = New System.Drawing.Size(183, 28)
        Me.txt13客層To.TabIndex = 113
        Me.txt13客層To.Tag = "26"
        Me.txt13客層To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt13客層To.Visible = False
        '
        'txt13客層From
        '
        Me.txt13客層From.Enabled = False
        Me.txt13客層From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt13客層From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt13客層From.Location = New System.Drawing.Point(168, 570)
        Me.txt13客層From.MaxLength = 3
        Me.txt13客層From.Name = "txt13客層From"
        Me.txt13客層From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt13客層From.NnsDecimal = 0
        Me.txt13客層From.NnsDefault = ""
        Me.txt13客層From.NnsErrValue = False
        Me.txt13客層From.NnsExitCheck = True
        Me.txt13客層From.NnsFormat = "##0"
        Me.txt13客層From.NnsMaxByte = 3
        Me.txt13客層From.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt13客層From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt13客層From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt13客層From.NnsMsg = "入力は 0-999 です。"
        Me.txt13客層From.NnsNextFocus = True
        Me.txt13客層From.NnsOnlyChar = ""
        Me.txt13客層From.NnsSelAll = True
        Me.txt13客層From.Nnsﾏｲﾅｽ = False
        Me.txt13客層From.Size = New System.Drawing.Size(183, 28)
        Me.txt13客層From.TabIndex = 112
        Me.txt13客層From.Tag = "25"
        Me.txt13客層From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt13客層From.Visible = False
        '
        'lbl14酒級迄
        '
        Me.lbl14酒級迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl14酒級迄.Enabled = False
        Me.lbl14酒級迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14酒級迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl14酒級迄.Name = "lbl14酒級迄"
        Me.lbl14酒級迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl14酒級迄.TabIndex = 119
        Me.lbl14酒級迄.Text = "迄"
        Me.lbl14酒級迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl14酒級迄.Visible = False
        '
        'lbl14酒級から
        '
        Me.lbl14酒級から.BackColor = System.Drawing.Color.Transparent
        Me.lbl14酒級から.Enabled = False
        Me.lbl14酒級から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14酒級から.Location = New System.Drawing.Point(436, 570)
        Me.lbl14酒級から.Name = "lbl14酒級から"
        Me.lbl14酒級から.Size = New System.Drawing.Size(73, 22)
        Me.lbl14酒級から.TabIndex = 118
        Me.lbl14酒級から.Text = "から"
        Me.lbl14酒級から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl14酒級から.Visible = False
        '
        'txt14酒級To
        '
        Me.txt14酒級To.Enabled = False
        Me.txt14酒級To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt14酒級To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt14酒級To.Location = New System.Drawing.Point(515, 570)
        Me.txt14酒級To.MaxLength = 2
        Me.txt14酒級To.Name = "txt14酒級To"
        Me.txt14酒級To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt14酒級To.NnsDecimal = 0
        Me.txt14酒級To.NnsDefault = ""
        Me.txt14酒級To.NnsErrValue = False
        Me.txt14酒級To.NnsExitCheck = True
        Me.txt14酒級To.NnsFormat = "#0"
        Me.txt14酒級To.NnsMaxByte = 2
        Me.txt14酒級To.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt14酒級To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt14酒級To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt14酒級To.NnsMsg = "入力は 0-99 です。"
        Me.txt14酒級To.NnsNextFocus = True
        Me.txt14酒級To.NnsOnlyChar = ""
        Me.txt14酒級To.NnsSelAll = True
        Me.txt14酒級To.Nnsﾏｲﾅｽ = False
        Me.txt14酒級To.Size = New System.Drawing.Size(183, 28)
        Me.txt14酒級To.TabIndex = 117
        Me.txt14酒級To.Tag = "28"
        Me.txt14酒級To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt14酒級To.Visible = False
        '
        'txt14酒級From
        '
        Me.txt14酒級From.Enabled = False
        Me.txt14酒級From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt14酒級From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt14酒級From.Location = New System.Drawing.Point(168, 570)
        Me.txt14酒級From.MaxLength = 2
        Me.txt14酒級From.Name = "txt14酒級From"
        Me.txt14酒級From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txt14酒級From.NnsDecimal = 0
        Me.txt14酒級From.NnsDefault = ""
        Me.txt14酒級From.NnsErrValue = False
        Me.txt14酒級From.NnsExitCheck = True
        Me.txt14酒級From.NnsFormat = "#0"
        Me.txt14酒級From.NnsMaxByte = 2
        Me.txt14酒級From.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt14酒級From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt14酒級From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.txt14酒級From.NnsMsg = "入力は 0-99 です。"
        Me.txt14酒級From.NnsNextFocus = True
        Me.txt14酒級From.NnsOnlyChar = ""
        Me.txt14酒級From.NnsSelAll = True
        Me.txt14酒級From.Nnsﾏｲﾅｽ = False
        Me.txt14酒級From.Size = New System.Drawing.Size(183, 28)
        Me.txt14酒級From.TabIndex = 116
        Me.txt14酒級From.Tag = "27"
        Me.txt14酒級From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

    End Sub

End Class
