''' <summary>
''' 担当者（Shift+F1 = F13）、設定画面（Shift+F5 = F17）、パスワード、キーの色
''' </summary>
Public Class 担当者設定Test

    ''' <summary>パスワード画面に strPassWord を打って OK（Nothing なら取消）</summary>
    Private Shared Sub subパスワード予約(ByVal strPassWord As String)
        ' The handler returns False for any form that is not the password form, and True once it
        ' has pressed Cancel (for Nothing) or typed the text and pressed OK.
        gsubダイアログ予約(Function(frm As Form)
                         If Not TypeOf frm Is cls共通.mFrmPassWord Then Return False
                         If strPassWord Is Nothing Then
                             CType(frm.CancelButton, Button).PerformClick()
                         Else
                             ' Single throws unless the password form has exactly one text box;
                             ' the password goes in character by character through gsub文字, so the
                             ' box's key handling runs.
                             gsub文字(frm.Controls.OfType(Of TextBox)().Single(), strPassWord)
                             CType(frm.AcceptButton, Button).PerformClick()
                         End If
                         Return True
                     End Function)
    End Sub

    ''' <summary>担当者の検索画面でコード strCD の行を選ぶ</summary>
    Private Shared Sub sub担当者選択予約(ByVal strCD As String)
        gsubダイアログ予約(Function(f As Form)
                         Dim lvw As ListView = CType(Ctl(f, "lvw一覧"), ListView)
                         ' Single throws unless exactly one row's Text equals strCD, so the code
                         ' must be given as the list shows it, e.g. "3", while the header later
                         ' shows it padded to "00003".
                         lvw.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = strCD).Selected = True
                         CType(Ctl(f, "btnOK"), Button).PerformClick()
                         Return True
                     End Function)
    End Sub

    <Fact>
    Public Sub F13で担当者をパスワードで確認する()
        subシナリオ実行("担当者設定Test.S_F13")
    End Sub

    Public Shared Sub S_F13_準備()
        ' Starting with 00002 saved, the header already shows that staff member's name at launch,
        ' before any password.
        gsub設定変更("Xml担当者", "00002")
    End Sub

    Public Shared Sub S_F13(ByVal frm As mFrmMT0205)
        ' 起動時はパスワード無しで確認済み
        Assert.Equal("田中一郎", frm.CntHP.mcntHP_NAME(9))
        ' Clearing the name first shows that F13 itself rewrote it after the password was
        ' accepted.
        frm.CntHP.mcntHP_NAME(9) = ""
        subパスワード予約("1234")
        ' True because Shift is released on the password dialog, so no Shift key-up reaches the
        ' screen; the password handler must already be reserved when F13 opens the dialog.
        gsubShiftキー(frm.ActiveControl, Keys.F1, True)
        Assert.Equal({"00002", "田中一郎"}, {frm.CntHP.mcntHP_NAME(8), frm.CntHP.mcntHP_NAME(9)})
        Assert.Equal(2L, glngIni担当者)
        ' After the dialog the key row must be back to the unshifted set.
        sub通常の段(frm)
        ' 違うパスワードはメッセージ 31 の後、担当者の検索画面で選んだ担当者がヘッダーへ入る
        Dim lst As New List(Of String)
        subパスワード予約("9999")
        gsubメッセージ予約(lst)
        sub担当者選択予約("3")
        ' Without True, the Shift key-up is also sent to the screen; the wrong password leads to
        ' message 31 and then the search dialog, both reserved above.
        gsubShiftキー(frm.ActiveControl, Keys.F1)
        Assert.Equal({"パスワードが違います。"}, lst)
        Assert.Equal("3", frm.CntHP.mcntHP_NAME(8))
        Assert.Equal("0", Ctl(frm, "txt3店舗From").Text)
        ' 次の F13 でその担当者（パスワード無し）を確認する
        gsubShiftキー(frm.ActiveControl, Keys.F1)
        ' No password is reserved here: staff 3 is confirmed without one, and the header shows the
        ' code padded to five digits.
        Assert.Equal({"00003", "高橋次郎"}, {frm.CntHP.mcntHP_NAME(8), frm.CntHP.mcntHP_NAME(9)})
    End Sub

    ''' <summary>キーが Shift の無い段（F1 終了）を表示していること</summary>
    Private Shared Sub sub通常の段(ByVal frm As mFrmMT0205)
        ' Tag holds the key number, so Tag 1 finds F1; its two-line caption tells which row of
        ' keys is showing.
        Dim btnF1 As Button = frm.CntFP.Controls.OfType(Of Button)().Single(Function(b) CInt(b.Tag) = 1)
        Assert.Equal("F1" & vbCrLf & "終了", btnF1.Text)
    End Sub

    <Fact>
    Public Sub 担当者が無ければ起動時に検索画面で選ぶ()
        subシナリオ実行("担当者設定Test.S_担当者無し")
    End Sub

    Public Shared Sub S_担当者無し_準備()
        gsub設定変更("Xml担当者", "00000")
        ' The choice is reserved in the setup step because the search dialog opens while the
        ' screen starts, before the scenario body runs.
        sub担当者選択予約("2")
    End Sub

    Public Shared Sub S_担当者無し(ByVal frm As mFrmMT0205)
        ' The chosen code 2 appears unpadded, with the not-registered text in the name column.
        Assert.Equal({"2", "マスタが登録されていません。"}, {frm.CntHP.mcntHP_NAME(8), frm.CntHP.mcntHP_NAME(9)})
        ' 確認されていない担当者では、欄を抜けた後も出力しない
        gsub入力(frm, "txt1日付From", "20261201")
        ' F8 is the ＣＳＶ key, per the captions checked in 起動Test; with no confirmed staff the
        ' footer shows the input error instead of writing output.
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F8)
        Assert.Equal("入力エラーがあるため出力できません。", frm.CntFP.mcntFPstrMsg)
        subパスワード予約("1234")
        gsubShiftキー(frm.ActiveControl, Keys.F1)
        Assert.Equal({"00002", "田中一郎"}, {frm.CntHP.mcntHP_NAME(8), frm.CntHP.mcntHP_NAME(9)})
    End Sub

    ''' <summary>終了時に使用中の担当者を設定へ書き戻す</summary>
    Public Shared Sub S_担当者無し_終了後()
        ' Runs after the screen has closed; the file must hold the code confirmed by password, not
        ' the 00000 it started with.
        Assert.Contains("<Xml担当者>00002</Xml担当者>", IO.File.ReadAllText(gstr設定ファイル))
    End Sub

    <Fact>
    Public Sub F17の設定画面はスーパーパスワードで開く()
        subシナリオ実行("担当者設定Test.S_F17")
    End Sub

    Public Shared Sub S_F17(ByVal frm As mFrmMT0205)
        ' 違うパスワードは文言を出して閉じる
        Dim lst As New List(Of String)
        subパスワード予約("1111")
        gsubメッセージ予約(lst)
        gsubShiftキー(frm.ActiveControl, Keys.F5, True)
        Assert.Equal({"パスワードが違います。処理を終了します。"}, lst)
        ' The wrong password leaves no settings form open.
        Assert.False(Application.OpenForms.OfType(Of FrmMT0205_設定)().Any())
        sub通常の段(frm)
        ' 正しいパスワードなら使えるようになり、F1 で閉じる
        Dim bln使用可 As Boolean
        ' The super password is used as text, so it passes as typed digits through the password
        ' box.
        subパスワード予約(CStr(gintIniSuperPassWord))
        ' The handler records whether the settings form was enabled when shown, then presses F1 on
        ' it to close it so that the outer F5 call can return.
        gsubダイアログ予約(Function(f As Form)
                         If Not TypeOf f Is FrmMT0205_設定 Then Return False
                         bln使用可 = f.Enabled
                         gsubキー(f, Keys.F1)
                         Return True
                     End Function)
        gsubShiftキー(frm.ActiveControl, Keys.F5, True)
        Assert.True(bln使用可)
        Assert.False(Application.OpenForms.OfType(Of FrmMT0205_設定)().Any())
        sub通常の段(frm)
    End Sub

    <Fact>
    Public Sub F6からF8はそれぞれの色で表示する()
        subシナリオ実行("担当者設定Test.S_色")
    End Sub

    Public Shared Sub S_色(ByVal frm As mFrmMT0205)
        With frm.CntFP
            ' Index i of both colour arrays is function key Fi, so positions 6 to 8 are compared
            ' with the three output-key colours.
            Assert.Equal({gcolB即印字, gcolBＰＤＦ, gcolBＣＳＶ}, { .mcntFPcolBColor(6), .mcntFPcolBColor(7), .mcntFPcolBColor(8)})
            Assert.Equal({gcolF即印字, gcolFＰＤＦ, gcolFＣＳＶ}, { .mcntFPcolFColor(6), .mcntFPcolFColor(7), .mcntFPcolFColor(8)})
        End With
    End Sub

End Class
