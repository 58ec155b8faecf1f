' Builds the input screen for a range-condition form and loads its layout definition. When the
' form is first shown, the handler places each From and To text box into the shared cntTextBox
' array, attaches focus and double-click handlers, fills the header and function-key panels, and
' keeps asking for a staff code until it gets one before filling the combo boxes. The XML screen
' definition is read as Shift_JIS and deserialized into mXml画面定義. Each comma-separated string in
' it is then split into the global item, report-header and radio-button records. subXml_to_項目Data
' fills those records before sub画面項目セット処理 is called.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports MT0205.ModMT0205_Main
Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a set order. The array is filled before handlers are attached, and the
    ''' header values are set before the header is displayed. The function-key flags are copied into
    ''' Fkey before sub画面初期化 runs, and the staff code is obtained before the final header redraw and
    ''' the combo setup.
    ''' </summary>
    Private Sub FrmMT0205_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'TextBoxセット
        cntTextBox(C_日付) = Txt1日付From
        cntTextBox(C_時間) = Txt2時間From
        cntTextBox(C_店舗) = Txt3店舗From
        cntTextBox(C_大分類) = Txt4大分類From
        cntTextBox(C_分類) = Txt5分類From
        cntTextBox(C_部門) = Txt6部門From
        cntTextBox(C_仕入) = Txt7仕入From
        cntTextBox(C_メーカー) = txt8メーカーFrom
        cntTextBox(C_クラス) = Txt9クラスFrom
        cntTextBox(C_商品) = Txt10商品From
        cntTextBox(C_担当) = Txt11担当From
        cntTextBox(C_顧客) = Txt12顧客From
        cntTextBox(C_客層) = Txt13客層From
        cntTextBox(C_酒級) = Txt14酒級From
        cntTextBox(C_レジ番号) = Txt15レジ番号From
        cntTextBox(C_棚番号) = Txt16棚番号From
        cntTextBox(C_端末番号) = Txt17端末番号From
        cntTextBox(C_区分) = Txt18区分From
        cntTextBox(C_振替区分) = Txt19振替区分From
        cntTextBox(C_伝票番号) = Txt20伝票番号From
        cntTextBox(C_特売) = Txt21特売From
        cntTextBox(C_委託) = Txt22委託From
        cntTextBox(C_移動先店舗) = Txt23移動先店舗From
        cntTextBox(C_年月) = Txt24年月From
        cntTextBox(C_伝票日付) = Txt25伝票日付From
        cntTextBox(C_入荷日付) = Txt26入荷日付From
        cntTextBox(C_発注日付) = Txt27発注日付From
        cntTextBox(C_ダミー1) = Txt28ダミー1From
        cntTextBox(C_ダミー2) = Txt29ダミー2From
        cntTextBox(C_ダミー3) = Txt30ダミー3From
        ' The To boxes take the literal slots 31 to 60, in the same order as the From boxes above.
        ' The first To box is at 31 and the thirtieth is at 60.
        cntTextBox(31) = Txt1日付To
        cntTextBox(32) = Txt2時間To
        cntTextBox(33) = Txt3店舗To
        cntTextBox(34) = Txt4大分類To
        cntTextBox(35) = Txt5分類To
        cntTextBox(36) = Txt6部門To
        cntTextBox(37) = Txt7仕入To
        cntTextBox(38) = txt8メーカーTo
        cntTextBox(39) = Txt9クラスTo
        cntTextBox(40) = Txt10商品To
        cntTextBox(41) = Txt11担当To
        cntTextBox(42) = Txt12顧客To
        cntTextBox(43) = Txt13客層To
        cntTextBox(44) = Txt14酒級To
        cntTextBox(45) = Txt15レジ番号To
        cntTextBox(46) = Txt16棚番号To
        cntTextBox(47) = Txt17端末番号To
        cntTextBox(48) = Txt18区分To
        cntTextBox(49) = Txt19振替区分To
        cntTextBox(50) = Txt20伝票番号To
        cntTextBox(51) = Txt21特売To
        cntTextBox(52) = Txt22委託To
        cntTextBox(53) = Txt23移動先店舗To
        cntTextBox(54) = Txt24年月To
        cntTextBox(55) = Txt25伝票日付To
        cntTextBox(56) = Txt26入荷日付To
        cntTextBox(57) = Txt27発注日付To
        cntTextBox(58) = Txt28ダミー1To
        cntTextBox(59) = Txt29ダミー2To
        cntTextBox(60) = Txt30ダミー3To

        Dim I As Integer
        Dim j As Integer
        Dim intMaxkoumoku As Integer

        For I = 1 To mintMax_項目
            ' Only slots 1 through mintMax_項目 get Leave, GotFocus and DoubleClick handlers. Any slot
            ' above that gets none.
            AddHandler cntTextBox(I).Leave, AddressOf subTextBox_Leave
            AddHandler cntTextBox(I).GotFocus, AddressOf subTextBox_GotFocus
            AddHandler cntTextBox(I).DoubleClick, AddressOf subTextBox_DoubleClick
        Next

        Me.Text = gstrPGMID & Replace(ModMT0205_Main.gstrTitle, "　", "") 'ﾀｲﾄﾙ

        '***  ***ヘッダー表示
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        ' Header slots 0 to 2 hold the title, name and version. Odd slots 3, 5 and 7 are labels,
        ' and each following even slot holds its value. Slot 8 holds the staff code, which the
        ' loop further down tests.
        CntHP.mcntHP_NAME(0) = ModMT0205_Main.gstrTitle
        CntHP.mcntHP_NAME(1) = ModMT0205_Main.gstrName
        CntHP.mcntHP_NAME(2) = ModMT0205_Main.gstrVER
        CntHP.mcntHP_NAME(3) = "店舗番号:"
        CntHP.mcntHP_NAME(4) = gintIni店舗
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = gintIni端末
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = glngIni担当者

        ''すべてのファンクションボタンの設定
        CntHP.mcntHP_Disp()

        ' Each index of mcntFPintF_FUNC turns one function key on or off. Keys 1, 5, 6, 7 and 8
        ' are enabled here. Key 3, labelled as a cancel key, starts disabled.
        CntFP.mcntFPintF_FUNC(0) = True          '出力可
        CntFP.mcntFPintF_FUNC(1) = True
        CntFP.mcntFPstrL_NAME(1) = "F1"
        CntFP.mcntFPstrB_NAME(1) = "終了"
        CntFP.mcntFPcolBColor(1) = System.Drawing.Color.LightCoral
        CntFP.mcntFPcolFColor(1) = System.Drawing.Color.Black
        CntFP.mcntFPintF_FUNC(3) = False         '出力不可
        CntFP.mcntFPstrL_NAME(3) = "F3"
        CntFP.mcntFPstrB_NAME(3) = "中止"
        CntFP.mcntFPcolBColor(3) = System.Drawing.Color.LightPink
        CntFP.mcntFPcolFColor(3) = System.Drawing.Color.Red
        CntFP.mcntFPintF_FUNC(5) = True          '出力可
        CntFP.mcntFPstrL_NAME(5) = "F5"
        CntFP.mcntFPstrB_NAME(5) = "表示"
        CntFP.mcntFPcolBColor(5) = gcolB表示
        CntFP.mcntFPcolFColor(5) = gcolF表示
        CntFP.mcntFPintF_FUNC(6) = True          '出力可
        CntFP.mcntFPstrL_NAME(6) = "F6"
        CntFP.mcntFPstrB_NAME(6) = "即印字"
        CntFP.mcntFPcolBColor(6) = gcolB即印字
        CntFP.mcntFPcolFColor(6) = gcolF即印字
        CntFP.mcntFPintF_FUNC(7) = True          '出力可
        CntFP.mcntFPstrL_NAME(7) = "F7"
        CntFP.mcntFPstrB_NAME(7) = "ＰＤＦ"
        CntFP.mcntFPcolBColor(7) = gcolBＰＤＦ
        CntFP.mcntFPcolFColor(7) = gcolFＰＤＦ
        CntFP.mcntFPintF_FUNC(8) = True          '出力可
        CntFP.mcntFPstrL_NAME(8) = "F8"
        CntFP.mcntFPstrB_NAME(8) = "ＣＳＶ"
        CntFP.mcntFPcolBColor(8) = gcolBＣＳＶ
        CntFP.mcntFPcolFColor(8) = gcolFＣＳＶ

        ' Slots 13 and 17 get labels with a trailing space and grey colours, and they start
        ' disabled.
        CntFP.mcntFPintF_FUNC(13) = False
        CntFP.mcntFPstrL_NAME(13) = "F1 "
        CntFP.mcntFPstrB_NAME(13) = "担当者"
        CntFP.mcntFPcolBColor(13) = System.Drawing.Color.LightGray
        CntFP.mcntFPcolFColor(13) = System.Drawing.Color.Black
        CntFP.mcntFPintF_FUNC(17) = False 'F5 設定
        CntFP.mcntFPstrL_NAME(17) = "F5 "
        CntFP.mcntFPstrB_NAME(17) = "設定"
        CntFP.mcntFPcolBColor(17) = System.Drawing.Color.LightGray
        CntFP.mcntFPcolFColor(17) = System.Drawing.Color.Black


        ' Copies the enabled flags for keys 1 to 24 into Fkey once they are configured.
        ' subFkey_Function later restores the panel from this copy.
        For j = 1 To 24
            Fkey(j) = CntFP.mcntFPintF_FUNC(j)
        Next

        ''ファンクションボタン表示の設定()
        CntFP.cntsubFP_Disp(1)

        '***  ***() 画面の初期化
        Call sub画面初期化()
        ' The cancel flag is cleared only after sub画面初期化 has run.
        mblnChk_Cancel = False

        '***  ***担当者名()
        Call subTANTO_Get(False)

        '★担当者未入力エラー時の処理
        ' Asks for the staff code again while the value in header slot 8 is zero or less.
        Do While CLng(CntHP.mcntHP_NAME(8)) <= 0
            ' The loop ends only when slot 8 converts to a number above zero, so it relies on
            ' subTANTO_Get to write the staff code back into that slot.
            Call subTANTO_Get(False)
        Loop

        ' Redraws the header so that the staff value written by subTANTO_Get is shown.
        CntHP.mcntHP_Disp()

        'サブ関数を呼び出してコンボボックスにデータを表示
        intMaxkoumoku = fnc検索項目数()
        ' The number of search items returned by fnc検索項目数 is passed straight to subコンボボタン, which
        ' fills the combo boxes.
        Call subコンボボタン(intMaxkoumoku)

    End Sub

    ''' <summary>
    ''' Puts back the function-key flags saved in Fkey during Shown, overwriting any changes made
    ''' since, and then redraws the key panel.
    ''' </summary>
    Private Sub subFkey_Function()
        Dim j As Integer
        For j = 1 To 24
            CntFP.mcntFPintF_FUNC(j) = Fkey(j)
        Next
        CntFP.cntsubFP_Disp(1)
    End Sub

    Private Sub subTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim intTag As Integer
        ' The Tag of the focused box is converted implicitly to Integer under Option Strict Off
        ' and selects the memo text to show. A Tag that cannot convert raises an exception.
        intTag = CType(sender, TextBox).Tag
        'メモ設定()
        subメモ設定(intTag)
    End Sub

    ''' <summary>
    ''' Clears the memo line when a box loses focus and stores whatever Me.ActiveControl is at that
    ''' moment in mconCONTROL.
    ''' </summary>
    Private Sub subTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        lblMemo1.Text = ""
        mconCONTROL = Me.ActiveControl

    End Sub


    Private Sub subXml_画面定義_Read()

        ' The path is a plain concatenation with no separator added, so gstrAPL_PATH has to end
        ' with one.
        mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
        ' The reader is created outside the Try block. If the file cannot be opened, the exception
        ' leaves this method instead of reaching the Catch below.
        Dim sr As StreamReader = New StreamReader(mstrXml画面定義_File, Shift_JIS)

        Try
            '逆シリアル化します
            Dim xr As XmlReader = XmlReader.Create(sr, New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing})
            ' The serializer turns the XML into an XmlData object, whose string properties each
            ' hold one comma-separated definition line.
            mXml画面定義 = CType(serializer.Deserialize(xr), XmlData)

            ' The stream is closed before conversion. If conversion fails, the Catch calls Close
            ' again, which StreamReader accepts without error.
            sr.Close()

            '項目スキーマ変換処理
            subXml_to_項目Data()

            '***  ***項目定義()
            sub画面項目セット処理()

        Catch ex As Exception

            ' Any failure during deserializing, converting or laying out ends up here. If message
            ' 90,90 is found it is shown, and then the form closes.
            With gobjCommDB
                If .FncGET_MSG(90, 90) = True Then
                    MsgBox(.mstrMsg_1)
                End If

            End With

            sr.Close()
            Close()

        End Try

    End Sub

    ''' <summary>
    ''' Turns every definition string into the global records. Index 0 is the title record, the C_
    ''' constants select the item records, the report header always goes to record 1, and the radio
    ''' groups go to records 1 and 2.
    ''' </summary>
    Private Sub subXml_to_項目Data()

        '初期化
        gudt項目Data(0).mintHome = 14

        '項目配列用にスキーマ変換
        Dim strArray() As String
        ' Split keeps the text before the first comma as element 0, and the converters start
        ' reading at element 1. For "x,日付,1" the name becomes "日付" and the flag becomes 1.
        strArray = Split(mXml画面定義.Xmlタイトル, ",")
        sub各項目定義変換処理(strArray, 0)

        strArray = Split(mXml画面定義.Xml日付, ",")
        sub各項目定義変換処理(strArray, C_日付)

        strArray = Split(mXml画面定義.Xml時間, ",")
        sub各項目定義変換処理(strArray, C_時間)

        strArray = Split(mXml画面定義.Xml店舗, ",")
        sub各項目定義変換処理(strArray, C_店舗)

        strArray = Split(mXml画面定義.Xml大分類, ",")
        sub各項目定義変換処理(strArray, C_大分類)

        strArray = Split(mXml画面定義.Xml分類, ",")
        sub各項目定義変換処理(strArray, C_分類)

        strArray = Split(mXml画面定義.Xml部門, ",")
        sub各項目定義変換処理(strArray, C_部門)

        strArray = Split(mXml画面定義.Xml仕入, ",")
        sub各項目定義変換処理(strArray, C_仕入)

        strArray = Split(mXml画面定義.Xmlメーカー, ",")
        sub各項目定義変換処理(strArray, C_メーカー)

        strArray = Split(mXml画面定義.Xmlクラス, ",")
        sub各項目定義変換処理(strArray, C_クラス)

        strArray = Split(mXml画面定義.Xml商品, ",")
        sub各項目定義変換処理(strArray, C_商品)

        strArray = Split(mXml画面定義.Xml担当, ",")
        sub各項目定義変換処理(strArray, C_担当)

        strArray = Split(mXml画面定義.Xml顧客, ",")
        sub各項目定義変換処理(strArray, C_顧客)

        strArray = Split(mXml画面定義.Xml客層, ",")
        sub各項目定義変換処理(strArray, C_客層)

        strArray = Split(mXml画面定義.Xml酒級, ",")
        sub各項目定義変換処理(strArray, C_酒級)

        strArray = Split(mXml画面定義.Xmlレジ番号, ",")
        sub各項目定義変換処理(strArray, C_レジ番号)

        strArray = Split(mXml画面定義.Xml棚番号, ",")
        sub各項目定義変換処理(strArray, C_棚番号)

        strArray = Split(mXml画面定義.Xml端末番号, ",")
        sub各項目定義変換処理(strArray, C_端末番号)

        strArray = Split(mXml画面定義.Xml区分, ",")
        sub各項目定義変換処理(strArray, C_区分)

        strArray = Split(mXml画面定義.Xml振替区分, ",")
        sub各項目定義変換処理(strArray, C_振替区分)

        strArray = Split(mXml画面定義.Xml伝票番号, ",")
        sub各項目定義変換処理(strArray, C_伝票番号)

        strArray = Split(mXml画面定義.Xml特売, ",")
        sub各項目定義変換処理(strArray, C_特売)

        strArray = Split(mXml画面定義.Xml委託, ",")
        sub各項目定義変換処理(strArray, C_委託)

        strArray = Split(mXml画面定義.Xml移動先店舗, ",")
        sub各項目定義変換処理(strArray, C_移動先店舗)

        strArray = Split(mXml画面定義.Xml年月, ",")
        sub各項目定義変換処理(strArray, C_年月)

        strArray = Split(mXml画面定義.Xml伝票日付, ",")
        sub各項目定義変換処理(strArray, C_伝票日付)

        strArray = Split(mXml画面定義.Xml入荷日付, ",")
        sub各項目定義変換処理(strArray, C_入荷日付)

        strArray = Split(mXml画面定義.Xml発注日付, ",")
        sub各項目定義変換処理(strArray, C_発注日付)

        strArray = Split(mXml画面定義.Xmlダミー1, ",")
        sub各項目定義変換処理(strArray, C_ダミー1)

        strArray = Split(mXml画面定義.Xmlダミー2, ",")
        sub各項目定義変換処理(strArray, C_ダミー2)

        strArray = Split(mXml画面定義.Xmlダミー3, ",")
        sub各項目定義変換処理(strArray, C_ダミー3)

        '帳票ヘッダー項目用にスキーマ変換
        Dim strArray2() As String
        ' The report-header line is split the same way. Its element 0 is likewise skipped, and
        ' only record 1 is filled.
        strArray2 = Split(mXml画面定義.Xml帳票ヘッダー, ",")
        sub帳票ヘッダー項目定義変換処理(strArray2)

        'ラジオボタン項目用にスキーマ変換
        Dim strArray3() As String
        ' The two radio-button definitions go to group records 1 and 2 in that order.
        strArray3 = Split(mXml画面定義.Xmlラジオボタン1, ",")
        subラジオボタン定義変換処理(strArray3, 1)

        strArray3 = Split(mXml画面定義.Xmlラジオボタン2, ",")
        subラジオボタン定義変換処理(strArray3, 2)

    End Sub

    ''' <summary>
    ''' Copies the 30 column headings from one split line into record 1. A line with fewer than 31
    ''' elements raises IndexOutOfRangeException, and any elements after index 30 are ignored.
    ''' </summary>
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String)

        Dim intI As Integer

        intI = 1 'ヘッダー項目の時は常に"1"


        ' Reads elements 1 through 30, so the header line must hold that many
        ' fields after its leading one.
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm1 = strData(1)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm2 = strData(2)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm3 = strData(3)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm4 = strData(4)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm5 = strData(5)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm6 = strData(6)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm7 = strData(7)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm8 = strData(8)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm9 = strData(9)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm10 = strData(10)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm11 = strData(11)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm12 = strData(12)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm13 = strData(13)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm14 = strData(14)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm15 = strData(15)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm16 = strData(16)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm17 = strData(17)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm18 = strData(18)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm19 = strData(19)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm20 = strData(20)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm21 = strData(21)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm22 = strData(22)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm23 = strData(23)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm24 = strData(24)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm25 = strData(25)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm26 = strData(26)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm27 = strData(27)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm28 = strData(28)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm29 = strData(29)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm30 = strData(30)

    End Sub

    ''' <summary>
    ''' intI selects the radio group, 1 or 2. Each of the four buttons takes a flag, a sum name and
    ''' a caption in that order, followed by the position and size of the group box.
    ''' </summary>
    Private Sub subラジオボタン定義変換処理(ByVal strData() As String, ByVal intI As Integer)


        ' Fields 1 to 18 are read. Under Option Strict Off, each string
        ' is converted implicitly to its member's type. Text that will not convert throws to the
        ' Catch in subXml_画面定義_Read.
        gudtラジオボタン項目Data(intI).mintFlag = strData(1)
        gudtラジオボタン項目Data(intI).mstrGbxNm = strData(2)
        gudtラジオボタン項目Data(intI).mintRbnFlag1 = strData(3)
        gudtラジオボタン項目Data(intI).mstrSumNm1 = strData(4)
        gudtラジオボタン項目Data(intI).mstrRbnNm1 = strData(5)
        gudtラジオボタン項目Data(intI).mintRbnFlag2 = strData(6)
        gudtラジオボタン項目Data(intI).mstrSumNm2 = strData(7)
        gudtラジオボタン項目Data(intI).mstrRbnNm2 = strData(8)
        gudtラジオボタン項目Data(intI).mintRbnFlag3 = strData(9)
        gudtラジオボタン項目Data(intI).mstrSumNm3 = strData(10)
        gudtラジオボタン項目Data(intI).mstrRbnNm3 = strData(11)
        gudtラジオボタン項目Data(intI).mintRbnFlag4 = strData(12)
        gudtラジオボタン項目Data(intI).mstrSumNm4 = strData(13)
        gudtラジオボタン項目Data(intI).mstrRbnNm4 = strData(14)
        gudtラジオボタン項目Data(intI).mintLocationX = strData(15)
        gudtラジオボタン項目Data(intI).mintLocationY = strData(16)
        gudtラジオボタン項目Data(intI).mintSizeWidth = strData(17)
        gudtラジオボタン項目Data(intI).mintSizeHeight = strData(18)

    End Sub

    ''' <summary>
    ''' Maps fields 1 to 18 of one item definition onto record intI, converting each string to its
    ''' member's type. For "x,店舗,1,0,120,40" the name is "店舗", the flag is 1, the key is 0, X is 120
    ''' and Y is 40. A line with fewer than 19 elements raises IndexOutOfRangeException, which is
    ''' caught in subXml_画面定義_Read.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        gudt項目Data(intI).mstrName = strData(1)
        gudt項目Data(intI).mintFlag = strData(2)
        gudt項目Data(intI).mintKey = strData(3)
        gudt項目Data(intI).mintPosX = strData(4)
        gudt項目Data(intI).mintPosY = strData(5)
        gudt項目Data(intI).mintIndex = strData(6)
        gudt項目Data(intI).mintTabStop = strData(7)
        gudt項目Data(intI).mintHome = strData(8)
        gudt項目Data(intI).mintOrder = strData(9)
        gudt項目Data(intI).mintNoteFlag = strData(10)
        gudt項目Data(intI).mstrNoteContents = strData(11)
        gudt項目Data(intI).mintToTxtFlag = strData(12)
        ' The From and To initial values are stored as Long, so numeric text beyond the Integer
        ' range still converts here.
        gudt項目Data(intI).mlngInitFrom = strData(13)
        gudt項目Data(intI).mlngInitTo = strData(14)
        gudt項目Data(intI).mintNnsMaxByte = strData(15)
        gudt項目Data(intI).mintCopyFlag = strData(16)
        gudt項目Data(intI).mstrMemo1 = strData(17)
        gudt項目Data(intI).mstrMemo2 = strData(18)

    End Sub


End Class
