Partial Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'lbl26入荷日付NmTo
        '
        Me.lbl26入荷日付NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26入荷日付NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl26入荷日付NmTo.Location = New System.Drawing.Point(515, 569)
        Me.lbl26入荷日付NmTo.Name = "lbl26入荷日付NmTo"
        Me.lbl26入荷日付NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl26入荷日付NmTo.TabIndex = 242
        Me.lbl26入荷日付NmTo.Text = "test1"
        Me.lbl26入荷日付NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl26入荷日付NmTo.Visible = False
        '
        'lbl27発注日付NmTo
        '
        Me.lbl27発注日付NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl27発注日付NmTo.Enabled = False
        Me.lbl27発注日付NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27発注日付NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl27発注日付NmTo.Location = New System.Drawing.Point(515, 569)
        Me.lbl27発注日付NmTo.Name = "lbl27発注日付NmTo"
        Me.lbl27発注日付NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl27発注日付NmTo.TabIndex = 242
        Me.lbl27発注日付NmTo.Text = "test1"
        Me.lbl27発注日付NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl27発注日付NmTo.Visible = False
        '
        'lbl28ダミー1NmTo
        '
        Me.lbl28ダミー1NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl28ダミー1NmTo.Enabled = False
        Me.lbl28ダミー1NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28ダミー1NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl28ダミー1NmTo.Location = New System.Drawing.Point(515, 569)
        Me.lbl28ダミー1NmTo.Name = "lbl28ダミー1NmTo"
        Me.lbl28ダミー1NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl28ダミー1NmTo.TabIndex = 242
        Me.lbl28ダミー1NmTo.Text = "test1"
        Me.lbl28ダミー1NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl28ダミー1NmTo.Visible = False
        '
        'lbl29ダミー2NmTo
        '
        Me.lbl29ダミー2NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl29ダミー2NmTo.Enabled = False
        Me.lbl29ダミー2NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29ダミー2NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl29ダミー2NmTo.Location = New System.Drawing.Point(515, 569)
        Me.lbl29ダミー2NmTo.Name = "lbl29ダミー2NmTo"
        Me.lbl29ダミー2NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl29ダミー2NmTo.TabIndex = 242
        Me.lbl29ダミー2NmTo.Text = "test1"
        Me.lbl29ダミー2NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl29ダミー2NmTo.Visible = False
        '
        'lbl30ダミー3NmTo
        '
        Me.lbl30ダミー3NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl30ダミー3NmTo.Enabled = False
        Me.lbl30ダミー3NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30ダミー3NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl30ダミー3NmTo.Location = New System.Drawing.Point(515, 569)
        Me.lbl30ダミー3NmTo.Name = "lbl30ダミー3NmTo"
        Me.lbl30ダミー3NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl30ダミー3NmTo.TabIndex = 242
        Me.lbl30ダミー3NmTo.Text = "test1"
        Me.lbl30ダミー3NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl30ダミー3NmTo.Visible = False
        '
        'lbl21特売Note
        '
        Me.lbl21特売Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl21特売Note.Enabled = False
        Me.lbl21特売Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21特売Note.Location = New System.Drawing.Point(199, 573)
        Me.lbl21特売Note.Name = "lbl21特売Note"
        Me.lbl21特売Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl21特売Note.TabIndex = 243
        Me.lbl21特売Note.Text = "note"
        Me.lbl21特売Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl21特売Note.Visible = False
        '
        'lbl22委託Note
        '
        Me.lbl22委託Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl22委託Note.Enabled = False
        Me.lbl22委託Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22委託Note.Location = New System.Drawing.Point(254, 574)
        Me.lbl22委託Note.Name = "lbl22委託Note"
        Me.lbl22委託Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl22委託Note.TabIndex = 244
        Me.lbl22委託Note.Text = "note"
        Me.lbl22委託Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl22委託Note.Visible = False
        '
        'lbl23移動先店舗Note
        '
        Me.lbl23移動先店舗Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl23移動先店舗Note.Enabled = False
        Me.lbl23移動先店舗Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23移動先店舗Note.Location = New System.Drawing.Point(227, 572)
        Me.lbl23移動先店舗Note.Name = "lbl23移動先店舗Note"
        Me.lbl23移動先店舗Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl23移動先店舗Note.TabIndex = 245
        Me.lbl23移動先店舗Note.Text = "note"
        Me.lbl23移動先店舗Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl23移動先店舗Note.Visible = False
        '
        'lbl24年月Note
        '
        Me.lbl24年月Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl24年月Note.Enabled = False
        Me.lbl24年月Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24年月Note.Location = New System.Drawing.Point(245, 572)
        Me.lbl24年月Note.Name = "lbl24年月Note"
        Me.lbl24年月Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl24年月Note.TabIndex = 246
        Me.lbl24年月Note.Text = "note"
        Me.lbl24年月Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl24年月Note.Visible = False
        '
        'lbl25伝票日付Note
        '
        Me.lbl25伝票日付Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl25伝票日付Note.Enabled = False
        Me.lbl25伝票日付Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25伝票日付Note.Location = New System.Drawing.Point(245, 577)
        Me.lbl25伝票日付Note.Name = "lbl25伝票日付Note"
        Me.lbl25伝票日付Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl25伝票日付Note.TabIndex = 247
        Me.lbl25伝票日付Note.Text = "note"
        Me.lbl25伝票日付Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl25伝票日付Note.Visible = False
        '
        'lbl26入荷日付Note
        '
        Me.lbl26入荷日付Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl26入荷日付Note.Enabled = False
        Me.lbl26入荷日付Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26入荷日付Note.Location = New System.Drawing.Point(245, 577)
        Me.lbl26入荷日付Note.Name = "lbl26入荷日付Note"
        Me.lbl26入荷日付Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl26入荷日付Note.TabIndex = 247
        Me.lbl26入荷日付Note.Text = "note"
        Me.lbl26入荷日付Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl26入荷日付Note.Visible = False
        '
        'lbl27発注日付Note
        '
        Me.lbl27発注日付Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl27発注日付Note.Enabled = False
        Me.lbl27発注日付Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27発注日付Note.Location = New System.Drawing.Point(245, 577)
        Me.lbl27発注日付Note.Name = "lbl27発注日付Note"
        Me.lbl27発注日付Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl27発注日付Note.TabIndex = 247
        Me.lbl27発注日付Note.Text = "note"
        Me.lbl27発注日付Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl27発注日付Note.Visible = False
        '
        'lbl28ダミー1Note
        '
        Me.lbl28ダミー1Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl28ダミー1Note.Enabled = False
        Me.lbl28ダミー1Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28ダミー1Note.Location = New System.Drawing.Point(245, 577)
        Me.lbl28ダミー1Note.Name = "lbl28ダミー1Note"
        Me.lbl28ダミー1Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl28ダミー1Note.TabIndex = 247
        Me.lbl28ダミー1Note.Text = "note"
        Me.lbl28ダミー1Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl28ダミー1Note.Visible = False
        '
        'lbl29ダミー2Note
        '
        Me.lbl29ダミー2Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl29ダミー2Note.Enabled = False
        Me.lbl29ダミー2Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29ダミー2Note.Location = New System.Drawing.Point(245, 577)
        Me.lbl29ダミー2Note.Name = "lbl29ダミー2Note"
        Me.lbl29ダミー2Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl29ダミー2Note.TabIndex = 247
        Me.lbl29ダミー2Note.Text = "note"
        Me.lbl29ダミー2Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl29ダミー2Note.Visible = False
        '
        'lbl30ダミー3Note
        '
        Me.lbl30ダミー3Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl30ダミー3Note.Enabled = False
        Me.lbl30ダミー3Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30ダミー3Note.Location = New System.Drawing.Point(245, 577)
        Me.lbl30ダミー3Note.Name = "lbl30ダミー3Note"
        Me.lbl30ダミー3Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl30ダミー3Note.TabIndex = 247
        Me.lbl30ダミー3Note.Text = "note"
        Me.lbl30ダミー3Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl30ダミー3Note.Visible = False
        '
        'gbxMain1
        '
        Me.gbxMain1.Controls.Add(Me.rbn4_1)
        Me.gbxMain1.Controls.Add(Me.rbn3_1)
        Me.gbxMain1.Controls.Add(Me.rbn2_1)
        Me.gbxMain1.Controls.Add(Me.rbn1_1)
        Me.gbxMain1.Controls.Add(Me.gbxMain2)
        Me.gbxMain1.Enabled = False
        Me.gbxMain1.Location = New System.Drawing.Point(109, 498)
        Me.gbxMain1.Name = "gbxMain1"
        Me.gbxMain1.Size = New System.Drawing.Size(720, 62)
        Me.gbxMain1.TabIndex = 248
        Me.gbxMain1.TabStop = False
        Me.gbxMain1.Text = "GroupBox1"
        Me.gbxMain1.Visible = False
        '
        'rbn4_1
        '
        Me.rbn4_1.AutoSize = True
        Me.rbn4_1.Enabled = False
        Me.rbn4_1.Location = New System.Drawing.Point(531, 26)
        Me.rbn4_1.Name = "rbn4_1"
        Me.rbn4_1.Size = New System.Drawing.Size(92, 16)
        Me.rbn4_1.TabIndex = 204
        Me.rbn4_1.TabStop = True
        Me.rbn4_1.Text = "RadioButton4"
        Me.rbn4_1.UseVisualStyleBackColor = True
        Me.rbn4_1.Visible = False
        '
        'rbn3_1
        '
        Me.rbn3_1.AutoSize = True
        Me.rbn3_1.Enabled = False
        Me.rbn3_1.Location = New System.Drawing.Point(365, 26)
        Me.rbn3_1.Name = "rbn3_1"
        Me.rbn3_1.Size = New System.Drawing.Size(92, 16)
        Me.rbn3_1.TabIndex = 203
        Me.rbn3_1.TabStop = True
        Me.rbn3_1.Text = "RadioButton3"
        Me.rbn3_1.UseVisualStyleBackColor = True
        Me.rbn3_1.Visible = False
        '
        'rbn2_1
        '
        Me.rbn2_1.AutoSize = True
        Me.rbn2_1.Enabled = False
        Me.rbn2_1.Location = New System.Drawing.Point(199, 26)
        Me.rbn2_1.Name = "rbn2_1"
        Me.rbn2_1.Size = New System.Drawing.Size(92, 16)
        Me.rbn2_1.TabIndex = 202
        Me.rbn2_1.TabStop = True
        Me.rbn2_1.Text = "RadioButton2"
        Me.rbn2_1.UseVisualStyleBackColor = True
        Me.rbn2_1.Visible = False
        '
        'rbn1_1
        '
        Me.rbn1_1.AutoSize = True
        Me.rbn1_1.Enabled = False
        Me.rbn1_1.Location = New System.Drawing.Point(33, 26)
        Me.rbn1_1.Name = "rbn1_1"
        Me.rbn1_1.Size = New System.Drawing.Size(92, 16)
        Me.rbn1_1.TabIndex = 201
        Me.rbn1_1.TabStop = True
        Me.rbn1_1.Text = "RadioButton1"
        Me.rbn1_1.UseVisualStyleBackColor = True
        Me.rbn1_1.Visible = False
        '
        'gbxMain2
        '
        Me.gbxMain2.Controls.Add(Me.rbn4_2)
        Me.gbxMain2.Controls.Add(Me.rbn3_2)
        Me.gbxMain2.Controls.Add(Me.rbn2_2)
        Me.gbxMain2.Controls.Add(Me.rbn1_2)
        Me.gbxMain2.Enabled = False
        Me.gbxMain2.Location = New System.Drawing.Point(62, 47)
        Me.gbxMain2.Name = "gbxMain2"
        Me.gbxMain2.Size = New System.Drawing.Size(720, 62)
        Me.gbxMain2.TabIndex = 249
        Me.gbxMain2.TabStop = False
        Me.gbxMain2.Text = "GroupBox1"
        Me.gbxMain2.Visible = False
        '
        'rbn4_2
        '
        Me.rbn4_2.AutoSize = True
        Me.rbn4_2.Enabled = False
        Me.rbn4_2.Location = New System.Drawing.Point(531, 26)
        Me.rbn4_2.Name = "rbn4_2"
        Me.rbn4_2.Size = New System.Drawing.Size(92, 16)
        Me.rbn4_2.TabIndex = 204
        Me.rbn4_2.TabStop = True
        Me.rbn4_2.Text = "RadioButton4"
        Me.rbn4_2.UseVisualStyleBackColor = True
        Me.rbn4_2.Visible = False
        '
        'rbn3_2
        '
        Me.rbn3_2.AutoSize = True
        Me.rbn3_2.Enabled = False
        Me.rbn3_2.Location = New System.Drawing.Point(365, 26)
        Me.rbn3_2.Name = "rbn3_2"
        Me.rbn3_2.Size = New System.Drawing.Size(92, 16)
        Me.rbn3_2.TabIndex = 203
        Me.rbn3_2.TabStop = True
        Me.rbn3_2.Text = "RadioButton3"
        Me.rbn3_2.UseVisualStyleBackColor = True
        Me.rbn3_2.Visible = False
        '
        'rbn2_2
        '
        Me.rbn2_2.AutoSize = True
        Me.rbn2_2.Enabled = False
        Me.rbn2_2.Location = New System.Drawing.Point(199, 26)
        Me.rbn2_2.Name = "rbn2_2"
        Me.rbn2_2.Size = New System.Drawing.Size(92, 16)
        Me.rbn2_2.TabIndex = 202
        Me.rbn2_2.TabStop = True
        Me.rbn2_2.Text = "RadioButton2"
        Me.rbn2_2.UseVisualStyleBackColor = True
        Me.rbn2_2.Visible = False
        '
        'rbn1_2
        '
        Me.rbn1_2.AutoSize = True
        Me.rbn1_2.Enabled = False
        Me.rbn1_2.Location = New System.Drawing.Point(33, 26)
        Me.rbn1_2.Name = "rbn1_2"
        Me.rbn1_2.Size = New System.Drawing.Size(92, 16)
        Me.rbn1_2.TabIndex = 201
        Me.rbn1_2.TabStop = True
        Me.rbn1_2.Text = "RadioButton1"
        Me.rbn1_2.UseVisualStyleBackColor = True
        Me.rbn1_2.Visible = False
        '
        'mclMCalenderFrom
        '
        Me.mclMCalenderFrom.Enabled = False
        Me.mclMCalenderFrom.Location = New System.Drawing.Point(337, 253)
        Me.mclMCalenderFrom.Name = "mclMCalenderFrom"
        Me.mclMCalenderFrom.TabIndex = 292
        Me.mclMCalenderFrom.Visible = False
        '
        'mclMCalenderTo
        '
        Me.mclMCalenderTo.Enabled = False
        Me.mclMCalenderTo.Location = New System.Drawing.Point(533, 253)
        Me.mclMCalenderTo.Name = "mclMCalenderTo"
        Me.mclMCalenderTo.TabIndex = 293
        Me.mclMCalenderTo.Visible = False
        '
        'cboE9
        '
        Me.cboE9.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE9.FormattingEnabled = True
        Me.cboE9.Location = New System.Drawing.Point(29, 326)
        Me.cboE9.Name = "cboE9"
        Me.cboE9.Size = New System.Drawing.Size(19, 28)
        Me.cboE9.TabIndex = 291
        Me.cboE9.Tag = "9"
        Me.cboE9.Visible = False
        '
        'cboS9
        '
        Me.cboS9.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS9.FormattingEnabled = True
        Me.cboS9.Location = New System.Drawing.Point(9, 326)
        Me.cboS9.Name = "cboS9"
        Me.cboS9.Size = New System.Drawing.Size(19, 28)
        Me.cboS9.TabIndex = 290
        Me.cboS9.Tag = "9"
        Me.cboS9.Visible = False
        '
        'cboE10
        '
        Me.cboE10.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE10.FormattingEnabled = True
        Me.cboE10.Location = New System.Drawing.Point(29, 354)
        Me.cboE10.Name = "cboE10"
        Me.cboE10.Size = New System.Drawing.Size(19, 28)
        Me.cboE10.TabIndex = 289
        Me.cboE10.Tag = "10"
        Me.cboE10.Visible = False
        '
        'cboS10
        '
        Me.cboS10.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS10.FormattingEnabled = True
        Me.cboS10.Location = New System.Drawing.Point(9, 354)
        Me.cboS10.Name = "cboS10"
        Me.cboS10.Size = New System.Drawing.Size(19, 28)
        Me.cboS10.TabIndex = 288
        Me.cboS10.Tag = "10"
        Me.cboS10.Visible = False
        '
        'cboE3
        '
        Me.cboE3.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE3.FormattingEnabled = True
        Me.cboE3.Location = New System.Drawing.Point(29, 122)
        Me.cboE3.Name = "cboE3"
        Me.cboE3.Size = New System.Drawing.Size(19, 28)
        Me.cboE3.TabIndex = 287
        Me.cboE3.Tag = "3"
        Me.cboE3.Visible = False
        '
        'cboS3
        '
        Me.cboS3.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS3.FormattingEnabled = True
        Me.cboS3.Location = New System.Drawing.Point(8, 122)
        Me.cboS3.Name = "cboS3"
        Me.cboS3.Size = New System.Drawing.Size(19, 28)
        Me.cboS3.TabIndex = 286
        Me.cboS3.Tag = "3"
        Me.cboS3.Visible = False
        '
        'cboE4
        '
        Me.cboE4.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE4.FormattingEnabled = True
        Me.cboE4.Location = New System.Drawing.Point(29, 150)
        Me.cboE4.Name = "cboE4"
        Me.cboE4.Size = New System.Drawing.Size(19, 28)
        Me.cboE4.TabIndex = 285
        Me.cboE4.Tag = "4"
        Me.cboE4.Visible = False
        '
        'cboS4
        '
        Me.cboS4.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS4.FormattingEnabled = True
        Me.cboS4.Location = New System.Drawing.Point(8, 150)
        Me.cboS4.Name = "cboS4"
        Me.cboS4.Size = New System.Drawing.Size(19, 28)
        Me.cboS4.TabIndex = 284
        Me.cboS4.Tag = "4"
        Me.cboS4.Visible = False
        '
        'cboE5
        '
        Me.cboE5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE5.FormattingEnabled = True
        Me.cboE5.Location = New System.Drawing.Point(29, 178)
        Me.cboE5.Name = "cboE5"
        Me.cboE5.Size = New System.Drawing.Size(19, 28)
        Me.cboE5.TabIndex = 283
        Me.cboE5.Tag = "5"
        Me.cboE5.Visible = False
        '
        'cboS5
        '
        Me.cboS5.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS5.FormattingEnabled = True
        Me.cboS5.Location = New System.Drawing.Point(8, 178)
        Me.cboS5.Name = "cboS5"
        Me.cboS5.Size = New System.Drawing.Size(19, 28)
        Me.cboS5.TabIndex = 282
        Me.cboS5.Tag = "5"
        Me.cboS5.Visible = False
        '
        'cboE6
        '
        Me.cboE6.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE6.FormattingEnabled = True
        Me.cboE6.Location = New System.Drawing.Point(29, 242)
        Me.cboE6.Name = "cboE6"
        Me.cboE6.Size = New System.Drawing.Size(19, 28)
        Me.cboE6.TabIndex = 281
        Me.cboE6.Tag = "6"
        Me.cboE6.Visible = False
        '
        'cboS6
        '
        Me.cboS6.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS6.FormattingEnabled = True
        Me.cboS6.Location = New System.Drawing.Point(9, 242)
        Me.cboS6.Name = "cboS6"
        Me.cboS6.Size = New System.Drawing.Size(19, 28)
        Me.cboS6.TabIndex = 280
        Me.cboS6.Tag = "6"
        Me.cboS6.Visible = False
        '
        'cboE7
        '
        Me.cboE7.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE7.FormattingEnabled = True
        Me.cboE7.Location = New System.Drawing.Point(29, 270)
        Me.cboE7.Name = "cboE7"
        Me.cboE7.Size = New System.Drawing.Size(19, 28)
        Me.cboE7.TabIndex = 279
        Me.cboE7.Tag = "7"
        Me.cboE7.Visible = False
        '
        'cboS7
        '
        Me.cboS7.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS7.FormattingEnabled = True
        Me.cboS7.Location = New System.Drawing.Point(9, 270)
        Me.cboS7.Name = "cboS7"
        Me.cboS7.Size = New System.Drawing.Size(19, 28)
        Me.cboS7.TabIndex = 278
        Me.cboS7.Tag = "7"
        Me.cboS7.Visible = False
        '
        'cboE8
        '
        Me.cboE8.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE8.FormattingEnabled = True
        Me.cboE8.Location = New System.Drawing.Point(29, 298)
        Me.cboE8.Name = "cboE8"
        Me.cboE8.Size = New System.Drawing.Size(19, 28)
        Me.cboE8.TabIndex = 277
        Me.cboE8.Tag = "8"
        Me.cboE8.Visible = False
        '
        'cboS8
        '
        Me.cboS8.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS8.FormattingEnabled = True
        Me.cboS8.Location = New System.Drawing.Point(9, 298)
        Me.cboS8.Name = "cboS8"
        Me.cboS8.Size = New System.Drawing.Size(19, 28)
        Me.cboS8.TabIndex = 276
        Me.cboS8.Tag = "8"
        Me.cboS8.Visible = False
        '
        'cboE2
        '
        Me.cboE2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE2.FormattingEnabled = True
        Me.cboE2.Location = New System.Drawing.Point(29, 94)
        Me.cboE2.Name = "cboE2"
        Me.cboE2.Size = New System.Drawing.Size(19, 28)
        Me.cboE2.TabIndex = 275
        Me.cboE2.Tag = "2"
        Me.cboE2.Visible = False
        '
        'cboE1
        '
        Me.cboE1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboE1.FormattingEnabled = True
        Me.cboE1.Location = New System.Drawing.Point(29, 66)
        Me.cboE1.Name = "cboE1"
        Me.cboE1.Size = New System.Drawing.Size(19, 28)
        Me.cboE1.TabIndex = 274
        Me.cboE1.Tag = "1"
        Me.cboE1.Visible = False
        '
        'cboS2
        '
        Me.cboS2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS2.FormattingEnabled = True
        Me.cboS2.Location = New System.Drawing.Point(8, 94)
        Me.cboS2.Name = "cboS2"
        Me.cboS2.Size = New System.Drawing.Size(19, 28)
        Me.cboS2.TabIndex = 273
        Me.cboS2.Tag = "2"
        Me.cboS2.Visible = False
        '
        'cboS1
        '
        Me.cboS1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboS1.FormattingEnabled = True
        Me.cboS1.Items.AddRange(New Object() {"1:1", "2:2"})
        Me.cboS1.Location = New System.Drawing.Point(8, 66)
        Me.cboS1.Name = "cboS1"
        Me.cboS1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboS1.Size = New System.Drawing.Size(20, 28)
        Me.cboS1.TabIndex = 272
        Me.cboS1.Tag = "1"
        Me.cboS1.Visible = False
        '
        'mFrmMT0205
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.mclMCalenderFrom)
        Me.Controls.Add(Me.mclMCalenderTo)
        Me.Controls.Add(Me.cboE9)
        Me.Controls.Add(Me.cboS9)
        Me.Controls.Add(Me.cboE10)
        Me.Controls.Add(Me.cboS10)
        Me.Controls.Add(Me.cboE3)
        Me.Controls.Add(Me.cboS3)
        Me.Controls.Add(Me.cboE4)
        Me.Controls.Add(Me.cboS4)
        Me.Controls.Add(Me.cboE5)
        Me.Controls.Add(Me.cboS5)
        Me.Controls.Add(Me.cboE6)
        Me.Controls.Add(Me.cboS6)
        Me.Controls.Add(Me.cboE7)
        Me.Controls.Add(Me.cboS7)
        Me.Controls.Add(Me.cboE8)
        Me.Controls.Add(Me.cboS8)
        Me.Controls.Add(Me.cboE2)
        Me.Controls.Add(Me.cboE1)
        Me.Controls.Add(Me.cboS2)
        Me.Controls.Add(Me.cboS1)
        Me.Controls.Add(Me.lbl3店舗Note)
        Me.Controls.Add(Me.lbl30ダミー3Note)
        Me.Controls.Add(Me.gbxMain1)
        Me.Controls.Add(Me.lbl29ダミー2Note)
        Me.Controls.Add(Me.lbl28ダミー1Note)
        Me.Controls.Add(Me.lbl27発注日付Note)
        Me.Controls.Add(Me.lbl26入荷日付Note)
        Me.Controls.Add(Me.lbl25伝票日付Note)
        Me.Controls.Add(Me.lbl24年月Note)
        Me.Controls.Add(Me.lbl23移動先店舗Note)
        Me.Controls.Add(Me.lbl22委託Note)
        Me.Controls.Add(Me.lbl21特売Note)
        Me.Controls.Add(Me.lbl30ダミー3NmTo)
        Me.Controls.Add(Me.lbl29ダミー2NmTo)
        Me.Controls.Add(Me.lbl28ダミー1NmTo)
        Me.Controls.Add(Me.lbl27発注日付NmTo)
        Me.Controls.Add(Me.lbl26入荷日付NmTo)
        Me.Controls.Add(Me.lbl25伝票日付NmTo)
        Me.Controls.Add(Me.lbl24年月NmTo)
        Me.Controls.Add(Me.lbl23移動先店舗NmTo)
        Me.Controls.Add(Me.lbl22委託NmTo)
        Me.Controls.Add(Me.lbl21特売NmTo)
        Me.Controls.Add(Me.lbl30ダミー3NmFrom)
        Me.Controls.Add(Me.lbl29ダミー2NmFrom)
        Me.Controls.Add(Me.lbl28ダミー1NmFrom)
        Me.Controls.Add(Me.lbl27発注日付NmFrom)
        Me.Controls.Add(Me.lbl26入荷日付NmFrom)
        Me.Controls.Add(Me.lbl25伝票日付NmFrom)
        Me.Controls.Add(Me.lbl24年月NmFrom)
        Me.Controls.Add(Me.lbl23移動先店舗NmFrom)
        Me.Controls.Add(Me.lbl22委託NmFrom)
        Me.Controls.Add(Me.lbl21特売NmFrom)
        Me.Controls.Add(Me.lbl30ダミー3迄)
        Me.Controls.Add(Me.lbl29ダミー2迄)
        Me.Controls.Add(Me.lbl28ダミー1迄)
        Me.Controls.Add(Me.lbl27発注日付迄)
        Me.Controls.Add(Me.lbl26入荷日付迄)
        Me.Controls.Add(Me.lbl25伝票日付迄)
        Me.Controls.Add(Me.lbl24年月迄)
        Me.Controls.Add(Me.lbl23移動先店舗迄)
        Me.Controls.Add(Me.lbl22委託迄)
        Me.Controls.Add(Me.lbl21特売迄)
        Me.Controls.Add(Me.txt30ダミー3To)
        Me.Controls.Add(Me.txt29ダミー2To)
        Me.Controls.Add(Me.txt28ダミー1To)
        Me.Controls.Add(Me.txt27発注日付To)
        Me.Controls.Add(Me.txt26入荷日付To)
        Me.Controls.Add(Me.txt25伝票日付To)
        Me.Controls.Add(Me.txt24年月To)
        Me.Controls.Add(Me.txt23移動先店舗To)
        Me.Controls.Add(Me.txt22委託To)
        Me.Controls.Add(Me.txt21特売To)
        Me.Controls.Add(Me.lbl30ダミー3から)
        Me.Controls.Add(Me.lbl29ダミー2から)
        Me.Controls.Add(Me.lbl28ダミー1から)
        Me.Controls.Add(Me.lbl27発注日付から)
        Me.Controls.Add(Me.lbl26入荷日付から)
        Me.Controls.Add(Me.lbl25伝票日付から)
        Me.Controls.Add(Me.lbl23移動先店舗から)
        Me.Controls.Add(Me.lbl22委託から)
        Me.Controls.Add(Me.lbl24年月から)
        Me.Controls.Add(Me.lbl21特売から)
        Me.Controls.Add(Me.txt30ダミー3From)
        Me.Controls.Add(Me.txt29ダミー2From)
        Me.Controls.Add(Me.txt28ダミー1From)
        Me.Controls.Add(Me.txt27発注日付From)
        Me.Controls.Add(Me.txt26入荷日付From)
        Me.Controls.Add(Me.txt25伝票日付From)
        Me.Controls.Add(Me.txt24年月From)
        Me.Controls.Add(Me.txt23移動先店舗From)
        Me.Controls.Add(Me.txt22委託From)
        Me.Controls.Add(Me.txt21特売From)
        Me.Controls.Add(Me.lbl30ダミー3)
        Me.Controls.Add(Me.lbl29ダミー2)
        Me.Controls.Add(Me.lbl28ダミー1)
        Me.Controls.Add(Me.lbl27発注日付)
        Me.Controls.Add(Me.lbl26入荷日付)
        Me.Controls.Add(Me.lbl25伝票日付)
        Me.Controls.Add(Me.lbl24年月)
        Me.Controls.Add(Me.lbl23移動先店舗)
        Me.Controls.Add(Me.lbl22委託)
        Me.Controls.Add(Me.lbl21特売)
        Me.Controls.Add(Me.lbl11担当Note)
        Me.Controls.Add(Me.lbl12顧客Note)
        Me.Controls.Add(Me.lbl13客層Note)
        Me.Controls.Add(Me.lbl14酒級Note)
        Me.Controls.Add(Me.lbl15レジ番号Note)
        Me.Controls.Add(Me.lbl16棚番号Note)
        Me.Controls.Add(Me.lbl17端末番号Note)
        Me.Controls.Add(Me.lbl18区分Note)
        Me.Controls.Add(Me.lbl19振替区分Note)
        Me.Controls.Add(Me.lbl20伝票番号Note)
        Me.Controls.Add(Me.lbl20伝票番号NmTo)
        Me.Controls.Add(Me.lbl19振替区分NmTo)
        Me.Controls.Add(Me.lbl18区分NmTo)
        Me.Controls.Add(Me.lbl17端末番号NmTo)
        Me.Controls.Add(Me.lbl16棚番号NmTo)
        Me.Controls.Add(Me.lbl15レジ番号NmTo)
        Me.Controls.Add(Me.lbl14酒級NmTo)
        Me.Controls.Add(Me.lbl13客層NmTo)
        Me.Controls.Add(Me.lbl12顧客NmTo)
        Me.Controls.Add(Me.lbl11担当NmTo)
        Me.Controls.Add(Me.lbl20伝票番号NmFrom)
        Me.Controls.Add(Me.lbl19振替区分NmFrom)
        Me.Controls.Add(Me.lbl18区分NmFrom)
        Me.Controls.Add(Me.lbl17端末番号NmFrom)
        Me.Controls.Add(Me.lbl16棚番号NmFrom)
        Me.Controls.Add(Me.lbl15レジ番号NmFrom)
        Me.Controls.Add(Me.lbl14酒級NmFrom)
        Me.Controls.Add(Me.lbl13客層NmFrom)
        Me.Controls.Add(Me.lbl12顧客NmFrom)
        Me.Controls.Add(Me.lbl11担当NmFrom)
        Me.Controls.Add(Me.lbl10商品NmTo)
        Me.Controls.Add(Me.lbl9クラスNmTo)
        Me.Controls.Add(Me.lbl8メーカーNmTo)
        Me.Controls.Add(Me.lbl7仕入NmTo)
        Me.Controls.Add(Me.lbl6部門NmTo)
        Me.Controls.Add(Me.lbl5分類NmTo)
        Me.Controls.Add(Me.lbl4大分類NmTo)
        Me.Controls.Add(Me.lbl3店舗NmTo)
        Me.Controls.Add(Me.lbl2時間NmTo)
        Me.Controls.Add(Me.lbl1日付NmTo)
        Me.Controls.Add(Me.lbl10商品NmFrom)
        Me.Controls.Add(Me.lbl9クラスNmFrom)
        Me.Controls.Add(Me.lbl8メーカーNmFrom)
        Me.Controls.Add(Me.lbl7仕入NmFrom)
        Me.Controls.Add(Me.lbl6部門NmFrom)
        Me.Controls.Add(Me.lbl5分類NmFrom)
        Me.Controls.Add(Me.lbl4大分類NmFrom)
        Me.Controls.Add(Me.lbl3店舗NmFrom)
        Me.Controls.Add(Me.lbl2時間NmFrom)
        Me.Controls.Add(Me.lbl1日付NmFrom)
        Me.Controls.Add(Me.lbl20伝票番号迄)
        Me.Controls.Add(Me.lbl20伝票番号から)
        Me.Controls.Add(Me.txt20伝票番号To)
        Me.Controls.Add(Me.txt20伝票番号From)
        Me.Controls.Add(Me.lbl20伝票番号)
        Me.Controls.Add(Me.lbl19振替区分迄)
        Me.Controls.Add(Me.lbl19振替区分から)
        Me.Controls.Add(Me.txt19振替区分To)
        Me.Controls.Add(Me.txt19振替区分From)
        Me.Controls.Add(Me.lbl19振替区分)
        Me.Controls.Add(Me.lbl18区分迄)
        Me.Controls.Add(Me.lbl18区分から)
        Me.Controls.Add(Me.txt18区分To)
        Me.Controls.Add(Me.txt18区分From)
        Me.Controls.Add(Me.lbl18区分)
        Me.Controls.Add(Me.lbl15レジ番号迄)
        Me.Controls.Add(Me.lbl15レジ番号から)
        Me.Controls.Add(Me.txt15レジ番号To)
        Me.Controls.Add(Me.txt15レジ番号From)
        Me.Controls.Add(Me.lbl15レジ番号)
        Me.Controls.Add(Me.lbl17端末番号迄)
        Me.Controls.Add(Me.lbl17端末番号から)
        Me.Controls.Add(Me.txt17端末番号To)
        Me.Controls.Add(Me.txt17端末番号From)
        Me.Controls.Add(Me.lbl16棚番号迄)
        Me.Controls.Add(Me.lbl16棚番号から)
        Me.Controls.Add(Me.txt16棚番号To)
        Me.Controls.Add(Me.txt16棚番号From)
        Me.Controls.Add(Me.lbl14酒級迄)
        Me.Controls.Add(Me.lbl14酒級から)
        Me.Controls.Add(Me.txt14酒級To)
        Me.Controls.Add(Me.txt14酒級From)
        Me.Controls.Add(Me.lbl13客層迄)
        Me.Controls.Add(Me.lbl13客層から)
        Me.Controls.Add(Me.txt13客層To)
        Me.Controls.Add(Me.txt13客層From)
        Me.Controls.Add(Me.lbl12顧客迄)
        Me.Controls.Add(Me.lbl12顧客から)
        Me.Controls.Add(Me.txt12顧客To)
        Me.Controls.Add(Me.txt12顧客From)
        Me.Controls.Add(Me.lbl11担当迄)
        Me.Controls.Add(Me.lbl11担当から)
        Me.Controls.Add(Me.txt11担当To)
        Me.Controls.Add(Me.txt11担当From)
        Me.Controls.Add(Me.lbl10商品迄)
        Me.Controls.Add(Me.lbl9クラス迄)
        Me.Controls.Add(Me.lbl8メーカー迄)
        Me.Controls.Add(Me.lbl7仕入迄)
        Me.Controls.Add(Me.lbl1日付迄)
        Me.Controls.Add(Me.lbl6部門迄)
        Me.Controls.Add(Me.lbl5分類迄)
        Me.Controls.Add(Me.lbl4大分類迄)
        Me.Controls.Add(Me.lbl3店舗迄)
        Me.Controls.Add(Me.lbl2時間迄)
        Me.Controls.Add(Me.lbl10商品から)
        Me.Controls.Add(Me.lbl9クラスから)
        Me.Controls.Add(Me.lbl8メーカーから)
        Me.Controls.Add(Me.lbl7仕入から)
        Me.Controls.Add(Me.lbl1日付から)
        Me.Controls.Add(Me.lbl6部門から)
        Me.Controls.Add(Me.lbl5分類から)
        Me.Controls.Add(Me.lbl4大分類から)
        Me.Controls.Add(Me.lbl3店舗から)
        Me.Controls.Add(Me.lbl2時間から)
        Me.Controls.Add(Me.txt10商品To)
        Me.Controls.Add(Me.txt9クラスTo)
        Me.Controls.Add(Me.txt8メーカーTo)
        Me.Controls.Add(Me.txt7仕入To)
        Me.Controls.Add(Me.txt1日付To)
        Me.Controls.Add(Me.txt6部門To)
        Me.Controls.Add(Me.txt5分類To)
        Me.Controls.Add(Me.txt4大分類To)
        Me.Controls.Add(Me.txt3店舗To)
        Me.Controls.Add(Me.txt2時間To)
        Me.Controls.Add(Me.txt10商品From)
        Me.Controls.Add(Me.txt9クラスFrom)
        Me.Controls.Add(Me.txt8メーカーFrom)
        Me.Controls.Add(Me.txt7仕入From)
        Me.Controls.Add(Me.lbl17端末番号)
        Me.Controls.Add(Me.lbl16棚番号)
        Me.Controls.Add(Me.lbl14酒級)
        Me.Controls.Add(Me.lbl13客層)
        Me.Controls.Add(Me.lbl12顧客)
        Me.Controls.Add(Me.lbl11担当)
        Me.Controls.Add(Me.lbl10商品)
        Me.Controls.Add(Me.lbl9クラス)
        Me.Controls.Add(Me.lbl8メーカー)
        Me.Controls.Add(Me.lbl7仕入)
        Me.Controls.Add(Me.lbl1日付)
        Me.Controls.Add(Me.txt1日付From)
        Me.Controls.Add(Me.lbl6部門)
        Me.Controls.Add(Me.txt6部門From)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.lbl5分類)
        Me.Controls.Add(Me.txt5分類From)
        Me.Controls.Add(Me.lbl4大分類)
        Me.Controls.Add(Me.txt4大分類From)
        Me.Controls.Add(Me.lbl3店舗)
        Me.Controls.Add(Me.txt3店舗From)
        Me.Controls.Add(Me.lbl2時間)
        Me.Controls.Add(Me.txt2時間From)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.lbl1日付Note)
        Me.Controls.Add(Me.lbl2時間Note)
        Me.Controls.Add(Me.lbl4大分類Note)
        Me.Controls.Add(Me.lbl5分類Note)
        Me.Controls.Add(Me.lbl6部門Note)
        Me.Controls.Add(Me.lbl7仕入Note)
        Me.Controls.Add(Me.lbl8メーカーNote)
        Me.Controls.Add(Me.lbl9クラスNote)
        Me.Controls.Add(Me.lbl10商品Note)
        Me.KeyPreview = True
        Me.Name = "mFrmMT0205"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.gbxMain1.ResumeLayout(False)
        Me.gbxMain1.PerformLayout()
        Me.gbxMain2.ResumeLayout(False)
        Me.gbxMain2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
