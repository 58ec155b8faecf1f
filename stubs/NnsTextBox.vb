' 社内ライブラリ NnsTextBox（入力チェック付きテキストボックス）の代替実装（stand-in）です。
' 画面の各検索項目の入力欄として、デザイナが設定する Nns プロパティの入力規則（受け付ける文字、桁数、
' 値の範囲、日付の書式、Enter・Tab での移動）を守ります。
Imports System.Globalization
Imports System.Text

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

#Region "入力規則"
        Private Shared ReadOnly mShift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")

        ''' <summary>書式に "/" か ":" がある欄は日付（桁数 6 なら年月）・時分の欄です。</summary>
        Private ReadOnly Property mbln日付 As Boolean
            Get
                Return NnsFormat.Contains("/") OrElse NnsFormat.Contains(":")
            End Get
        End Property

        ''' <summary>数値のモード、または数値の書式（# と 0 と区切り）の欄は数字だけを受け付けます。</summary>
        Private ReadOnly Property mbln数値 As Boolean
            Get
                Return (NnsMode <> USE_MODE.一般モード AndAlso NnsMode <> USE_MODE.HANKAKU) OrElse
                    (NnsFormat <> "" AndAlso NnsFormat.Trim("#0/:".ToCharArray) = "")
            End Get
        End Property

        ''' <summary>打った文字を受け付けるか（NnsOnlyChar、数字、半角、NnsMaxByte のバイト数）</summary>
        Private Function fnc入力可(ByVal ch As Char) As Boolean
            If NnsOnlyChar <> "" AndAlso Array.IndexOf(NnsOnlyChar.Split(","c), CStr(ch)) < 0 Then
                Return False
            End If
            If mbln数値 Then
                If Not (ch >= "0"c AndAlso ch <= "9"c) AndAlso Not (ch = "-"c AndAlso Nnsﾏｲﾅｽ) Then
                    Return False
                End If
            ElseIf (NnsCharMode = CHAR_MODE.半角 OrElse NnsCharMode = CHAR_MODE.文字数値記号型) AndAlso mShift_JIS.GetByteCount(CStr(ch)) > 1 Then
                Return False
            End If
            Return NnsMaxByte <= 0 OrElse mShift_JIS.GetByteCount(Text.Remove(SelectionStart, SelectionLength) & ch) <= NnsMaxByte
        End Function

        ''' <summary>
        ''' 日付の欄の値を表示の書式（日付 yyyy/mm/dd、年月 yyyy/mm、時分 hh:mm）にします。数字だけの値のほか、
        ''' 区切りのある日付の文字列（カレンダーで選んだ日付）も受けます。日付でなければ Nothing を返します。
        ''' </summary>
        Private Function fnc日付書式(ByVal strText As String) As String
            Dim strPattern As String = If(NnsFormat.Contains(":"), "HHmm", If(NnsMaxByte = 6, "yyyyMM", "yyyyMMdd"))
            Dim strDigit As String = fnc数字(strText)
            Dim dat As Date
            If strPattern = "HHmm" Then
                strDigit = strDigit.PadLeft(4, "0"c)
            End If
            If Not Date.TryParseExact(strDigit, strPattern, CultureInfo.InvariantCulture, DateTimeStyles.None, dat) AndAlso
                Not (strDigit <> strText AndAlso Date.TryParse(strText, dat)) Then
                Return Nothing
            End If
            Dim str As String = dat.ToString(strPattern, CultureInfo.InvariantCulture)
            Select Case strPattern
                Case "HHmm" : Return str.Insert(2, ":")
                Case "yyyyMM" : Return str.Insert(4, "/")
                Case Else : Return str.Insert(6, "/").Insert(4, "/")
            End Select
        End Function

        Private Shared Function fnc数字(ByVal strText As String) As String
            Return RegularExpressions.Regex.Replace(strText, "[^0-9]", "")
        End Function

        ''' <summary>値が NnsMinValue～NnsMaxValue の中にあり、日付の欄では 0（範囲の中のとき）か日付であるか（空は可）</summary>
        Private Function fnc値Chk() As Boolean
            If Text = "" OrElse Not mbln数値 Then
                Return True
            End If
            Dim decValue As Decimal
            If Not Decimal.TryParse(If(mbln日付, fnc数字(Text), Text), NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, decValue) Then
                Return False
            End If
            If NnsMaxValue > NnsMinValue AndAlso (decValue < NnsMinValue OrElse decValue > NnsMaxValue) Then
                Return False
            End If
            Return Not mbln日付 OrElse decValue = 0 OrElse fnc日付書式(Text) IsNot Nothing
        End Function
#End Region

#Region "イベント"
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not fnc入力可(e.KeyChar) Then
                e.Handled = True
            End If
        End Sub

        ''' <summary>Tab と Enter もこの欄の KeyDown に届けます（呼出し側の複写や年月の処理が受けます）。</summary>
        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Not Keys.Shift
                Case Keys.Tab, Keys.Return
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        ''' <summary>KeyDown の後、Tab と（NnsNextFocus のとき）Enter で次の項目へ移ります（Shift+Tab は前へ）。</summary>
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso (e.KeyCode = Keys.Tab OrElse (e.KeyCode = Keys.Return AndAlso NnsNextFocus)) Then
                e.Handled = True
                e.SuppressKeyPress = True
                FindForm().SelectNextControl(Me, Not e.Shift, True, True, True)
            End If
        End Sub

        ''' <summary>入るとき：日付の欄は数字だけにし、NnsSelAll なら全体を選びます。</summary>
        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            If mbln日付 Then
                Text = fnc数字(Text)
            End If
            If NnsSelAll Then
                SelectAll()
            End If
            MyBase.OnGotFocus(e)
        End Sub

        ''' <summary>
        ''' 抜けるとき：空なら NnsDefault を入れて値を調べます。正しければ NnsErrValue を戻して日付を書式にし、
        ''' 誤りなら（NnsExitCheck が False のときを除き）NnsErrValue を立てて NnsMsg を出し、フォーカスを残します。
        ''' </summary>
        Protected Overrides Sub OnValidating(ByVal e As ComponentModel.CancelEventArgs)
            If Focused Then
                If Text = "" Then
                    Text = NnsDefault
                End If
                If fnc値Chk() Then
                    NnsErrValue = False
                    If mbln日付 AndAlso fnc日付書式(Text) IsNot Nothing Then
                        Text = fnc日付書式(Text)
                    End If
                ElseIf NnsExitCheck Then
                    NnsErrValue = True
                    MsgBox(NnsMsg, MsgBoxStyle.Exclamation)
                    e.Cancel = True
                    Focus()
                End If
            End If
            MyBase.OnValidating(e)
        End Sub

        ''' <summary>入力中でない日付の欄に呼出し側が入れた値（数字やカレンダーの日付）は書式にします。</summary>
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If mbln日付 AndAlso Not Focused AndAlso Text <> "" Then
                Dim str As String = fnc日付書式(Text)
                If str IsNot Nothing AndAlso str <> Text Then
                    Text = str
                    Exit Sub
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub
#End Region

    End Class

End Namespace
