Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' 発注一覧の帳票（A4 横）
''' gDBTableM の明細をプログラムが並べた順に１行ずつ印字し、最後に数量・原価金額・売価金額の合計を
''' 印字します。各ページの頭にタイトル、作成日、ページ番号と項目名（帳票ヘッダー項目）を印字します。
''' </summary>
Public Class RptMT0205_Out
    Inherits ActiveReport

#Region "定数定義"
    Private Const C_書体 As String = "ＭＳ ゴシック"
    Private Const C_文字 As Single = 7          '明細の文字の大きさ（ポイント）
    ''' <summary>
    ''' Each row, header and detail alike, takes 11 points of height. The Y position moves down by
    ''' this amount per detail row.
    ''' </summary>
    Private Const C_行高 As Single = 11
    Private Const C_左端 As Single = 28
    Private Const C_上端 As Single = 28
    ''' <summary>
    ''' A row is printed only while its bottom stays at or above 567, out of a page height of 595.3.
    ''' </summary>
    Private Const C_下端 As Single = 567
    Private Const C_間隔 As Single = 4          '項目の間

    '項目の幅（ポイント）と右寄せ（コード・数値）：帳票ヘッダー項目の 1 ～ 20 の順
    Private ReadOnly mint幅() As Integer = {20, 50, 38, 24, 50, 38, 18, 18, 30, 14, 34, 32, 48, 76, 28, 34, 42, 34, 42, 40}
    ''' <summary>
    ''' This array runs in parallel with mint幅. Every item array passed to sub行印字 must hold at least
    ''' 20 entries in the same column order.
    ''' </summary>
    Private ReadOnly mbln右寄せ() As Boolean = {True, False, False, True, False, False, False, False, True, True, False, False, False, False, True, True, True, True, True, False}
#End Region

