''' <summary>
''' Sets up the form when it is first shown and then gates it behind a password. The Shown handler
''' initialises the header and function-key panels, writes the title, enables F1, F3 and F12 with
''' their captions and colours, copies the panel's enabled flags for keys 1 to 24 into Fkey, draws
''' the key bar, and only then calls sub処理開始. That routine opens the shared gobjPassWord dialog
''' modally and closes the form when its mintPassWord differs from gintIniSuperPassWord. KeyDown
''' turns key codes 112 to 123 (F1 to F12) into 1 to 12 by subtracting 111, so F12 becomes 12, and
''' hands that number to CntFP.cntFkey_Down_Chk. The handler for the panel's cntFkey_Down event
''' closes the form on F1, while the F3 and F12 branches hold no statements.
''' </summary>
Public Class FrmMT0205_設定
    Private Fkey(24) As Boolean

#Region "Fkey"
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12
#End Region

    Private Sub FrmMT0205_設定_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        '**************************************************
        '処理説明 : 処理開始
        '**************************************************
        Dim intI As Integer

        '=== ヘッダパネル生成 ===
        Me.CntHP.mcntHP_Init()

        '=== ファンクションパネル生成 ===
        Me.CntFP.mcntFP_Init()

        '**********************
        '=== ヘッダパネル表示 ===
        '**********************
        '- タイトル -
        CntHP.mcntHP_NAME(0) = "＜＜ title　設定 ＞＞"
        CntHP.mcntHP_Disp()

        '***********************
        '=== Fkeyバー使用設定 ===
        '***********************
        CntFP.mcntFPintF_FUNC(0) = True

        '＝＝＝ F1 ：終了　＝＝＝
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        '＝＝＝ F3 : 中止　＝＝＝
        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        '＝＝＝ F12 : 実行 ＝＝＝
        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        For intI = 1 To 24
            Fkey(intI) = CntFP.mcntFPintF_FUNC(intI)
        Next
        '***********************
        'ファンクション表示
        CntFP.cntsubFP_Disp(1)


        Call sub処理開始()


    End Sub

    Private Sub FrmMT0205_設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If CInt(e.KeyCode) >= 112 And CInt(e.KeyCode) <= 123 Then
            Me.CntFP.cntFkey_Down_Chk(CInt(e.KeyCode) - 111)
        End If
    End Sub
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        Select Case e
            Case F終了
                Me.Close()
            Case F中止

            Case F実行


        End Select
    End Sub
    Private Sub sub処理開始()

        gobjPassWord.ShowDialog()

        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
        End If


    End Sub
End Class
