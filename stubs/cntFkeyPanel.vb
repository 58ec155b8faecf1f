' 社内ライブラリ cntFkeyPanel（画面下部のファンクションキーパネル：F1～F12 のボタン、
' メッセージ行、進捗表示）の代替実装（stand-in）です。Shift を押している間はキー 13～24 の段を表示します。
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>有効なキーが押された（e = キー番号 1～24）</summary>
        Public Event cntFkey_Down(ByVal e As Integer)
        ''' <summary>マウスが有効なキーに乗った（True）・離れた（False）</summary>
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String
        ''' <summary>(0) 最大値 (1) 現在値</summary>
        Public mcntFPintPbar(1) As Integer

        Private Const C_KeyCount As Integer = 12
        Private mbtnKey(C_KeyCount) As Button
        Private mlblMsg As Label
        Private mlblCount As Label
        Private mpgbBar As ProgressBar
        ''' <summary>Shift を押している間 True（キー 13～24 の段）</summary>
        Private mblnShift As Boolean

        ''' <summary>
        ''' キーのボタン、メッセージ行、進捗表示を作ります。
        ''' </summary>
        Public Sub mcntFP_Init()
            Me.Controls.Clear()
            Me.BackColor = Color.LightSteelBlue
            mlblMsg = New Label With {.AutoSize = False, .ForeColor = Color.Red, .Font = New Font("ＭＳ ゴシック", 12.0!, FontStyle.Bold)}
            mlblMsg.SetBounds(4, 2, Me.Width - 330, 24)
            mlblCount = New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleRight}
            mlblCount.SetBounds(Me.Width - 322, 2, 120, 24)
            mpgbBar = New ProgressBar
            mpgbBar.SetBounds(Me.Width - 198, 4, 190, 20)
            Me.Controls.AddRange(New Control() {mlblMsg, mlblCount, mpgbBar})
            Dim intW As Integer = (Me.Width - 40) \ C_KeyCount
            For i As Integer = 1 To C_KeyCount
                mbtnKey(i) = New Button With {.Tag = i, .TabStop = False, .Font = New Font("ＭＳ ゴシック", 11.0!, FontStyle.Bold)}
                ' ４つずつまとめて間を空ける
                mbtnKey(i).SetBounds(4 + (i - 1) * intW + ((i - 1) \ 4) * 12, 30, intW - 4, Me.Height - 34)
                AddHandler mbtnKey(i).Click, AddressOf subKey_Click
                AddHandler mbtnKey(i).MouseEnter, AddressOf subKey_MouseEnter
                AddHandler mbtnKey(i).MouseLeave, AddressOf subKey_MouseLeave
                Me.Controls.Add(mbtnKey(i))
            Next
            ' Shift の押し離しは画面（KeyPreview）のキーで知る
            AddHandler Me.FindForm().KeyDown, AddressOf subForm_KeyDown
            AddHandler Me.FindForm().KeyUp, AddressOf subForm_KeyUp
            ' ダイアログの間に離した Shift は画面へ来ないので、画面へ戻ったときに段を合わせる
            ' （Mono はモーダル画面を閉じても Activated を起こさず、画面を使用可能へ戻す）
            AddHandler Me.FindForm().EnabledChanged, AddressOf subForm_EnabledChanged
        End Sub

        ''' <summary>
        ''' 表示の更新：1 キー、5 メッセージ、6 進捗
        ''' </summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            If mlblMsg Is Nothing Then
                Exit Sub
            End If
            Select Case intMode
                Case 1
                    For i As Integer = 1 To C_KeyCount
                        Dim intKey As Integer = fncKeyNo(i)
                        With mbtnKey(i)
                            .Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                            .Enabled = mcntFPintF_FUNC(intKey)
                            If .Enabled AndAlso Not mcntFPcolBColor(intKey).IsEmpty Then
                                .BackColor = mcntFPcolBColor(intKey)
                                .ForeColor = mcntFPcolFColor(intKey)
                            Else
                                .BackColor = SystemColors.Control
                                .ForeColor = SystemColors.ControlText
                            End If
                        End With
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
                Case 6
                    mpgbBar.Maximum = Math.Max(mcntFPintPbar(0), 1)
                    mpgbBar.Value = Math.Min(Math.Max(mcntFPintPbar(1), 0), mpgbBar.Maximum)
                    If mcntFPintPbar(0) > 0 Then
                        mlblCount.Text = mcntFPintPbar(1) & "/" & mcntFPintPbar(0) & " (" & (mcntFPintPbar(1) * 100 \ mcntFPintPbar(0)) & "%)"
                    Else
                        mlblCount.Text = ""
                    End If
            End Select
            Me.Refresh()
        End Sub

        ''' <summary>
        ''' キー intFkey が有効なら cntFkey_Down を起こします。
        ''' </summary>
        Public Sub cntFkey_Down_Chk(ByVal intFkey As Integer)
            If mblnShift AndAlso intFkey <= 12 Then
                intFkey = intFkey + 12
            End If
            If intFkey >= 1 AndAlso intFkey <= 24 AndAlso mcntFPintF_FUNC(intFkey) Then
                RaiseEvent cntFkey_Down(intFkey)
            End If
        End Sub

        ''' <summary>ボタン位置 i に表示するキー番号</summary>
        Private Function fncKeyNo(ByVal i As Integer) As Integer
            Return If(mblnShift, i + 12, i)
        End Function

        Private Sub subForm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.ShiftKey AndAlso Not mblnShift Then
                mblnShift = True
                cntsubFP_Disp(1)
            End If
        End Sub

        Private Sub subForm_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.ShiftKey Then
                mblnShift = False
                cntsubFP_Disp(1)
            End If
        End Sub

        ''' <summary>画面が使用可能に戻ったとき（モーダル画面が閉じたとき）：その時に Shift を押しているかで段を決め、キーを画面へ戻します。</summary>
        Private Sub subForm_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim blnShift As Boolean = (Control.ModifierKeys And Keys.Shift) = Keys.Shift
            If blnShift <> mblnShift Then
                mblnShift = blnShift
                cntsubFP_Disp(1)
            End If
            ' 一度目の呼出しはまだモーダル画面のループの中で起きるので、もう一度後へ回す
            Dim frm As Form = Me.FindForm()
            If frm.Enabled AndAlso frm.IsHandleCreated Then
                frm.BeginInvoke(New MethodInvoker(Sub()
                                                      If frm.IsHandleCreated Then frm.BeginInvoke(New MethodInvoker(AddressOf subFocus戻し))
                                                  End Sub))
            End If
        End Sub

        ''' <summary>
        ''' 画面のどの項目もキーを受けていなければ、入力中の項目へキーを戻します
        ''' （ウィンドウマネージャーの無い X では、Mono はモーダル画面を閉じてもキーを戻さない）。
        ''' </summary>
        Private Sub subFocus戻し()
            Dim frm As Form = Me.FindForm()
            If frm.IsHandleCreated AndAlso Not frm.ContainsFocus AndAlso frm.ActiveControl IsNot Nothing Then
                frm.ActiveControl.Focus()
            End If
        End Sub

        Private Sub subKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            cntFkey_Down_Chk(fncKeyNo(CInt(CType(sender, Button).Tag)))
        End Sub

        Private Sub subKey_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
            Dim intKey As Integer = fncKeyNo(CInt(CType(sender, Button).Tag))
            If mcntFPintF_FUNC(intKey) Then
                RaiseEvent cntFkey_Mouse(True, intKey)
            End If
        End Sub

        Private Sub subKey_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent cntFkey_Mouse(False, fncKeyNo(CInt(CType(sender, Button).Tag)))
        End Sub

    End Class

End Namespace
