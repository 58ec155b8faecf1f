Imports System.IO

''' <summary>
''' F8 ＣＳＶ書出し（検索モニター → 保存ダイアログ → 見出し・項目・明細）と F3 中止
''' </summary>
Public Class CSV書出Test

    ''' <summary>
    ''' Shift_JIS is used to read the written CSV back, because the expected lines are compared as
    ''' decoded text.
    ''' </summary>
    Private Shared ReadOnly mencShift_JIS As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")

    ''' <summary>空の出力フォルダ（exe のフォルダの下）</summary>
    Private Shared Function fnc出力先() As String
        Dim strFolder As String = Path.Combine(Application.StartupPath, "試験出力")
        ' The folder is deleted with its contents and then created again, so a file or folder path
        ' left by an earlier scenario cannot satisfy the assertions.
        If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        Directory.CreateDirectory(strFolder)
        Return strFolder
    End Function

    ''' <summary>
    ''' This sets both ends of the order-date range as plain text on the two date boxes.
    ''' </summary>
    Private Shared Sub sub発注日(ByVal frm As mFrmMT0205, ByVal strFrom As String, ByVal strTo As String)
        Ctl(frm, "txt1日付From").Text = strFrom
        Ctl(frm, "txt1日付To").Text = strTo
    End Sub

    <Fact>
    Public Sub F8で範囲の発注明細をCSVに書き出す()
        subシナリオ実行("CSV書出Test.S_CSV書出")
    End Sub

    ''' <summary>
    ''' The range covers only the first two sample days, so three detail rows are expected. Amounts
    ''' in a row are quantity times unit price: for example 12 × 800 = 9600 cost and 12 × 1200 =
    ''' 14400 sale. Each expected data row ends in a trailing comma.
    ''' </summary>
    Public Shared Sub S_CSV書出(ByVal frm As mFrmMT0205)
        Dim strFile As String = Path.Combine(fnc出力先(), "発注.csv")
        sub発注日(frm, "2026/12/01", "2026/12/02")
        ' The target file is registered before F8 is pressed, so the save step that F8 opens
        ' receives this path.
        gsub保存先予約(strFile)
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F8)
        Assert.Equal({"発注一覧(MT0205)",
                      "店舗,店舗名,発注日,仕入先,仕入先名,納品日付,委託,特売,伝票番号,行,担当,部門,商品コード,商品名,数量,原価,原価合計,売価,売価合計,備考1",
                      "1,本店,20261201,100,山田酒販,20261203,直営,通常,1001,1,2,10,4901234567894,純米酒７２０ｍｌ,12,800,9600,1200,14400,定番,",
                      "1,本店,20261201,200,鈴木製菓,20261203,委託,特売,1001,2,2,20,4909876543210,チョコ菓子,24,80,1920,128,3072,,",
                      "2,駅前店,20261202,100,山田酒販,20261204,直営,通常,2001,1,3,10,4901234567894,純米酒７２０ｍｌ,6,800,4800,1200,7200,追加,"},
                     File.ReadAllLines(strFile, mencShift_JIS))
        Assert.Equal("ＣＳＶ書出しが終了しました。", frm.CntFP.mcntFPstrMsg)
    End Sub

    ''' <summary>To の無い項目（店舗）は From と等しい行だけ：該当無しならメッセージ 15、先頭の入力欄へ戻り書き出さない</summary>
    <Fact>
    Public Sub 該当が無ければメッセージ15で書き出さない()
        subシナリオ実行("CSV書出Test.S_該当無し")
    End Sub

    Public Shared Sub S_該当無し_準備()
        ' This runs before the application starts and changes only the last field of the one 店舗
        ' line in the copied screen definition. Replace matches the exact text, so if that line
        ' changes, nothing is replaced.
        gsub画面定義変更(",店舗,1,3,12,100,1,1,3,1,0,,1,", ",店舗,1,3,12,100,1,1,3,1,0,,0,")
    End Sub

    Public Shared Sub S_該当無し(ByVal frm As mFrmMT0205)
        Dim lstMsg As New List(Of String)
        sub発注日(frm, "2026/12/01", "2026/12/01")
        ' In the expected CSV, the first sample day holds only store 1 rows, so store 2 on that
        ' single day matches nothing.
        Ctl(frm, "txt3店舗From").Text = "2"
        ' Focus starts on the date field, so the assertion below shows that the no-data path moved
        ' focus to the store field.
        Ctl(frm, "txt1日付From").Focus()
        gsubメッセージ予約(lstMsg)
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F8)
        Assert.Equal({"該当データはありませんでした。"}, lstMsg)
        Assert.Same(Ctl(frm, "txt3店舗From"), frm.ActiveControl)
        ' The test expects no CSV file name to be recorded.
        Assert.Null(gobjCommDB.mstrCSV_Write_File_Name)
    End Sub

    ''' <summary>次の F8 は前回書き出したフォルダで開き、取消はメッセージ 21、終了時に前回フォルダを設定へ書き戻す</summary>
    <Fact>
    Public Sub 次のF8は前回のフォルダで開く()
        subシナリオ実行("CSV書出Test.S_前回フォルダ")
    End Sub

    Public Shared Sub S_前回フォルダ(ByVal frm As mFrmMT0205)
        Dim strFolder As String = fnc出力先()
        sub発注日(frm, "2026/12/01", "2026/12/10")
        gsub保存先予約(Path.Combine(strFolder, "発注.csv"))
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F8)
        ' Registering Nothing makes the second F8 a cancelled save, which the test expects to show
        ' the cancel message.
        gsub保存先予約(Nothing)
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F8)
        ' After the cancel, the folder from the first F8 must still be remembered.
        Assert.Equal(strFolder, gobjCommDB.mstrCSV_Write_Path)
        Assert.Equal("キャンセルしました。", frm.CntFP.mcntFPstrMsg)
    End Sub

    ''' <summary>
    ''' This runs only after main has returned with no failure recorded. It reads the settings file
    ''' that the application wrote on exit.
    ''' </summary>
    Public Shared Sub S_前回フォルダ_終了後()
        Assert.Contains("<XmlCSV_WRITE_PATHLast>" & Path.Combine(Application.StartupPath, "試験出力") & "</XmlCSV_WRITE_PATHLast>", File.ReadAllText(gstr設定ファイル))
    End Sub

    <Fact>
    Public Sub F3で画面を初期値に戻す()
        subシナリオ実行("CSV書出Test.S_中止")
    End Sub

    Public Shared Sub S_中止(ByVal frm As mFrmMT0205)
        ' The "0000/00/00" custom format inserts slashes between digit groups; for example,
        ' 12345678 becomes "1234/56/78".
        Dim strToday As String = Format(gobjCommDB.mintSYSDATE, "0000/00/00")
        sub発注日(frm, "2026/12/01", "2026/12/10")
        Ctl(frm, "txt3店舗To").Text = "2"
        Ctl(frm, "lbl3店舗NmTo").Text = "駅前店"
        gsubキー(Ctl(frm, "txt1日付From"), Keys.F3)
        ' After F3, both dates are back to the formatted system date, store To is 99999, and the
        ' store name label is empty.
        Assert.Equal({strToday, strToday, "99999", ""}, {Ctl(frm, "txt1日付From").Text, Ctl(frm, "txt1日付To").Text, Ctl(frm, "txt3店舗To").Text, Ctl(frm, "lbl3店舗NmTo").Text})
    End Sub

End Class
