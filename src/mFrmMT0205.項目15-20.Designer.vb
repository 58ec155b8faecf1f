Partial Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txt14酒級From
        '
        Me.txt14酒級From.Visible = False
        '
        'lbl16棚番号迄
        '
        Me.lbl16棚番号迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl16棚番号迄.Enabled = False
        Me.lbl16棚番号迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16棚番号迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl16棚番号迄.Name = "lbl16棚番号迄"
        Me.lbl16棚番号迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl16棚番号迄.TabIndex = 123
        Me.lbl16棚番号迄.Text = "迄"
        Me.lbl16棚番号迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl16棚番号迄.Visible = False
        '
        'lbl16棚番号から
        '
        Me.lbl16棚番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl16棚番号から.Enabled = False
        Me.lbl16棚番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16棚番号から.Location = New System.Drawing.Point(436, 570)
        Me.lbl16棚番号から.Name = "lbl16棚番号から"
        Me.lbl16棚番号から.Size = New System.Drawing.Size(73, 22)
        Me.lbl16棚番号から.TabIndex = 122
        Me.lbl16棚番号から.Text = "から"
        Me.lbl16棚番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl16棚番号から.Visible = False
        '
        'txt16棚番号To
        '
        Me.txt16棚番号To.Enabled = False
        Me.txt16棚番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt16棚番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt16棚番号To.Location = New System.Drawing.Point(515, 570)
        Me.txt16棚番号To.MaxLength = 8
        Me.txt16棚番号To.Name = "txt16棚番号To"
        Me.txt16棚番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt16棚番号To.NnsDecimal = 0
        Me.txt16棚番号To.NnsDefault = ""
        Me.txt16棚番号To.NnsErrValue = False
        Me.txt16棚番号To.NnsExitCheck = True
        Me.txt16棚番号To.NnsFormat = "#######0"
        Me.txt16棚番号To.NnsMaxByte = 8
        Me.txt16棚番号To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt16棚番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt16棚番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt16棚番号To.NnsMsg = "入力は 0-99999999 です。"
        Me.txt16棚番号To.NnsNextFocus = True
        Me.txt16棚番号To.NnsOnlyChar = ""
        Me.txt16棚番号To.NnsSelAll = True
        Me.txt16棚番号To.Nnsﾏｲﾅｽ = False
        Me.txt16棚番号To.Size = New System.Drawing.Size(183, 28)
        Me.txt16棚番号To.TabIndex = 121
        Me.txt16棚番号To.Tag = "32"
        Me.txt16棚番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt16棚番号To.Visible = False
        '
        'txt16棚番号From
        '
        Me.txt16棚番号From.Enabled = False
        Me.txt16棚番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt16棚番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt16棚番号From.Location = New System.Drawing.Point(168, 570)
        Me.txt16棚番号From.MaxLength = 8
        Me.txt16棚番号From.Name = "txt16棚番号From"
        Me.txt16棚番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt16棚番号From.NnsDecimal = 0
        Me.txt16棚番号From.NnsDefault = ""
        Me.txt16棚番号From.NnsErrValue = False
        Me.txt16棚番号From.NnsExitCheck = True
        Me.txt16棚番号From.NnsFormat = "#######0"
        Me.txt16棚番号From.NnsMaxByte = 8
        Me.txt16棚番号From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt16棚番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt16棚番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt16棚番号From.NnsMsg = "入力は 0-99999999 です。"
        Me.txt16棚番号From.NnsNextFocus = True
        Me.txt16棚番号From.NnsOnlyChar = ""
        Me.txt16棚番号From.NnsSelAll = True
        Me.txt16棚番号From.Nnsﾏｲﾅｽ = False
        Me.txt16棚番号From.Size = New System.Drawing.Size(183, 28)
        Me.txt16棚番号From.TabIndex = 120
        Me.txt16棚番号From.Tag = "31"
        Me.txt16棚番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt16棚番号From.Visible = False
        '
        'lbl17端末番号迄
        '
        Me.lbl17端末番号迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl17端末番号迄.Enabled = False
        Me.lbl17端末番号迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17端末番号迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl17端末番号迄.Name = "lbl17端末番号迄"
        Me.lbl17端末番号迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl17端末番号迄.TabIndex = 127
        Me.lbl17端末番号迄.Text = "迄"
        Me.lbl17端末番号迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl17端末番号迄.Visible = False
        '
        'lbl17端末番号から
        '
        Me.lbl17端末番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl17端末番号から.Enabled = False
        Me.lbl17端末番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17端末番号から.Location = New System.Drawing.Point(436, 570)
        Me.lbl17端末番号から.Name = "lbl17端末番号から"
        Me.lbl17端末番号から.Size = New System.Drawing.Size(73, 22)
        Me.lbl17端末番号から.TabIndex = 126
        Me.lbl17端末番号から.Text = "から"
        Me.lbl17端末番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl17端末番号から.Visible = False
        '
        'txt17端末番号To
        '
        Me.txt17端末番号To.Enabled = False
        Me.txt17端末番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt17端末番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt17端末番号To.Location = New System.Drawing.Point(515, 570)
        Me.txt17端末番号To.MaxLength = 4
        Me.txt17端末番号To.Name = "txt17端末番号To"
        Me.txt17端末番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt17端末番号To.NnsDecimal = 0
        Me.txt17端末番号To.NnsDefault = ""
        Me.txt17端末番号To.NnsErrValue = False
        Me.txt17端末番号To.NnsExitCheck = True
        Me.txt17端末番号To.NnsFormat = "###0"
        Me.txt17端末番号To.NnsMaxByte = 4
        Me.txt17端末番号To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt17端末番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt17端末番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt17端末番号To.NnsMsg = "入力は 0-9999 です。"
        Me.txt17端末番号To.NnsNextFocus = True
        Me.txt17端末番号To.NnsOnlyChar = ""
        Me.txt17端末番号To.NnsSelAll = True
        Me.txt17端末番号To.Nnsﾏｲﾅｽ = False
        Me.txt17端末番号To.Size = New System.Drawing.Size(183, 28)
        Me.txt17端末番号To.TabIndex = 125
        Me.txt17端末番号To.Tag = "34"
        Me.txt17端末番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt17端末番号To.Visible = False
        '
        'txt17端末番号From
        '
        Me.txt17端末番号From.Enabled = False
        Me.txt17端末番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt17端末番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt17端末番号From.Location = New System.Drawing.Point(168, 570)
        Me.txt17端末番号From.MaxLength = 5
        Me.txt17端末番号From.Name = "txt17端末番号From"
        Me.txt17端末番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt17端末番号From.NnsDecimal = 0
        Me.txt17端末番号From.NnsDefault = ""
        Me.txt17端末番号From.NnsErrValue = False
        Me.txt17端末番号From.NnsExitCheck = True
        Me.txt17端末番号From.NnsFormat = "###0"
        Me.txt17端末番号From.NnsMaxByte = 4
        Me.txt17端末番号From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt17端末番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt17端末番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt17端末番号From.NnsMsg = "入力は 0-9999 です。"
        Me.txt17端末番号From.NnsNextFocus = True
        Me.txt17端末番号From.NnsOnlyChar = ""
        Me.txt17端末番号From.NnsSelAll = True
        Me.txt17端末番号From.Nnsﾏｲﾅｽ = False
        Me.txt17端末番号From.Size = New System.Drawing.Size(183, 28)
        Me.txt17端末番号From.TabIndex = 124
        Me.txt17端末番号From.Tag = "33"
        Me.txt17端末番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt17端末番号From.Visible = False
        '
        'lbl15レジ番号迄
        '
        Me.lbl15レジ番号迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl15レジ番号迄.Enabled = False
        Me.lbl15レジ番号迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15レジ番号迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl15レジ番号迄.Name = "lbl15レジ番号迄"
        Me.lbl15レジ番号迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl15レジ番号迄.TabIndex = 132
        Me.lbl15レジ番号迄.Text = "迄"
        Me.lbl15レジ番号迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl15レジ番号迄.Visible = False
        '
        'lbl15レジ番号から
        '
        Me.lbl15レジ番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl15レジ番号から.Enabled = False
        Me.lbl15レジ番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15レジ番号から.Location = New System.Drawing.Point(436, 570)
        Me.lbl15レジ番号から.Name = "lbl15レジ番号から"
        Me.lbl15レジ番号から.Size = New System.Drawing.Size(73, 22)
        Me.lbl15レジ番号から.TabIndex = 131
        Me.lbl15レジ番号から.Text = "から"
        Me.lbl15レジ番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl15レジ番号から.Visible = False
        '
        'txt15レジ番号To
        '
        Me.txt15レジ番号To.Enabled = False
        Me.txt15レジ番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt15レジ番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt15レジ番号To.Location = New System.Drawing.Point(515, 570)
        Me.txt15レジ番号To.MaxLength = 5
        Me.txt15レジ番号To.Name = "txt15レジ番号To"
        Me.txt15レジ番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt15レジ番号To.NnsDecimal = 0
        Me.txt15レジ番号To.NnsDefault = ""
        Me.txt15レジ番号To.NnsErrValue = False
        Me.txt15レジ番号To.NnsExitCheck = True
        Me.txt15レジ番号To.NnsFormat = "###0"
        Me.txt15レジ番号To.NnsMaxByte = 4
        Me.txt15レジ番号To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt15レジ番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt15レジ番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt15レジ番号To.NnsMsg = "入力は 0-9999 です。"
        Me.txt15レジ番号To.NnsNextFocus = True
        Me.txt15レジ番号To.NnsOnlyChar = ""
        Me.txt15レジ番号To.NnsSelAll = True
        Me.txt15レジ番号To.Nnsﾏｲﾅｽ = False
        Me.txt15レジ番号To.Size = New System.Drawing.Size(183, 28)
        Me.txt15レジ番号To.TabIndex = 130
        Me.txt15レジ番号To.Tag = "30"
        Me.txt15レジ番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt15レジ番号To.Visible = False
        '
        'txt15レジ番号From
        '
        Me.txt15レジ番号From.Enabled = False
        Me.txt15レジ番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt15レジ番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt15レジ番号From.Location = New System.Drawing.Point(168, 570)
        Me.txt15レジ番号From.MaxLength = 4
        Me.txt15レジ番号From.Name = "txt15レジ番号From"
        Me.txt15レジ番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt15レジ番号From.NnsDecimal = 0
        Me.txt15レジ番号From.NnsDefault = ""
        Me.txt15レジ番号From.NnsErrValue = False
        Me.txt15レジ番号From.NnsExitCheck = True
        Me.txt15レジ番号From.NnsFormat = "###0"
        Me.txt15レジ番号From.NnsMaxByte = 4
        Me.txt15レジ番号From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt15レジ番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt15レジ番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt15レジ番号From.NnsMsg = "入力は 0-9999 です。"
        Me.txt15レジ番号From.NnsNextFocus = True
        Me.txt15レジ番号From.NnsOnlyChar = ""
        Me.txt15レジ番号From.NnsSelAll = True
        Me.txt15レジ番号From.Nnsﾏｲﾅｽ = False
        Me.txt15レジ番号From.Size = New System.Drawing.Size(183, 28)
        Me.txt15レジ番号From.TabIndex = 129
        Me.txt15レジ番号From.Tag = "29"
        Me.txt15レジ番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt15レジ番号From.Visible = False
        '
        'lbl15レジ番号
        '
        Me.lbl15レジ番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl15レジ番号.Enabled = False
        Me.lbl15レジ番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15レジ番号.Location = New System.Drawing.Point(58, 570)
        Me.lbl15レジ番号.Name = "lbl15レジ番号"
        Me.lbl15レジ番号.Size = New System.Drawing.Size(150, 22)
        Me.lbl15レジ番号.TabIndex = 128
        Me.lbl15レジ番号.Text = "端末番号:"
        Me.lbl15レジ番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl15レジ番号.Visible = False
        '
        'lbl18区分迄
        '
        Me.lbl18区分迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl18区分迄.Enabled = False
        Me.lbl18区分迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18区分迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl18区分迄.Name = "lbl18区分迄"
        Me.lbl18区分迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl18区分迄.TabIndex = 137
        Me.lbl18区分迄.Text = "迄"
        Me.lbl18区分迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl18区分迄.Visible = False
        '
        'lbl18区分から
        '
        Me.lbl18区分から.BackColor = System.Drawing.Color.Transparent
        Me.lbl18区分から.Enabled = False
        Me.lbl18区分から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18区分から.Location = New System.Drawing.Point(436, 570)
        Me.lbl18区分から.Name = "lbl18区分から"
        Me.lbl18区分から.Size = New System.Drawing.Size(73, 22)
        Me.lbl18区分から.TabIndex = 136
        Me.lbl18区分から.Text = "から"
        Me.lbl18区分から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl18区分から.Visible = False
        '
        'txt18区分To
        '
        Me.txt18区分To.Enabled = False
        Me.txt18区分To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt18区分To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt18区分To.Location = New System.Drawing.Point(515, 570)
        Me.txt18区分To.MaxLength = 2
        Me.txt18区分To.Name = "txt18区分To"
        Me.txt18区分To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt18区分To.NnsDecimal = 0
        Me.txt18区分To.NnsDefault = ""
        Me.txt18区分To.NnsErrValue = False
        Me.txt18区分To.NnsExitCheck = True
        Me.txt18区分To.NnsFormat = "#0"
        Me.txt18区分To.NnsMaxByte = 2
        Me.txt18区分To.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt18区分To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt18区分To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt18区分To.NnsMsg = "入力は 0-99 です。"
        Me.txt18区分To.NnsNextFocus = True
        Me.txt18区分To.NnsOnlyChar = ""
        Me.txt18区分To.NnsSelAll = True
        Me.txt18区分To.Nnsﾏｲﾅｽ = False
        Me.txt18区分To.Size = New System.Drawing.Size(183, 28)
        Me.txt18区分To.TabIndex = 135
        Me.txt18区分To.Tag = "36"
        Me.txt18区分To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt18区分To.Visible = False
        '
        'txt18区分From
        '
        Me.txt18区分From.Enabled = False
        Me.txt18区分From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt18区分From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt18区分From.Location = New System.Drawing.Point(168, 570)
        Me.txt18区分From.MaxLength = 2
        Me.txt18区分From.Name = "txt18区分From"
        Me.txt18区分From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt18区分From.NnsDecimal = 0
        Me.txt18区分From.NnsDefault = ""
        Me.txt18区分From.NnsErrValue = False
        Me.txt18区分From.NnsExitCheck = True
        Me.txt18区分From.NnsFormat = "#0"
        Me.txt18区分From.NnsMaxByte = 2
        Me.txt18区分From.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt18区分From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt18区分From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt18区分From.NnsMsg = "入力は 0-99 です。"
        Me.txt18区分From.NnsNextFocus = True
        Me.txt18区分From.NnsOnlyChar = ""
        Me.txt18区分From.NnsSelAll = True
        Me.txt18区分From.Nnsﾏｲﾅｽ = False
        Me.txt18区分From.Size = New System.Drawing.Size(183, 28)
        Me.txt18区分From.TabIndex = 134
        Me.txt18区分From.Tag = "35"
        Me.txt18区分From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt18区分From.Visible = False
        '
        'lbl18区分
        '
        Me.lbl18区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl18区分.Enabled = False
        Me.lbl18区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18区分.Location = New System.Drawing.Point(58, 570)
        Me.lbl18区分.Name = "lbl18区分"
        Me.lbl18区分.Size = New System.Drawing.Size(150, 22)
        Me.lbl18区分.TabIndex = 133
        Me.lbl18区分.Text = "端末番号:"
        Me.lbl18区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl18区分.Visible = False
        '
        'lbl19振替区分迄
        '
        Me.lbl19振替区分迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl19振替区分迄.Enabled = False
        Me.lbl19振替区分迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19振替区分迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl19振替区分迄.Name = "lbl19振替区分迄"
        Me.lbl19振替区分迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl19振替区分迄.TabIndex = 142
        Me.lbl19振替区分迄.Text = "迄"
        Me.lbl19振替区分迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl19振替区分迄.Visible = False
        '
        'lbl19振替区分から
        '
        Me.lbl19振替区分から.BackColor = System.Drawing.Color.Transparent
        Me.lbl19振替区分から.Enabled = False
        Me.lbl19振替区分から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19振替区分から.Location = New System.Drawing.Point(436, 570)
        Me.lbl19振替区分から.Name = "lbl19振替区分から"
        Me.lbl19振替区分から.Size = New System.Drawing.Size(73, 22)
        Me.lbl19振替区分から.TabIndex = 141
        Me.lbl19振替区分から.Text = "から"
        Me.lbl19振替区分から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl19振替区分から.Visible = False
        '
        'txt19振替区分To
        '
        Me.txt19振替区分To.Enabled = False
        Me.txt19振替区分To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt19振替区分To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt19振替区分To.Location = New System.Drawing.Point(515, 570)
        Me.txt19振替区分To.MaxLength = 2
        Me.txt19振替区分To.Name = "txt19振替区分To"
        Me.txt19振替区分To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt19振替区分To.NnsDecimal = 0
        Me.txt19振替区分To.NnsDefault = ""
        Me.txt19振替区分To.NnsErrValue = False
        Me.txt19振替区分To.NnsExitCheck = True
        Me.txt19振替区分To.NnsFormat = "#0"
        Me.txt19振替区分To.NnsMaxByte = 2
        Me.txt19振替区分To.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt19振替区分To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt19振替区分To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt19振替区分To.NnsMsg = "入力は 0-99 です。"
        Me.txt19振替区分To.NnsNextFocus = True
        Me.txt19振替区分To.NnsOnlyChar = ""
        Me.txt19振替区分To.NnsSelAll = True
        Me.txt19振替区分To.Nnsﾏｲﾅｽ = False
        Me.txt19振替区分To.Size = New System.Drawing.Size(183, 28)
        Me.txt19振替区分To.TabIndex = 140
        Me.txt19振替区分To.Tag = "38"
        Me.txt19振替区分To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt19振替区分To.Visible = False
        '
        'txt19振替区分From
        '
        Me.txt19振替区分From.Enabled = False
        Me.txt19振替区分From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt19振替区分From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt19振替区分From.Location = New System.Drawing.Point(168, 570)
        Me.txt19振替区分From.MaxLength = 2
        Me.txt19振替区分From.Name = "txt19振替区分From"
        Me.txt19振替区分From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt19振替区分From.NnsDecimal = 0
        Me.txt19振替区分From.NnsDefault = ""
        Me.txt19振替区分From.NnsErrValue = False
        Me.txt19振替区分From.NnsExitCheck = True
        Me.txt19振替区分From.NnsFormat = "#0"
        Me.txt19振替区分From.NnsMaxByte = 2
        Me.txt19振替区分From.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt19振替区分From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt19振替区分From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt19振替区分From.NnsMsg = "入力は 0-99 です。"
        Me.txt19振替区分From.NnsNextFocus = True
        Me.txt19振替区分From.NnsOnlyChar = ""
        Me.txt19振替区分From.NnsSelAll = True
        Me.txt19振替区分From.Nnsﾏｲﾅｽ = False
        Me.txt19振替区分From.Size = New System.Drawing.Size(183, 28)
        Me.txt19振替区分From.TabIndex = 139
        Me.txt19振替区分From.Tag = "37"
        Me.txt19振替区分From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt19振替区分From.Visible = False
        '
        'lbl19振替区分
        '
        Me.lbl19振替区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl19振替区分.Enabled = False
        Me.lbl19振替区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19振替区分.Location = New System.Drawing.Point(58, 570)
        Me.lbl19振替区分.Name = "lbl19振替区分"
        Me.lbl19振替区分.Size = New System.Drawing.Size(150, 22)
        Me.lbl19振替区分.TabIndex = 138
        Me.lbl19振替区分.Text = "端末番号:"
        Me.lbl19振替区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl19振替区分.Visible = False
        '
        'lbl20伝票番号迄
        '
        Me.lbl20伝票番号迄.BackColor = System.Drawing.Color.Transparent
        Me.lbl20伝票番号迄.Enabled = False
        Me.lbl20伝票番号迄.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20伝票番号迄.Location = New System.Drawing.Point(649, 570)
        Me.lbl20伝票番号迄.Name = "lbl20伝票番号迄"
        Me.lbl20伝票番号迄.Size = New System.Drawing.Size(34, 22)
        Me.lbl20伝票番号迄.TabIndex = 147
        Me.lbl20伝票番号迄.Text = "迄"
        Me.lbl20伝票番号迄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl20伝票番号迄.Visible = False
        '
        'lbl20伝票番号から
        '
        Me.lbl20伝票番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl20伝票番号から.Enabled = False
        Me.lbl20伝票番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20伝票番号から.Location = New System.Drawing.Point(436, 570)
        Me.lbl20伝票番号から.Name = "lbl20伝票番号から"
        Me.lbl20伝票番号から.Size = New System.Drawing.Size(73, 22)
        Me.lbl20伝票番号から.TabIndex = 146
        Me.lbl20伝票番号から.Text = "から"
        Me.lbl20伝票番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl20伝票番号から.Visible = False
        '
        'txt20伝票番号To
        '
        Me.txt20伝票番号To.Enabled = False
        Me.txt20伝票番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt20伝票番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt20伝票番号To.Location = New System.Drawing.Point(515, 570)
        Me.txt20伝票番号To.MaxLength = 8
        Me.txt20伝票番号To.Name = "txt20伝票番号To"
        Me.txt20伝票番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt20伝票番号To.NnsDecimal = 0
        Me.txt20伝票番号To.NnsDefault = ""
        Me.txt20伝票番号To.NnsErrValue = False
        Me.txt20伝票番号To.NnsExitCheck = True
        Me.txt20伝票番号To.NnsFormat = "#######0"
        Me.txt20伝票番号To.NnsMaxByte = 8
        Me.txt20伝票番号To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt20伝票番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt20伝票番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt20伝票番号To.NnsMsg = "入力は 0-99999999 です。"
        Me.txt20伝票番号To.NnsNextFocus = True
        Me.txt20伝票番号To.NnsOnlyChar = ""
        Me.txt20伝票番号To.NnsSelAll = True
        Me.txt20伝票番号To.Nnsﾏｲﾅｽ = False
        Me.txt20伝票番号To.Size = New System.Drawing.Size(183, 28)
        Me.txt20伝票番号To.TabIndex = 145
        Me.txt20伝票番号To.Tag = "40"
        Me.txt20伝票番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt20伝票番号To.Visible = False
        '
        'txt20伝票番号From
        '
        Me.txt20伝票番号From.Enabled = False
        Me.txt20伝票番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt20伝票番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt20伝票番号From.Location = New System.Drawing.Point(168, 570)
        Me.txt20伝票番号From.MaxLength = 8
        Me.txt20伝票番号From.Name = "txt20伝票番号From"
        Me.txt20伝票番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ﾄｸｻｲｽｳ
        Me.txt20伝票番号From.NnsDecimal = 0
        Me.txt20伝票番号From.NnsDefault = ""
        Me.txt20伝票番号From.NnsErrValue = False
        Me.txt20伝票番号From.NnsExitCheck = True
        Me.txt20伝票番号From.NnsFormat = "#######0"
        Me.txt20伝票番号From.NnsMaxByte = 8
        Me.txt20伝票番号From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt20伝票番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt20伝票番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_ONLY
        Me.txt20伝票番号From.NnsMsg = "入力は 0-99999999 です。"
        Me.txt20伝票番号From.NnsNextFocus = True
        Me.txt20伝票番号From.NnsOnlyChar = ""
        Me.txt20伝票番号From.NnsSelAll = True
        Me.txt20伝票番号From.Nnsﾏｲﾅｽ = False
        Me.txt20伝票番号From.Size = New System.Drawing.Size(183, 28)
        Me.txt20伝票番号From.TabIndex = 144
        Me.txt20伝票番号From.Tag = "39"
        Me.txt20伝票番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt20伝票番号From.Visible = False
        '
        'lbl20伝票番号
        '
        Me.lbl20伝票番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl20伝票番号.Enabled = False
        Me.lbl20伝票番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20伝票番号.Location = New System.Drawing.Point(12, 570)
        Me.lbl20伝票番号.Name = "lbl20伝票番号"
        Me.lbl20伝票番号.Size = New System.Drawing.Size(150, 22)
        Me.lbl20伝票番号.TabIndex = 143
        Me.lbl20伝票番号.Text = "端末番号:"
        Me.lbl20伝票番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl20伝票番号.Visible = False
        '
        'lbl1日付NmFrom
        '
        Me.lbl1日付NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl1日付NmFrom.Enabled = False
        Me.lbl1日付NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1日付NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl1日付NmFrom.Location = New System.Drawing.Point(168, 121)
        Me.lbl1日付NmFrom.Name = "lbl1日付NmFrom"
        Me.lbl1日付NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl1日付NmFrom.TabIndex = 148
        Me.lbl1日付NmFrom.Text = "test1"
        Me.lbl1日付NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1日付NmFrom.Visible = False
        '
        'lbl2時間NmFrom
        '
        Me.lbl2時間NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl2時間NmFrom.Enabled = False
        Me.lbl2時間NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2時間NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl2時間NmFrom.Location = New System.Drawing.Point(168, 162)
        Me.lbl2時間NmFrom.Name = "lbl2時間NmFrom"
        Me.lbl2時間NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl2時間NmFrom.TabIndex = 149
        Me.lbl2時間NmFrom.Text = "test1"
        Me.lbl2時間NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2時間NmFrom.Visible = False
        '
        'lbl3店舗NmFrom
        '
        Me.lbl3店舗NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl3店舗NmFrom.Enabled = False
        Me.lbl3店舗NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3店舗NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl3店舗NmFrom.Location = New System.Drawing.Point(168, 209)
        Me.lbl3店舗NmFrom.Name = "lbl3店舗NmFrom"
        Me.lbl3店舗NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl3店舗NmFrom.TabIndex = 150
        Me.lbl3店舗NmFrom.Text = "test1"
        Me.lbl3店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl3店舗NmFrom.Visible = False
        '
        'lbl4大分類NmFrom
        '
        Me.lbl4大分類NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl4大分類NmFrom.Enabled = False
        Me.lbl4大分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4大分類NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl4大分類NmFrom.Location = New System.Drawing.Point(168, 253)
        Me.lbl4大分類NmFrom.Name = "lbl4大分類NmFrom"
        Me.lbl4大分類NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl4大分類NmFrom.TabIndex = 151
        Me.lbl4大分類NmFrom.Text = "test1"
        Me.lbl4大分類NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl4大分類NmFrom.Visible = False
        '
        'lbl5分類NmFrom
        '
        Me.lbl5分類NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl5分類NmFrom.Enabled = False
        Me.lbl5分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5分類NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl5分類NmFrom.Location = New System.Drawing.Point(168, 298)
        Me.lbl5分類NmFrom.Name = "lbl5分類NmFrom"
        Me.lbl5分類NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl5分類NmFrom.TabIndex = 152
        Me.lbl5分類NmFrom.Text = "test1"
        Me.lbl5分類NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl5分類NmFrom.Visible = False
        '
        'lbl8メーカーNmFrom
        '
        Me.lbl8メーカーNmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl8メーカーNmFrom.Enabled = False
        Me.lbl8メーカーNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8メーカーNmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl8メーカーNmFrom.Location = New System.Drawing.Point(168, 440)
        Me.lbl8メーカーNmFrom.Name = "lbl8メーカーNmFrom"
        Me.lbl8メーカーNmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl8メーカーNmFrom.TabIndex = 155
        Me.lbl8メーカーNmFrom.Text = "test1"
        Me.lbl8メーカーNmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl8メーカーNmFrom.Visible = False
        '
        'lbl7仕入NmFrom
        '
        Me.lbl7仕入NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl7仕入NmFrom.Enabled = False
        Me.lbl7仕入NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7仕入NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl7仕入NmFrom.Location = New System.Drawing.Point(168, 395)
        Me.lbl7仕入NmFrom.Name = "lbl7仕入NmFrom"
        Me.lbl7仕入NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl7仕入NmFrom.TabIndex = 154
        Me.lbl7仕入NmFrom.Text = "test1"
        Me.lbl7仕入NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl7仕入NmFrom.Visible = False
        '
        'lbl6部門NmFrom
        '
        Me.lbl6部門NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl6部門NmFrom.Enabled = False
        Me.lbl6部門NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6部門NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl6部門NmFrom.Location = New System.Drawing.Point(168, 351)
        Me.lbl6部門NmFrom.Name = "lbl6部門NmFrom"
        Me.lbl6部門NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl6部門NmFrom.TabIndex = 153
        Me.lbl6部門NmFrom.Text = "test1"
        Me.lbl6部門NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6部門NmFrom.Visible = False
        '
        'lbl9クラスNmFrom
        '
        Me.lbl9クラスNmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl9クラスNmFrom.Enabled = False
        Me.lbl9クラスNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9クラスNmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl9クラスNmFrom.Location = New System.Drawing.Point(168, 489)
        Me.lbl9クラスNmFrom.Name = "lbl9クラスNmFrom"
        Me.lbl9クラスNmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl9クラスNmFrom.TabIndex = 156
        Me.lbl9クラスNmFrom.Text = "test1"
        Me.lbl9クラスNmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl9クラスNmFrom.Visible = False
        '
        'lbl10商品NmFrom
        '
        Me.lbl10商品NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl10商品NmFrom.Enabled = False
        Me.lbl10商品NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10商品NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl10商品NmFrom.Location = New System.Drawing.Point(168, 536)
        Me.lbl10商品NmFrom.Name = "lbl10商品NmFrom"
        Me.lbl10商品NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl10商品NmFrom.TabIndex = 157
        Me.lbl10商品NmFrom.Text = "test1"
        Me.lbl10商品NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl10商品NmFrom.Visible = False
        '
        'lbl10商品NmTo
        '
        Me.lbl10商品NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl10商品NmTo.Enabled = False
        Me.lbl10商品NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10商品NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl10商品NmTo.Location = New System.Drawing.Point(524, 536)
        Me.lbl10商品NmTo.Name = "lbl10商品NmTo"
        Me.lbl10商品NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl10商品NmTo.TabIndex = 167
        Me.lbl10商品NmTo.Text = "test1"
        Me.lbl10商品NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl10商品NmTo.Visible = False
        '
        'lbl9クラスNmTo
        '
        Me.lbl9クラスNmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl9クラスNmTo.Enabled = False
        Me.lbl9クラスNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9クラスNmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl9クラスNmTo.Location = New System.Drawing.Point(524, 489)
        Me.lbl9クラスNmTo.Name = "lbl9クラスNmTo"
        Me.lbl9クラスNmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl9クラスNmTo.TabIndex = 166
        Me.lbl9クラスNmTo.Text = "test1"
        Me.lbl9クラスNmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl9クラスNmTo.Visible = False
        '
        'lbl8メーカーNmTo
        '
        Me.lbl8メーカーNmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl8メーカーNmTo.Enabled = False
        Me.lbl8メーカーNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8メーカーNmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl8メーカーNmTo.Location = New System.Drawing.Point(524, 440)
        Me.lbl8メーカーNmTo.Name = "lbl8メーカーNmTo"
        Me.lbl8メーカーNmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl8メーカーNmTo.TabIndex = 165
        Me.lbl8メーカーNmTo.Text = "test1"
        Me.lbl8メーカーNmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl8メーカーNmTo.Visible = False
        '
        'lbl7仕入NmTo
        '
        Me.lbl7仕入NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl7仕入NmTo.Enabled = False
        Me.lbl7仕入NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7仕入NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl7仕入NmTo.Location = New System.Drawing.Point(524, 395)
        Me.lbl7仕入NmTo.Name = "lbl7仕入NmTo"
        Me.lbl7仕入NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl7仕入NmTo.TabIndex = 164
        Me.lbl7仕入NmTo.Text = "test1"
        Me.lbl7仕入NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl7仕入NmTo.Visible = False
        '
        'lbl6部門NmTo
        '
        Me.lbl6部門NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl6部門NmTo.Enabled = False
        Me.lbl6部門NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6部門NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl6部門NmTo.Location = New System.Drawing.Point(524, 351)
        Me.lbl6部門NmTo.Name = "lbl6部門NmTo"
        Me.lbl6部門NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl6部門NmTo.TabIndex = 163
        Me.lbl6部門NmTo.Text = "test1"
        Me.lbl6部門NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6部門NmTo.Visible = False
        '
        'lbl5分類NmTo
        '
        Me.lbl5分類NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl5分類NmTo.Enabled = False
        Me.lbl5分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5分類NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl5分類NmTo.Location = New System.Drawing.Point(524, 298)
        Me.lbl5分類NmTo.Name = "lbl5分類NmTo"
        Me.lbl5分類NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl5分類NmTo.TabIndex = 162
        Me.lbl5分類NmTo.Text = "test1"
        Me.lbl5分類NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl5分類NmTo.Visible = False
        '
        'lbl4大分類NmTo
        '
        Me.lbl4大分類NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl4大分類NmTo.Enabled = False
        Me.lbl4大分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4大分類NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl4大分類NmTo.Location = New System.Drawing.Point(524, 253)
        Me.lbl4大分類NmTo.Name = "lbl4大分類NmTo"
        Me.lbl4大分類NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl4大分類NmTo.TabIndex = 161
        Me.lbl4大分類NmTo.Text = "test1"
        Me.lbl4大分類NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl4大分類NmTo.Visible = False
        '
        'lbl3店舗NmTo
        '
        Me.lbl3店舗NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl3店舗NmTo.Enabled = False
        Me.lbl3店舗NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3店舗NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl3店舗NmTo.Location = New System.Drawing.Point(524, 209)
        Me.lbl3店舗NmTo.Name = "lbl3店舗NmTo"
        Me.lbl3店舗NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl3店舗NmTo.TabIndex = 160
        Me.lbl3店舗NmTo.Text = "test1"
        Me.lbl3店舗NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl3店舗NmTo.Visible = False
        '
        'lbl2時間NmTo
        '
        Me.lbl2時間NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl2時間NmTo.Enabled = False
        Me.lbl2時間NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2時間NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl2時間NmTo.Location = New System.Drawing.Point(452, 161)
        Me.lbl2時間NmTo.Name = "lbl2時間NmTo"
        Me.lbl2時間NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl2時間NmTo.TabIndex = 159
        Me.lbl2時間NmTo.Text = "test1"
        Me.lbl2時間NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2時間NmTo.Visible = False
        '
        'lbl1日付NmTo
        '
        Me.lbl1日付NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl1日付NmTo.Enabled = False
        Me.lbl1日付NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1日付NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl1日付NmTo.Location = New System.Drawing.Point(455, 117)
        Me.lbl1日付NmTo.Name = "lbl1日付NmTo"
        Me.lbl1日付NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl1日付NmTo.TabIndex = 158
        Me.lbl1日付NmTo.Text = "test1"
        Me.lbl1日付NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1日付NmTo.Visible = False
        '
        'lbl1日付Note
        '
        Me.lbl1日付Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl1日付Note.Enabled = False
        Me.lbl1日付Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
