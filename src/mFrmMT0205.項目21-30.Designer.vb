Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    'この呼び出しは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '* 
        '* txt28ダミー1From
        '*
        Me.txt28ダミー1From.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt28ダミー1From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE8
        Me.txt28ダミー1From.NnsMsg = "入力は 日付 です。"
        Me.txt28ダミー1From.NnsNextFocus = True
        Me.txt28ダミー1From.NnsOnlyChar = ""
        Me.txt28ダミー1From.NnsSelAll = True
        Me.txt28ダミー1From.Nnsﾏｲﾅｽ = False
        Me.txt28ダミー1From.Size = New System.Drawing.Size(183, 28)
        Me.txt28ダミー1From.TabIndex = 217
        Me.txt28ダミー1From.Tag = "55"
        Me.txt28ダミー1From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt28ダミー1From.Visible = False
        '* 
        '* txt29ダミー2From
        '*
        Me.txt29ダミー2From.Enabled = False
        Me.txt29ダミー2From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt29ダミー2From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt29ダミー2From.Location = New System.Drawing.Point(193, 461)
        Me.txt29ダミー2From.MaxLength = 5
        Me.txt29ダミー2From.Name = "txt29ダミー2From"
        Me.txt29ダミー2From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt29ダミー2From.NnsDecimal = 0
        Me.txt29ダミー2From.NnsDefault = ""
        Me.txt29ダミー2From.NnsErrValue = False
        Me.txt29ダミー2From.NnsExitCheck = True
        Me.txt29ダミー2From.NnsFormat = "0000/00/00"
        Me.txt29ダミー2From.NnsMaxByte = 13
        Me.txt29ダミー2From.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt29ダミー2From.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt29ダミー2From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt29ダミー2From.NnsMsg = "入力は 日付 です。"
        Me.txt29ダミー2From.NnsNextFocus = True
        Me.txt29ダミー2From.NnsOnlyChar = ""
        Me.txt29ダミー2From.NnsSelAll = True
        Me.txt29ダミー2From.Nnsﾏｲﾅｽ = False
        Me.txt29ダミー2From.Size = New System.Drawing.Size(183, 28)
        Me.txt29ダミー2From.TabIndex = 217
        Me.txt29ダミー2From.Tag = "57"
        Me.txt29ダミー2From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt29ダミー2From.Visible = False
        '* 
        '* txt30ダミー3From
        '*
        Me.txt30ダミー3From.Enabled = False
        Me.txt30ダミー3From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt30ダミー3From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt30ダミー3From.Location = New System.Drawing.Point(180, 427)
        Me.txt30ダミー3From.MaxLength = 5
        Me.txt30ダミー3From.Name = "txt30ダミー3From"
        Me.txt30ダミー3From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt30ダミー3From.NnsDecimal = 0
        Me.txt30ダミー3From.NnsDefault = ""
        Me.txt30ダミー3From.NnsErrValue = False
        Me.txt30ダミー3From.NnsExitCheck = True
        Me.txt30ダミー3From.NnsFormat = "0000/00/00"
        Me.txt30ダミー3From.NnsMaxByte = 13
        Me.txt30ダミー3From.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt30ダミー3From.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt30ダミー3From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt30ダミー3From.NnsMsg = "入力は 日付 です。"
        Me.txt30ダミー3From.NnsNextFocus = True
        Me.txt30ダミー3From.NnsOnlyChar = ""
        Me.txt30ダミー3From.NnsSelAll = True
        Me.txt30ダミー3From.Nnsﾏｲﾅｽ = False
        Me.txt30ダミー3From.Size = New System.Drawing.Size(183, 28)
        Me.txt30ダミー3From.TabIndex = 217
        Me.txt30ダミー3From.Tag = "59"
        Me.txt30ダミー3From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt30ダミー3From.Visible = False
        '* 
        '* lbl21特売から
        '* 
        Me.lbl21特売から.BackColor = System.Drawing.Color.Transparent
        Me.lbl21特売から.Enabled = False
        Me.lbl21特売から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21特売から.Location = New System.Drawing.Point(394, 570)
        Me.lbl21特売から.Name = "lbl21特売から"
        Me.lbl21特売から.Size = New System.Drawing.Size(73, 22)
        Me.lbl21特売から.TabIndex = 218
        Me.lbl21特売から.Text = "から"
        Me.lbl21特売から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl21特売から.Visible = False
        '* 
        '* lbl24年月から
        '* 
        Me.lbl24年月から.BackColor = System.Drawing.Color.Transparent
        Me.lbl24年月から.Enabled = False
        Me.lbl24年月から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24年月から.Location = New System.Drawing.Point(394, 572)
        Me.lbl24年月から.Name = "lbl24年月から"
        Me.lbl24年月から.Size = New System.Drawing.Size(73, 22)
        Me.lbl24年月から.TabIndex = 219
        Me.lbl24年月から.Text = "から"
        Me.lbl24年月から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl24年月から.Visible = False
        '* 
        '* lbl22委託から
        '* 
        Me.lbl22委託から.BackColor = System.Drawing.Color.Transparent
        Me.lbl22委託から.Enabled = False
        Me.lbl22委託から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22委託から.Location = New System.Drawing.Point(394, 569)
        Me.lbl22委託から.Name = "lbl22委託から"
        Me.lbl22委託から.Size = New System.Drawing.Size(73, 22)
        Me.lbl22委託から.TabIndex = 220
        Me.lbl22委託から.Text = "から"
        Me.lbl22委託から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl22委託から.Visible = False
        '* 
        '* lbl23移動先店舗から
        '* 
        Me.lbl23移動先店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl23移動先店舗から.Enabled = False
        Me.lbl23移動先店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23移動先店舗から.Location = New System.Drawing.Point(394, 569)
        Me.lbl23移動先店舗から.Name = "lbl23移動先店舗から"
        Me.lbl23移動先店舗から.Size = New System.Drawing.Size(73, 22)
        Me.lbl23移動先店舗から.TabIndex = 221
        Me.lbl23移動先店舗から.Text = "から"
        Me.lbl23移動先店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl23移動先店舗から.Visible = False
        '* 
        '* lbl25伝票日付から
        '* 
        Me.lbl25伝票日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl25伝票日付から.Enabled = False
        Me.lbl25伝票日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25伝票日付から.Location = New System.Drawing.Point(394, 572)
        Me.lbl25伝票日付から.Name = "lbl25伝票日付から"
        Me.lbl25伝票日付から.Size = New System.Drawing.Size(73, 22)
        Me.lbl25伝票日付から.TabIndex = 222
        Me.lbl25伝票日付から.Text = "から"
        Me.lbl25伝票日付から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl25伝票日付から.Visible = False
        '* 
        '* lbl26入荷日付から
        '* 
        Me.lbl26入荷日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl26入荷日付から.Enabled = False
        Me.lbl26入荷日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26入荷日付から.Location = New System.Drawing.Point(394, 572)
        Me.lbl26入荷日付から.Name = "lbl26入荷日付から"
        Me.lbl26入荷日付から.Size = New System.Drawing.Size(73, 22)
        Me.lbl26入荷日付から.TabIndex = 222
        Me.lbl26入荷日付から.Text = "から"
        Me.lbl26入荷日付から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl26入荷日付から.Visible = False
        '* 
        '* lbl27発注日付から
        '* 
        Me.lbl27発注日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl27発注日付から.Enabled = False
        Me.lbl27発注日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27発注日付から.Location = New System.Drawing.Point(394, 572)
        Me.lbl27発注日付から.Name = "lbl27発注日付から"
        Me.lbl27発注日付から.Size = New System.Drawing.Size(73, 22)
        Me.lbl27発注日付から.TabIndex = 222
        Me.lbl27発注日付から.Text = "から"
        Me.lbl27発注日付から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl27発注日付から.Visible = False
        '* 
        '* lbl28ダミー1から
        '* 
        Me.lbl28ダミー1から.BackColor = System.Drawing.Color.Transparent
        Me.lbl28ダミー1から.Enabled = False
        Me.lbl28ダミー1から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28ダミー1から.Location = New System.Drawing.Point(394, 572)
        Me.lbl28ダミー1から.Name = "lbl28ダミー1から"
        Me.lbl28ダミー1から.Size = New System.Drawing.Size(73, 22)
        Me.lbl28ダミー1から.TabIndex = 222
        Me.lbl28ダミー1から.Text = "から"
        Me.lbl28ダミー1から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl28ダミー1から.Visible = False
        '* 
        '* lbl29ダミー2から
        '* 
        Me.lbl29ダミー2から.BackColor = System.Drawing.Color.Transparent
        Me.lbl29ダミー2から.Enabled = False
        Me.lbl29ダミー2から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29ダミー2から.Location = New System.Drawing.Point(394, 572)
        Me.lbl29ダミー2から.Name = "lbl29ダミー2から"
        Me.lbl29ダミー2から.Size = New System.Drawing.Size(73, 22)
        Me.lbl29ダミー2から.TabIndex = 222
        Me.lbl29ダミー2から.Text = "から"
        Me.lbl29ダミー2から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl29ダミー2から.Visible = False
        '* 
        '* lbl30ダミー3から
        '* 
        Me.lbl30ダミー3から.BackColor = System.Drawing.Color.Transparent
        Me.lbl30ダミー3から.Enabled = False
        Me.lbl30ダミー3から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30ダミー3から.Location = New System.Drawing.Point(394, 572)
        Me.lbl30ダミー3から.Name = "lbl30ダミー3から"
        Me.lbl30ダミー3から.Size = New System.Drawing.Size(73, 22)
        Me.lbl30ダミー3から.TabIndex = 222
        Me.lbl30ダミー3から.Text = "から"
        Me.lbl30ダミー3から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl30ダミー3から.Visible = False
        '* 
        '* txt21特売To
        '*
        Me.txt21特売To.Enabled = False
        Me.txt21特売To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt21特売To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt21特売To.Location = New System.Drawing.Point(515, 566)
        Me.txt21特売To.MaxLength = 1
        Me.txt21特売To.Name = "txt21特売To"
        Me.txt21特売To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt21特売To.NnsDecimal = 0
        Me.txt21特売To.NnsDefault = ""
        Me.txt21特売To.NnsErrValue = False
        Me.txt21特売To.NnsExitCheck = True
        Me.txt21特売To.NnsFormat = "0"
        Me.txt21特売To.NnsMaxByte = 1
        Me.txt21特売To.NnsMaxValue = New System.Decimal(New Integer() {9, 0, 0, 0})
        Me.txt21特売To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt21特売To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt21特売To.NnsMsg = "入力は 0-9 です。"
        Me.txt21特売To.NnsNextFocus = True
        Me.txt21特売To.NnsOnlyChar = ""
        Me.txt21特売To.NnsSelAll = True
        Me.txt21特売To.Nnsﾏｲﾅｽ = False
        Me.txt21特売To.Size = New System.Drawing.Size(183, 28)
        Me.txt21特売To.TabIndex = 223
        Me.txt21特売To.Tag = "42"
        Me.txt21特売To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt21特売To.Visible = False
        '* 
        '* txt22委託To
        '*
        Me.txt22委託To.Enabled = False
        Me.txt22委託To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt22委託To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt22委託To.Location = New System.Drawing.Point(515, 561)
        Me.txt22委託To.MaxLength = 1
        Me.txt22委託To.Name = "txt22委託To"
        Me.txt22委託To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt22委託To.NnsDecimal = 0
        Me.txt22委託To.NnsDefault = ""
        Me.txt22委託To.NnsErrValue = False
        Me.txt22委託To.NnsExitCheck = True
        Me.txt22委託To.NnsFormat = "0"
        Me.txt22委託To.NnsMaxByte = 1
        Me.txt22委託To.NnsMaxValue = New System.Decimal(New Integer() {1, 0, 0, 0})
        Me.txt22委託To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt22委託To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt22委託To.NnsMsg = "入力は 0,1 です。"
        Me.txt22委託To.NnsNextFocus = True
        Me.txt22委託To.NnsOnlyChar = "0,1"
        Me.txt22委託To.NnsSelAll = True
        Me.txt22委託To.Nnsﾏｲﾅｽ = False
        Me.txt22委託To.Size = New System.Drawing.Size(183, 28)
        Me.txt22委託To.TabIndex = 224
        Me.txt22委託To.Tag = "44"
        Me.txt22委託To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt22委託To.Visible = False
        '* 
        '* txt23移動先店舗To
        '*
        Me.txt23移動先店舗To.Enabled = False
        Me.txt23移動先店舗To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt23移動先店舗To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt23移動先店舗To.Location = New System.Drawing.Point(515, 563)
        Me.txt23移動先店舗To.MaxLength = 5
        Me.txt23移動先店舗To.Name = "txt23移動先店舗To"
        Me.txt23移動先店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt23移動先店舗To.NnsDecimal = 0
        Me.txt23移動先店舗To.NnsDefault = ""
        Me.txt23移動先店舗To.NnsErrValue = False
        Me.txt23移動先店舗To.NnsExitCheck = True
        Me.txt23移動先店舗To.NnsFormat = "####0"
        Me.txt23移動先店舗To.NnsMaxByte = 5
        Me.txt23移動先店舗To.NnsMaxValue = New System.Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt23移動先店舗To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt23移動先店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt23移動先店舗To.NnsMsg = "入力は 0-99999 です。"
        Me.txt23移動先店舗To.NnsNextFocus = True
        Me.txt23移動先店舗To.NnsOnlyChar = ""
        Me.txt23移動先店舗To.NnsSelAll = True
        Me.txt23移動先店舗To.Nnsﾏｲﾅｽ = False
        Me.txt23移動先店舗To.Size = New System.Drawing.Size(183, 28)
        Me.txt23移動先店舗To.TabIndex = 225
        Me.txt23移動先店舗To.Tag = "46"
        Me.txt23移動先店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt23移動先店舗To.Visible = False
        '* 
        '* txt24年月To
        '*
        Me.txt24年月To.Enabled = False
        Me.txt24年月To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt24年月To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt24年月To.Location = New System.Drawing.Point(515, 564)
        Me.txt24年月To.MaxLength = 8
        Me.txt24年月To.Name = "txt24年月To"
        Me.txt24年月To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt24年月To.NnsDecimal = 0
        Me.txt24年月To.NnsDefault = ""
        Me.txt24年月To.NnsErrValue = False
        Me.txt24年月To.NnsExitCheck = True
        Me.txt24年月To.NnsFormat = "00000/00/00"
        Me.txt24年月To.NnsMaxByte = 8
        Me.txt24年月To.NnsMaxValue = New System.Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt24年月To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt24年月To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.HANKAKU
        Me.txt24年月To.NnsMsg = "入力は 日付 です。"
        Me.txt24年月To.NnsNextFocus = True
        Me.txt24年月To.NnsOnlyChar = ""
        Me.txt24年月To.NnsSelAll = True
        Me.txt24年月To.Nnsﾏｲﾅｽ = False
        Me.txt24年月To.Size = New System.Drawing.Size(183, 28)
        Me.txt24年月To.TabIndex = 226
        Me.txt24年月To.Tag = "48"
        Me.txt24年月To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt24年月To.Visible = False
        '* 
        '* txt25伝票日付To
        '*
        Me.txt25伝票日付To.Enabled = False
        Me.txt25伝票日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt25伝票日付To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt25伝票日付To.Location = New System.Drawing.Point(515, 561)
        Me.txt25伝票日付To.MaxLength = 5
        Me.txt25伝票日付To.Name = "txt25伝票日付To"
        Me.txt25伝票日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt25伝票日付To.NnsDecimal = 0
        Me.txt25伝票日付To.NnsDefault = ""
        Me.txt25伝票日付To.NnsErrValue = False
        Me.txt25伝票日付To.NnsExitCheck = True
        Me.txt25伝票日付To.NnsFormat = "############0"
        Me.txt25伝票日付To.NnsMaxByte = 13
        Me.txt25伝票日付To.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt25伝票日付To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt25伝票日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt25伝票日付To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt25伝票日付To.NnsNextFocus = True
        Me.txt25伝票日付To.NnsOnlyChar = ""
        Me.txt25伝票日付To.NnsSelAll = True
        Me.txt25伝票日付To.Nnsﾏｲﾅｽ = False
        Me.txt25伝票日付To.Size = New System.Drawing.Size(183, 28)
        Me.txt25伝票日付To.TabIndex = 227
        Me.txt25伝票日付To.Tag = "50"
        Me.txt25伝票日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt25伝票日付To.Visible = False
        '* 
        '* txt26入荷日付To
        '*
        Me.txt26入荷日付To.Enabled = False
        Me.txt26入荷日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt26入荷日付To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt26入荷日付To.Location = New System.Drawing.Point(515, 561)
        Me.txt26入荷日付To.MaxLength = 5
        Me.txt26入荷日付To.Name = "txt26入荷日付To"
        Me.txt26入荷日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt26入荷日付To.NnsDecimal = 0
        Me.txt26入荷日付To.NnsDefault = ""
        Me.txt26入荷日付To.NnsErrValue = False
        Me.txt26入荷日付To.NnsExitCheck = True
        Me.txt26入荷日付To.NnsFormat = "0000/00/00"
        Me.txt26入荷日付To.NnsMaxByte = 13
        Me.txt26入荷日付To.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt26入荷日付To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt26入荷日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE8
        Me.txt26入荷日付To.NnsMsg = "入力は 日付 です。"
        Me.txt26入荷日付To.NnsNextFocus = True
        Me.txt26入荷日付To.NnsOnlyChar = ""
        Me.txt26入荷日付To.NnsSelAll = True
        Me.txt26入荷日付To.Nnsﾏｲﾅｽ = False
        Me.txt26入荷日付To.Size = New System.Drawing.Size(183, 28)
        Me.txt26入荷日付To.TabIndex = 227
        Me.txt26入荷日付To.Tag = "52"
        Me.txt26入荷日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt26入荷日付To.Visible = False
        '* 
        '* txt27発注日付To
        '*
        Me.txt27発注日付To.Enabled = False
        Me.txt27発注日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt27発注日付To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt27発注日付To.Location = New System.Drawing.Point(515, 561)
        Me.txt27発注日付To.MaxLength = 5
        Me.txt27発注日付To.Name = "txt27発注日付To"
        Me.txt27発注日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt27発注日付To.NnsDecimal = 0
        Me.txt27発注日付To.NnsDefault = ""
        Me.txt27発注日付To.NnsErrValue = False
        Me.txt27発注日付To.NnsExitCheck = True
        Me.txt27発注日付To.NnsFormat = "0000/00/00"
        Me.txt27発注日付To.NnsMaxByte = 13
        Me.txt27発注日付To.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt27発注日付To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt27発注日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE8
        Me.txt27発注日付To.NnsMsg = "入力は 日付 です。"
        Me.txt27発注日付To.NnsNextFocus = True
        Me.txt27発注日付To.NnsOnlyChar = ""
        Me.txt27発注日付To.NnsSelAll = True
        Me.txt27発注日付To.Nnsﾏｲﾅｽ = False
        Me.txt27発注日付To.Size = New System.Drawing.Size(183, 28)
        Me.txt27発注日付To.TabIndex = 227
        Me.txt27発注日付To.Tag = "54"
        Me.txt27発注日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt27発注日付To.Visible = False
        '* 
        '* txt28ダミー1To
        '*
        Me.txt28ダミー1To.Enabled = False
        Me.txt28ダミー1To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt28ダミー1To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt28ダミー1To.Location = New System.Drawing.Point(515, 561)
        Me.txt28ダミー1To.MaxLength = 5
        Me.txt28ダミー1To.Name = "txt28ダミー1To"
        Me.txt28ダミー1To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt28ダミー1To.NnsDecimal = 0
        Me.txt28ダミー1To.NnsDefault = ""
        Me.txt28ダミー1To.NnsErrValue = False
        Me.txt28ダミー1To.NnsExitCheck = True
        Me.txt28ダミー1To.NnsFormat = "0000/00/00"
        Me.txt28ダミー1To.NnsMaxByte = 13
        Me.txt28ダミー1To.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt28ダミー1To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt28ダミー1To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE8
        Me.txt28ダミー1To.NnsMsg = "入力は 日付 です。"
        Me.txt28ダミー1To.NnsNextFocus = True
        Me.txt28ダミー1To.NnsOnlyChar = ""
        Me.txt28ダミー1To.NnsSelAll = True
        Me.txt28ダミー1To.Nnsﾏｲﾅｽ = False
        Me.txt28ダミー1To.Size = New System.Drawing.Size(183, 28)
        Me.txt28ダミー1To.TabIndex = 227
        Me.txt28ダミー1To.Tag = "56"
        Me.txt28ダミー1To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt28ダミー1To.Visible = False
        '* 
        '* txt29ダミー2To
        '*
        Me.txt29ダミー2To.Enabled = False
        Me.txt29ダミー2To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt29ダミー2To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt29ダミー2To.Location = New System.Drawing.Point(515, 561)
        Me.txt29ダミー2To.MaxLength = 5
        Me.txt29ダミー2To.Name = "txt29ダミー2To"
        Me.txt29ダミー2To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt29ダミー2To.NnsDecimal = 0
        Me.txt29ダミー2To.NnsDefault = ""
        Me.txt29ダミー2To.NnsErrValue = False
        Me.txt29ダミー2To.NnsExitCheck = True
        Me.txt29ダミー2To.NnsFormat = "############0"
        Me.txt29ダミー2To.NnsMaxByte = 13
        Me.txt29ダミー2To.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt29ダミー2To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt29ダミー2To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt29ダミー2To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt29ダミー2To.NnsNextFocus = True
        Me.txt29ダミー2To.NnsOnlyChar = ""
        Me.txt29ダミー2To.NnsSelAll = True
        Me.txt29ダミー2To.Nnsﾏｲﾅｽ = False
        Me.txt29ダミー2To.Size = New System.Drawing.Size(183, 28)
        Me.txt29ダミー2To.TabIndex = 227
        Me.txt29ダミー2To.Tag = "58"
        Me.txt29ダミー2To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt29ダミー2To.Visible = False
        '* 
        '* txt30ダミー3To
        '*
        Me.txt30ダミー3To.Enabled = False
        Me.txt30ダミー3To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt30ダミー3To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt30ダミー3To.Location = New System.Drawing.Point(515, 561)
        Me.txt30ダミー3To.MaxLength = 5
        Me.txt30ダミー3To.Name = "txt30ダミー3To"
        Me.txt30ダミー3To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL
        Me.txt30ダミー3To.NnsDecimal = 0
        Me.txt30ダミー3To.NnsDefault = ""
        Me.txt30ダミー3To.NnsErrValue = False
        Me.txt30ダミー3To.NnsExitCheck = True
        Me.txt30ダミー3To.NnsFormat = "############0"
        Me.txt30ダミー3To.NnsMaxByte = 13
        Me.txt30ダミー3To.NnsMaxValue = New System.Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt30ダミー3To.NnsMinValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txt30ダミー3To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_RANGE
        Me.txt30ダミー3To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt30ダミー3To.NnsNextFocus = True
        Me.txt30ダミー3To.NnsOnlyChar = ""
        Me.txt30ダミー3To.NnsSelAll = True
        Me.txt30ダミー3To.Nnsﾏｲﾅｽ = False
        Me.txt30ダミー3To.Size = New System.Drawing.Size(183, 28)
        Me.txt30ダミー3To.TabIndex = 227
        Me.txt30ダミー3To.Tag = "60"
        Me.txt30ダミー3To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt30ダミー3To.Visible = False
        '* 
        '* lbl21特売迄
        '* 
        Me.lbl21特売迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl21特売迄.Enabled = False
        Me.lbl21特売迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21特売迄.Location = New System.Drawing.Point(723, 565)
        Me.lbl21特売迄.Name = "lbl21特売迄"
        Me.lbl21特売迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl21特売迄.TabIndex = 228
        Me.lbl21特売迄.Text = "迄"
        Me.lbl21特売迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl21特売迄.Visible = False
        '* 
        '* lbl22委託迄
        '* 
        Me.lbl22委託迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl22委託迄.Enabled = False
        Me.lbl22委託迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22委託迄.Location = New System.Drawing.Point(723, 567)
        Me.lbl22委託迄.Name = "lbl22委託迄"
        Me.lbl22委託迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl22委託迄.TabIndex = 229
        Me.lbl22委託迄.Text = "迄"
        Me.lbl22委託迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl22委託迄.Visible = False
        '* 
        '* lbl23移動先店舗迄
        '* 
        Me.lbl23移動先店舗迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl23移動先店舗迄.Enabled = False
        Me.lbl23移動先店舗迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23移動先店舗迄.Location = New System.Drawing.Point(723, 569)
        Me.lbl23移動先店舗迄.Name = "lbl23移動先店舗迄"
        Me.lbl23移動先店舗迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl23移動先店舗迄.TabIndex = 230
        Me.lbl23移動先店舗迄.Text = "迄"
        Me.lbl23移動先店舗迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl23移動先店舗迄.Visible = False
        '* 
        '* lbl24年月迄
        '* 
        Me.lbl24年月迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl24年月迄.Enabled = False
        Me.lbl24年月迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24年月迄.Location = New System.Drawing.Point(723, 570)
        Me.lbl24年月迄.Name = "lbl24年月迄"
        Me.lbl24年月迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl24年月迄.TabIndex = 231
        Me.lbl24年月迄.Text = "迄"
        Me.lbl24年月迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl24年月迄.Visible = False
        '* 
        '* lbl25伝票日付迄
        '* 
        Me.lbl25伝票日付迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl25伝票日付迄.Enabled = False
        Me.lbl25伝票日付迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25伝票日付迄.Location = New System.Drawing.Point(723, 570)
        Me.lbl25伝票日付迄.Name = "lbl25伝票日付迄"
        Me.lbl25伝票日付迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl25伝票日付迄.TabIndex = 232
        Me.lbl25伝票日付迄.Text = "迄"
        Me.lbl25伝票日付迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl25伝票日付迄.Visible = False
        '* 
        '* lbl26入荷日付迄
        '* 
        Me.lbl26入荷日付迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl26入荷日付迄.Enabled = False
        Me.lbl26入荷日付迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26入荷日付迄.Location = New System.Drawing.Point(723, 570)
        Me.lbl26入荷日付迄.Name = "lbl26入荷日付迄"
        Me.lbl26入荷日付迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl26入荷日付迄.TabIndex = 232
        Me.lbl26入荷日付迄.Text = "迄"
        Me.lbl26入荷日付迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl26入荷日付迄.Visible = False
        '* 
        '* lbl27発注日付迄
        '* 
        Me.lbl27発注日付迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl27発注日付迄.Enabled = False
        Me.lbl27発注日付迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27発注日付迄.Location = New System.Drawing.Point(723, 570)
        Me.lbl27発注日付迄.Name = "lbl27発注日付迄"
        Me.lbl27発注日付迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl27発注日付迄.TabIndex = 232
        Me.lbl27発注日付迄.Text = "迄"
        Me.lbl27発注日付迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl27発注日付迄.Visible = False
        '* 
        '* lbl28ダミー1迄
        '* 
        Me.lbl28ダミー1迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl28ダミー1迄.Enabled = False
        Me.lbl28ダミー1迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28ダミー1迄.Location = New System.Drawing.Point(723, 570)
        Me.lbl28ダミー1迄.Name = "lbl28ダミー1迄"
        Me.lbl28ダミー1迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl28ダミー1迄.TabIndex = 232
        Me.lbl28ダミー1迄.Text = "迄"
        Me.lbl28ダミー1迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl28ダミー1迄.Visible = False
        '* 
        '* lbl29ダミー2迄
        '* 
        Me.lbl29ダミー2迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl29ダミー2迄.Enabled = False
        Me.lbl29ダミー2迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29ダミー2迄.Location = New System.Drawing.Point(723, 570)
        Me.lbl29ダミー2迄.Name = "lbl29ダミー2迄"
        Me.lbl29ダミー2迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl29ダミー2迄.TabIndex = 232
        Me.lbl29ダミー2迄.Text = "迄"
        Me.lbl29ダミー2迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl29ダミー2迄.Visible = False
        '* 
        '* lbl30ダミー3迄
        '* 
        Me.lbl30ダミー3迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl30ダミー3迄.Enabled = False
        Me.lbl30ダミー3迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30ダミー3迄.Location = New System.Drawing.Point(723, 570)
        Me.lbl30ダミー3迄.Name = "lbl30ダミー3迄"
        Me.lbl30ダミー3迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl30ダミー3迄.TabIndex = 232
        Me.lbl30ダミー3迄.Text = "迄"
        Me.lbl30ダミー3迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl30ダミー3迄.Visible = False
        '* 
        '* lbl21特売NmFrom
        '* 
        Me.lbl21特売NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl21特売NmFrom.Enabled = False
        Me.lbl21特売NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21特売NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl21特売NmFrom.Location = New System.Drawing.Point(130, 578)
        Me.lbl21特売NmFrom.Name = "lbl21特売NmFrom"
        Me.lbl21特売NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl21特売NmFrom.TabIndex = 233
        Me.lbl21特売NmFrom.Text = "test1"
        Me.lbl21特売NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl21特売NmFrom.Visible = False
        '* 
        '* lbl22委託NmFrom
        '* 
        Me.lbl22委託NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl22委託NmFrom.Enabled = False
        Me.lbl22委託NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22委託NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl22委託NmFrom.Location = New System.Drawing.Point(153, 575)
        Me.lbl22委託NmFrom.Name = "lbl22委託NmFrom"
        Me.lbl22委託NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl22委託NmFrom.TabIndex = 234
        Me.lbl22委託NmFrom.Text = "test1"
        Me.lbl22委託NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl22委託NmFrom.Visible = False
        '* 
        '* lbl23移動先店舗NmFrom
        '* 
        Me.lbl23移動先店舗NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl23移動先店舗NmFrom.Enabled = False
        Me.lbl23移動先店舗NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23移動先店舗NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl23移動先店舗NmFrom.Location = New System.Drawing.Point(161, 578)
        Me.lbl23移動先店舗NmFrom.Name = "lbl23移動先店舗NmFrom"
        Me.lbl23移動先店舗NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl23移動先店舗NmFrom.TabIndex = 235
        Me.lbl23移動先店舗NmFrom.Text = "test1"
        Me.lbl23移動先店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl23移動先店舗NmFrom.Visible = False
        '* 
        '* lbl24年月NmFrom
        '* 
        Me.lbl24年月NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl24年月NmFrom.Enabled = False
        Me.lbl24年月NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24年月NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl24年月NmFrom.Location = New System.Drawing.Point(142, 574)
        Me.lbl24年月NmFrom.Name = "lbl24年月NmFrom"
        Me.lbl24年月NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl24年月NmFrom.TabIndex = 236
        Me.lbl24年月NmFrom.Text = "test1"
        Me.lbl24年月NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl24年月NmFrom.Visible = False
        '* 
        '* lbl25伝票日付NmFrom
        '* 
        Me.lbl25伝票日付NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl25伝票日付NmFrom.Enabled = False
        Me.lbl25伝票日付NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25伝票日付NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl25伝票日付NmFrom.Location = New System.Drawing.Point(153, 577)
        Me.lbl25伝票日付NmFrom.Name = "lbl25伝票日付NmFrom"
        Me.lbl25伝票日付NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl25伝票日付NmFrom.TabIndex = 237
        Me.lbl25伝票日付NmFrom.Text = "test1"
        Me.lbl25伝票日付NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl25伝票日付NmFrom.Visible = False
        '* 
        '* lbl26入荷日付NmFrom
        '* 
        Me.lbl26入荷日付NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl26入荷日付NmFrom.Enabled = False
        Me.lbl26入荷日付NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26入荷日付NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl26入荷日付NmFrom.Location = New System.Drawing.Point(153, 577)
        Me.lbl26入荷日付NmFrom.Name = "lbl26入荷日付NmFrom"
        Me.lbl26入荷日付NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl26入荷日付NmFrom.TabIndex = 237
        Me.lbl26入荷日付NmFrom.Text = "test1"
        Me.lbl26入荷日付NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl26入荷日付NmFrom.Visible = False
        '* 
        '* lbl27発注日付NmFrom
        '* 
        Me.lbl27発注日付NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl27発注日付NmFrom.Enabled = False
        Me.lbl27発注日付NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27発注日付NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl27発注日付NmFrom.Location = New System.Drawing.Point(153, 577)
        Me.lbl27発注日付NmFrom.Name = "lbl27発注日付NmFrom"
        Me.lbl27発注日付NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl27発注日付NmFrom.TabIndex = 237
        Me.lbl27発注日付NmFrom.Text = "test1"
        Me.lbl27発注日付NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl27発注日付NmFrom.Visible = False
        '* 
        '* lbl28ダミー1NmFrom
        '* 
        Me.lbl28ダミー1NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl28ダミー1NmFrom.Enabled = False
        Me.lbl28ダミー1NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28ダミー1NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl28ダミー1NmFrom.Location = New System.Drawing.Point(153, 577)
        Me.lbl28ダミー1NmFrom.Name = "lbl28ダミー1NmFrom"
        Me.lbl28ダミー1NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl28ダミー1NmFrom.TabIndex = 237
        Me.lbl28ダミー1NmFrom.Text = "test1"
        Me.lbl28ダミー1NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl28ダミー1NmFrom.Visible = False
        '* 
        '* lbl29ダミー2NmFrom
        '* 
        Me.lbl29ダミー2NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl29ダミー2NmFrom.Enabled = False
        Me.lbl29ダミー2NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29ダミー2NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl29ダミー2NmFrom.Location = New System.Drawing.Point(153, 577)
        Me.lbl29ダミー2NmFrom.Name = "lbl29ダミー2NmFrom"
        Me.lbl29ダミー2NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl29ダミー2NmFrom.TabIndex = 237
        Me.lbl29ダミー2NmFrom.Text = "test1"
        Me.lbl29ダミー2NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl29ダミー2NmFrom.Visible = False
        '* 
        '* lbl30ダミー3NmFrom
        '* 
        Me.lbl30ダミー3NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl30ダミー3NmFrom.Enabled = False
        Me.lbl30ダミー3NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30ダミー3NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl30ダミー3NmFrom.Location = New System.Drawing.Point(153, 577)
        Me.lbl30ダミー3NmFrom.Name = "lbl30ダミー3NmFrom"
        Me.lbl30ダミー3NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl30ダミー3NmFrom.TabIndex = 237
        Me.lbl30ダミー3NmFrom.Text = "test1"
        Me.lbl30ダミー3NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl30ダミー3NmFrom.Visible = False
        '* 
        '* lbl21特売NmTo
        '* 
        Me.lbl21特売NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl21特売NmTo.Enabled = False
        Me.lbl21特売NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21特売NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl21特売NmTo.Location = New System.Drawing.Point(559, 568)
        Me.lbl21特売NmTo.Name = "lbl21特売NmTo"
        Me.lbl21特売NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl21特売NmTo.TabIndex = 238
        Me.lbl21特売NmTo.Text = "test1"
        Me.lbl21特売NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl21特売NmTo.Visible = False
        '* 
        '* lbl22委託NmTo
        '* 
        Me.lbl22委託NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl22委託NmTo.Enabled = False
        Me.lbl22委託NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22委託NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl22委託NmTo.Location = New System.Drawing.Point(577, 578)
        Me.lbl22委託NmTo.Name = "lbl22委託NmTo"
        Me.lbl22委託NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl22委託NmTo.TabIndex = 239
        Me.lbl22委託NmTo.Text = "test1"
        Me.lbl22委託NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl22委託NmTo.Visible = False
        '* 
        '* lbl23移動先店舗NmTo
        '* 
        Me.lbl23移動先店舗NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl23移動先店舗NmTo.Enabled = False
        Me.lbl23移動先店舗NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23移動先店舗NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl23移動先店舗NmTo.Location = New System.Drawing.Point(559, 568)
        Me.lbl23移動先店舗NmTo.Name = "lbl23移動先店舗NmTo"
        Me.lbl23移動先店舗NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl23移動先店舗NmTo.TabIndex = 240
        Me.lbl23移動先店舗NmTo.Text = "test1"
        Me.lbl23移動先店舗NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl23移動先店舗NmTo.Visible = False
        '* 
        '* lbl24年月NmTo
        '* 
        Me.lbl24年月NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl24年月NmTo.Enabled = False
        Me.lbl24年月NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24年月NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl24年月NmTo.Location = New System.Drawing.Point(524, 569)
        Me.lbl24年月NmTo.Name = "lbl24年月NmTo"
        Me.lbl24年月NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl24年月NmTo.TabIndex = 241
        Me.lbl24年月NmTo.Text = "test1"
        Me.lbl24年月NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl24年月NmTo.Visible = False
        '* 
        '* lbl25伝票日付NmTo
        '* 
        Me.lbl25伝票日付NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl25伝票日付NmTo.Enabled = False
        Me.lbl25伝票日付NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25伝票日付NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl25伝票日付NmTo.Location = New System.Drawing.Point(515, 569)
        Me.lbl25伝票日付NmTo.Name = "lbl25伝票日付NmTo"
        Me.lbl25伝票日付NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl25伝票日付NmTo.TabIndex = 242
        Me.lbl25伝票日付NmTo.Text = "test1"
        Me.lbl25伝票日付NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl25伝票日付NmTo.Visible = False
        '* 
        '* lbl26入荷日付NmTo
        '* 
        Me.lbl26入荷日付NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl26入荷日付NmTo.Enabled = False
    End Sub

End Class
