' 社内共通ライブラリ cls共通（パスワード入力画面 mFrmPassWord、年月度→日付範囲の日付管理 mCls日付管理）の
' 代替実装（stand-in）です。
Namespace cls共通

    ''' <summary>
    ''' パスワード入力画面：確定した数字を mintPassWord に設定します（取消のときは 0）。
    ''' </summary>
    Public Class mFrmPassWord
        Inherits System.Windows.Forms.Form

        Public mintPassWord As Integer

        Private mtxtPassWord As New TextBox
        Private mbtnOK As New Button
        Private mbtnCancel As New Button

        Public Sub New()
            Me.Text = "パスワード"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ClientSize = New Size(260, 100)
            Dim lbl As New Label With {.Text = "パスワードを入力してください。", .AutoSize = True, .Location = New Point(12, 10)}
            With mtxtPassWord
                .UseSystemPasswordChar = True
                .MaxLength = 9
                .SetBounds(12, 32, 236, 24)
            End With
            AddHandler mtxtPassWord.KeyPress, AddressOf subPassWord_KeyPress
            mbtnOK.Text = "OK"
            mbtnOK.DialogResult = DialogResult.OK
            mbtnOK.SetBounds(92, 66, 75, 26)
            mbtnCancel.Text = "取消"
            mbtnCancel.DialogResult = DialogResult.Cancel
            mbtnCancel.SetBounds(173, 66, 75, 26)
            Me.Controls.AddRange(New Control() {lbl, mtxtPassWord, mbtnOK, mbtnCancel})
            Me.AcceptButton = mbtnOK
            Me.CancelButton = mbtnCancel
        End Sub

        Private Sub subPassWord_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            ' 数字のみ
            If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            MyBase.OnShown(e)
            mtxtPassWord.Text = ""
            mtxtPassWord.Focus()
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            If Me.DialogResult = DialogResult.OK AndAlso mtxtPassWord.Text <> "" Then
                mintPassWord = CInt(mtxtPassWord.Text)
            Else
                mintPassWord = 0
            End If
            MyBase.OnFormClosed(e)
        End Sub

    End Class

    ''' <summary>
    ''' 日付管理：期首月と締日から、年月度の範囲（開始年月度の初日～終了年月度の締日）を求めます。
    ''' </summary>
    Public Class mCls日付管理
        Public mint期首 As Integer
        Public mint締日 As Integer
        Public mintStart年月度 As Integer
        Public mintEnd年月度 As Integer
        Public mintStart年日付 As Integer
        Public mintEnd年日付 As Integer

        ''' <summary>
        ''' 締日が 1～27 のとき、ｎ月度は前月の締日の翌日からｎ月の締日まで、
        ''' それ以外（0 や 28 以上）のときは月末締めで、ｎ月１日から月末までです。
        ''' 年月度が正しくないとき、開始が終了より後のときは False を返します。
        ''' </summary>
        Public Function Fnc年月範囲取得() As Boolean
            If Not fnc年月度Chk(mintStart年月度) OrElse Not fnc年月度Chk(mintEnd年月度) OrElse mintStart年月度 > mintEnd年月度 Then
                Return False
            End If
            Dim datStart As New Date(mintStart年月度 \ 100, mintStart年月度 Mod 100, 1)
            Dim datEnd As Date = New Date(mintEnd年月度 \ 100, mintEnd年月度 Mod 100, 1).AddMonths(1).AddDays(-1)
            If mint締日 >= 1 AndAlso mint締日 <= 27 Then
                datStart = datStart.AddMonths(-1).AddDays(mint締日)
                datEnd = New Date(datEnd.Year, datEnd.Month, mint締日)
            End If
            mintStart年日付 = CInt(Format(datStart, "yyyyMMdd"))
            mintEnd年日付 = CInt(Format(datEnd, "yyyyMMdd"))
            Return True
        End Function

        Private Function fnc年月度Chk(ByVal int年月度 As Integer) As Boolean
            Return int年月度 \ 100 >= 1 AndAlso int年月度 \ 100 <= 9999 AndAlso int年月度 Mod 100 >= 1 AndAlso int年月度 Mod 100 <= 12
        End Function
    End Class

End Namespace
