''' <summary>
''' 起動：共通開始・DB接続・主画面の Load/Shown（出荷する設定と画面定義）で主画面が出ること
''' </summary>
Public Class 起動Test

    <Fact>
    Public Sub 起動して主画面を表示する()
        subシナリオ実行("起動Test.S_起動")
    End Sub

    Public Shared Sub S_起動(ByVal frm As mFrmMT0205)
        ' The system date is an integer such as 20261201, which the format turns into 2026/12/01.
        Dim strToday As String = Format(gobjCommDB.mintSYSDATE, "0000/00/00")
        Assert.Equal("MT0205発注一覧", frm.Text)
        With frm.CntHP
            Assert.Equal({"発注一覧", "1", "1", "00001", "管理者"}, { .mcntHP_NAME(0), .mcntHP_NAME(4), .mcntHP_NAME(6), .mcntHP_NAME(8), .mcntHP_NAME(9)})
        End With
        With frm.CntFP
            ' Keys 1, 3, 5, 6, 7 and 8 have these captions, and the next line requires every one
            ' of them to be enabled.
            Assert.Equal({"終了", "中止", "表示", "即印字", "ＰＤＦ", "ＣＳＶ"}, {1, 3, 5, 6, 7, 8}.Select(Function(i) .mcntFPstrB_NAME(i)).ToArray)
            Assert.True({1, 3, 5, 6, 7, 8}.All(Function(i) .mcntFPintF_FUNC(i)))
        End With
        ' With the shipped settings the store range opens at 0 through 99999, and both dates at
        ' today.
        Assert.Equal({"店舗", "0", "99999"}, {Ctl(frm, "lbl3店舗").Text, Ctl(frm, "txt3店舗From").Text, Ctl(frm, "txt3店舗To").Text})
        Assert.Equal({"発注日", strToday, strToday}, {Ctl(frm, "lbl1日付").Text, Ctl(frm, "txt1日付From").Text, Ctl(frm, "txt1日付To").Text})
        Assert.True(Ctl(frm, "txt20伝票番号From").Visible)
        ' The time item is not shown with the shipped screen definition.
        Assert.False(Ctl(frm, "txt2時間From").Visible)
    End Sub

    ''' <summary>F1 の後、設定ファイルに使用中の担当者が書き戻されていること</summary>
    Public Shared Sub S_起動_終了後()
        Assert.Contains("<Xml担当者>00001</Xml担当者>", IO.File.ReadAllText(gstr設定ファイル))
    End Sub

    <Fact>
    Public Sub 十時前の起動でも時間は時分で始まる()
        subシナリオ実行("起動Test.S_十時前")
    End Sub

    ''' <summary>データベースの時計（システム時刻）が 8 時台になる時間帯で接続します。</summary>
    Public Shared Sub S_十時前_準備()
        ' Hours from UTC to 8 o'clock, kept in −9..14: UTC 3 gives 5; UTC 10 gives 22, which minus
        ' 24 is −2.
        Dim intOffset As Integer = (8 - Date.UtcNow.Hour + 24) Mod 24
        If intOffset > 14 Then intOffset -= 24
        ' Etc/GMT names have the sign reversed, so an offset of 5 becomes Etc/GMT-5 (UTC+5, 3 + 5
        ' = 8) and −2 becomes Etc/GMT+2 (UTC−2, 10 − 2 = 8).
        gsub設定変更("Xmlオラクル", gstr接続文字列 & ";Timezone=Etc/GMT" & If(intOffset > 0, "-", "+") & Math.Abs(intOffset))
    End Sub

    Public Shared Sub S_十時前(ByVal frm As mFrmMT0205)
        ' 08 or 09 is allowed because the hour can change between setup and the check; the time
        ' must be two-digit hours and minutes.
        Assert.Matches("^0[89]:[0-5][0-9]$", Ctl(frm, "txt2時間From").Text)
        ' Both time fields start with the same value.
        Assert.Equal(Ctl(frm, "txt2時間From").Text, Ctl(frm, "txt2時間To").Text)
    End Sub

End Class