#Region "メンバー変数定義"
    ''' <summary>
    ''' This and the three totals carry over from one page to the next. Only page 1 resets them.
    ''' </summary>
    Private mintRow As Integer          '次に印字する明細
    Private mdec数量 As Decimal
    Private mdec原価金額 As Decimal
    Private mdec売価金額 As Decimal
#End Region

    Public Sub New()
        ' The values are width and height in points.
        PageSize = New SizeF(841.9!, 595.3!)   'A4 横
    End Sub

#Region "ページ作成"
    ''' <summary>
    ''' １ページ分の明細を印字します。明細か合計が残るときは True（次ページ）を返します。
    ''' </summary>
    Protected Overrides Function fncPage作成(ByVal pg As Page) As Boolean
        Dim sngY As Single

        ' Resetting only on page 1 lets the totals and the row position build up across later
        ' pages. A report that is run again starts over from page 1.
        If pg.PageNumber = 1 Then
            mintRow = 0
            mdec数量 = 0
            mdec原価金額 = 0
            mdec売価金額 = 0
        End If

        sngY = fncヘッダー印字(pg)
        ' Details start at Y 71 (28 + 30 + 11 + 2). The last Y that still passes is 555, since 555
        ' + 11 = 566. That gives 45 detail rows per page.
        Do While mintRow < gDBTableM.Rows.Count AndAlso sngY + C_行高 <= C_下端
            sub明細印字(pg, sngY, gDBTableM.Rows(mintRow))
            mintRow = mintRow + 1
            sngY = sngY + C_行高
        Loop
        ' When the detail rows are all printed but the totals row does not fit, True is returned.
        ' The next page then prints only the header and the totals.
        If mintRow < gDBTableM.Rows.Count OrElse sngY + C_行高 > C_下端 Then
            Return True
        End If

        '合計
        pg.subLine(C_左端, sngY, C_左端 + fnc全幅(), sngY)
        ' Blank items leave those columns empty. The label and the three sums line up under the
        ' 数量, 原価金額 and 売価金額 detail columns.
        sub行印字(pg, sngY + 1, {"", "", "", "", "", "", "", "", "", "", "", "", "", "合計",
                  Format(mdec数量, "#,##0.##"), "", Format(mdec原価金額, "#,##0.##"), "", Format(mdec売価金額, "#,##0.##"), ""})
        Return False
    End Function

    ''' <summary>
    ''' タイトル、作成日、ページ番号と項目名を印字し、明細を始める位置を返します。
    ''' </summary>
    Private Function fncヘッダー印字(ByVal pg As Page) As Single
        Dim sngY As Single = C_上端 + 30

        pg.subText(C_左端, C_上端, fnc全幅(), 20, gstrTitle, C_書体, 14, StringAlignment.Center)
        ' The integer yyyymmdd value gets slashes from the literal pattern.
        pg.subText(C_左端, C_上端 + 8, 200, 12, "作成日 " & Format(gobjCommDB.mintSYSDATE, "0000/00/00"), C_書体, 8)
        pg.subText(C_左端 + fnc全幅() - 100, C_上端 + 8, 100, 12, pg.PageNumber & " 頁", C_書体, 8, StringAlignment.Far)

        pg.subLine(C_左端, sngY - 2, C_左端 + fnc全幅(), sngY - 2)
        With gudt帳票ヘッダー項目Data(1)
            sub行印字(pg, sngY, { .mstrHeaderNm1, .mstrHeaderNm2, .mstrHeaderNm3, .mstrHeaderNm4, .mstrHeaderNm5,
                      .mstrHeaderNm6, .mstrHeaderNm7, .mstrHeaderNm8, .mstrHeaderNm9, .mstrHeaderNm10,
                      .mstrHeaderNm11, .mstrHeaderNm12, .mstrHeaderNm13, .mstrHeaderNm14, .mstrHeaderNm15,
                      .mstrHeaderNm16, .mstrHeaderNm17, .mstrHeaderNm18, .mstrHeaderNm19, .mstrHeaderNm20})
        End With
        pg.subLine(C_左端, sngY + C_行高, C_左端 + fnc全幅(), sngY + C_行高)
        ' With the title band above it, this returns 71.
        Return sngY + C_行高 + 2
    End Function

    ''' <summary>
    ''' 明細１行（ＣＳＶと同じ値。名称は読み込んだマスタから、無ければ 未登録）を印字して合計に加えます。
    ''' </summary>
    Private Sub sub明細印字(ByVal pg As Page, ByVal sngY As Single, ByVal rowM As DataRow)
        ' Both amounts are unit price × quantity, worked out in Decimal. The same figures are
        ' added to the totals below.
        Dim dec数量 As Decimal = CDec(rowM("KOSU"))
        Dim dec原価金額 As Decimal = CDec(rowM("DKINS")) * dec数量
        Dim dec売価金額 As Decimal = CDec(rowM("UKINS")) * dec数量

        ' The codes are converted to Integer to match the Integer CD key that subGetTenpoNM and
        ' subGetSiireNM give those tables.
        sub行印字(pg, sngY, {rowM("TENPO").ToString, fnc名称(gdtbTenpo, CType(rowM("TENPO"), Integer)),
                  Format(CLng(rowM("S_DATE")), "0000/00/00"),
                  rowM("SIIRE").ToString, fnc名称(gdtbSiire, CType(rowM("SIIRE"), Integer)),
                  Format(CLng(rowM("NDATE")), "0000/00/00"),
                  If(CType(rowM("ITAK"), Integer) = 0, "直営", "委託"),
                  If(CType(rowM("TOKUBAI"), Integer) = 0, "通常", "特売"),
                  rowM("DENP").ToString, rowM("GYO").ToString,
                  rowM("TANTO").ToString, rowM("BUMON").ToString,
                  rowM("JAN").ToString, If(IsDBNull(rowM("JANNM")), "未登録", rowM("JANNM").ToString),
                  Format(dec数量, "#,##0.##"), Format(CDec(rowM("DKINS")), "#,##0.##"), Format(dec原価金額, "#,##0.##"),
                  Format(CDec(rowM("UKINS")), "#,##0.##"), Format(dec売価金額, "#,##0.##"), rowM("MEMO1").ToString})

        mdec数量 = mdec数量 + dec数量
        mdec原価金額 = mdec原価金額 + dec原価金額
        mdec売価金額 = mdec売価金額 + dec売価金額
    End Sub

    ''' <summary>
    ''' 20 項目を１行に並べて印字します。
    ''' </summary>
    Private Sub sub行印字(ByVal pg As Page, ByVal sngY As Single, ByVal strItem() As String)
        ' X moves on by width + 4 even for a blank item, so the columns stay aligned.
        Dim sngX As Single = C_左端
        For intI As Integer = 0 To mint幅.Length - 1
            If strItem(intI) <> "" Then
                pg.subText(sngX, sngY, mint幅(intI), C_行高, strItem(intI), C_書体, C_文字, If(mbln右寄せ(intI), StringAlignment.Far, StringAlignment.Near))
            End If
            sngX = sngX + mint幅(intI) + C_間隔
        Next
    End Sub

    ''' <summary>
    ''' The sum of the 20 widths is 710, plus 19 gaps × 4 = 76, giving 786. The right edge is
    ''' therefore 28 + 786 = 814, which fits within 841.9.
    ''' </summary>
    Private Function fnc全幅() As Single
        ' Starting at minus one gap leaves n items with only n - 1 gaps between them.
        Dim sngW As Single = -C_間隔
        For Each intW As Integer In mint幅
            sngW = sngW + intW + C_間隔
        Next
        Return sngW
    End Function

    ''' <summary>
    ''' コードの名称（コードの型は表のキーに合わせて渡します）
    ''' </summary>
    Private Function fnc名称(ByVal dtb As DataTable, ByVal objCD As Object) As String
        ' A single value works only because these tables have a one-column primary key. A code not
        ' found there yields 未登録.
        Dim rowName As DataRow = dtb.Rows.Find(objCD)
        If rowName Is Nothing Then
            Return "未登録"
        End If
        Return rowName.Item("NM").ToString
    End Function
#End Region

End Class
