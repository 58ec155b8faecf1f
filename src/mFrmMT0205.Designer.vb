Partial Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl2時間 = New System.Windows.Forms.Label
        Me.lbl3店舗 = New System.Windows.Forms.Label
        Me.lbl4大分類 = New System.Windows.Forms.Label
        Me.lbl5分類 = New System.Windows.Forms.Label
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel
        Me.lblMemo1 = New System.Windows.Forms.Label
        Me.CntHP = New cntHaedPanel.cntHeadPanel
        Me.lbl処理区分 = New System.Windows.Forms.Label
        Me.txt5分類From = New NnsTextBox.NnsTextBox
        Me.txt4大分類From = New NnsTextBox.NnsTextBox
        Me.txt3店舗From = New NnsTextBox.NnsTextBox
        Me.txt2時間From = New NnsTextBox.NnsTextBox
        Me.lbl6部門 = New System.Windows.Forms.Label
        Me.txt6部門From = New NnsTextBox.NnsTextBox
        Me.txt1日付From = New NnsTextBox.NnsTextBox
        Me.lbl1日付 = New System.Windows.Forms.Label
        Me.lbl7仕入 = New System.Windows.Forms.Label
        Me.lbl8メーカー = New System.Windows.Forms.Label
        Me.lbl9クラス = New System.Windows.Forms.Label
        Me.lbl10商品 = New System.Windows.Forms.Label
        Me.lbl11担当 = New System.Windows.Forms.Label
        Me.lbl12顧客 = New System.Windows.Forms.Label
        Me.lbl13客層 = New System.Windows.Forms.Label
        Me.lbl14酒級 = New System.Windows.Forms.Label
        Me.lbl16棚番号 = New System.Windows.Forms.Label
        Me.lbl17端末番号 = New System.Windows.Forms.Label
        Me.txt7仕入From = New NnsTextBox.NnsTextBox
        Me.txt8メーカーFrom = New NnsTextBox.NnsTextBox
        Me.txt9クラスFrom = New NnsTextBox.NnsTextBox
        Me.txt10商品From = New NnsTextBox.NnsTextBox
        Me.txt10商品To = New NnsTextBox.NnsTextBox
        Me.txt9クラスTo = New NnsTextBox.NnsTextBox
        Me.txt8メーカーTo = New NnsTextBox.NnsTextBox
        Me.txt7仕入To = New NnsTextBox.NnsTextBox
        Me.txt1日付To = New NnsTextBox.NnsTextBox
        Me.txt6部門To = New NnsTextBox.NnsTextBox
        Me.txt5分類To = New NnsTextBox.NnsTextBox
        Me.txt4大分類To = New NnsTextBox.NnsTextBox
        Me.txt3店舗To = New NnsTextBox.NnsTextBox
        Me.txt2時間To = New NnsTextBox.NnsTextBox
        Me.lbl10商品から = New System.Windows.Forms.Label
        Me.lbl9クラスから = New System.Windows.Forms.Label
        Me.lbl8メーカーから = New System.Windows.Forms.Label
        Me.lbl7仕入から = New System.Windows.Forms.Label
        Me.lbl1日付から = New System.Windows.Forms.Label
        Me.lbl6部門から = New System.Windows.Forms.Label
        Me.lbl5分類から = New System.Windows.Forms.Label
        Me.lbl4大分類から = New System.Windows.Forms.Label
        Me.lbl3店舗から = New System.Windows.Forms.Label
        Me.lbl2時間から = New System.Windows.Forms.Label
        Me.lbl10商品迄 = New System.Windows.Forms.Label
        Me.lbl9クラス迄 = New System.Windows.Forms.Label
        Me.lbl8メーカー迄 = New System.Windows.Forms.Label
        Me.lbl7仕入迄 = New System.Windows.Forms.Label
        Me.lbl1日付迄 = New System.Windows.Forms.Label
        Me.lbl6部門迄 = New System.Windows.Forms.Label
        Me.lbl5分類迄 = New System.Windows.Forms.Label
        Me.lbl4大分類迄 = New System.Windows.Forms.Label
        Me.lbl3店舗迄 = New System.Windows.Forms.Label
        Me.lbl2時間迄 = New System.Windows.Forms.Label
        Me.lbl11担当迄 = New System.Windows.Forms.Label
        Me.lbl11担当から = New System.Windows.Forms.Label
        Me.txt11担当To = New NnsTextBox.NnsTextBox
        Me.txt11担当From = New NnsTextBox.NnsTextBox
        Me.lbl12顧客迄 = New System.Windows.Forms.Label
        Me.lbl12顧客から = New System.Windows.Forms.Label
        Me.txt12顧客To = New NnsTextBox.NnsTextBox
        Me.txt12顧客From = New NnsTextBox.NnsTextBox
        Me.lbl13客層迄 = New System.Windows.Forms.Label
        Me.lbl13客層から = New System.Windows.Forms.Label
        Me.txt13客層To = New NnsTextBox.NnsTextBox
        Me.txt13客層From = New NnsTextBox.NnsTextBox
        Me.lbl14酒級迄 = New System.Windows.Forms.Label
        Me.lbl14酒級から = New System.Windows.Forms.Label
        Me.txt14酒級To = New NnsTextBox.NnsTextBox
        Me.txt14酒級From = New NnsTextBox.NnsTextBox
        Me.lbl16棚番号迄 = New System.Windows.Forms.Label
        Me.lbl16棚番号から = New System.Windows.Forms.Label
        Me.txt16棚番号To = New NnsTextBox.NnsTextBox
        Me.txt16棚番号From = New NnsTextBox.NnsTextBox
        Me.lbl17端末番号迄 = New System.Windows.Forms.Label
        Me.lbl17端末番号から = New System.Windows.Forms.Label
        Me.txt17端末番号To = New NnsTextBox.NnsTextBox
        Me.txt17端末番号From = New NnsTextBox.NnsTextBox
        Me.lbl15レジ番号迄 = New System.Windows.Forms.Label
        Me.lbl15レジ番号から = New System.Windows.Forms.Label
        Me.txt15レジ番号To = New NnsTextBox.NnsTextBox
        Me.txt15レジ番号From = New NnsTextBox.NnsTextBox
        Me.lbl15レジ番号 = New System.Windows.Forms.Label
        Me.lbl18区分迄 = New System.Windows.Forms.Label
        Me.lbl18区分から = New System.Windows.Forms.Label
        Me.txt18区分To = New NnsTextBox.NnsTextBox
        Me.txt18区分From = New NnsTextBox.NnsTextBox
        Me.lbl18区分 = New System.Windows.Forms.Label
        Me.lbl19振替区分迄 = New System.Windows.Forms.Label
        Me.lbl19振替区分から = New System.Windows.Forms.Label
        Me.txt19振替区分To = New NnsTextBox.NnsTextBox
        Me.txt19振替区分From = New NnsTextBox.NnsTextBox
        Me.lbl19振替区分 = New System.Windows.Forms.Label
        Me.lbl20伝票番号迄 = New System.Windows.Forms.Label
        Me.lbl20伝票番号から = New System.Windows.Forms.Label
        Me.txt20伝票番号To = New NnsTextBox.NnsTextBox
        Me.txt20伝票番号From = New NnsTextBox.NnsTextBox
        Me.lbl20伝票番号 = New System.Windows.Forms.Label
        Me.lbl1日付NmFrom = New System.Windows.Forms.Label
        Me.lbl2時間NmFrom = New System.Windows.Forms.Label
        Me.lbl3店舗NmFrom = New System.Windows.Forms.Label
        Me.lbl4大分類NmFrom = New System.Windows.Forms.Label
        Me.lbl5分類NmFrom = New System.Windows.Forms.Label
        Me.lbl8メーカーNmFrom = New System.Windows.Forms.Label
        Me.lbl7仕入NmFrom = New System.Windows.Forms.Label
        Me.lbl6部門NmFrom = New System.Windows.Forms.Label
        Me.lbl9クラスNmFrom = New System.Windows.Forms.Label
        Me.lbl10商品NmFrom = New System.Windows.Forms.Label
        Me.lbl10商品NmTo = New System.Windows.Forms.Label
        Me.lbl9クラスNmTo = New System.Windows.Forms.Label
        Me.lbl8メーカーNmTo = New System.Windows.Forms.Label
        Me.lbl7仕入NmTo = New System.Windows.Forms.Label
        Me.lbl6部門NmTo = New System.Windows.Forms.Label
        Me.lbl5分類NmTo = New System.Windows.Forms.Label
        Me.lbl4大分類NmTo = New System.Windows.Forms.Label
        Me.lbl3店舗NmTo = New System.Windows.Forms.Label
        Me.lbl2時間NmTo = New System.Windows.Forms.Label
        Me.lbl1日付NmTo = New System.Windows.Forms.Label
        Me.lbl1日付Note = New System.Windows.Forms.Label
        Me.lbl2時間Note = New System.Windows.Forms.Label
        Me.lbl3店舗Note = New System.Windows.Forms.Label
        Me.lbl4大分類Note = New System.Windows.Forms.Label
        Me.lbl5分類Note = New System.Windows.Forms.Label
        Me.lbl6部門Note = New System.Windows.Forms.Label
        Me.lbl7仕入Note = New System.Windows.Forms.Label
        Me.lbl8メーカーNote = New System.Windows.Forms.Label
        Me.lbl9クラスNote = New System.Windows.Forms.Label
        Me.lbl10商品Note = New System.Windows.Forms.Label
        Me.lbl20伝票番号NmFrom = New System.Windows.Forms.Label
        Me.lbl19振替区分NmFrom = New System.Windows.Forms.Label
        Me.lbl18区分NmFrom = New System.Windows.Forms.Label
        Me.lbl17端末番号NmFrom = New System.Windows.Forms.Label
        Me.lbl16棚番号NmFrom = New System.Windows.Forms.Label
        Me.lbl15レジ番号NmFrom = New System.Windows.Forms.Label
        Me.lbl14酒級NmFrom = New System.Windows.Forms.Label
        Me.lbl13客層NmFrom = New System.Windows.Forms.Label
        Me.lbl12顧客NmFrom = New System.Windows.Forms.Label
        Me.lbl11担当NmFrom = New System.Windows.Forms.Label
        Me.lbl20伝票番号NmTo = New System.Windows.Forms.Label
        Me.lbl19振替区分NmTo = New System.Windows.Forms.Label
        Me.lbl18区分NmTo = New System.Windows.Forms.Label
        Me.lbl17端末番号NmTo = New System.Windows.Forms.Label
        Me.lbl16棚番号NmTo = New System.Windows.Forms.Label
        Me.lbl15レジ番号NmTo = New System.Windows.Forms.Label
        Me.lbl14酒級NmTo = New System.Windows.Forms.Label
        Me.lbl13客層NmTo = New System.Windows.Forms.Label
        Me.lbl12顧客NmTo = New System.Windows.Forms.Label
        Me.lbl11担当NmTo = New System.Windows.Forms.Label
        Me.lbl11担当Note = New System.Windows.Forms.Label
        Me.lbl12顧客Note = New System.Windows.Forms.Label
        Me.lbl13客層Note = New System.Windows.Forms.Label
        Me.lbl14酒級Note = New System.Windows.Forms.Label
        Me.lbl15レジ番号Note = New System.Windows.Forms.Label
        Me.lbl16棚番号Note = New System.Windows.Forms.Label
        Me.lbl17端末番号Note = New System.Windows.Forms.Label
        Me.lbl18区分Note = New System.Windows.Forms.Label
        Me.lbl19振替区分Note = New System.Windows.Forms.Label
        Me.lbl20伝票番号Note = New System.Windows.Forms.Label
        Me.lbl21特売 = New System.Windows.Forms.Label
        Me.lbl22委託 = New System.Windows.Forms.Label
        Me.lbl23移動先店舗 = New System.Windows.Forms.Label
        Me.lbl24年月 = New System.Windows.Forms.Label
        Me.lbl25伝票日付 = New System.Windows.Forms.Label
        Me.lbl26入荷日付 = New System.Windows.Forms.Label
        Me.lbl27発注日付 = New System.Windows.Forms.Label
        Me.lbl28ダミー1 = New System.Windows.Forms.Label
        Me.lbl29ダミー2 = New System.Windows.Forms.Label
        Me.lbl30ダミー3 = New System.Windows.Forms.Label
        Me.txt21特売From = New NnsTextBox.NnsTextBox
        Me.txt22委託From = New NnsTextBox.NnsTextBox
        Me.txt23移動先店舗From = New NnsTextBox.NnsTextBox
        Me.txt24年月From = New NnsTextBox.NnsTextBox
        Me.txt25伝票日付From = New NnsTextBox.NnsTextBox
        Me.txt26入荷日付From = New NnsTextBox.NnsTextBox
        Me.txt27発注日付From = New NnsTextBox.NnsTextBox
        Me.txt28ダミー1From = New NnsTextBox.NnsTextBox
        Me.txt29ダミー2From = New NnsTextBox.NnsTextBox
        Me.txt30ダミー3From = New NnsTextBox.NnsTextBox
        Me.lbl21特売から = New System.Windows.Forms.Label
        Me.lbl24年月から = New System.Windows.Forms.Label
        Me.lbl22委託から = New System.Windows.Forms.Label
        Me.lbl23移動先店舗から = New System.Windows.Forms.Label
        Me.lbl25伝票日付から = New System.Windows.Forms.Label
        Me.lbl26入荷日付から = New System.Windows.Forms.Label
        Me.lbl27発注日付から = New System.Windows.Forms.Label
        Me.lbl28ダミー1から = New System.Windows.Forms.Label
        Me.lbl29ダミー2から = New System.Windows.Forms.Label
        Me.lbl30ダミー3から = New System.Windows.Forms.Label
        Me.txt21特売To = New NnsTextBox.NnsTextBox
        Me.txt22委託To = New NnsTextBox.NnsTextBox
        Me.txt23移動先店舗To = New NnsTextBox.NnsTextBox
        Me.txt24年月To = New NnsTextBox.NnsTextBox
        Me.txt25伝票日付To = New NnsTextBox.NnsTextBox
        Me.txt26入荷日付To = New NnsTextBox.NnsTextBox
        Me.txt27発注日付To = New NnsTextBox.NnsTextBox
        Me.txt28ダミー1To = New NnsTextBox.NnsTextBox
        Me.txt29ダミー2To = New NnsTextBox.NnsTextBox
        Me.txt30ダミー3To = New NnsTextBox.NnsTextBox
        Me.lbl21特売迄 = New System.Windows.Forms.Label
        Me.lbl22委託迄 = New System.Windows.Forms.Label
        Me.lbl23移動先店舗迄 = New System.Windows.Forms.Label
        Me.lbl24年月迄 = New System.Windows.Forms.Label
        Me.lbl25伝票日付迄 = New System.Windows.Forms.Label
        Me.lbl26入荷日付迄 = New System.Windows.Forms.Label
        Me.lbl27発注日付迄 = New System.Windows.Forms.Label
        Me.lbl28ダミー1迄 = New System.Windows.Forms.Label
        Me.lbl29ダミー2迄 = New System.Windows.Forms.Label
        Me.lbl30ダミー3迄 = New System.Windows.Forms.Label
        Me.lbl21特売NmFrom = New System.Windows.Forms.Label
        Me.lbl22委託NmFrom = New System.Windows.Forms.Label
        Me.lbl23移動先店舗NmFrom = New System.Windows.Forms.Label
        Me.lbl24年月NmFrom = New System.Windows.Forms.Label
        Me.lbl25伝票日付NmFrom = New System.Windows.Forms.Label
        Me.lbl26入荷日付NmFrom = New System.Windows.Forms.Label
        Me.lbl27発注日付NmFrom = New System.Windows.Forms.Label
        Me.lbl28ダミー1NmFrom = New System.Windows.Forms.Label
        Me.lbl29ダミー2NmFrom = New System.Windows.Forms.Label
        Me.lbl30ダミー3NmFrom = New System.Windows.Forms.Label
        Me.lbl21特売NmTo = New System.Windows.Forms.Label
        Me.lbl22委託NmTo = New System.Windows.Forms.Label
        Me.lbl23移動先店舗NmTo = New System.Windows.Forms.Label
        Me.lbl24年月NmTo = New System.Windows.Forms.Label
        Me.lbl25伝票日付NmTo = New System.Windows.Forms.Label
        Me.lbl26入荷日付NmTo = New System.Windows.Forms.Label
        Me.lbl27発注日付NmTo = New System.Windows.Forms.Label
        Me.lbl28ダミー1NmTo = New System.Windows.Forms.Label
        Me.lbl29ダミー2NmTo = New System.Windows.Forms.Label
        Me.lbl30ダミー3NmTo = New System.Windows.Forms.Label
        Me.lbl21特売Note = New System.Windows.Forms.Label
        Me.lbl22委託Note = New System.Windows.Forms.Label
        Me.lbl23移動先店舗Note = New System.Windows.Forms.Label
        Me.lbl24年月Note = New System.Windows.Forms.Label
        Me.lbl25伝票日付Note = New System.Windows.Forms.Label
        Me.lbl26入荷日付Note = New System.Windows.Forms.Label
        Me.lbl27発注日付Note = New System.Windows.Forms.Label
        Me.lbl28ダミー1Note = New System.Windows.Forms.Label
        Me.lbl29ダミー2Note = New System.Windows.Forms.Label
        Me.lbl30ダミー3Note = New System.Windows.Forms.Label
        Me.gbxMain1 = New System.Windows.Forms.GroupBox
        Me.rbn4_1 = New System.Windows.Forms.RadioButton
        Me.rbn3_1 = New System.Windows.Forms.RadioButton
        Me.rbn2_1 = New System.Windows.Forms.RadioButton
        Me.rbn1_1 = New System.Windows.Forms.RadioButton
        Me.gbxMain2 = New System.Windows.Forms.GroupBox
        Me.rbn4_2 = New System.Windows.Forms.RadioButton
        Me.rbn3_2 = New System.Windows.Forms.RadioButton
        Me.rbn2_2 = New System.Windows.Forms.RadioButton
        Me.rbn1_2 = New System.Windows.Forms.RadioButton
        Me.mclMCalenderFrom = New System.Windows.Forms.MonthCalendar
        Me.mclMCalenderTo = New System.Windows.Forms.MonthCalendar
        Me.cboE9 = New System.Windows.Forms.ComboBox
        Me.cboS9 = New System.Windows.Forms.ComboBox
        Me.cboE10 = New System.Windows.Forms.ComboBox
        Me.cboS10 = New System.Windows.Forms.ComboBox
        Me.cboE3 = New System.Windows.Forms.ComboBox
        Me.cboS3 = New System.Windows.Forms.ComboBox
        Me.cboE4 = New System.Windows.Forms.ComboBox
        Me.cboS4 = New System.Windows.Forms.ComboBox
        Me.cboE5 = New System.Windows.Forms.ComboBox
        Me.cboS5 = New System.Windows.Forms.ComboBox
        Me.cboE6 = New System.Windows.Forms.ComboBox
        Me.cboS6 = New System.Windows.Forms.ComboBox
        Me.cboE7 = New System.Windows.Forms.ComboBox
        Me.cboS7 = New System.Windows.Forms.ComboBox
        Me.cboE8 = New System.Windows.Forms.ComboBox
        Me.cboS8 = New System.Windows.Forms.ComboBox
        Me.cboE2 = New System.Windows.Forms.ComboBox
        Me.cboE1 = New System.Windows.Forms.ComboBox
        Me.cboS2 = New System.Windows.Forms.ComboBox
        Me.cboS1 = New System.Windows.Forms.ComboBox
        Me.gbxMain1.SuspendLayout()
        Me.gbxMain2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl2時間
        '
        Me.lbl2時間.BackColor = System.Drawing.Color.Transparent
        Me.lbl2時間.Enabled = False
        Me.lbl2時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2時間.Location = New System.Drawing.Point(12, 117)
        Me.lbl2時間.Name = "lbl2時間"
        Me.lbl2時間.Size = New System.Drawing.Size(150, 22)
        Me.lbl2時間.TabIndex = 0
        Me.lbl2時間.Text = "時間:"
        Me.lbl2時間.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl2時間.Visible = False
        '
        'lbl3店舗
        '
        Me.lbl3店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl3店舗.Enabled = False
        Me.lbl3店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3店舗.Location = New System.Drawing.Point(12, 139)
        Me.lbl3店舗.Name = "lbl3店舗"
        Me.lbl3店舗.Size = New System.Drawing.Size(150, 22)
        Me.lbl3店舗.TabIndex = 0
        Me.lbl3店舗.Text = "店舗:"
        Me.lbl3店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl3店舗.Visible = False
        '
        'lbl4大分類
        '
        Me.lbl4大分類.BackColor = System.Drawing.Color.Transparent
        Me.lbl4大分類.Enabled = False
        Me.lbl4大分類.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4大分類.Location = New System.Drawing.Point(12, 161)
        Me.lbl4大分類.Name = "lbl4大分類"
        Me.lbl4大分類.Size = New System.Drawing.Size(150, 22)
        Me.lbl4大分類.TabIndex = 0
        Me.lbl4大分類.Text = "大分類:"
        Me.lbl4大分類.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl4大分類.Visible = False
        '
        'lbl5分類
        '
        Me.lbl5分類.BackColor = System.Drawing.Color.Transparent
        Me.lbl5分類.Enabled = False
        Me.lbl5分類.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5分類.Location = New System.Drawing.Point(12, 183)
        Me.lbl5分類.Name = "lbl5分類"
        Me.lbl5分類.Size = New System.Drawing.Size(150, 22)
        Me.lbl5分類.TabIndex = 0
        Me.lbl5分類.Text = "分類:"
        Me.lbl5分類.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl5分類.Visible = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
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
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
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
        'txt5分類From
        '
        Me.txt5分類From.Enabled = False
        Me.txt5分類From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5分類From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt5分類From.Location = New System.Drawing.Point(168, 208)
        Me.txt5分類From.MaxLength = 4
        Me.txt5分類From.Name = "txt5分類From"
        Me.txt5分類From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt5分類From.NnsDecimal = 0
        Me.txt5分類From.NnsDefault = ""
        Me.txt5分類From.NnsErrValue = False
        Me.txt5分類From.NnsExitCheck = True
        Me.txt5分類From.NnsFormat = "###0"
        Me.txt5分類From.NnsMaxByte = 4
        Me.txt5分類From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt5分類From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5分類From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt5分類From.NnsMsg = "入力は 0-9999 です。"
        Me.txt5分類From.NnsNextFocus = True
        Me.txt5分類From.NnsOnlyChar = ""
        Me.txt5分類From.NnsSelAll = True
        Me.txt5分類From.Nnsﾏｲﾅｽ = False
        Me.txt5分類From.Size = New System.Drawing.Size(183, 28)
        Me.txt5分類From.TabIndex = 6
        Me.txt5分類From.Tag = "9"
        Me.txt5分類From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt5分類From.Visible = False
        '
        'txt4大分類From
        '
        Me.txt4大分類From.Enabled = False
        Me.txt4大分類From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4大分類From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt4大分類From.Location = New System.Drawing.Point(168, 180)
        Me.txt4大分類From.MaxLength = 4
        Me.txt4大分類From.Name = "txt4大分類From"
        Me.txt4大分類From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt4大分類From.NnsDecimal = 0
        Me.txt4大分類From.NnsDefault = ""
        Me.txt4大分類From.NnsErrValue = False
        Me.txt4大分類From.NnsExitCheck = True
        Me.txt4大分類From.NnsFormat = "###0"
        Me.txt4大分類From.NnsMaxByte = 4
        Me.txt4大分類From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt4大分類From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4大分類From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt4大分類From.NnsMsg = "入力は 0-9999 です。"
        Me.txt4大分類From.NnsNextFocus = True
        Me.txt4大分類From.NnsOnlyChar = ""
        Me.txt4大分類From.NnsSelAll = True
        Me.txt4大分類From.Nnsﾏｲﾅｽ = False
        Me.txt4大分類From.Size = New System.Drawing.Size(183, 28)
        Me.txt4大分類From.TabIndex = 5
        Me.txt4大分類From.Tag = "7"
        Me.txt4大分類From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt4大分類From.Visible = False
        '
        'txt3店舗From
        '
        Me.txt3店舗From.Enabled = False
        Me.txt3店舗From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3店舗From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt3店舗From.Location = New System.Drawing.Point(168, 152)
        Me.txt3店舗From.MaxLength = 5
        Me.txt3店舗From.Name = "txt3店舗From"
        Me.txt3店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt3店舗From.NnsDecimal = 0
        Me.txt3店舗From.NnsDefault = ""
        Me.txt3店舗From.NnsErrValue = False
        Me.txt3店舗From.NnsExitCheck = True
        Me.txt3店舗From.NnsFormat = "####0"
        Me.txt3店舗From.NnsMaxByte = 5
        Me.txt3店舗From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt3店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt3店舗From.NnsMsg = "入力は 0-99999 です。"
        Me.txt3店舗From.NnsNextFocus = True
        Me.txt3店舗From.NnsOnlyChar = ""
        Me.txt3店舗From.NnsSelAll = True
        Me.txt3店舗From.Nnsﾏｲﾅｽ = False
        Me.txt3店舗From.Size = New System.Drawing.Size(183, 28)
        Me.txt3店舗From.TabIndex = 4
        Me.txt3店舗From.Tag = "5"
        Me.txt3店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt3店舗From.Visible = False
        '
        'txt2時間From
        '
        Me.txt2時間From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt2時間From.Enabled = False
        Me.txt2時間From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2時間From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2時間From.Location = New System.Drawing.Point(168, 124)
        Me.txt2時間From.MaxLength = 4
        Me.txt2時間From.Name = "txt2時間From"
        Me.txt2時間From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt2時間From.NnsDecimal = 0
        Me.txt2時間From.NnsDefault = ""
        Me.txt2時間From.NnsErrValue = False
        Me.txt2時間From.NnsExitCheck = True
        Me.txt2時間From.NnsFormat = "00:00"
        Me.txt2時間From.NnsMaxByte = 4
        Me.txt2時間From.NnsMaxValue = New Decimal(New Integer() {2359, 0, 0, 0})
        Me.txt2時間From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2時間From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.時分のみ
        Me.txt2時間From.NnsMsg = "入力は 時分　です。"
        Me.txt2時間From.NnsNextFocus = True
        Me.txt2時間From.NnsOnlyChar = ""
        Me.txt2時間From.NnsSelAll = True
        Me.txt2時間From.Nnsﾏｲﾅｽ = False
        Me.txt2時間From.Size = New System.Drawing.Size(183, 28)
        Me.txt2時間From.TabIndex = 3
        Me.txt2時間From.Tag = "3"
        Me.txt2時間From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt2時間From.Visible = False
        '
        'lbl6部門
        '
        Me.lbl6部門.BackColor = System.Drawing.Color.Transparent
        Me.lbl6部門.Enabled = False
        Me.lbl6部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6部門.Location = New System.Drawing.Point(12, 205)
        Me.lbl6部門.Name = "lbl6部門"
        Me.lbl6部門.Size = New System.Drawing.Size(150, 22)
        Me.lbl6部門.TabIndex = 8
        Me.lbl6部門.Text = "部門:"
        Me.lbl6部門.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl6部門.Visible = False
        '
        'txt6部門From
        '
        Me.txt6部門From.Enabled = False
        Me.txt6部門From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt6部門From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt6部門From.Location = New System.Drawing.Point(168, 236)
        Me.txt6部門From.MaxLength = 4
        Me.txt6部門From.Name = "txt6部門From"
        Me.txt6部門From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt6部門From.NnsDecimal = 0
        Me.txt6部門From.NnsDefault = ""
        Me.txt6部門From.NnsErrValue = False
        Me.txt6部門From.NnsExitCheck = True
        Me.txt6部門From.NnsFormat = "###0"
        Me.txt6部門From.NnsMaxByte = 4
        Me.txt6部門From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt6部門From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt6部門From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt6部門From.NnsMsg = "入力は 0-9999 です。"
        Me.txt6部門From.NnsNextFocus = True
        Me.txt6部門From.NnsOnlyChar = ""
        Me.txt6部門From.NnsSelAll = True
        Me.txt6部門From.Nnsﾏｲﾅｽ = False
        Me.txt6部門From.Size = New System.Drawing.Size(183, 28)
        Me.txt6部門From.TabIndex = 7
        Me.txt6部門From.Tag = "11"
        Me.txt6部門From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt6部門From.Visible = False
        '
        'txt1日付From
        '
        Me.txt1日付From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt1日付From.Enabled = False
        Me.txt1日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1日付From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt1日付From.Location = New System.Drawing.Point(168, 96)
        Me.txt1日付From.MaxLength = 8
        Me.txt1日付From.Name = "txt1日付From"
        Me.txt1日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt1日付From.NnsDecimal = 0
        Me.txt1日付From.NnsDefault = ""
        Me.txt1日付From.NnsErrValue = False
        Me.txt1日付From.NnsExitCheck = True
        Me.txt1日付From.NnsFormat = "0000/00/00"
        Me.txt1日付From.NnsMaxByte = 8
        Me.txt1日付From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt1日付From.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt1日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.月日付モード
        Me.txt1日付From.NnsMsg = "入力は 日付 です。"
        Me.txt1日付From.NnsNextFocus = True
        Me.txt1日付From.NnsOnlyChar = ""
        Me.txt1日付From.NnsSelAll = True
        Me.txt1日付From.Nnsﾏｲﾅｽ = False
        Me.txt1日付From.Size = New System.Drawing.Size(183, 28)
        Me.txt1日付From.TabIndex = 2
        Me.txt1日付From.Tag = "1"
        Me.txt1日付From.Text = "12345678901234"
        Me.txt1日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt1日付From.Visible = False
        '
        'lbl1日付
        '
        Me.lbl1日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl1日付.Enabled = False
        Me.lbl1日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1日付.Location = New System.Drawing.Point(12, 95)
        Me.lbl1日付.Name = "lbl1日付"
        Me.lbl1日付.Size = New System.Drawing.Size(150, 22)
        Me.lbl1日付.TabIndex = 56
        Me.lbl1日付.Text = "日付:"
        Me.lbl1日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl1日付.Visible = False
        '
        'lbl7仕入
        '
        Me.lbl7仕入.BackColor = System.Drawing.Color.Transparent
        Me.lbl7仕入.Enabled = False
        Me.lbl7仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7仕入.Location = New System.Drawing.Point(12, 227)
        Me.lbl7仕入.Name = "lbl7仕入"
        Me.lbl7仕入.Size = New System.Drawing.Size(150, 22)
        Me.lbl7仕入.TabIndex = 59
        Me.lbl7仕入.Text = "仕入:"
        Me.lbl7仕入.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl7仕入.Visible = False
        '
        'lbl8メーカー
        '
        Me.lbl8メーカー.BackColor = System.Drawing.Color.Transparent
        Me.lbl8メーカー.Enabled = False
        Me.lbl8メーカー.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8メーカー.Location = New System.Drawing.Point(12, 249)
        Me.lbl8メーカー.Name = "lbl8メーカー"
        Me.lbl8メーカー.Size = New System.Drawing.Size(150, 22)
        Me.lbl8メーカー.TabIndex = 60
        Me.lbl8メーカー.Text = "メーカー:"
        Me.lbl8メーカー.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl8メーカー.Visible = False
        '
        'lbl9クラス
        '
        Me.lbl9クラス.BackColor = System.Drawing.Color.Transparent
        Me.lbl9クラス.Enabled = False
        Me.lbl9クラス.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9クラス.Location = New System.Drawing.Point(12, 271)
        Me.lbl9クラス.Name = "lbl9クラス"
        Me.lbl9クラス.Size = New System.Drawing.Size(150, 22)
        Me.lbl9クラス.TabIndex = 61
        Me.lbl9クラス.Text = "クラス:"
        Me.lbl9クラス.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl9クラス.Visible = False
        '
        'lbl10商品
        '
        Me.lbl10商品.BackColor = System.Drawing.Color.Transparent
        Me.lbl10商品.Enabled = False
        Me.lbl10商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10商品.Location = New System.Drawing.Point(12, 293)
        Me.lbl10商品.Name = "lbl10商品"
        Me.lbl10商品.Size = New System.Drawing.Size(150, 22)
        Me.lbl10商品.TabIndex = 62
        Me.lbl10商品.Text = "商品:"
        Me.lbl10商品.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl10商品.Visible = False
        '
        'lbl11担当
        '
        Me.lbl11担当.BackColor = System.Drawing.Color.Transparent
        Me.lbl11担当.Enabled = False
        Me.lbl11担当.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11担当.Location = New System.Drawing.Point(58, 570)
        Me.lbl11担当.Name = "lbl11担当"
        Me.lbl11担当.Size = New System.Drawing.Size(150, 22)
        Me.lbl11担当.TabIndex = 63
        Me.lbl11担当.Text = "担当:"
        Me.lbl11担当.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl11担当.Visible = False
        '
        'lbl12顧客
        '
        Me.lbl12顧客.BackColor = System.Drawing.Color.Transparent
        Me.lbl12顧客.Enabled = False
        Me.lbl12顧客.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12顧客.Location = New System.Drawing.Point(58, 570)
        Me.lbl12顧客.Name = "lbl12顧客"
        Me.lbl12顧客.Size = New System.Drawing.Size(150, 22)
        Me.lbl12顧客.TabIndex = 64
        Me.lbl12顧客.Text = "顧客:"
        Me.lbl12顧客.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl12顧客.Visible = False
        '
        'lbl13客層
        '
        Me.lbl13客層.BackColor = System.Drawing.Color.Transparent
        Me.lbl13客層.Enabled = False
        Me.lbl13客層.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13客層.Location = New System.Drawing.Point(58, 570)
        Me.lbl13客層.Name = "lbl13客層"
        Me.lbl13客層.Size = New System.Drawing.Size(150, 22)
        Me.lbl13客層.TabIndex = 65
        Me.lbl13客層.Text = "客層:"
        Me.lbl13客層.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl13客層.Visible = False
        '
        'lbl14酒級
        '
        Me.lbl14酒級.BackColor = System.Drawing.Color.Transparent
        Me.lbl14酒級.Enabled = False
        Me.lbl14酒級.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14酒級.Location = New System.Drawing.Point(58, 570)
        Me.lbl14酒級.Name = "lbl14酒級"
        Me.lbl14酒級.Size = New System.Drawing.Size(150, 22)
        Me.lbl14酒級.TabIndex = 66
        Me.lbl14酒級.Text = "酒級:"
        Me.lbl14酒級.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl14酒級.Visible = False
        '
        'lbl16棚番号
        '
        Me.lbl16棚番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl16棚番号.Enabled = False
        Me.lbl16棚番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16棚番号.Location = New System.Drawing.Point(58, 570)
        Me.lbl16棚番号.Name = "lbl16棚番号"
        Me.lbl16棚番号.Size = New System.Drawing.Size(150, 22)
        Me.lbl16棚番号.TabIndex = 68
        Me.lbl16棚番号.Text = "棚番号:"
        Me.lbl16棚番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl16棚番号.Visible = False
        '
        'lbl17端末番号
        '
        Me.lbl17端末番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl17端末番号.Enabled = False
        Me.lbl17端末番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17端末番号.Location = New System.Drawing.Point(58, 570)
        Me.lbl17端末番号.Name = "lbl17端末番号"
        Me.lbl17端末番号.Size = New System.Drawing.Size(150, 22)
        Me.lbl17端末番号.TabIndex = 69
        Me.lbl17端末番号.Text = "端末番号:"
        Me.lbl17端末番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl17端末番号.Visible = False
        '
        'txt7仕入From
        '
        Me.txt7仕入From.Enabled = False
        Me.txt7仕入From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt7仕入From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt7仕入From.Location = New System.Drawing.Point(168, 264)
        Me.txt7仕入From.MaxLength = 6
        Me.txt7仕入From.Name = "txt7仕入From"
        Me.txt7仕入From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt7仕入From.NnsDecimal = 0
        Me.txt7仕入From.NnsDefault = ""
        Me.txt7仕入From.NnsErrValue = False
        Me.txt7仕入From.NnsExitCheck = True
        Me.txt7仕入From.NnsFormat = "#####0"
        Me.txt7仕入From.NnsMaxByte = 6
        Me.txt7仕入From.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt7仕入From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt7仕入From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt7仕入From.NnsMsg = "入力は 0-999999 です。"
        Me.txt7仕入From.NnsNextFocus = True
        Me.txt7仕入From.NnsOnlyChar = ""
        Me.txt7仕入From.NnsSelAll = True
        Me.txt7仕入From.Nnsﾏｲﾅｽ = False
        Me.txt7仕入From.Size = New System.Drawing.Size(183, 28)
        Me.txt7仕入From.TabIndex = 70
        Me.txt7仕入From.Tag = "13"
        Me.txt7仕入From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt7仕入From.Visible = False
        '
        'txt8メーカーFrom
        '
        Me.txt8メーカーFrom.Enabled = False
        Me.txt8メーカーFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt8メーカーFrom.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt8メーカーFrom.Location = New System.Drawing.Point(168, 292)
        Me.txt8メーカーFrom.MaxLength = 9
        Me.txt8メーカーFrom.Name = "txt8メーカーFrom"
        Me.txt8メーカーFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt8メーカーFrom.NnsDecimal = 0
        Me.txt8メーカーFrom.NnsDefault = ""
        Me.txt8メーカーFrom.NnsErrValue = False
        Me.txt8メーカーFrom.NnsExitCheck = True
        Me.txt8メーカーFrom.NnsFormat = "########0"
        Me.txt8メーカーFrom.NnsMaxByte = 9
        Me.txt8メーカーFrom.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt8メーカーFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt8メーカーFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt8メーカーFrom.NnsMsg = "入力は 0-999999999 です。"
        Me.txt8メーカーFrom.NnsNextFocus = True
        Me.txt8メーカーFrom.NnsOnlyChar = ""
        Me.txt8メーカーFrom.NnsSelAll = True
        Me.txt8メーカーFrom.Nnsﾏｲﾅｽ = False
        Me.txt8メーカーFrom.Size = New System.Drawing.Size(183, 28)
        Me.txt8メーカーFrom.TabIndex = 71
        Me.txt8メーカーFrom.Tag = "15"
        Me.txt8メーカーFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt8メーカーFrom.Visible = False
        '
        'txt9クラスFrom
        '
        Me.txt9クラスFrom.Enabled = False
        Me.txt9クラスFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt9クラスFrom.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt9クラスFrom.Location = New System.Drawing.Point(168, 320)
        Me.txt9クラスFrom.MaxLength = 4
        Me.txt9クラスFrom.Name = "txt9クラスFrom"
        Me.txt9クラスFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt9クラスFrom.NnsDecimal = 0
        Me.txt9クラスFrom.NnsDefault = ""
        Me.txt9クラスFrom.NnsErrValue = False
        Me.txt9クラスFrom.NnsExitCheck = True
        Me.txt9クラスFrom.NnsFormat = "###0"
        Me.txt9クラスFrom.NnsMaxByte = 4
        Me.txt9クラスFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt9クラスFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt9クラスFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt9クラスFrom.NnsMsg = "入力は 0-9999 です。"
        Me.txt9クラスFrom.NnsNextFocus = True
        Me.txt9クラスFrom.NnsOnlyChar = ""
        Me.txt9クラスFrom.NnsSelAll = True
        Me.txt9クラスFrom.Nnsﾏｲﾅｽ = False
        Me.txt9クラスFrom.Size = New System.Drawing.Size(183, 28)
        Me.txt9クラスFrom.TabIndex = 72
        Me.txt9クラスFrom.Tag = "17"
        Me.txt9クラスFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt9クラスFrom.Visible = False
        '
        'txt10商品From
        '
        Me.txt10商品From.Enabled = False
        Me.txt10商品From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt10商品From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt10商品From.Location = New System.Drawing.Point(168, 511)
        Me.txt10商品From.MaxLength = 5
        Me.txt10商品From.Name = "txt10商品From"
        Me.txt10商品From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt10商品From.NnsDecimal = 0
        Me.txt10商品From.NnsDefault = ""
        Me.txt10商品From.NnsErrValue = False
        Me.txt10商品From.NnsExitCheck = True
        Me.txt10商品From.NnsFormat = "############0"
        Me.txt10商品From.NnsMaxByte = 13
        Me.txt10商品From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt10商品From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt10商品From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt10商品From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt10商品From.NnsNextFocus = True
        Me.txt10商品From.NnsOnlyChar = ""
        Me.txt10商品From.NnsSelAll = True
        Me.txt10商品From.Nnsﾏｲﾅｽ = False
        Me.txt10商品From.Size = New System.Drawing.Size(183, 28)
        Me.txt10商品From.TabIndex = 73
        Me.txt10商品From.Tag = "19"
        Me.txt10商品From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt10商品From.Visible = False
        '
        'txt10商品To
        '
        Me.txt10商品To.Enabled = False
        Me.txt10商品To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt10商品To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt10商品To.Location = New System.Drawing.Point(515, 511)
        Me.txt10商品To.MaxLength = 5
        Me.txt10商品To.Name = "txt10商品To"
        Me.txt10商品To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt10商品To.NnsDecimal = 0
        Me.txt10商品To.NnsDefault = ""
        Me.txt10商品To.NnsErrValue = False
        Me.txt10商品To.NnsExitCheck = True
        Me.txt10商品To.NnsFormat = "############0"
        Me.txt10商品To.NnsMaxByte = 13
        Me.txt10商品To.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt10商品To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt10商品To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt10商品To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt10商品To.NnsNextFocus = True
        Me.txt10商品To.NnsOnlyChar = ""
        Me.txt10商品To.NnsSelAll = True
        Me.txt10商品To.Nnsﾏｲﾅｽ = False
        Me.txt10商品To.Size = New System.Drawing.Size(183, 28)
        Me.txt10商品To.TabIndex = 83
        Me.txt10商品To.Tag = "20"
        Me.txt10商品To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt10商品To.Visible = False
        '
        'txt9クラスTo
        '
        Me.txt9クラスTo.Enabled = False
        Me.txt9クラスTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt9クラスTo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt9クラスTo.Location = New System.Drawing.Point(515, 464)
        Me.txt9クラスTo.MaxLength = 4
        Me.txt9クラスTo.Name = "txt9クラスTo"
        Me.txt9クラスTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字数値記号型
        Me.txt9クラスTo.NnsDecimal = 0
        Me.txt9クラスTo.NnsDefault = ""
        Me.txt9クラスTo.NnsErrValue = False
        Me.txt9クラスTo.NnsExitCheck = True
        Me.txt9クラスTo.NnsFormat = "###0"
        Me.txt9クラスTo.NnsMaxByte = 4
        Me.txt9クラスTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt9クラスTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt9クラスTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.一般モード
        Me.txt9クラスTo.NnsMsg = "入力は 0-9999 です。"
        Me.txt9クラスTo.NnsNextFocus = True
        Me.txt9クラスTo.NnsOnlyChar = ""
        Me.txt9クラスTo.NnsSelAll = True
        Me.txt9クラスTo.Nnsﾏｲﾅｽ = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
