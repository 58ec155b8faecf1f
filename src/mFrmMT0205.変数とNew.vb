' Holds the form's shared state: per-item flags, text box and label arrays sized by the item
' count, a serializer and path for the XML screen definition, and record counters; the constructor
' builds the designer controls and Dispose releases them.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.OracleClient
Imports System.ComponentModel
Imports System.Text
Imports System.Xml.Serialization

Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    '----定　数----
    '---------------- 


    '----変　数----
    Public mbln有効(60) As Boolean '各項目の有効・無効を示す
    ''' <summary>
    ''' VB array bounds are upper indexes, so arrays declared with this count hold 61 slots, 0
    ''' through 60.
    ''' </summary>
    Private mintMax_項目 As Integer = 60 '対象項目数を設定

    Private mstr画面定義_File As String = "\INI\MT0205_fax発注.xml"
    Private Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

    Public mXml画面定義 As XmlData = New XmlData
    ''' <summary>
    ''' Converts between XML and XmlData, the type held in mXml画面定義.
    ''' </summary>
    Private serializer As XmlSerializer = New XmlSerializer(GetType(XmlData))
    Private cntTextBox(mintMax_項目) As NnsTextBox.NnsTextBox '各TEXTBOX
    Private Fkey(24) As Boolean 'Ｆキー有効・無効をXMLデータより設定
    Private mconCONTROL As Control = New Control 'フォーカスの当たっているコントロールを格納

    '--明細件数--
    Private mdecRec_Cnt As Decimal = 0 '明細データの件数を格
    Private mdecRec_Cnt_M As Decimal = 0 '明細データの件数を格
    Private mdecRec_Cnt_T As Decimal = 0 '明細データの件数を格
    '------------
    Private mintHomeFlag As Integer = 0 '初期画面への復帰を意味するFlag

    '各項目のModeをPug_Item_Lostioで返す
    Private intNothing As Integer = 0
    Private intTable As Integer = 1
    Private intCalender As Integer = 2
    ''' <summary>
    ''' Start and end modes reuse the values 0 and 1, which intNothing and intTable also hold.
    ''' </summary>
    Private intMode_S As Integer = 0
    Private intMode_E As Integer = 1

    Private udt_cboS(10) As ComboBox '各担当のComboを配列化（開始）
    Private udt_cboE(10) As ComboBox '各担当のComboを配列化（終了）
    Private cntlbl(mintMax_項目) As Label

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'Windows フォーム デザイナにこの呼び出しが必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit dispose; the base class is disposed in
        ' every case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。

#End Region

End Class
