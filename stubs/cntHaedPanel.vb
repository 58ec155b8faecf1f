' 社内ライブラリ cntHaedPanel（画面上部のヘッダーパネル：タイトル、システム名、バージョン、
' 店舗・端末・担当者）の代替実装（stand-in）です。
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' 表示内容：0 タイトル、1 システム名、2 バージョン、3/5/7 見出し、4 店舗、6 端末、8 担当者コード、9 担当者名
        ''' </summary>
        Public mcntHP_NAME(9) As String

        Private mlblHP(9) As Label

        ''' <summary>
        ''' ヘッダーの表示欄を作ります。
        ''' </summary>
        Public Sub mcntHP_Init()
            Dim fntTitle As New Font("ＭＳ ゴシック", 20.0!, FontStyle.Bold)
            Dim fntItem As New Font("ＭＳ ゴシック", 12.0!, FontStyle.Regular)
            Me.Controls.Clear()
            Me.BackColor = Color.LightSteelBlue
            For i As Integer = 0 To 9
                mlblHP(i) = New Label
                mlblHP(i).Font = fntItem
                mlblHP(i).AutoSize = False
                mlblHP(i).TextAlign = ContentAlignment.MiddleLeft
                Me.Controls.Add(mlblHP(i))
            Next
            mlblHP(0).Font = fntTitle
            mlblHP(0).TextAlign = ContentAlignment.MiddleCenter
            mlblHP(0).SetBounds(160, 8, Me.Width - 320, 40)
            mlblHP(1).SetBounds(8, 8, 150, 20)
            mlblHP(2).SetBounds(8, 30, 150, 20)
            ' 下段：店舗番号・端末番号・担当者
            Dim intX() As Integer = {0, 0, 0, 270, 370, 470, 570, 660, 740, 820}
            Dim intW() As Integer = {0, 0, 0, 100, 100, 100, 90, 80, 80, 190}
            For i As Integer = 3 To 9
                mlblHP(i).SetBounds(intX(i), 62, intW(i), 24)
            Next
            mlblHP(0).BringToFront()
        End Sub

        ''' <summary>
        ''' mcntHP_NAME の内容を表示します。
        ''' </summary>
        Public Sub mcntHP_Disp()
            For i As Integer = 0 To 9
                If mlblHP(i) IsNot Nothing Then
                    mlblHP(i).Text = mcntHP_NAME(i)
                End If
            Next
        End Sub

    End Class

End Namespace
