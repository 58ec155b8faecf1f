' Declares the controls, working fields and constants of a Windows Forms form class. The controls
' are two GroupBoxes of radio buttons, two MonthCalendars, twenty ComboBoxes paired as
' cboS1–cboS10 with cboE1–cboE10, and label sets numbered 21 to 30 that match the item constants
' C_特売 to C_ダミー3. Integer constants fix the calendar and combo coordinates, function-key numbers
' and item codes, so any code that positions or dispatches on them must use these same values.
' Option Strict Off allows implicit narrowing conversions and late binding throughout the class.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Labels come in NmFrom, NmTo and Note sets whose leading number is the item code: lbl25伝票日付
    ''' matches C_伝票日付 = 25. NmTo and Note exist for 21 to 30, while NmFrom exists only for 25 to
    ''' 30.
    ''' </summary>
    Friend WithEvents lbl25伝票日付NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl26入荷日付NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl27発注日付NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl28ダミー1NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl29ダミー2NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl30ダミー3NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl21特売NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl22委託NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl23移動先店舗NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl24年月NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl25伝票日付NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl26入荷日付NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl27発注日付NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl28ダミー1NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl29ダミー2NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl30ダミー3NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl21特売Note As System.Windows.Forms.Label
    Friend WithEvents lbl22委託Note As System.Windows.Forms.Label
    Friend WithEvents lbl23移動先店舗Note As System.Windows.Forms.Label
    Friend WithEvents lbl24年月Note As System.Windows.Forms.Label
    Friend WithEvents lbl25伝票日付Note As System.Windows.Forms.Label
    Friend WithEvents lbl26入荷日付Note As System.Windows.Forms.Label
    Friend WithEvents lbl27発注日付Note As System.Windows.Forms.Label
    Friend WithEvents lbl28ダミー1Note As System.Windows.Forms.Label
    Friend WithEvents lbl29ダミー2Note As System.Windows.Forms.Label
    Friend WithEvents lbl30ダミー3Note As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents on each control lets event handlers attach with Handles clauses. The suffix _1
    ''' ties rbn1_1 to rbn4_1 to this group by name, and _2 ties the next four buttons to gbxMain2.
    ''' </summary>
    Friend WithEvents gbxMain1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbn4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents gbxMain2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbn4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn1_2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The two calendars match the C_CalendarX_From and C_CalendarX_To constants. At width 136 the
    ''' From calendar spans x 375 to 511 and the To calendar spans 708 to 844, so they do not
    ''' overlap.
    ''' </summary>
    Friend WithEvents mclMCalenderFrom As System.Windows.Forms.MonthCalendar
    Friend WithEvents mclMCalenderTo As System.Windows.Forms.MonthCalendar
    ''' <summary>
    ''' Each number from 1 to 10 has one cboS and one cboE, and C_Left_cboS = 339 and C_Left_cboE =
    ''' 686 give the two columns their x positions.
    ''' </summary>
    Friend WithEvents cboE9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboE1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboS1 As System.Windows.Forms.ComboBox
