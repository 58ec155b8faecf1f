''' <summary>
''' Entry point and shared state for the MT0205 program. main starts the common layer and opens the
''' database, then hands one connection and the common object to every master-data helper and to the
''' two shared forms. It copies the startup settings into module globals, reads one switch from the
''' name master, and shows mFrmMT0205 modally. Forms read these globals directly, so main must
''' finish its set-up before the form is created. After the dialog closes, main writes three
''' settings back, ends the common layer, closes the connection and drops the helpers.
''' </summary>
Module ModMT0205_Main
 
    '---------------------------------------------------------------------------------------
    'バージョン情報
    '---------------------------------------------------------------------------------------
    Public gstrName As String = "NNS_MATE"
    Public gstrVER As String = ""

    '------------------------------------------------------------------------------------------
    'PG制御文字
    '------------------------------------------------------------------------------------------
    Public gstrPGMID As String = "MT0205"

    '------------------------------------------------------------------------------------------
    '初期設定（初期化ファイル）
    '------------------------------------------------------------------------------------------
    Public gintIni会社 As Integer
    ''' <summary>
    ''' The gintIni/gstrIni/glngIni fields are copied one-to-one from gobjCommDB.Xml初期設定 in main.
    ''' Only 担当者, 担当Level and CSV_WRITE_PATHLast are copied back at shutdown, so session changes to
    ''' the others never reach the settings object.
    ''' </summary>
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    Public glngIni担当者 As Long

    Public gintIni複数起動 As Integer
    Public gstrIniオラクル As String

    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer

    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer

    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String

    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String

    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer

    ''' <summary>
    ''' This is not a settings value. main sets it to 0 and overwrites it from the name master only
    ''' when that lookup succeeds.
    ''' </summary>
    Public gintSyohnTenpoLock As Integer
    Public gintIni処理店舗 As Integer

    ''' <summary>
    ''' Set from Application.StartupPath at the top of main and passed to gobjCommDB.mstrPATH before
    ''' the common layer starts.
    ''' </summary>
    Public gstrAPL_PATH As String
    Public gintIniTotalPage As Integer
    '------------------------------------------------------------------------------------------
    '開始データタイム
    '------------------------------------------------------------------------------------------
    Public gintSTART_Date As Integer
    ''' <summary>
    ''' Captured together with gintSTART_Date in main, right after pfcGetSysdate refreshes the
    ''' common object's date fields.
    ''' </summary>
    Public gintSTART_Time As Integer

    '------------------------------------------------------------------------------------------
    '共通関連
    '------------------------------------------------------------------------------------------
    Public gobjCommDB As New clsCommDB.mclsCommDB
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjDbnri As New clsDBNRI.mclsDBNRI
    Public gobjBunri As New clsBUNRI.mclsBUNRI
    Public gobjBumon As New clsBUMON.mclsBUMON
    Public gobjSiire As New clsSIIRE.mclsSIIRE
    Public gobjMaker As New clsMAKER.mclsMAKER
    Public gobjClass As New clsCLASS.mclsCLASS
    Public gobjSyohn As New clsSYOHN.mclsSYOHN
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjRegmf As New clsREGMF.mclsREGMF
    Public gobjKmf As New clsKMF.mclsKMF
    Public gobjSname As New clsSNAME.mclsSNAME
    Public gobjSystm As New clsSYSTM.mclsSYSTM
    ''' <summary>
    ''' Unlike the helpers above, gobjPassWord and g日付管理 receive neither the connection nor
    ''' gobjCommDB in main.
    ''' </summary>
    Public gobjPassWord As New cls共通.mFrmPassWord
    '------------------------------------------------------------------------------------------
    '各種処理関連
    '------------------------------------------------------------------------------------------
    Public g日付管理 As New cls共通.mCls日付管理
    '------------------------------------------------------------------------------------------
    '汎用マスタ取得関連
    '------------------------------------------------------------------------------------------
    Public gFrmMs_Get As New frmMASTER_GET.mfrmMASTER_GET
    '------------------------------------------------------------------------------------------
    '個別処理関連
    '------------------------------------------------------------------------------------------
    Public gFrmモニター明細 As New Frmモニター明細.mFrmモニター明細

    '---------------------------------------------------------------------------------------
    '定数定義
    '---------------------------------------------------------------------------------------
    Public gcolF表示 As Color = Color.FromArgb(40, 255, 40)
    Public gcolF即印字 As Color = Color.FromArgb(255, 130, 0)
    Public gcolFＰＤＦ As Color = Color.FromArgb(255, 0, 130)
    Public gcolFＣＳＶ As Color = Color.FromArgb(0, 130, 255)

    Public gcolB表示 As Color = Color.FromArgb(190, 255, 190)
    Public gcolB即印字 As Color = Color.FromArgb(255, 255, 190)
    Public gcolBＰＤＦ As Color = Color.FromArgb(255, 190, 255)
    Public gcolBＣＳＶ As Color = Color.FromArgb(190, 255, 255)


    '---------------------------------------------------------------------------------------
    'グリッドデータテーブル
    '---------------------------------------------------------------------------------------
    Public gDBTableM As New DataTable
    Public gDBTableT As New DataTable

    ''' <summary>
    ''' Item descriptor kept in gudt項目Data. That array is declared with bound 60, and because a VB
    ''' bound is the upper index, it has 61 slots.
    ''' </summary>
    Public Structure 項目
        Public mstrName As String
        Public mintFlag As Integer
        Public mintKey As Integer
        Public mintPosX As Integer
        Public mintPosY As Integer
        Public mintIndex As Integer
        Public mintTabStop As Integer
        Public mintHome As Integer
        Public mintOrder As Integer
        Public mintNoteFlag As Integer
        Public mstrNoteContents As String
        Public mintToTxtFlag As Integer
        Public mlngInitFrom As Long
        Public mlngInitTo As Long
        Public mintNnsMaxByte As Integer
        Public mintCopyFlag As Integer
        Public mstrMemo1 As String
        Public mstrMemo2 As String
    End Structure

    ''' <summary>
    ''' Thirty header-name slots. gudt帳票ヘッダー項目Data, declared with bound 1, holds two of these.
    ''' </summary>
    Public Structure 帳票ヘッダー項目
        Public mstrHeaderNm1 As String
        Public mstrHeaderNm2 As String
        Public mstrHeaderNm3 As String
        Public mstrHeaderNm4 As String
        Public mstrHeaderNm5 As String
        Public mstrHeaderNm6 As String
        Public mstrHeaderNm7 As String
        Public mstrHeaderNm8 As String
        Public mstrHeaderNm9 As String
        Public mstrHeaderNm10 As String
        Public mstrHeaderNm11 As String
        Public mstrHeaderNm12 As String
        Public mstrHeaderNm13 As String
        Public mstrHeaderNm14 As String
        Public mstrHeaderNm15 As String
        Public mstrHeaderNm16 As String
        Public mstrHeaderNm17 As String
        Public mstrHeaderNm18 As String
        Public mstrHeaderNm19 As String
        Public mstrHeaderNm20 As String
        Public mstrHeaderNm21 As String
        Public mstrHeaderNm22 As String
        Public mstrHeaderNm23 As String
        Public mstrHeaderNm24 As String
        Public mstrHeaderNm25 As String
        Public mstrHeaderNm26 As String
        Public mstrHeaderNm27 As String
        Public mstrHeaderNm28 As String
        Public mstrHeaderNm29 As String
        Public mstrHeaderNm30 As String
    End Structure

    ''' <summary>
    ''' Describes one group box of up to four radio buttons, each with a flag, a sum name and a
    ''' button name, plus the box location and size. gudtラジオボタン項目Data holds three of them (0 to 2).
    ''' </summary>
    Public Structure ラジオボタン項目
        Public mintFlag As Integer
        Public mstrGbxNm As String

        Public mintRbnFlag1 As Integer
        Public mstrSumNm1 As String
        Public mstrRbnNm1 As String
        Public mintRbnFlag2 As Integer
        Public mstrSumNm2 As String
        Public mstrRbnNm2 As String
        Public mintRbnFlag3 As Integer
        Public mstrSumNm3 As String
        Public mstrRbnNm3 As String
        Public mintRbnFlag4 As Integer
        Public mstrSumNm4 As String
        Public mstrRbnNm4 As String

        Public mintLocationX As Integer
        Public mintLocationY As Integer
        Public mintSizeWidth As Integer
        Public mintSizeHeight As Integer

    End Structure

    ''' <summary>
    ''' The order matters. The common layer must start and the database must open before the
    ''' connection can be shared. Either failure shows a message and leaves main before any helper,
    ''' form or setting is touched.
    ''' </summary>
    Public Sub main()
        gstrAPL_PATH = Application.StartupPath
        gobjCommDB.mstrPATH = gstrAPL_PATH

        If gobjCommDB.pfc共通開始(Nothing) = False Then
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            Exit Sub
        End If

        If gobjCommDB.pfcDBOpen = False Then
            MsgBox("データベースに接続できませんでした。強制終了いたします。")
            Exit Sub
        End If

        ' Each helper and both shared forms receive gobjCommDB.mcnnMate here, before any of them
        ' is used. gFrmモニター明細 takes it through a field named gcnnMate rather than mcnnMate.
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjDbnri.mcnnMate = gobjCommDB.mcnnMate
        gobjBunri.mcnnMate = gobjCommDB.mcnnMate
        gobjBumon.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjMaker.mcnnMate = gobjCommDB.mcnnMate
        gobjClass.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjRegmf.mcnnMate = gobjCommDB.mcnnMate
        gobjKmf.mcnnMate = gobjCommDB.mcnnMate
        gobjSname.mcnnMate = gobjCommDB.mcnnMate
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate

        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate

        gFrmモニター明細.gcnnMate = gobjCommDB.mcnnMate

        ' The helpers also get gobjCommDB itself. gFrmMs_Get receives it as mobjCmn, while
        ' gFrmモニター明細 receives no common object.
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjDbnri.mobjcommDB = gobjCommDB
        gobjBunri.mobjcommDB = gobjCommDB
        gobjBumon.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjMaker.mobjcommDB = gobjCommDB
        gobjClass.mobjcommDB = gobjCommDB
        gobjSyohn.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjRegmf.mobjcommDB = gobjCommDB
        gobjKmf.mobjcommDB = gobjCommDB
        gobjSname.mobjcommDB = gobjCommDB
        gobjSystm.mobjcommDB = gobjCommDB


        gFrmMs_Get.mobjCmn = gobjCommDB

        '開始日時設定
        gobjCommDB.pfcGetSysdate()
        ' pfcGetSysdate must run first, because it refreshes mintSYSDATE and mintSYSDATE_Time
        ' before they are read.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time


        With gobjCommDB
            gintIni会社 = .Xml初期設定.Xml会社
            gintIni店舗 = .Xml初期設定.Xml店舗
            gstrIni名称 = .Xml初期設定.Xml名称

            gintIni端末 = .Xml初期設定.Xml端末
            gstrIni端末名称 = .Xml初期設定.Xml端末名称
            glngIni担当者 = .Xml初期設定.Xml担当者

            gintIni複数起動 = .Xml初期設定.Xml複数起動

            gstrIniオラクル = .Xml初期設定.Xmlオラクル
            gstrIniCSV_READ_PATH = .Xml初期設定.XmlCSV_READ_PATH
            gstrIniCSV_READ_PATHLast = .Xml初期設定.XmlCSV_READ_PATHLast
            gintIniCSV_READ_Last = .Xml初期設定.XmlCSV_READ_Last
            gstrIniCSV_WRITE_PATH = .Xml初期設定.XmlCSV_WRITE_PATH
            gstrIniCSV_WRITE_PATHLast = .Xml初期設定.XmlCSV_WRITE_PATHLast
            gintIniCSV_WRITE_Last = .Xml初期設定.XmlCSV_WRITE_Last
            gstrIniEXCEL_PATH = .Xml初期設定.XmlEXCEL_PATH
            gstrIniPDF_PATH = .Xml初期設定.XmlPDF_PATH
            gstrIniLOG_PATH = .Xml初期設定.XmlLOG_PATH
            gstrIniLOG = .Xml初期設定.XmlLOG

            gintIni端末Level = .Xml初期設定.Xml端末Level
            gintIni担当Level = .Xml初期設定.Xml担当Level
            gintIniメンテMode = .Xml初期設定.XmlメンテMode
            gblnIni実行chk = .Xml初期設定.Xml実行チェック
            gintIniSuperPassWord = .Xml初期設定.XmlSuperPassWord
            gintIniPrintNo = .Xml初期設定.XmlPrintNo
            gintIni検索 = .Xml初期設定.Xml検索
            gintIni処理店舗 = .Xml初期設定.Xml処理店舗
            ' The report form reads this later: a value of 1 makes the preview use its
            ' first-page-only run.
            gintIniTotalPage = gobjCommDB.Xml初期設定.XmlTotalPage
        End With

    'その他名称マスタより商品追加で店舗固定するか
        gintSyohnTenpoLock = 0
        ' Looks up one name-master row keyed by company, main 999 and sub 40, through slot 0 of
        ' mudtSNAME. If fncその他名_get fails, the lock keeps its default of 0.
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社      '会社コード
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 40          '40 商品追加で店舗を固定するか
            If .fncその他名_get() = True Then
                gintSyohnTenpoLock = .mudtSNAME(0).mdecVALUE1
            End If
        End With

        ' Copied after the lookup, so the product helper sees the final value, including the 0
        ' default.
        gobjSyohn.mintSyohnTenpoLock = gintSyohnTenpoLock

        ' The form is shown modally, so everything below runs only after the user closes it.
        Dim frm As mFrmMT0205
        frm = New mFrmMT0205
        frm.ShowDialog()
        frm.Dispose()   '解放しないと Mono が終了時の後始末で、解放済みのフォントを使って落ちる
        frm = Nothing

        ' Values the form may have changed are written back as text before psb共通終了 runs. The staff
        ' code is padded to five digits (42 becomes 00042), and the level becomes a single digit
        ' string.
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0") 'ADD 2012/09/16
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast

        ' The common layer ends before the shared connection is closed. After that, every global
        ' helper and shared-form reference is set to Nothing.
        gobjCommDB.psb共通終了()
        gobjCommDB.mcnnMate.Close()
        gobjCommDB = Nothing

        gobjTenpo = Nothing
        gobjDbnri = Nothing
        gobjBunri = Nothing
        gobjBumon = Nothing
        gobjSiire = Nothing
        gobjMaker = Nothing
        gobjClass = Nothing
        gobjSyohn = Nothing
        gobjTanto = Nothing
        gobjRegmf = Nothing
        gobjKmf = Nothing
        gobjSname = Nothing
        gobjSystm = Nothing

        gFrmMs_Get = Nothing
        gFrmモニター明細 = Nothing

    End Sub

    ''' <summary>
    ''' gintIMAX sizes the two item arrays once, at module initialisation. Bound 20 gives 21 slots
    ''' (0 to 20), and changing gintIMAX afterwards does not resize them.
    ''' </summary>
    Public gintIMAX As Integer = 20

    Public gudtItemNM(gintIMAX) As String
    Public gudtItemID(gintIMAX) As String

    ''' <summary>
    ''' Fills the two arrays in parallel: gudtItemNM(i) is the caption and gudtItemID(i) is the
    ''' column id of the same item, so index 13 pairs 商品コード with JAN. Slot 0 holds placeholders, and
    ''' real items run from 1 to 20. Adding an item means raising gintIMAX and writing both arrays
    ''' at the same index.
    ''' </summary>
    Public Sub subIDNM()
        gudtItemNM(0) = ""
        gudtItemNM(1) = "店舗"
        gudtItemNM(2) = "店舗名"
        gudtItemNM(3) = "発注日"
        gudtItemNM(4) = "仕入先"
        gudtItemNM(5) = "仕入先名"
        gudtItemNM(6) = "納品日付"
        gudtItemNM(7) = "委託"
        gudtItemNM(8) = "特売"
        gudtItemNM(9) = "伝票番号"
        gudtItemNM(10) = "行"
        gudtItemNM(11) = "担当"
        gudtItemNM(12) = "部門"
        gudtItemNM(13) = "商品コード"
        gudtItemNM(14) = "商品名"
        gudtItemNM(15) = "数量"
        gudtItemNM(16) = "原価"
        gudtItemNM(17) = "原価合計"
        gudtItemNM(18) = "売価"
        gudtItemNM(19) = "売価合計"
        gudtItemNM(20) = "備考1"

        gudtItemID(0) = " "
        gudtItemID(1) = "TENPO"
        gudtItemID(2) = "TENPONM"
        gudtItemID(3) = "S_DATE"
        gudtItemID(4) = "SIIRE"
        gudtItemID(5) = "SIIRENM"
        gudtItemID(6) = "NDATE"
        gudtItemID(7) = "ITAK"
        gudtItemID(8) = "TOKUBAI"
        gudtItemID(9) = "DENP"
        gudtItemID(10) = "GYO"
        gudtItemID(11) = "TANTO"
        gudtItemID(12) = "BUMON"
        gudtItemID(13) = "JAN"
        gudtItemID(14) = "JANNM"
        gudtItemID(15) = "KOSU"
        gudtItemID(16) = "DKINS"
        gudtItemID(17) = "DKEI"
        gudtItemID(18) = "UKINS"
        gudtItemID(19) = "UKEI"
        gudtItemID(20) = "MEMO1"
    End Sub
    '------------------------------------------------------------------------------------------
    'グルーボタン用
    '------------------------------------------------------------------------------------------
    Public gintRbnFlag As Integer

    '------------------------------------------------------------------------------------------
    'プレビュー
    '------------------------------------------------------------------------------------------
    Public gstrTitle As String
    ''' <summary>
    ''' Set before mFrmRptPrint loads: 1 previews, 2 prints at once, 3 exports a PDF. Any other
    ''' value shows the form with no report. gstrTitle is logged with its full-width spaces removed.
    ''' </summary>
    Public gintPrintType As Integer


    '------------------------------------------------------------------------------------------
    '汎用ファンクションキーパネル
    '------------------------------------------------------------------------------------------
    Public gcntFP As New cntFkeyPanel.cntFkeyPanel

    Public gdtbTenpo As New DataTable
    Public gdtbDbnri As New DataTable
    Public gdtbBunri As New DataTable
    Public gdtbBumon As New DataTable
    Public gdtbSiire As New DataTable
    Public gdtbMaker As New DataTable
    Public gdtbClass As New DataTable
    Public gdtbTanto As New DataTable
    Public gdtbRegmf As New DataTable
    Public gdtbSname As New DataTable

    ''' <summary>
    ''' These bounds give 31 基本項目 slots and 61 取得項目 slots for each of the M and T sets, all starting
    ''' at index 0.
    ''' </summary>
    Public gPara基本(30) As Frmモニター明細.mFrmモニター明細.基本項目
    Public gpara取得M(60) As Frmモニター明細.mFrmモニター明細.取得項目
    Public gpara取得T(60) As Frmモニター明細.mFrmモニター明細.取得項目

    Public gdtbTable As New DataTable

    Public gudt項目Data(60) As 項目
    ''' <summary>
    ''' Holds 11 integers, indices 0 to 10.
    ''' </summary>
    Public gudtKey項目(10) As Integer
    Public gudtラジオボタン項目Data(2) As ラジオボタン項目
    Public gudt帳票ヘッダー項目Data(1) As 帳票ヘッダー項目

End Module
