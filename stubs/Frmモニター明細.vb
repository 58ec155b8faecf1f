' 社内ライブラリ Frmモニター明細（検索モニター：条件でデータベースを検索して明細・合計を返す画面）の
' 代替実装（stand-in）です。扱う表は発注明細（テーブル区分 33、stubs/db の hacchu）です。
Imports Npgsql
Imports clsCommDB

Namespace Frmモニター明細

    Public Class mFrmモニター明細
        Inherits System.Windows.Forms.Form

        Public Structure 基本項目
            Public intOrderBy As Integer
            Public blnWhereFlag As Boolean
            Public lngFrom As Long
            Public lngTo As Long
        End Structure

        Public Structure 取得項目
            Public blnGetFlag As Boolean
        End Structure

        Public gcnnMate As NpgsqlConnection
        Public gPara基本() As 基本項目
        Public gPara取得M() As 取得項目
        Public gPara取得T() As 取得項目
        Public gintBaraType As Integer
        Public gintTABLE As Integer
        Public gblnGeT明細 As Boolean
        Public gblnGet合計 As Boolean
        Public gblnFrmDisp As Boolean

        Public gdtbOutTableM As New DataTable
        Public gdtbOutTableT As New DataTable
        Public gintRowCoM As Integer
        Public gintRowCoT As Integer

        ''' <summary>条件の番号 → 発注明細の列（ここに無い項目は発注明細の条件になりません）</summary>
        Private Shared ReadOnly mdic発注列 As New Dictionary(Of Integer, String) From {
            {1, "s_date"}, {2, "s_time"}, {3, "tenpo"}, {4, "dbnri"}, {5, "bunri"}, {6, "bumon"}, {7, "siire"},
            {8, "maker"}, {9, "class"}, {10, "jan"}, {11, "tanto"}, {19, "furikae"}, {20, "denp"},
            {21, "tokubai"}, {22, "itak"}, {26, "ndate"}, {37, "tokukbn"}}

        ''' <summary>明細：名称は各行の会社のマスタから（商品は店舗＋JAN）</summary>
        Private Const C_明細SQL As String =
            "SELECT h.tenpo AS ""TENPO"", t.nm AS ""TENPONM"", h.s_date AS ""S_DATE"", h.siire AS ""SIIRE"", s.nm AS ""SIIRENM"", " &
            "h.ndate AS ""NDATE"", h.itak AS ""ITAK"", h.tokubai AS ""TOKUBAI"", h.denp AS ""DENP"", h.gyo AS ""GYO"", " &
            "h.tanto AS ""TANTO"", h.bumon AS ""BUMON"", h.jan AS ""JAN"", y.nm AS ""JANNM"", h.kosu AS ""KOSU"", " &
            "h.dkins AS ""DKINS"", h.dkins * h.kosu AS ""DKEI"", h.ukins AS ""UKINS"", h.ukins * h.kosu AS ""UKEI"", h.memo1 AS ""MEMO1"" " &
            "FROM hacchu h LEFT JOIN tenpo t ON t.kaisya = h.kaisya AND t.cd = h.tenpo " &
            "LEFT JOIN siire s ON s.kaisya = h.kaisya AND s.cd = h.siire " &
            "LEFT JOIN syohn y ON y.kaisya = h.kaisya AND y.tenpo = h.tenpo AND y.cd = h.jan WHERE true"

        ''' <summary>合計：数量・原価金額・売価金額の１行（該当が無ければ行無し）</summary>
        Private Const C_合計SQL As String =
            "SELECT sum(h.kosu) AS ""KOSU"", sum(h.dkins * h.kosu) AS ""DKEI"", sum(h.ukins * h.kosu) AS ""UKEI"" FROM hacchu h WHERE true"

        Private WithEvents mbtn中止 As New Button With {.Text = "中止", .Location = New Point(80, 48), .Size = New Size(80, 28)}
        Private mbln中止 As Boolean
        Private WithEvents mtmr検索 As New Timer With {.Interval = 50}
        Private mtsk検索 As Threading.Tasks.Task
        Private mdtbM As DataTable
        Private mdtbT As DataTable

        Public Sub New()
            Me.Text = "モニター"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.ControlBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.ClientSize = New Size(240, 90)
            Me.Controls.Add(New Label With {.Text = "検索中...", .AutoSize = True, .Location = New Point(20, 16)})
            Me.Controls.Add(mbtn中止)
        End Sub

        ''' <summary>条件の配列を新しく作ります。</summary>
        Public Sub subPara_new()
            ReDim gPara基本(40)
            ReDim gPara取得M(60)
            ReDim gPara取得T(60)
        End Sub

        ''' <summary>表示されたら（ShowDialog のたびに）検索を始めます。</summary>
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Me.Visible Then
                sub検索()
            End If
        End Sub

        Private Sub mbtn中止_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mbtn中止.Click
            mbln中止 = True
            mbtn中止.Enabled = False
        End Sub

        ''' <summary>
        ''' 条件で発注明細の検索を始めます。中止されたときは件数を負にします。
        ''' </summary>
        Private Sub sub検索()
            Dim lstPara As New List(Of Object)
            Dim strWhere As String = fncWhere(lstPara)

            mdtbM = New DataTable
            mdtbT = New DataTable
            mbln中止 = False
            mbtn中止.Enabled = True
            mtsk検索 = Threading.Tasks.Task.Run(
                Sub()
                    If gblnGeT明細 Then fncFill(gcnnMate, mdtbM, C_明細SQL & strWhere & fncOrderBy(), lstPara.ToArray)
                    If gblnGet合計 Then fncFill(gcnnMate, mdtbT, C_合計SQL & strWhere & " HAVING count(*) > 0", lstPara.ToArray)
                End Sub)
            mtmr検索.Start()
        End Sub

        ''' <summary>検索が終わったら明細・合計と件数を設定して閉じます（タイマーで終わりを待ちます）。</summary>
        Private Sub mtmr検索_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mtmr検索.Tick
            If Not mtsk検索.IsCompleted Then Exit Sub
            mtmr検索.Stop()
            mtsk検索.Wait()
            gdtbOutTableM = mdtbM
            gdtbOutTableT = mdtbT
            gintRowCoM = mdtbM.Rows.Count
            gintRowCoT = mdtbT.Rows.Count
            If mbln中止 Then
                gintRowCoM = -1
                gintRowCoT = -1
            End If
            Me.DialogResult = DialogResult.OK     '閉じる（Mono は他のモーダル画面が前面にあると Close を受け付けないため）
        End Sub

        ''' <summary>
        ''' 条件：blnWhereFlag の項目は From～To の範囲、To の無い指定項目（From = To）は From と等しい行
        ''' （値 0 の指定は未指定と区別できないので条件にしません）。値は @p0, @p1 ... で渡します。
        ''' </summary>
        Private Function fncWhere(ByVal lstPara As List(Of Object)) As String
            Dim strWhere As String = ""
            For Each kv As KeyValuePair(Of Integer, String) In mdic発注列
                With gPara基本(kv.Key)
                    If .blnWhereFlag Then
                        strWhere &= " AND h." & kv.Value & " BETWEEN @p" & lstPara.Count & " AND @p" & lstPara.Count + 1
                        lstPara.Add(.lngFrom)
                        lstPara.Add(.lngTo)
                    ElseIf .lngFrom <> 0 Then
                        strWhere &= " AND h." & kv.Value & " = @p" & lstPara.Count
                        lstPara.Add(.lngFrom)
                    End If
                End With
            Next
            Return strWhere
        End Function

        ''' <summary>並び順：intOrderBy の小さい順（0 は並びに使いません）</summary>
        Private Function fncOrderBy() As String
            Dim lstKey As New List(Of Integer)(mdic発注列.Keys)
            Dim strOrder As String = ""
            lstKey.RemoveAll(Function(i) gPara基本(i).intOrderBy = 0)
            lstKey.Sort(Function(a, b) gPara基本(a).intOrderBy.CompareTo(gPara基本(b).intOrderBy))
            For Each intKey As Integer In lstKey
                strOrder &= If(strOrder = "", " ORDER BY h.", ", h.") & mdic発注列(intKey)
            Next
            Return strOrder
        End Function

    End Class

End Namespace