#End Region

    '------------------------------------------------------------------------------
    ' 変数宣言
    '------------------------------------------------------------------------------

    Private mstrXml画面定義_File As String  '   画面定義ＸＭＬファイル

    ' 　ＸＭＬ関連

    Private mblnChk_Cancel As Boolean             '   キャンセルチェック
    ''' <summary>
    ''' A Boolean field starts as False, so no error is flagged until code sets it.
    ''' </summary>
    Private mblnERR_On As Boolean                 '   ERROR

    Private mblnFButton_On As Boolean
    ''' <summary>
    ''' The SQL strings start as Nothing, and VB's &amp; operator treats Nothing as an empty string,
    ''' so concatenating a fragment that was never assigned adds no text.
    ''' </summary>
    Private mstrSQL As String
    Private mstrSQL_Main As String
    Private mstrSQL_Where As String
    Private mstrSQL_Order As String

    Private mstrCd As String
    Private mstrNm As String



    ''' <summary>
    ''' Starts as Nothing, so it must be assigned before any member is used.
    ''' </summary>
    Private mTxtBox As NnsTextBox.NnsTextBox

    Private mintTag As Integer
    Private mintkey As Integer

    ''' <summary>
    ''' The X constants sit 333 apart (708 − 375), leaving 197 pixels between the calendars once the
    ''' width of 136 is taken off.
    ''' </summary>
    Private Const C_CalendarX_From As Integer = 375    'カレンダーX座標(from)
    Private Const C_CalendarX_To As Integer = 708      'カレンダーX座標(to)
    Private Const C_CalendarWidth As Integer = 136      'カレンダー・幅
    Private Const C_CalendarHeight As Integer = 145     'カレンダー・高さ

    '------------------------------------------------------------------------------
    'ファンクションキー定数定義

    Private Const F終了 As Integer = 1
    ''' <summary>
    ''' Key numbers are not contiguous: 2 and 4 are skipped, and the values run up to 17. Code that
    ''' tests a pressed key must compare against these exact values and not a range.
    ''' </summary>
    Private Const F中止 As Integer = 3
    Private Const F印刷 As Integer = 5
    Private Const F即印刷 As Integer = 6
    Private Const FＰＤＦ As Integer = 7
    Private Const FＣＳＶ As Integer = 8
    Private Const F担当 As Integer = 13
    Private Const F設定 As Integer = 17

    '------------------------------------------------------------------------------
    '項目定数定義

    Private Const C_Left_A As Integer = 156
    ''' <summary>
    ''' C_Left_A to C_Left_D increase from 156 to 725, which orders four columns from left to right.
    ''' C_Top_A (28) sits 22 pixels below C_Top_B (6).
    ''' </summary>
    Private Const C_Left_B As Integer = 390
    Private Const C_Left_C As Integer = 503
    Private Const C_Left_D As Integer = 725
    Private Const C_Left_cboS As Integer = 339
    Private Const C_Left_cboE As Integer = 686
    Private Const C_Top_A As Integer = 28
    Private Const C_Top_B As Integer = 6

    ''' <summary>
    ''' Codes 1 to 20 have no matching label fields, unlike 21 to 30, which have the lbl21 to lbl30
    ''' sets.
    ''' </summary>
    Private Const C_日付 As Integer = 1
    Private Const C_時間 As Integer = 2
    Private Const C_店舗 As Integer = 3
    Private Const C_大分類 As Integer = 4
    Private Const C_分類 As Integer = 5
    Private Const C_部門 As Integer = 6
    Private Const C_仕入 As Integer = 7
    Private Const C_メーカー As Integer = 8
    Private Const C_クラス As Integer = 9
    Private Const C_商品 As Integer = 10
    Private Const C_担当 As Integer = 11
    Private Const C_顧客 As Integer = 12
    Private Const C_客層 As Integer = 13
    Private Const C_酒級 As Integer = 14
    Private Const C_レジ番号 As Integer = 15
    Private Const C_棚番号 As Integer = 16
    Private Const C_端末番号 As Integer = 17
    Private Const C_区分 As Integer = 18
    Private Const C_振替区分 As Integer = 19
    Private Const C_伝票番号 As Integer = 20

    Private Const C_特売 As Integer = 21
    Private Const C_委託 As Integer = 22
    Private Const C_移動先店舗 As Integer = 23
    Private Const C_年月 As Integer = 24
    Private Const C_伝票日付 As Integer = 25
    Private Const C_入荷日付 As Integer = 26
    Private Const C_発注日付 As Integer = 27
    Private Const C_ダミー1 As Integer = 28
    Private Const C_ダミー2 As Integer = 29
    Private Const C_ダミー3 As Integer = 30

    ''' <summary>
    ''' C_DEF and C_基本 both equal 0, so a test against either one also matches the other.
    ''' </summary>
    Private Const C_DEF As Integer = 0     '配列の先頭（ReDim (0) の要素）・項目指定なし
    Private Const C_基本 As Integer = 0
    Private Const C_バラ As Integer = 1

    ''' <summary>
    ''' These values run from 33 to 39, above the item codes 1 to 30, so they never equal an item
    ''' constant. They are not in ascending order of declaration.
    ''' </summary>
    Private Const C_仕入_T As Integer = 36
    Private Const C_売上_T As Integer = 34
    Private Const C_移動_T As Integer = 38
    Private Const C_発注_T As Integer = 33
    Private Const C_棚卸_T As Integer = 39

    ''' <summary>
    ''' Integer fields start at 0 until code stores a value.
    ''' </summary>
    Private intSaveLeft As Integer
    Private intSaveSize As Integer

    '期間入力状況

    '期間選択状況

    'カンマ付きｺﾝﾎﾞ用
    Private mintcboNo As Integer
    '------------------------------------------------------------------------------


End Class
