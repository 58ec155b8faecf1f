' 社内ライブラリ NnsTextBox（入力チェック付きテキストボックス）の代替実装（stand-in）です。
' 画面の各検索項目の入力欄として、デザイナが設定する Nns プロパティを持ちます。
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

#Region "列挙型"
        ''' <summary>入力できる文字の種類</summary>
        Public Enum CHAR_MODE
            NORMAL
            全て
            半角
            文字数値記号型
            ﾄｸｻｲｽｳ
        End Enum

        ''' <summary>入力モード</summary>
        Public Enum USE_MODE
            一般モード
            整数
            NUMBER_ONLY
            NUMERIC
            NUMERIC_ONLY
            NUMERIC_RANGE
            DATE8
            HANKAKU
            日付
            月日付モード
            時分のみ
            時分秒
        End Enum
#End Region

#Region "プロパティ"
        Public Property NnsCharMode As CHAR_MODE = CHAR_MODE.NORMAL
        Public Property NnsMode As USE_MODE = USE_MODE.一般モード
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean = True
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean
#End Region

    End Class

End Namespace
