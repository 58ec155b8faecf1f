Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lbl1日付Note
        '
        Me.lbl1日付Note.Location = New System.Drawing.Point(168, 121)
        Me.lbl1日付Note.Name = "lbl1日付Note"
        Me.lbl1日付Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl1日付Note.TabIndex = 168
        Me.lbl1日付Note.Text = "note"
        Me.lbl1日付Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1日付Note.Visible = False
        '
        'lbl2時間Note
        '
        Me.lbl2時間Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl2時間Note.Enabled = False
        Me.lbl2時間Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2時間Note.Location = New System.Drawing.Point(168, 164)
        Me.lbl2時間Note.Name = "lbl2時間Note"
        Me.lbl2時間Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl2時間Note.TabIndex = 169
        Me.lbl2時間Note.Text = "note"
        Me.lbl2時間Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2時間Note.Visible = False
        '
        'lbl3店舗Note
        '
        Me.lbl3店舗Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl3店舗Note.Enabled = False
        Me.lbl3店舗Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3店舗Note.Location = New System.Drawing.Point(168, 206)
        Me.lbl3店舗Note.Name = "lbl3店舗Note"
        Me.lbl3店舗Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl3店舗Note.TabIndex = 170
        Me.lbl3店舗Note.Text = "note"
        Me.lbl3店舗Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl3店舗Note.Visible = False
        '
        'lbl4大分類Note
        '
        Me.lbl4大分類Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl4大分類Note.Enabled = False
        Me.lbl4大分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4大分類Note.Location = New System.Drawing.Point(168, 250)
        Me.lbl4大分類Note.Name = "lbl4大分類Note"
        Me.lbl4大分類Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl4大分類Note.TabIndex = 171
        Me.lbl4大分類Note.Text = "note"
        Me.lbl4大分類Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl4大分類Note.Visible = False
        '
        'lbl5分類Note
        '
        Me.lbl5分類Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl5分類Note.Enabled = False
        Me.lbl5分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5分類Note.Location = New System.Drawing.Point(168, 298)
        Me.lbl5分類Note.Name = "lbl5分類Note"
        Me.lbl5分類Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl5分類Note.TabIndex = 172
        Me.lbl5分類Note.Text = "note"
        Me.lbl5分類Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl5分類Note.Visible = False
        '
        'lbl6部門Note
        '
        Me.lbl6部門Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl6部門Note.Enabled = False
        Me.lbl6部門Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6部門Note.Location = New System.Drawing.Point(168, 351)
        Me.lbl6部門Note.Name = "lbl6部門Note"
        Me.lbl6部門Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl6部門Note.TabIndex = 173
        Me.lbl6部門Note.Text = "note"
        Me.lbl6部門Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6部門Note.Visible = False
        '
        'lbl7仕入Note
        '
        Me.lbl7仕入Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl7仕入Note.Enabled = False
        Me.lbl7仕入Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7仕入Note.Location = New System.Drawing.Point(168, 394)
        Me.lbl7仕入Note.Name = "lbl7仕入Note"
        Me.lbl7仕入Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl7仕入Note.TabIndex = 174
        Me.lbl7仕入Note.Text = "note"
        Me.lbl7仕入Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl7仕入Note.Visible = False
        '
        'lbl8メーカーNote
        '
        Me.lbl8メーカーNote.BackColor = System.Drawing.Color.Transparent
        Me.lbl8メーカーNote.Enabled = False
        Me.lbl8メーカーNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8メーカーNote.Location = New System.Drawing.Point(168, 445)
        Me.lbl8メーカーNote.Name = "lbl8メーカーNote"
        Me.lbl8メーカーNote.Size = New System.Drawing.Size(730, 15)
        Me.lbl8メーカーNote.TabIndex = 175
        Me.lbl8メーカーNote.Text = "note"
        Me.lbl8メーカーNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl8メーカーNote.Visible = False
        '
        'lbl9クラスNote
        '
        Me.lbl9クラスNote.BackColor = System.Drawing.Color.Transparent
        Me.lbl9クラスNote.Enabled = False
        Me.lbl9クラスNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9クラスNote.Location = New System.Drawing.Point(168, 489)
        Me.lbl9クラスNote.Name = "lbl9クラスNote"
        Me.lbl9クラスNote.Size = New System.Drawing.Size(730, 15)
        Me.lbl9クラスNote.TabIndex = 176
        Me.lbl9クラスNote.Text = "note"
        Me.lbl9クラスNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl9クラスNote.Visible = False
        '
        'lbl10商品Note
        '
        Me.lbl10商品Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl10商品Note.Enabled = False
        Me.lbl10商品Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10商品Note.Location = New System.Drawing.Point(168, 536)
        Me.lbl10商品Note.Name = "lbl10商品Note"
        Me.lbl10商品Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl10商品Note.TabIndex = 177
        Me.lbl10商品Note.Text = "note"
        Me.lbl10商品Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl10商品Note.Visible = False
        '
        'lbl20伝票番号NmFrom
        '
        Me.lbl20伝票番号NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl20伝票番号NmFrom.Enabled = False
        Me.lbl20伝票番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20伝票番号NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl20伝票番号NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl20伝票番号NmFrom.Name = "lbl20伝票番号NmFrom"
        Me.lbl20伝票番号NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl20伝票番号NmFrom.TabIndex = 187
        Me.lbl20伝票番号NmFrom.Text = "test1"
        Me.lbl20伝票番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl20伝票番号NmFrom.Visible = False
        '
        'lbl19振替区分NmFrom
        '
        Me.lbl19振替区分NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl19振替区分NmFrom.Enabled = False
        Me.lbl19振替区分NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19振替区分NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl19振替区分NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl19振替区分NmFrom.Name = "lbl19振替区分NmFrom"
        Me.lbl19振替区分NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl19振替区分NmFrom.TabIndex = 186
        Me.lbl19振替区分NmFrom.Text = "test1"
        Me.lbl19振替区分NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl19振替区分NmFrom.Visible = False
        '
        'lbl18区分NmFrom
        '
        Me.lbl18区分NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl18区分NmFrom.Enabled = False
        Me.lbl18区分NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18区分NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl18区分NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl18区分NmFrom.Name = "lbl18区分NmFrom"
        Me.lbl18区分NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl18区分NmFrom.TabIndex = 185
        Me.lbl18区分NmFrom.Text = "test1"
        Me.lbl18区分NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl18区分NmFrom.Visible = False
        '
        'lbl17端末番号NmFrom
        '
        Me.lbl17端末番号NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl17端末番号NmFrom.Enabled = False
        Me.lbl17端末番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17端末番号NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl17端末番号NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl17端末番号NmFrom.Name = "lbl17端末番号NmFrom"
        Me.lbl17端末番号NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl17端末番号NmFrom.TabIndex = 184
        Me.lbl17端末番号NmFrom.Text = "test1"
        Me.lbl17端末番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl17端末番号NmFrom.Visible = False
        '
        'lbl16棚番号NmFrom
        '
        Me.lbl16棚番号NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl16棚番号NmFrom.Enabled = False
        Me.lbl16棚番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16棚番号NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl16棚番号NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl16棚番号NmFrom.Name = "lbl16棚番号NmFrom"
        Me.lbl16棚番号NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl16棚番号NmFrom.TabIndex = 183
        Me.lbl16棚番号NmFrom.Text = "test1"
        Me.lbl16棚番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl16棚番号NmFrom.Visible = False
        '
        'lbl15レジ番号NmFrom
        '
        Me.lbl15レジ番号NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl15レジ番号NmFrom.Enabled = False
        Me.lbl15レジ番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15レジ番号NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl15レジ番号NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl15レジ番号NmFrom.Name = "lbl15レジ番号NmFrom"
        Me.lbl15レジ番号NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl15レジ番号NmFrom.TabIndex = 182
        Me.lbl15レジ番号NmFrom.Text = "test1"
        Me.lbl15レジ番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl15レジ番号NmFrom.Visible = False
        '
        'lbl14酒級NmFrom
        '
        Me.lbl14酒級NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl14酒級NmFrom.Enabled = False
        Me.lbl14酒級NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14酒級NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl14酒級NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl14酒級NmFrom.Name = "lbl14酒級NmFrom"
        Me.lbl14酒級NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl14酒級NmFrom.TabIndex = 181
        Me.lbl14酒級NmFrom.Text = "test1"
        Me.lbl14酒級NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl14酒級NmFrom.Visible = False
        '
        'lbl13客層NmFrom
        '
        Me.lbl13客層NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl13客層NmFrom.Enabled = False
        Me.lbl13客層NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13客層NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl13客層NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl13客層NmFrom.Name = "lbl13客層NmFrom"
        Me.lbl13客層NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl13客層NmFrom.TabIndex = 180
        Me.lbl13客層NmFrom.Text = "test1"
        Me.lbl13客層NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl13客層NmFrom.Visible = False
        '
        'lbl12顧客NmFrom
        '
        Me.lbl12顧客NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl12顧客NmFrom.Enabled = False
        Me.lbl12顧客NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12顧客NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl12顧客NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl12顧客NmFrom.Name = "lbl12顧客NmFrom"
        Me.lbl12顧客NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl12顧客NmFrom.TabIndex = 179
        Me.lbl12顧客NmFrom.Text = "test1"
        Me.lbl12顧客NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl12顧客NmFrom.Visible = False
        '
        'lbl11担当NmFrom
        '
        Me.lbl11担当NmFrom.BackColor = System.Drawing.Color.Transparent
        Me.lbl11担当NmFrom.Enabled = False
        Me.lbl11担当NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11担当NmFrom.ForeColor = System.Drawing.Color.Blue
        Me.lbl11担当NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl11担当NmFrom.Name = "lbl11担当NmFrom"
        Me.lbl11担当NmFrom.Size = New System.Drawing.Size(246, 15)
        Me.lbl11担当NmFrom.TabIndex = 178
        Me.lbl11担当NmFrom.Text = "test1"
        Me.lbl11担当NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl11担当NmFrom.Visible = False
        '
        'lbl20伝票番号NmTo
        '
        Me.lbl20伝票番号NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl20伝票番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20伝票番号NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl20伝票番号NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl20伝票番号NmTo.Name = "lbl20伝票番号NmTo"
        Me.lbl20伝票番号NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl20伝票番号NmTo.TabIndex = 197
        Me.lbl20伝票番号NmTo.Text = "test1"
        Me.lbl20伝票番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl19振替区分NmTo
        '
        Me.lbl19振替区分NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl19振替区分NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19振替区分NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl19振替区分NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl19振替区分NmTo.Name = "lbl19振替区分NmTo"
        Me.lbl19振替区分NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl19振替区分NmTo.TabIndex = 196
        Me.lbl19振替区分NmTo.Text = "test1"
        Me.lbl19振替区分NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl18区分NmTo
        '
        Me.lbl18区分NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl18区分NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18区分NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl18区分NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl18区分NmTo.Name = "lbl18区分NmTo"
        Me.lbl18区分NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl18区分NmTo.TabIndex = 195
        Me.lbl18区分NmTo.Text = "test1"
        Me.lbl18区分NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl17端末番号NmTo
        '
        Me.lbl17端末番号NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl17端末番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17端末番号NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl17端末番号NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl17端末番号NmTo.Name = "lbl17端末番号NmTo"
        Me.lbl17端末番号NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl17端末番号NmTo.TabIndex = 194
        Me.lbl17端末番号NmTo.Text = "test1"
        Me.lbl17端末番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl16棚番号NmTo
        '
        Me.lbl16棚番号NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl16棚番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16棚番号NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl16棚番号NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl16棚番号NmTo.Name = "lbl16棚番号NmTo"
        Me.lbl16棚番号NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl16棚番号NmTo.TabIndex = 193
        Me.lbl16棚番号NmTo.Text = "test1"
        Me.lbl16棚番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl15レジ番号NmTo
        '
        Me.lbl15レジ番号NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl15レジ番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15レジ番号NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl15レジ番号NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl15レジ番号NmTo.Name = "lbl15レジ番号NmTo"
        Me.lbl15レジ番号NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl15レジ番号NmTo.TabIndex = 192
        Me.lbl15レジ番号NmTo.Text = "test1"
        Me.lbl15レジ番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl14酒級NmTo
        '
        Me.lbl14酒級NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl14酒級NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14酒級NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl14酒級NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl14酒級NmTo.Name = "lbl14酒級NmTo"
        Me.lbl14酒級NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl14酒級NmTo.TabIndex = 191
        Me.lbl14酒級NmTo.Text = "test1"
        Me.lbl14酒級NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl13客層NmTo
        '
        Me.lbl13客層NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl13客層NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13客層NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl13客層NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl13客層NmTo.Name = "lbl13客層NmTo"
        Me.lbl13客層NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl13客層NmTo.TabIndex = 190
        Me.lbl13客層NmTo.Text = "test1"
        Me.lbl13客層NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl12顧客NmTo
        '
        Me.lbl12顧客NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl12顧客NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12顧客NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl12顧客NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl12顧客NmTo.Name = "lbl12顧客NmTo"
        Me.lbl12顧客NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl12顧客NmTo.TabIndex = 189
        Me.lbl12顧客NmTo.Text = "test1"
        Me.lbl12顧客NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl11担当NmTo
        '
        Me.lbl11担当NmTo.BackColor = System.Drawing.Color.Transparent
        Me.lbl11担当NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11担当NmTo.ForeColor = System.Drawing.Color.Blue
        Me.lbl11担当NmTo.Location = New System.Drawing.Point(738, 576)
        Me.lbl11担当NmTo.Name = "lbl11担当NmTo"
        Me.lbl11担当NmTo.Size = New System.Drawing.Size(246, 15)
        Me.lbl11担当NmTo.TabIndex = 188
        Me.lbl11担当NmTo.Text = "test1"
        Me.lbl11担当NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl11担当Note
        '
        Me.lbl11担当Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl11担当Note.Enabled = False
        Me.lbl11担当Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11担当Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl11担当Note.Name = "lbl11担当Note"
        Me.lbl11担当Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl11担当Note.TabIndex = 198
        Me.lbl11担当Note.Text = "note"
        Me.lbl11担当Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl11担当Note.Visible = False
        '
        'lbl12顧客Note
        '
        Me.lbl12顧客Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl12顧客Note.Enabled = False
        Me.lbl12顧客Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12顧客Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl12顧客Note.Name = "lbl12顧客Note"
        Me.lbl12顧客Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl12顧客Note.TabIndex = 199
        Me.lbl12顧客Note.Text = "note"
        Me.lbl12顧客Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl12顧客Note.Visible = False
        '
        'lbl13客層Note
        '
        Me.lbl13客層Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl13客層Note.Enabled = False
        Me.lbl13客層Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13客層Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl13客層Note.Name = "lbl13客層Note"
        Me.lbl13客層Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl13客層Note.TabIndex = 200
        Me.lbl13客層Note.Text = "note"
        Me.lbl13客層Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl13客層Note.Visible = False
        '
        'lbl14酒級Note
        '
        Me.lbl14酒級Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl14酒級Note.Enabled = False
        Me.lbl14酒級Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14酒級Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl14酒級Note.Name = "lbl14酒級Note"
        Me.lbl14酒級Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl14酒級Note.TabIndex = 201
        Me.lbl14酒級Note.Text = "note"
        Me.lbl14酒級Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl14酒級Note.Visible = False
        '
        'lbl15レジ番号Note
        '
        Me.lbl15レジ番号Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl15レジ番号Note.Enabled = False
        Me.lbl15レジ番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15レジ番号Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl15レジ番号Note.Name = "lbl15レジ番号Note"
        Me.lbl15レジ番号Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl15レジ番号Note.TabIndex = 202
        Me.lbl15レジ番号Note.Text = "note"
        Me.lbl15レジ番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl15レジ番号Note.Visible = False
        '
        'lbl16棚番号Note
        '
        Me.lbl16棚番号Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl16棚番号Note.Enabled = False
        Me.lbl16棚番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16棚番号Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl16棚番号Note.Name = "lbl16棚番号Note"
        Me.lbl16棚番号Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl16棚番号Note.TabIndex = 203
        Me.lbl16棚番号Note.Text = "note"
        Me.lbl16棚番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl16棚番号Note.Visible = False
        '
        'lbl17端末番号Note
        '
        Me.lbl17端末番号Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl17端末番号Note.Enabled = False
        Me.lbl17端末番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17端末番号Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl17端末番号Note.Name = "lbl17端末番号Note"
        Me.lbl17端末番号Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl17端末番号Note.TabIndex = 204
        Me.lbl17端末番号Note.Text = "note"
        Me.lbl17端末番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl17端末番号Note.Visible = False
        '
        'lbl18区分Note
        '
        Me.lbl18区分Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl18区分Note.Enabled = False
        Me.lbl18区分Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18区分Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl18区分Note.Name = "lbl18区分Note"
        Me.lbl18区分Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl18区分Note.TabIndex = 205
        Me.lbl18区分Note.Text = "note"
        Me.lbl18区分Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl18区分Note.Visible = False
        '
        'lbl19振替区分Note
        '
        Me.lbl19振替区分Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl19振替区分Note.Enabled = False
        Me.lbl19振替区分Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19振替区分Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl19振替区分Note.Name = "lbl19振替区分Note"
        Me.lbl19振替区分Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl19振替区分Note.TabIndex = 206
        Me.lbl19振替区分Note.Text = "note"
        Me.lbl19振替区分Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl19振替区分Note.Visible = False
        '
        'lbl20伝票番号Note
        '
        Me.lbl20伝票番号Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl20伝票番号Note.Enabled = False
        Me.lbl20伝票番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20伝票番号Note.Location = New System.Drawing.Point(413, 576)
        Me.lbl20伝票番号Note.Name = "lbl20伝票番号Note"
        Me.lbl20伝票番号Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl20伝票番号Note.TabIndex = 207
        Me.lbl20伝票番号Note.Text = "note"
        Me.lbl20伝票番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl20伝票番号Note.Visible = False
        '
        'lbl21特売
        '
        Me.lbl21特売.BackColor = System.Drawing.Color.Transparent
        Me.lbl21特売.Enabled = False
        Me.lbl21特売.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21特売.Location = New System.Drawing.Point(12, 572)
        Me.lbl21特売.Name = "lbl21特売"
        Me.lbl21特売.Size = New System.Drawing.Size(150, 22)
        Me.lbl21特売.TabIndex = 208
        Me.lbl21特売.Text = "商品:"
        Me.lbl21特売.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl21特売.Visible = False
        '
        'lbl22委託
        '
        Me.lbl22委託.BackColor = System.Drawing.Color.Transparent
        Me.lbl22委託.Enabled = False
        Me.lbl22委託.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22委託.Location = New System.Drawing.Point(12, 572)
        Me.lbl22委託.Name = "lbl22委託"
        Me.lbl22委託.Size = New System.Drawing.Size(150, 22)
        Me.lbl22委託.TabIndex = 209
        Me.lbl22委託.Text = "商品:"
        Me.lbl22委託.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl22委託.Visible = False
        '
        'lbl23移動先店舗
        '
        Me.lbl23移動先店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl23移動先店舗.Enabled = False
        Me.lbl23移動先店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23移動先店舗.Location = New System.Drawing.Point(27, 572)
        Me.lbl23移動先店舗.Name = "lbl23移動先店舗"
        Me.lbl23移動先店舗.Size = New System.Drawing.Size(150, 22)
        Me.lbl23移動先店舗.TabIndex = 210
        Me.lbl23移動先店舗.Text = "商品:"
        Me.lbl23移動先店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl23移動先店舗.Visible = False
        '
        'lbl24年月
        '
        Me.lbl24年月.BackColor = System.Drawing.Color.Transparent
        Me.lbl24年月.Enabled = False
        Me.lbl24年月.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24年月.Location = New System.Drawing.Point(27, 572)
        Me.lbl24年月.Name = "lbl24年月"
        Me.lbl24年月.Size = New System.Drawing.Size(150, 22)
        Me.lbl24年月.TabIndex = 211
        Me.lbl24年月.Text = "商品:"
        Me.lbl24年月.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl24年月.Visible = False
        '
        'lbl25伝票日付
        '
        Me.lbl25伝票日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl25伝票日付.Enabled = False
        Me.lbl25伝票日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25伝票日付.Location = New System.Drawing.Point(27, 572)
        Me.lbl25伝票日付.Name = "lbl25伝票日付"
        Me.lbl25伝票日付.Size = New System.Drawing.Size(150, 22)
        Me.lbl25伝票日付.TabIndex = 212
        Me.lbl25伝票日付.Text = "商品:"
        Me.lbl25伝票日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl25伝票日付.Visible = False
        '
        'lbl26入荷日付
        '
        Me.lbl26入荷日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl26入荷日付.Enabled = False
        Me.lbl26入荷日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26入荷日付.Location = New System.Drawing.Point(27, 403)
        Me.lbl26入荷日付.Name = "lbl26入荷日付"
        Me.lbl26入荷日付.Size = New System.Drawing.Size(150, 22)
        Me.lbl26入荷日付.TabIndex = 212
        Me.lbl26入荷日付.Text = "伝票日付:"
        Me.lbl26入荷日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl26入荷日付.Visible = False
        '
        'lbl27発注日付
        '
        Me.lbl27発注日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl27発注日付.Enabled = False
        Me.lbl27発注日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27発注日付.Location = New System.Drawing.Point(27, 381)
        Me.lbl27発注日付.Name = "lbl27発注日付"
        Me.lbl27発注日付.Size = New System.Drawing.Size(150, 22)
        Me.lbl27発注日付.TabIndex = 212
        Me.lbl27発注日付.Text = "入荷日付:"
        Me.lbl27発注日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl27発注日付.Visible = False
        '
        'lbl28ダミー1
        '
        Me.lbl28ダミー1.BackColor = System.Drawing.Color.Transparent
        Me.lbl28ダミー1.Enabled = False
        Me.lbl28ダミー1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28ダミー1.Location = New System.Drawing.Point(27, 359)
        Me.lbl28ダミー1.Name = "lbl28ダミー1"
        Me.lbl28ダミー1.Size = New System.Drawing.Size(150, 22)
        Me.lbl28ダミー1.TabIndex = 212
        Me.lbl28ダミー1.Text = "発注日付:"
        Me.lbl28ダミー1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl28ダミー1.Visible = False
        '
        'lbl29ダミー2
        '
        Me.lbl29ダミー2.BackColor = System.Drawing.Color.Transparent
        Me.lbl29ダミー2.Enabled = False
        Me.lbl29ダミー2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29ダミー2.Location = New System.Drawing.Point(27, 337)
        Me.lbl29ダミー2.Name = "lbl29ダミー2"
        Me.lbl29ダミー2.Size = New System.Drawing.Size(150, 22)
        Me.lbl29ダミー2.TabIndex = 212
        Me.lbl29ダミー2.Text = "ダミー1:"
        Me.lbl29ダミー2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl29ダミー2.Visible = False
        '
        'lbl30ダミー3
        '
        Me.lbl30ダミー3.BackColor = System.Drawing.Color.Transparent
        Me.lbl30ダミー3.Enabled = False
        Me.lbl30ダミー3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30ダミー3.Location = New System.Drawing.Point(27, 315)
        Me.lbl30ダミー3.Name = "lbl30ダミー3"
        Me.lbl30ダミー3.Size = New System.Drawing.Size(150, 22)
        Me.lbl30ダミー3.TabIndex = 212
        Me.lbl30ダミー3.Text = "ダミー2:"
        Me.lbl30ダミー3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl30ダミー3.Visible = False
        '
        'txt21特売From
        '
        Me.txt21特売From.Enabled = False
        Me.txt21特売From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt21特売From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt21特売From.Location = New System.Drawing.Point(171, 570)
        Me.txt21特売From.MaxLength = 1
        Me.txt21特売From.Name = "txt21特売From"
        Me.txt21特売From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt21特売From.NnsDecimal = 0
        Me.txt21特売From.NnsDefault = ""
        Me.txt21特売From.NnsErrValue = False
        Me.txt21特売From.NnsExitCheck = True
        Me.txt21特売From.NnsFormat = "0"
        Me.txt21特売From.NnsMaxByte = 1
        Me.txt21特売From.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt21特売From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt21特売From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.txt21特売From.NnsMsg = "入力は 0-9 です。"
        Me.txt21特売From.NnsNextFocus = True
        Me.txt21特売From.NnsOnlyChar = ""
        Me.txt21特売From.NnsSelAll = True
        Me.txt21特売From.Nnsﾏｲﾅｽ = False
        Me.txt21特売From.Size = New System.Drawing.Size(183, 28)
        Me.txt21特売From.TabIndex = 213
        Me.txt21特売From.Tag = "41"
        Me.txt21特売From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt21特売From.Visible = False
        '
        'txt22委託From
        '
        Me.txt22委託From.Enabled = False
        Me.txt22委託From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt22委託From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt22委託From.Location = New System.Drawing.Point(168, 568)
        Me.txt22委託From.MaxLength = 1
        Me.txt22委託From.Name = "txt22委託From"
        Me.txt22委託From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt22委託From.NnsDecimal = 0
        Me.txt22委託From.NnsDefault = ""
        Me.txt22委託From.NnsErrValue = False
        Me.txt22委託From.NnsExitCheck = True
        Me.txt22委託From.NnsFormat = "0"
        Me.txt22委託From.NnsMaxByte = 1
        Me.txt22委託From.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt22委託From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt22委託From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.txt22委託From.NnsMsg = "入力は 0,1 です。"
        Me.txt22委託From.NnsNextFocus = True
        Me.txt22委託From.NnsOnlyChar = "0,1"
        Me.txt22委託From.NnsSelAll = True
        Me.txt22委託From.Nnsﾏｲﾅｽ = False
        Me.txt22委託From.Size = New System.Drawing.Size(183, 28)
        Me.txt22委託From.TabIndex = 214
        Me.txt22委託From.Tag = "43"
        Me.txt22委託From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt22委託From.Visible = False
        '
        'txt23移動先店舗From
        '
        Me.txt23移動先店舗From.Enabled = False
        Me.txt23移動先店舗From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt23移動先店舗From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt23移動先店舗From.Location = New System.Drawing.Point(168, 568)
        Me.txt23移動先店舗From.MaxLength = 5
        Me.txt23移動先店舗From.Name = "txt23移動先店舗From"
        Me.txt23移動先店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt23移動先店舗From.NnsDecimal = 0
        Me.txt23移動先店舗From.NnsDefault = ""
        Me.txt23移動先店舗From.NnsErrValue = False
        Me.txt23移動先店舗From.NnsExitCheck = True
        Me.txt23移動先店舗From.NnsFormat = "####0"
        Me.txt23移動先店舗From.NnsMaxByte = 5
        Me.txt23移動先店舗From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt23移動先店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt23移動先店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.txt23移動先店舗From.NnsMsg = "入力は 0-99999 です。"
        Me.txt23移動先店舗From.NnsNextFocus = True
        Me.txt23移動先店舗From.NnsOnlyChar = ""
        Me.txt23移動先店舗From.NnsSelAll = True
        Me.txt23移動先店舗From.Nnsﾏｲﾅｽ = False
        Me.txt23移動先店舗From.Size = New System.Drawing.Size(183, 28)
        Me.txt23移動先店舗From.TabIndex = 215
        Me.txt23移動先店舗From.Tag = "45"
        Me.txt23移動先店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt23移動先店舗From.Visible = False
        '
        'txt24年月From
        '
        Me.txt24年月From.Enabled = False
        Me.txt24年月From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt24年月From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt24年月From.Location = New System.Drawing.Point(168, 566)
        Me.txt24年月From.MaxLength = 8
        Me.txt24年月From.Name = "txt24年月From"
        Me.txt24年月From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt24年月From.NnsDecimal = 0
        Me.txt24年月From.NnsDefault = ""
        Me.txt24年月From.NnsErrValue = False
        Me.txt24年月From.NnsExitCheck = True
        Me.txt24年月From.NnsFormat = "0000/00/00"
        Me.txt24年月From.NnsMaxByte = 8
        Me.txt24年月From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt24年月From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt24年月From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt24年月From.NnsMsg = "入力は 日付 です。"
        Me.txt24年月From.NnsNextFocus = True
        Me.txt24年月From.NnsOnlyChar = ""
        Me.txt24年月From.NnsSelAll = True
        Me.txt24年月From.Nnsﾏｲﾅｽ = False
        Me.txt24年月From.Size = New System.Drawing.Size(183, 28)
        Me.txt24年月From.TabIndex = 216
        Me.txt24年月From.Tag = "47"
        Me.txt24年月From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt24年月From.Visible = False
        '
        'txt25伝票日付From
        '
        Me.txt25伝票日付From.Enabled = False
        Me.txt25伝票日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt25伝票日付From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt25伝票日付From.Location = New System.Drawing.Point(168, 566)
        Me.txt25伝票日付From.MaxLength = 5
        Me.txt25伝票日付From.Name = "txt25伝票日付From"
        Me.txt25伝票日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt25伝票日付From.NnsDecimal = 0
        Me.txt25伝票日付From.NnsDefault = ""
        Me.txt25伝票日付From.NnsErrValue = False
        Me.txt25伝票日付From.NnsExitCheck = True
        Me.txt25伝票日付From.NnsFormat = "############0"
        Me.txt25伝票日付From.NnsMaxByte = 13
        Me.txt25伝票日付From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt25伝票日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt25伝票日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC_ONLY
        Me.txt25伝票日付From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt25伝票日付From.NnsNextFocus = True
        Me.txt25伝票日付From.NnsOnlyChar = ""
        Me.txt25伝票日付From.NnsSelAll = True
        Me.txt25伝票日付From.Nnsﾏｲﾅｽ = False
        Me.txt25伝票日付From.Size = New System.Drawing.Size(183, 28)
        Me.txt25伝票日付From.TabIndex = 217
        Me.txt25伝票日付From.Tag = "49"
        Me.txt25伝票日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt25伝票日付From.Visible = False
        '
        'txt26入荷日付From
        '
        Me.txt26入荷日付From.Enabled = False
        Me.txt26入荷日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt26入荷日付From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt26入荷日付From.Location = New System.Drawing.Point(168, 566)
        Me.txt26入荷日付From.MaxLength = 5
        Me.txt26入荷日付From.Name = "txt26入荷日付From"
        Me.txt26入荷日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt26入荷日付From.NnsDecimal = 0
        Me.txt26入荷日付From.NnsDefault = ""
        Me.txt26入荷日付From.NnsErrValue = False
        Me.txt26入荷日付From.NnsExitCheck = True
        Me.txt26入荷日付From.NnsFormat = "0000/00/00"
        Me.txt26入荷日付From.NnsMaxByte = 13
        Me.txt26入荷日付From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt26入荷日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt26入荷日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC
        Me.txt26入荷日付From.NnsMsg = "入力は 日付 です。"
        Me.txt26入荷日付From.NnsNextFocus = True
        Me.txt26入荷日付From.NnsOnlyChar = ""
        Me.txt26入荷日付From.NnsSelAll = True
        Me.txt26入荷日付From.Nnsﾏｲﾅｽ = False
        Me.txt26入荷日付From.Size = New System.Drawing.Size(183, 28)
        Me.txt26入荷日付From.TabIndex = 217
        Me.txt26入荷日付From.Tag = "51"
        Me.txt26入荷日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt26入荷日付From.Visible = False
        '
        'txt27発注日付From
        '
        Me.txt27発注日付From.Enabled = False
        Me.txt27発注日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt27発注日付From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt27発注日付From.Location = New System.Drawing.Point(168, 566)
        Me.txt27発注日付From.MaxLength = 5
        Me.txt27発注日付From.Name = "txt27発注日付From"
        Me.txt27発注日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt27発注日付From.NnsDecimal = 0
        Me.txt27発注日付From.NnsDefault = ""
        Me.txt27発注日付From.NnsErrValue = False
        Me.txt27発注日付From.NnsExitCheck = True
        Me.txt27発注日付From.NnsFormat = "0000/00/00"
        Me.txt27発注日付From.NnsMaxByte = 13
        Me.txt27発注日付From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt27発注日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt27発注日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC
        Me.txt27発注日付From.NnsMsg = "入力は 日付 です。"
        Me.txt27発注日付From.NnsNextFocus = True
        Me.txt27発注日付From.NnsOnlyChar = ""
        Me.txt27発注日付From.NnsSelAll = True
        Me.txt27発注日付From.Nnsﾏｲﾅｽ = False
        Me.txt27発注日付From.Size = New System.Drawing.Size(183, 28)
        Me.txt27発注日付From.TabIndex = 217
        Me.txt27発注日付From.Tag = "53"
        Me.txt27発注日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt27発注日付From.Visible = False
        '
        'txt28ダミー1From
        '
        Me.txt28ダミー1From.Enabled = False
        Me.txt28ダミー1From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt28ダミー1From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt28ダミー1From.Location = New System.Drawing.Point(193, 401)
        Me.txt28ダミー1From.MaxLength = 5
        Me.txt28ダミー1From.Name = "txt28ダミー1From"
        Me.txt28ダミー1From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt28ダミー1From.NnsDecimal = 0
        Me.txt28ダミー1From.NnsDefault = ""
        Me.txt28ダミー1From.NnsErrValue = False
        Me.txt28ダミー1From.NnsExitCheck = True
        Me.txt28ダミー1From.NnsFormat = "0000/00/00"
        Me.txt28ダミー1From.NnsMaxByte = 13
        Me.txt28ダミー1From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    End Sub

End Class
