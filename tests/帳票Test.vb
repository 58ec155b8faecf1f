Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions
Imports DataDynamics.ActiveReports

''' <summary>
''' F5 プレビュー・F6 即印字・F7 ＰＤＦ（検索モニター → mFrmRptPrint → 発注一覧の帳票）とログ
''' </summary>
Public Class 帳票Test

    ''' <summary>見本の発注明細（2026/12/01～12/10、２店舗）の帳票の行</summary>
    Private Shared ReadOnly mstr見本行() As String = {
        "1 本店 2026/12/01 100 山田酒販 2026/12/03 直営 通常 1001 1 2 10 4901234567894 純米酒７２０ｍｌ 12 800 9,600 1,200 14,400 定番",
        "1 本店 2026/12/01 200 鈴木製菓 2026/12/03 委託 特売 1001 2 2 20 4909876543210 チョコ菓子 24 80 1,920 128 3,072",
        "2 駅前店 2026/12/02 100 山田酒販 2026/12/04 直営 通常 2001 1 3 10 4901234567894 純米酒７２０ｍｌ 6 800 4,800 1,200 7,200 追加",
        "2 駅前店 2026/12/10 200 鈴木製菓 2026/12/12 直営 特売 2002 1 3 20 4909876543210 チョコ菓子 10 80 800 130 1,300"}
    ''' <summary>
    ''' This is the column-heading line as fncStr行 rebuilds it from the report page.
    ''' </summary>
    Private Const C_項目行 As String = "店舗 店舗名 発注日 仕入先 仕入先名 納品日 委託 特売 伝票番号 行 担当 部門 商品コード 商品名 数量 原価 原価金額 売価 売価金額 備考"

    Private Shared ReadOnly Property gstrログ As String
        Get
            ' This is the log under the exe folder that fncログ reads.
            Return Path.Combine(Application.StartupPath, "LOG", "MT0205.log")
        End Get
    End Property

    ''' <summary>ログを消し、見本に 50 行（駅前店 12/05 の伝票 3000）を足して２ページにします。</summary>
    Private Shared Sub sub準備()
        ' The log is deleted so fncログ sees only this run.
        If File.Exists(gstrログ) Then File.Delete(gstrログ)
        ' generate_series supplies line numbers 1 to 50, each row with quantity 1, cost 800 and
        ' sale 1200. With the 4 samples, the totals become 52 + 50 = 102, 17,120 + 50 × 800 =
        ' 57,120, and 25,972 + 50 × 1,200 = 85,972.
        gsubSQL実行("INSERT INTO hacchu (kaisya, tenpo, s_date, denp, gyo, siire, ndate, tanto, bumon, jan, kosu, dkins, ukins) " &
                    "SELECT 1, 2, 20261205, 3000, g, 100, 20261207, 3, 10, 4901234567894, 1, 800, 1200 FROM generate_series(1, 50) g")
    End Sub

    Private Shared Sub sub発注日(ByVal frm As mFrmMT0205, ByVal strFrom As String, ByVal strTo As String)
        Ctl(frm, "txt1日付From").Text = strFrom
        Ctl(frm, "txt1日付To").Text = strTo
    End Sub

    ''' <summary>ページの文字を行ごと（左から空白で区切って）に</summary>
    Private Shared Function fnc行(ByVal pg As Document.Page) As String()
        ' Text items are grouped by exact Y, each group is ordered by X and joined with spaces,
        ' and groups keep the order of their first item. Items whose Y differs even slightly fall
        ' into separate lines.
        Return pg.Items.Where(Function(i) i.Text IsNot Nothing).GroupBy(Function(i) i.Rect.Y).
            Select(Function(g) String.Join(" ", g.OrderBy(Function(i) i.Rect.X).Select(Function(i) i.Text))).ToArray
    End Function

    ''' <summary>ログの行（mFrmRptPrint, 種類, 文書管理連番, 担当者）</summary>
    Private Shared Function fncログ() As String()
        ' The first 20 characters of each log line are dropped before comparing.
        Return File.ReadAllLines(gstrログ, System.Text.Encoding.GetEncoding("Shift_JIS")).Select(Function(s) s.Substring(20)).ToArray
    End Function

    ''' <summary>印刷されたページを記録する PrintController</summary>
    Private Class cls印刷記録
        Inherits PrintController
        Public mlstPage As New List(Of Bitmap)
        ''' <summary>
        ''' Each printed page gets a fresh bitmap the size of the page bounds. The Graphics returned
        ''' here is what the page is drawn on, so output goes to the bitmap.
        ''' </summary>
        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
            mlstPage.Add(New Bitmap(e.PageBounds.Width, e.PageBounds.Height))
            Return Graphics.FromImage(mlstPage.Last)
        End Function
        ''' <summary>黒く印字された点のあるページ</summary>
        Public Function fnc印字あり(ByVal bmp As Bitmap) As Boolean
            ' The bitmap is locked as 32bpp ARGB, stored as B, G, R, A bytes per pixel. Byte i*4+3
            ' is alpha and byte i*4 is blue. A new bitmap starts with alpha 0, so only drawn,
            ' fully opaque pixels with blue below 128 count.
            Dim dat = bmp.LockBits(New Rectangle(Point.Empty, bmp.Size), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
            Dim byt(dat.Stride * bmp.Height - 1) As Byte
            Runtime.InteropServices.Marshal.Copy(dat.Scan0, byt, 0, byt.Length)
            bmp.UnlockBits(dat)
            Return Enumerable.Range(0, byt.Length \ 4).Any(Function(i) byt(i * 4 + 3) = 255 AndAlso byt(i * 4) < 128)
        End Function
    End Class

    ''' <summary>印刷ダイアログ：ページ範囲を記録し、記録する PrintController で OK</summary>
    Private Shared Sub sub印刷予約(ByVal prt As cls印刷記録, ByVal lst範囲 As List(Of Integer))
        gsubダイアログ予約(Function(f As Form)
                         ' The dialog form's private "owner" field is read through reflection.
                         ' Forms without it, or whose owner is not a PrintDialog, return False and
                         ' wait in the queue.
                         Dim fld = f.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                         If fld Is Nothing OrElse Not TypeOf fld.GetValue(f) Is PrintDialog Then Return False
                         Dim dlg As PrintDialog = CType(fld.GetValue(f), PrintDialog)
                         lst範囲.AddRange({dlg.PrinterSettings.FromPage, dlg.PrinterSettings.ToPage})
                         ' Swapping the controller makes the print run render into bitmaps instead
                         ' of a printer.
                         dlg.Document.PrintController = prt
                         f.DialogResult = DialogResult.OK
                         f.Close()
                         Return True
                     End Function)
    End Sub

    <Fact>
    Public Sub F5でプレビューしF9で印刷する()
        subシナリオ実行("帳票Test.S_プレビュー")
    End Sub

    Public Shared Sub S_プレビュー_準備()
        sub準備()
    End Sub

    ''' <summary>54 行：１ページ目は見出し・項目名・先頭の明細、２ページ目の最後に合計。F9 は 1～2 ページを印刷して閉じる</summary>
    Public Shared Sub S_プレビュー(ByVal frm As mFrmMT0205)
        ' The array starts empty, so if the preview is never seen, the page-count assertion fails
        ' instead of throwing.
        Dim str頁(-1)() As String
        Dim prt As New cls印刷記録
        Dim lst範囲 As New List(Of Integer)
        sub発注日(frm, "2026/12/01", "2026/12/10")
        gsubダイアログ予約(Function(f As Form)
                         If Not TypeOf f Is mFrmRptPrint Then Return False
                         Dim vwr = CType(Ctl(f, "Viewer1"), Viewer.Viewer)
                         ' The handler returns False until the viewer has pages, so it retries on
                         ' a later tick.
                         If vwr.Document Is Nothing OrElse vwr.Document.Pages.Count = 0 Then Return False
                         str頁 = vwr.Document.Pages.Select(Function(pg) fnc行(pg)).ToArray
                         ' BeginInvoke presses F9 after this handler has returned True and been
                         ' dequeued, so the print handler queued next answers the print dialog.
                         f.BeginInvoke(Sub() gsubキー(Ctl(f, "頁"), Keys.F9))
                         Return True
                     End Function)
        ' The print handler is queued second because the print dialog opens after the preview.
        sub印刷予約(prt, lst範囲)
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F5)

        Assert.Equal(2, str頁.Length)
        Assert.Equal({"発注一覧", "作成日 " & Format(gobjCommDB.mintSYSDATE, "0000/00/00") & " 1 頁", C_項目行}, str頁(0).Take(3))
        Assert.Equal(mstr見本行.Take(3), str頁(0).Skip(3).Take(3))
        ' The fourth line on page 1 is the first inserted row, which sorts between the two
        ' remaining store 2 samples.
        Assert.Equal("2 駅前店 2026/12/05 100 山田酒販 2026/12/07 直営 通常 3000 1 3 10 4901234567894 純米酒７２０ｍｌ 1 800 800 1,200 1,200", str頁(0)(6))
        ' There are 54 detail rows (4 samples + 50 inserted). Page 1 holds 3 heading lines and 45
        ' rows, so page 2 holds the other 9 and the total.
        Assert.Equal(3 + 45, str頁(0).Length)
        Assert.Equal({mstr見本行(3), "合計 102 57,120 85,972"}, str頁(1).Skip(str頁(1).Length - 2))
        ' The print dialog offered pages 1 to 2, and two pages were rendered.
        Assert.Equal({1, 2, 2}, {lst範囲(0), lst範囲(1), prt.mlstPage.Count})
        Assert.True(prt.mlstPage.All(AddressOf prt.fnc印字あり))
        Assert.Equal({"mFrmRptPrint,発注一覧プレビュー ,文書管理連番 :00000001,担当者 : 1"}, fncログ())
    End Sub

    <Fact>
    Public Sub 設定が1ページならプレビューは1ページ目だけ()
        subシナリオ実行("帳票Test.S_先頭頁")
    End Sub

    Public Shared Sub S_先頭頁_準備()
        sub準備()
        ' Setting this value to 1 in the copied settings limits the preview to one page.
        gsub設定変更("XmlTotalPage", "1")
    End Sub

    ''' <summary>１ページ目だけを作り、終了ボタンで閉じる</summary>
    Public Shared Sub S_先頭頁(ByVal frm As mFrmMT0205)
        Dim int頁 As Integer
        sub発注日(frm, "2026/12/01", "2026/12/10")
        gsubダイアログ予約(Function(f As Form)
                         If Not TypeOf f Is mFrmRptPrint Then Return False
                         Dim vwr = CType(Ctl(f, "Viewer1"), Viewer.Viewer)
                         If vwr.Document Is Nothing OrElse vwr.Document.Pages.Count = 0 Then Return False
                         int頁 = vwr.Document.Pages.Count
                         ' Single throws if the viewer has no single ToolStrip or no single "F1
                         ' 終了" item. That exception is recorded through the dialog handler's
                         ' catch.
                         vwr.Controls.OfType(Of ToolStrip).Single.Items.Cast(Of ToolStripItem).Single(Function(i) i.Text = "F1 終了").PerformClick()
                         Return True
                     End Function)
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F5)
        Assert.Equal(1, int頁)
    End Sub

    <Fact>
    Public Sub F6で既定のプリンターに印刷する()
        subシナリオ実行("帳票Test.S_即印字")
    End Sub

    Public Shared Sub S_即印字_準備()
        sub準備()
    End Sub

    Public Shared Sub S_即印字(ByVal frm As mFrmMT0205)
        Dim prt As New cls印刷記録
        Dim lst範囲 As New List(Of Integer)
        sub発注日(frm, "2026/12/01", "2026/12/10")
        ' This handler answers any print dialog that F6 opens and routes its pages into the
        ' recorder; the page range is not asserted here.
        sub印刷予約(prt, lst範囲)
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F6)
        Assert.Equal(2, prt.mlstPage.Count)
        Assert.True(prt.mlstPage.All(AddressOf prt.fnc印字あり))
        Assert.Equal({"mFrmRptPrint,発注一覧即印字 ,文書管理連番 :00000001,担当者 : 1"}, fncログ())
    End Sub

    <Fact>
    Public Sub F7で発注一覧をPDFに書き出す()
        subシナリオ実行("帳票Test.S_PDF")
    End Sub

    ''' <summary>文書管理連番は 41 まで使用済み</summary>
    Public Shared Sub S_PDF_準備()
        If File.Exists(gstrログ) Then File.Delete(gstrログ)
        ' After setval to 41, the next nextval returns 42, which is the serial expected in the
        ' log.
        gsubSQL実行("SELECT setval('seq_999', 41)")
    End Sub

    Public Shared Sub S_PDF(ByVal frm As mFrmMT0205)
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "MT0205試験.pdf")
        If File.Exists(strFile) Then File.Delete(strFile)
        sub発注日(frm, "2026/12/01", "2026/12/10")
        gsub保存先予約(strFile)
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F7)

        ' pdftotext with -layout writes the text to standard output ("-"), which is read fully
        ' before waiting.
        Dim prc As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & strFile & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Runs of whitespace collapse to one space, and blank lines are dropped, so the lines
        ' compare like the report rows.
        Dim str行() As String = prc.StandardOutput.ReadToEnd.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).
            Select(Function(s) Regex.Replace(s, "\s+", " ").Trim).Where(Function(s) s <> "").ToArray
        prc.WaitForExit()
        ' Without sub準備, only the 4 samples remain. That gives quantity 12+24+6+10 = 52, cost
        ' 9,600+1,920+4,800+800 = 17,120, and sale 14,400+3,072+7,200+1,300 = 25,972.
        Assert.Equal({"作成日 " & Format(gobjCommDB.mintSYSDATE, "0000/00/00") & " 発注一覧 1 頁", C_項目行}.Concat(mstr見本行).Concat({"合計 52 17,120 25,972"}), str行)
        Assert.Equal({"mFrmRptPrint,発注一覧ＰＤＦ ,文書管理連番 :00000042,担当者 : 1"}, fncログ())
    End Sub

    <Fact>
    Public Sub 該当が無ければ帳票を開かない()
        subシナリオ実行("帳票Test.S_該当無し")
    End Sub

    Public Shared Sub S_該当無し_準備()
        If File.Exists(gstrログ) Then File.Delete(gstrログ)
    End Sub

    Public Shared Sub S_該当無し(ByVal frm As mFrmMT0205)
        Dim lstMsg As New List(Of String)
        ' No sample or inserted row falls in this range.
        sub発注日(frm, "2027/01/01", "2027/01/31")
        For Each key As Keys In {Keys.F5, Keys.F6, Keys.F7}
            ' A message collector is registered for each key, since each key is expected to show
            ' one message.
            gsubメッセージ予約(lstMsg)
            gsubキー(Ctl(frm, "txt1日付From"), key)
        Next
        Assert.Equal(Enumerable.Repeat("該当データはありませんでした。", 3), lstMsg)
        ' With no report opened, nothing may be logged.
        Assert.False(File.Exists(gstrログ))
    End Sub

End Class
