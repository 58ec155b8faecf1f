Imports System.Reflection

''' <summary>
''' 検索条件の入力：入力欄の規則、名称、From/To の大小、コンボ、カレンダー、マスタ検索（Home）、年月、複写
''' </summary>
Public Class 検索条件Test

    ''' <summary>
    ''' Raw window-message numbers that subマウス passes straight to WndProc; for LBUTTONDOWN and
    ''' LBUTTONDBLCLK it also sets wParam to 1.
    ''' </summary>
    Private Const WM_LBUTTONDOWN As Integer = &H201
    Private Const WM_LBUTTONUP As Integer = &H202
    Private Const WM_LBUTTONDBLCLK As Integer = &H203
    Private Const WM_MOUSE_ENTER As Integer = &H401     ' Mono がポインタの出入りで送るメッセージ
    Private Const WM_MOUSELEAVE As Integer = &H2A3

    <Fact>
    Public Sub 欄を抜けると名称を表示する()
        subシナリオ実行("検索条件Test.S_名称")
    End Sub

    ''' <summary>
    ''' Each gsub入力 leaves the field through SelectNextControl, and leaving is what brings up the
    ''' name.
    ''' </summary>
    Public Shared Sub S_名称(ByVal frm As mFrmMT0205)
        gsub入力(frm, "txt3店舗From", "1")
        gsub入力(frm, "txt3店舗To", "1")
        gsub入力(frm, "txt6部門From", "10")
        ' The product code is a 13-digit code.
        gsub入力(frm, "txt10商品From", "4901234567894")
        ' 商品名は店舗が１つのとき、その店舗の商品から
        Assert.Equal({"本店", "酒類", "純米酒７２０ｍｌ"}, fnc名称(frm, "lbl3店舗NmFrom", "lbl6部門NmFrom", "lbl10商品NmFrom"))
        ' 未登録のコードは名称を消す
        gsub入力(frm, "txt6部門From", "99")
        gsub入力(frm, "txt10商品From", "4900000000000")
        Assert.Equal({"", ""}, fnc名称(frm, "lbl6部門NmFrom", "lbl10商品NmFrom"))
    End Sub

    <Fact>
    Public Sub 開始より小さい終了はメッセージを出してフォーカスを残す()
        subシナリオ実行("検索条件Test.S_大小")
    End Sub

    Public Shared Sub S_大小(ByVal frm As mFrmMT0205)
        gsub入力(frm, "txt6部門From", "20")
        gsub入力(frm, "txt6部門To", "10")
        ' With From greater than To, the footer message is set and focus stays in To, so the move
        ' to the next control was refused.
        Assert.Equal("入力オーバーです。開始が終了を超えています。", frm.CntFP.mcntFPstrMsg)
        Assert.Same(Ctl(frm, "txt6部門To"), frm.ActiveControl)
        gsub入力(frm, "txt6部門To", "20")
        Assert.Equal("", frm.CntFP.mcntFPstrMsg)
        ' Correcting To clears the message and lets focus leave.
        Assert.NotSame(Ctl(frm, "txt6部門To"), frm.ActiveControl)
        ' 桁数の違うコードも数として比べる（9 ～ 10 は正しく、20 ～ 3 は逆）
        For Each strItem As String In {"txt6部門", "txt10商品", "txt20伝票番号"}
            ' As text, "9" sorts after "10", so this pair passes only if each of the three fields
            ' compares its values as numbers.
            gsub入力(frm, strItem & "From", "9")
            gsub入力(frm, strItem & "To", "10")
            Assert.True(String.IsNullOrEmpty(frm.CntFP.mcntFPstrMsg), strItem)
            Assert.NotSame(Ctl(frm, strItem & "To"), frm.ActiveControl)
        Next
        gsub入力(frm, "txt20伝票番号From", "20")
        ' 20 to 3 is reversed as numbers even though "20" sorts before "3" as text.
        gsub入力(frm, "txt20伝票番号To", "3")
        Assert.Equal("入力オーバーです。開始が終了を超えています。", frm.CntFP.mcntFPstrMsg)
    End Sub

    <Fact>
    Public Sub 入力欄は数字だけを受け付け日付でない値を止める()
        subシナリオ実行("検索条件Test.S_入力規則")
    End Sub

    Public Shared Sub S_入力規則(ByVal frm As mFrmMT0205)
        gsub入力(frm, "txt20伝票番号From", "1a2")
        ' The letter is dropped as it is typed, leaving only the digits.
        Assert.Equal("12", Ctl(frm, "txt20伝票番号From").Text)

        Dim txt As NnsTextBox.NnsTextBox = CType(Ctl(frm, "txt1日付From"), NnsTextBox.NnsTextBox)
        Dim lst As New List(Of String)
        gsubメッセージ予約(lst)
        ' Month 13 is not a date, so the reserved message box appears and the field sets its error
        ' flag.
        gsub入力(frm, txt.Name, "20261340")
        ' Both the flag and the focus are captured here because the next gsub入力 changes them.
        Dim bln誤り As Boolean = txt.NnsErrValue
        Dim ctl残る As Control = frm.ActiveControl
        gsub入力(frm, txt.Name, "20261201")
        Assert.Equal({"入力は 日付 です。"}, lst)
        Assert.True(bln誤り)
        Assert.Same(txt, ctl残る)
        Assert.False(txt.NnsErrValue)
        ' A valid eight-digit date is shown as yyyy/MM/dd once the field is left.
        Assert.Equal("2026/12/01", txt.Text)
        Assert.NotSame(txt, frm.ActiveControl)
    End Sub

    <Fact>
    Public Sub F3にポインタを載せてクリックすると欄の検査で止まらない()
        subシナリオ実行("検索条件Test.S_ファンクションキー")
    End Sub

    Public Shared Sub S_ファンクションキー(ByVal frm As mFrmMT0205)
        Dim txt As NnsTextBox.NnsTextBox = CType(Ctl(frm, "txt1日付From"), NnsTextBox.NnsTextBox)
        ' F3 is found by its caption ending in 中止, not by Tag.
        Dim btnF3 As Button = frm.CntFP.Controls.OfType(Of Button).Single(Function(b) b.Text.EndsWith("中止"))
        Dim lst As New List(Of String)
        txt.Focus()
        txt.Text = ""
        ' The incomplete date is typed but the field is not left, so its exit check has not run
        ' yet.
        gsub文字(txt, "2026")
        gsubメッセージ予約(lst)
        ' Moving the pointer onto F3 turns off the text box's exit check, so the click that
        ' follows does not stop on the bad date.
        subマウス(btnF3, WM_MOUSE_ENTER, 0, 0)
        Assert.False(txt.NnsExitCheck)
        subマウス(btnF3, WM_LBUTTONDOWN, 5, 5)
        subマウス(btnF3, WM_LBUTTONUP, 5, 5)
        Assert.Empty(lst)
        ' Clicking F3 raises no message and resets the field to the database system date, e.g.
        ' 20261201 shown as 2026/12/01.
        Assert.Equal(Format(gobjCommDB.mintSYSDATE, "0000/00/00"), txt.Text)
        subマウス(btnF3, WM_MOUSELEAVE, 0, 0)
        ' Leaving the button turns the exit check back on.
        Assert.True(txt.NnsExitCheck)
    End Sub

    <Fact>
    Public Sub コンボで選んだ行のコードと名称が入る()
        subシナリオ実行("検索条件Test.S_コンボ")
    End Sub

    Public Shared Sub S_コンボ(ByVal frm As mFrmMT0205)
        ' 画面定義で２番目に使う項目が店舗なので、店舗のコンボは cboS2
        sub一覧の２行目(CType(Ctl(frm, "cboS2"), ComboBox))
        Assert.Equal({"2", "駅前店"}, fnc名称(frm, "txt3店舗From", "lbl3店舗NmFrom"))
    End Sub

    <Fact>
    Public Sub 移動先店舗のコンボで店舗を選ぶ()
        subシナリオ実行("検索条件Test.S_移動先店舗")
    End Sub

    Public Shared Sub S_移動先店舗_準備()
        ' Replaces the 移動先店舗 entry in the screen definition so that the item is used on the
        ' screen, as the scenario checks with cbo.Visible.
        gsub画面定義変更(",移動先店舗,0,23,0,0,0,0,", ",移動先店舗,1,23,12,564,17,1,")
    End Sub

    Public Shared Sub S_移動先店舗(ByVal frm As mFrmMT0205)
        ' ８番目に使う項目（伝票番号の次）なので cboS8
        Dim cbo As ComboBox = CType(Ctl(frm, "cboS8"), ComboBox)
        Assert.True(cbo.Visible)
        sub一覧の２行目(cbo)
        Assert.Equal({"2", "駅前店"}, fnc名称(frm, "txt23移動先店舗From", "lbl23移動先店舗NmFrom"))
    End Sub

    ''' <summary>コンボの一覧を開き、２行目をクリックします。</summary>
    Private Shared Sub sub一覧の２行目(ByVal cbo As ComboBox)
        ' The list must be dropped down before its list control is clicked.
        cbo.DroppedDown = True
        ' Reads the ComboBox's non-public listbox_ctrl field by reflection to reach the drop-down
        ' list.
        Dim lst As Control = CType(GetType(ComboBox).GetField("listbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(cbo), Control)
        ' y = ItemHeight + 3 lands 3 pixels into the second row, because the first row spans 0 to
        ' ItemHeight − 1; e.g. with ItemHeight 13 the click is at y 16.
        subマウス(lst, WM_LBUTTONDOWN, 5, cbo.ItemHeight + 3)
        subマウス(lst, WM_LBUTTONUP, 5, cbo.ItemHeight + 3)
    End Sub

    <Fact>
    Public Sub ダブルクリックとHomeで開いたカレンダーの日付が入る()
        subシナリオ実行("検索条件Test.S_カレンダー")
    End Sub

    Public Shared Sub S_カレンダー(ByVal frm As mFrmMT0205)
        Dim txtFrom As Control = Ctl(frm, "txt1日付From")
        Dim txtTo As Control = Ctl(frm, "txt1日付To")
        Dim calFrom As MonthCalendar = CType(Ctl(frm, "mclMCalenderFrom"), MonthCalendar)
        Dim calTo As MonthCalendar = CType(Ctl(frm, "mclMCalenderTo"), MonthCalendar)
        ' subカレンダー選択 fails unless the date is drawn, so dates in the current month are used (the
        ' 1st here, the 2nd below).
        Dim dat As Date = New Date(Today.Year, Today.Month, 1)

        txtFrom.Focus()
        ' Sends down, up, double-click, up, the same sequence a real double click produces; the
        ' double click opens the From calendar.
        subマウス(txtFrom, WM_LBUTTONDOWN, 5, 5)
        subマウス(txtFrom, WM_LBUTTONUP, 5, 5)
        subマウス(txtFrom, WM_LBUTTONDBLCLK, 5, 5)
        subマウス(txtFrom, WM_LBUTTONUP, 5, 5)
        Assert.True(calFrom.Visible)
        subカレンダー選択(calFrom, dat)
        ' The backslash makes the slash literal, so the expected text does not depend on the
        ' culture's date separator.
        Assert.Equal(dat.ToString("yyyy\/MM\/dd"), txtFrom.Text)

        ' 終了の欄でも項目のメモが出る
        txtTo.Focus()
        ' The memo label shows the item's hint while the To field has focus as well.
        Assert.Equal("発注日を入力してください。（Home・ダブルクリック:カレンダー）", Ctl(frm, "lblMemo1").Text)
        gsubキー(txtTo, Keys.Home)
        Assert.True(calTo.Visible)
        subカレンダー選択(calTo, dat.AddDays(1))
        Assert.Equal(dat.AddDays(1).ToString("yyyy\/MM\/dd"), txtTo.Text)
    End Sub

    <Fact>
    Public Sub Homeのマスタ検索で選んだコードが入る()
        subシナリオ実行("検索条件Test.S_マスタ検索")
    End Sub

    Public Shared Sub S_マスタ検索(ByVal frm As mFrmMT0205)
        Dim txt As Control = Ctl(frm, "txt3店舗From")
        Dim lst As New List(Of String)
        txt.Focus()
        gsubダイアログ予約(Function(f As Form)
                         Dim lvw As ListView = CType(Ctl(f, "lvw一覧"), ListView)
                         lst.AddRange(lvw.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & ":" & i.SubItems(1).Text))
                         lvw.Items(1).Selected = True
                         CType(Ctl(f, "btnOK"), Button).PerformClick()
                         Return True
                     End Function)
        ' Home opens the master search; the handler collects every row as code:name, then selects
        ' the second row (index 1) and presses OK.
        gsubキー(txt, Keys.Home)
        Assert.Equal({"1:本店", "2:駅前店"}, lst)
        Assert.Equal({"2", "駅前店"}, fnc名称(frm, "txt3店舗From", "lbl3店舗NmFrom"))

        ' 取消のときは何も入らない
        gsub入力(frm, "txt3店舗From", "1")
        txt.Focus()
        ' This handler does not check the form type; it presses Cancel on whatever dialog opens
        ' next.
        gsubダイアログ予約(Function(f As Form)
                         CType(Ctl(f, "btnCancel"), Button).PerformClick()
                         Return True
                     End Function)
        gsubキー(txt, Keys.Home)
        ' Leaving the field lets any name lookup run before the check, which must still show code
        ' 1 and its name.
        frm.SelectNextControl(txt, True, True, True, True)
        Assert.Equal({"1", "本店"}, fnc名称(frm, "txt3店舗From", "lbl3店舗NmFrom"))
    End Sub

    <Fact>
    Public Sub 年月から発注日の範囲を求める()
        subシナリオ実行("検索条件Test.S_年月")
    End Sub

    Public Shared Sub S_年月(ByVal frm As mFrmMT0205)
        Dim txt As Control = Ctl(frm, "txt24年月To")
        Dim lst As New List(Of String)
        gsub入力(frm, "txt24年月From", "202604")
        ' Six digits are shown as yyyy/MM.
        Assert.Equal("2026/04", Ctl(frm, "txt24年月From").Text)
        ' 会社 1 は締日 20：4月度は 3/21 から、5月度は 5/20 まで
        txt.Focus()
        txt.Text = ""
        gsub文字(txt, "202605")
        ' Return in the To month fills the date range: From is the day after the closing day in
        ' the month before the From month, To is the closing day of the To month; with closing day
        ' 20, 2026/04 gives 2026/03/21 and 2026/05 gives 2026/05/20.
        gsubキー(txt, Keys.Return)
        Assert.Equal({"2026/03/21", "2026/05/20"}, fnc名称(frm, "txt1日付From", "txt1日付To"))

        ' 開始より前の終了は範囲にならない
        gsubメッセージ予約(lst)
        txt.Focus()
        txt.Text = ""
        gsub文字(txt, "202603")
        ' 202603 is before the From month 202604, so the not-found message appears and the earlier
        ' dates stay.
        gsubキー(txt, Keys.Return)
        Assert.Equal({"該当データはありませんでした。"}, lst)
        Assert.Equal({"2026/03/21", "2026/05/20"}, fnc名称(frm, "txt1日付From", "txt1日付To"))
    End Sub

    <Fact>
    Public Sub 開始でEnterを押すと終了へ複写して移る()
        subシナリオ実行("検索条件Test.S_複写")
    End Sub

    Public Shared Sub S_複写(ByVal frm As mFrmMT0205)
        Dim txt As Control = Ctl(frm, "txt3店舗From")
        txt.Focus()
        txt.Text = ""
        gsub文字(txt, "2")
        ' Only Return is sent, with no SelectNextControl, so the key alone must copy the value to
        ' To and move focus there.
        gsubキー(txt, Keys.Return)
        Assert.Equal("2", Ctl(frm, "txt3店舗To").Text)
        Assert.Same(Ctl(frm, "txt3店舗To"), frm.ActiveControl)
    End Sub

    <Fact>
    Public Sub 誤りのあるダミー1の終了は大小を調べない()
        subシナリオ実行("検索条件Test.S_ダミー1")
    End Sub

    ''' <summary>画面定義でダミー1（日付の欄）を使うようにします。</summary>
    Public Shared Sub S_ダミー1_準備()
        ' Replaces the ダミー1 entry in the screen definition so that the date field is used on the
        ' screen.
        gsub画面定義変更(",ダミー1,0,28,0,0,0,0,", ",ダミー1,1,28,12,564,17,1,")
    End Sub

    Public Shared Sub S_ダミー1(ByVal frm As mFrmMT0205)
        Dim lst As New List(Of String)
        gsub入力(frm, "txt28ダミー1From", "20261201")
        gsubメッセージ予約(lst)
        ' "2026" is not a full date; the message is read before the correction because the next
        ' input changes it.
        gsub入力(frm, "txt28ダミー1To", "2026")
        Dim strMsg As String = frm.CntFP.mcntFPstrMsg
        gsub入力(frm, "txt28ダミー1To", "20261202")
        Assert.Equal({"入力は 日付 です。"}, lst)
        ' The date error message appeared, but the footer stayed empty, so no From/To comparison
        ' ran on the bad value.
        Assert.True(String.IsNullOrEmpty(strMsg))
    End Sub

    Private Shared Function fnc名称(ByVal frm As Form, ByVal ParamArray strName() As String) As String()
        ' Returns each named control's Text in the order given; Ctl throws if a name matches no
        ' control or more than one.
        Return strName.Select(Function(s) Ctl(frm, s).Text).ToArray
    End Function

    ''' <summary>マウスのメッセージ（位置 x, y）をコントロールの WndProc へ送ります。</summary>
    Private Shared Sub subマウス(ByVal ctl As Control, ByVal intMsg As Integer, ByVal x As Integer, ByVal y As Integer)
        ' wParam is 1 (left button held) for down and double-click, else 0; lParam packs y in the
        ' high 16 bits and x in the low, e.g. x 5, y 16 gives (16 << 16) Or 5 = 1048581.
        Dim m As Message = Message.Create(ctl.Handle, intMsg, New IntPtr(If(intMsg = WM_LBUTTONDOWN OrElse intMsg = WM_LBUTTONDBLCLK, 1, 0)), New IntPtr((y << 16) Or x))
        ' WndProc is Protected, so it is called by reflection, and the message goes through the
        ' control's own handling.
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {m})
    End Sub

    ''' <summary>カレンダーの日付 dat の所をクリックします。</summary>
    Private Shared Sub subカレンダー選択(ByVal cal As MonthCalendar, ByVal dat As Date)
        ' Scans every pixel row by row, up to Width × Height hit tests, and clicks the first point
        ' that is a date cell holding exactly dat.
        For y As Integer = 0 To cal.Height - 1
            For x As Integer = 0 To cal.Width - 1
                Dim hit As MonthCalendar.HitTestInfo = cal.HitTest(x, y)
                If hit.HitArea = MonthCalendar.HitArea.Date AndAlso hit.Time = dat Then
                    subマウス(cal, WM_LBUTTONDOWN, x, y)
                    subマウス(cal, WM_LBUTTONUP, x, y)
                    Exit Sub
                End If
            Next
        Next
        ' Reached only if no pixel showed dat; the failure message names the date.
        Assert.Fail("カレンダーに " & dat & " がありません")
    End Sub

End Class
