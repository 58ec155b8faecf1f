' レポートエンジン DataDynamics.ActiveReports（帳票の基底クラス、文書、プレビュー Viewer とツールバー、
' PDF 出力）の代替実装（stand-in）です。mFrmRptPrint と RptMT0205_Out が使うメンバーだけを持ちます。
' 帳票は Run でページ（ポイント単位で置いた文字と罫線）を作り、同じページを Viewer が画面に、
' Document.Print がプリンターに、PdfExport が PDF（PdfSharpCore）に描きます。
Imports System.Drawing.Printing
Imports PdfSharpCore.Drawing
Imports PdfSharpCore.Fonts
Imports PdfSharpCore.Pdf
Imports 帳票文書 = DataDynamics.ActiveReports.Document
Imports 帳票ツール = DataDynamics.ActiveReports.Toolbar

Namespace DataDynamics.ActiveReports

    ''' <summary>帳票の基底クラス</summary>
    Public MustInherit Class ActiveReport
        Public ReadOnly Property Document As New 帳票文書.Document

        ''' <summary>用紙の大きさ（ポイント、既定は A4 縦）</summary>
        Protected Property PageSize As New SizeF(595.3!, 841.9!)

        Public Sub Run()
            Run(False)
        End Sub

        ''' <summary>ページを作ります。syncDocument が True のときは１ページ目だけを作ります。</summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            Dim pg As 帳票文書.Page
            Document.Pages.Clear()
            Do
                pg = New 帳票文書.Page(PageSize, Document.Pages.Count + 1)
                Document.Pages.Add(pg)
            Loop While fncPage作成(pg) AndAlso Not syncDocument
            Document.subChanged()
        End Sub

        ''' <summary>ページ pg（pg.PageNumber ページ目）を作ります。次のページが要るときは True を返します。</summary>
        Protected MustOverride Function fncPage作成(ByVal pg As 帳票文書.Page) As Boolean
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Document

    ''' <summary>ページに置いた文字（Rect の中に Align で揃える）または罫線（Text が Nothing：Rect の左上から右下へ）</summary>
    Public Class PageItem
        Public Rect As RectangleF
        Public Text As String
        Public FontName As String
        Public FontSize As Single
        Public Align As StringAlignment
    End Class

    ''' <summary>１ページ（位置と大きさはポイント）</summary>
    Public Class Page
        Public ReadOnly Size As SizeF
        Public ReadOnly PageNumber As Integer
        Public ReadOnly Items As New List(Of PageItem)

        Friend Sub New(ByVal szf As SizeF, ByVal intPage As Integer)
            Size = szf
            PageNumber = intPage
        End Sub

        Public Sub subText(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal str As String,
                           ByVal strFont As String, ByVal sngSize As Single, Optional ByVal align As StringAlignment = StringAlignment.Near)
            Items.Add(New PageItem With {.Rect = New RectangleF(x, y, w, h), .Text = str, .FontName = strFont, .FontSize = sngSize, .Align = align})
        End Sub

        Public Sub subLine(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
            Items.Add(New PageItem With {.Rect = RectangleF.FromLTRB(x1, y1, x2, y2)})
        End Sub

        ''' <summary>画面とプリンター（System.Drawing）に sngZoom 倍で描きます。</summary>
        Friend Sub subDraw(ByVal g As Graphics, ByVal sngZoom As Single)
            Dim dicFont As New Dictionary(Of String, Font)
            g.PageUnit = GraphicsUnit.Pixel
            g.ScaleTransform(sngZoom * g.DpiX / 72, sngZoom * g.DpiY / 72)    '1 をポイントに
            Using pen As New Pen(Color.Black, 0.5!), fmt As New StringFormat(StringFormatFlags.NoWrap)
                For Each itm As PageItem In Items
                    If itm.Text Is Nothing Then
                        g.DrawLine(pen, itm.Rect.Left, itm.Rect.Top, itm.Rect.Right, itm.Rect.Bottom)
                    Else
                        Dim strKey As String = itm.FontName & "/" & itm.FontSize
                        If Not dicFont.ContainsKey(strKey) Then dicFont(strKey) = New Font(itm.FontName, itm.FontSize, GraphicsUnit.World)
                        fmt.Alignment = itm.Align
                        g.DrawString(itm.Text, dicFont(strKey), Brushes.Black, itm.Rect, fmt)
                    End If
                Next
            End Using
            For Each fnt As Font In dicFont.Values
                fnt.Dispose()
            Next
        End Sub

        ''' <summary>PDF（PdfSharpCore）に描きます。</summary>
        Friend Sub subDraw(ByVal gfx As XGraphics)
            Dim pen As New XPen(XColors.Black, 0.5)
            Dim fmt As New XStringFormat With {.LineAlignment = XLineAlignment.Near}
            For Each itm As PageItem In Items
                If itm.Text Is Nothing Then
                    gfx.DrawLine(pen, itm.Rect.Left, itm.Rect.Top, itm.Rect.Right, itm.Rect.Bottom)
                Else
                    Dim rect As New XRect(itm.Rect.X, itm.Rect.Y, itm.Rect.Width, itm.Rect.Height)
                    fmt.Alignment = CType(CInt(itm.Align), XStringAlignment)
                    gfx.Save()
                    gfx.IntersectClip(rect)     '画面と同じく枠からはみ出す分は描きません
                    gfx.DrawString(itm.Text, New XFont(itm.FontName, itm.FontSize, XFontStyle.Regular, New XPdfFontOptions(PdfFontEncoding.Unicode)), XBrushes.Black, rect, fmt)
                    gfx.Restore()
                End If
            Next
        End Sub
    End Class

    Public Class PagesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Page)
    End Class

    ''' <summary>帳票の文書（ページの集まり）と、そのページを印刷するプリンター</summary>
    Public Class Document
        Public ReadOnly Property Pages As New PagesCollection
        Public ReadOnly Property Printer As New PrintDocument

        ''' <summary>ページを作り直した（Viewer が表示し直す）</summary>
        Friend Event Changed As EventHandler

        Private mintPrint As Integer        '次に印刷するページ（0 から）
        Private mintPrintLast As Integer    '最後に印刷するページ

        Public Sub New()
            AddHandler Printer.BeginPrint, AddressOf Printer_BeginPrint
            AddHandler Printer.PrintPage, AddressOf Printer_PrintPage
        End Sub

        Friend Sub subChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' 全ページ（プリンターの設定でページ範囲を指定したときはその範囲）を Printer に印刷します。
        ''' showPrintDialog で印刷ダイアログ、showPrintProgressDialog で進捗を表示します。
        ''' 印刷は usePrintingThread にかかわらず呼出し元のスレッドで行います。
        ''' </summary>
        Public Function Print(ByVal showPrintDialog As Boolean, ByVal showPrintProgressDialog As Boolean, ByVal usePrintingThread As Boolean) As Boolean
            If showPrintDialog Then
                Using dlg As New PrintDialog With {.Document = Printer}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return False
                End Using
            End If
            Dim ctl As PrintController = Printer.PrintController
            If showPrintProgressDialog Then Printer.PrintController = New PrintControllerWithStatusDialog(ctl)
            Try
                Printer.Print()
            Finally
                Printer.PrintController = ctl
            End Try
            Return True
        End Function

        Private Sub Printer_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
            mintPrint = 0
            mintPrintLast = Pages.Count - 1
            With Printer.PrinterSettings
                If .PrintRange = PrintRange.SomePages Then
                    mintPrint = Math.Max(.FromPage, 1) - 1
                    mintPrintLast = Math.Min(.ToPage, Pages.Count) - 1
                End If
            End With
        End Sub

        Private Sub Printer_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            If mintPrint <= mintPrintLast Then
                'Mono のプリンター描画は文字を枠に描けないため、ページを 200dpi の画像に描いてから印刷します
                Dim pg As Page = Pages(mintPrint)
                Using bmp As New Bitmap(CInt(pg.Size.Width * 200 / 72), CInt(pg.Size.Height * 200 / 72))
                    bmp.SetResolution(200, 200)
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        pg.subDraw(g, 1)
                    End Using
                    If (bmp.Width > bmp.Height) <> (e.PageBounds.Width > e.PageBounds.Height) Then
                        bmp.RotateFlip(RotateFlipType.Rotate270FlipNone)    '用紙の向きと違うときは 90 度回します
                    End If
                    e.Graphics.PageUnit = GraphicsUnit.Point
                    e.Graphics.DrawImage(bmp, 0, 0, bmp.Width * 72 / 200.0!, bmp.Height * 72 / 200.0!)
                End Using
            End If
            mintPrint += 1
            e.HasMorePages = mintPrint <= mintPrintLast
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal
    End Enum

    ''' <summary>表示の設定（１ページずつ表示します）。CurrentPage は表示中のページ（0 から）です。</summary>
    Public Class ReportViewer
        Private mviewer As Viewer
        Private msngZoom As Single = 1.0!
        Private mintPage As Integer

        Friend Sub New(ByVal viewer As Viewer)
            mviewer = viewer
        End Sub

        Public Property Zoom As Single
            Get
                Return msngZoom
            End Get
            Set(ByVal value As Single)
                msngZoom = value
                mviewer.subRefresh()
            End Set
        End Property

        Public Property CurrentPage As Integer
            Get
                Return mintPage
            End Get
            Set(ByVal value As Integer)
                mintPage = value
                mviewer.subRefresh()
            End Set
        End Property

        ''' <summary>
        ''' ViewType, MultiplePageCols and MultiplePageRows are only stored and never read, so this
        ''' viewer always shows a single page at a time, unlike the ActiveReports viewer, which lays
        ''' out several pages in a grid when set to a multiple-page view.
        ''' </summary>
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    ''' <summary>
    ''' Text and Width are only held here and no contents pane is ever shown in this stub, unlike
    ''' the ActiveReports viewer, which shows a table-of-contents pane of that width beside the
    ''' page.
    ''' </summary>
    Public Class TableOfContents
        Public Property Text As String
        Public Property Width As Integer
    End Class

    ''' <summary>
    ''' プレビュー画面：上にツールバー、その下に表示中のページ。ツールを押すと ToolClick が起き、
    ''' ページ上で押したキーはこのコントロールの KeyDown として渡します。
    ''' 既定のツールは 0 前頁、1 次頁、2 目次、3 ページ番号、4 読込です（目次と読込は mFrmRptPrint が
    ''' 外すので、この代替では働きを持ちません）。
    ''' </summary>
    Public Class Viewer
        Inherits System.Windows.Forms.UserControl

        Public Event ToolClick(ByVal sender As Object, ByVal e As 帳票ツール.ToolClickEventArgs)

        Public ReadOnly Property ReportViewer As ReportViewer
        Public ReadOnly Property TableOfContents As New TableOfContents
        Public ReadOnly Property Toolbar As New 帳票ツール.Toolbar

        Private Const C_前頁 As Integer = 1
        Private Const C_次頁 As Integer = 2
        Private mtool頁 As New 帳票ツール.Tool With {.Id = 4}
        Private mtsp As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private mpnl As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
        Private WithEvents mcnv As New clsPage With {.Name = "頁", .Location = New Point(8, 8), .BackColor = Color.White}
        Private mdoc As 帳票文書.Document

        Public Sub New()
            ReportViewer = New ReportViewer(Me)
            With Toolbar.Tools
                .Add(New 帳票ツール.Button With {.Id = C_前頁, .Caption = "前頁", .ToolTip = "前のページ"})
                .Add(New 帳票ツール.Button With {.Id = C_次頁, .Caption = "次頁", .ToolTip = "次のページ"})
                .Add(New 帳票ツール.Button With {.Id = 3, .Caption = "目次"})
                .Add(mtool頁)
                .Add(New 帳票ツール.Button With {.Id = 5, .Caption = "読込"})
            End With
            AddHandler Toolbar.Tools.Changed, AddressOf subToolbar作成
            mpnl.Controls.Add(mcnv)
            Controls.Add(mpnl)
            Controls.Add(mtsp)
            subToolbar作成()
        End Sub

        Public Property Document As 帳票文書.Document
            Get
                Return mdoc
            End Get
            Set(ByVal value As 帳票文書.Document)
                If mdoc IsNot Nothing Then RemoveHandler mdoc.Changed, AddressOf subDocument_Changed
                mdoc = value
                If mdoc IsNot Nothing Then AddHandler mdoc.Changed, AddressOf subDocument_Changed
                ReportViewer.CurrentPage = 0
            End Set
        End Property

        Private Sub subDocument_Changed(ByVal sender As Object, ByVal e As EventArgs)
            ReportViewer.CurrentPage = 0
        End Sub

        ''' <summary>表示中のページ</summary>
        Friend ReadOnly Property CurrentPage As 帳票文書.Page
            Get
                If mdoc Is Nothing OrElse ReportViewer Is Nothing OrElse ReportViewer.CurrentPage >= mdoc.Pages.Count Then Return Nothing
                Return mdoc.Pages(ReportViewer.CurrentPage)
            End Get
        End Property

        ''' <summary>表示中のページの大きさに合わせて描き直します。</summary>
        Friend Sub subRefresh()
            Dim pg As 帳票文書.Page = CurrentPage
            If pg Is Nothing Then
                mcnv.Size = Size.Empty
                mtool頁.Caption = ""
            Else
                Using g As Graphics = mcnv.CreateGraphics()
                    mcnv.Size = New Size(CInt(pg.Size.Width * ReportViewer.Zoom * g.DpiX / 72), CInt(pg.Size.Height * ReportViewer.Zoom * g.DpiY / 72))
                End Using
                mtool頁.Caption = pg.PageNumber & " / " & mdoc.Pages.Count
            End If
            For Each itm As ToolStripItem In mtsp.Items
                If itm.Tag Is mtool頁 Then itm.Text = mtool頁.Caption
            Next
            mcnv.Invalidate()
        End Sub

        ''' <summary>Toolbar.Tools からツールバーのボタンを作り直します。</summary>
        Private Sub subToolbar作成()
            mtsp.Items.Clear()
            If Toolbar.Font IsNot Nothing Then mtsp.Font = Toolbar.Font
            For Each tool As 帳票ツール.Tool In Toolbar.Tools
                Dim itm As New ToolStripButton(tool.Caption) With {.ToolTipText = tool.ToolTip, .Tag = tool}
                AddHandler itm.Click, AddressOf subTool_Click
                mtsp.Items.Add(itm)
            Next
        End Sub

        Private Sub subTool_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim tool As 帳票ツール.Tool = CType(CType(sender, ToolStripItem).Tag, 帳票ツール.Tool)
            If mdoc IsNot Nothing Then
                If tool.Id = C_前頁 AndAlso ReportViewer.CurrentPage > 0 Then ReportViewer.CurrentPage -= 1
                If tool.Id = C_次頁 AndAlso ReportViewer.CurrentPage < mdoc.Pages.Count - 1 Then ReportViewer.CurrentPage += 1
            End If
            RaiseEvent ToolClick(Me, New 帳票ツール.ToolClickEventArgs(tool))
        End Sub

        Private Sub mcnv_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles mcnv.KeyDown
            OnKeyDown(e)
        End Sub

        Private Sub mcnv_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles mcnv.Paint
            Dim pg As 帳票文書.Page = CurrentPage
            If pg Is Nothing Then Exit Sub
            pg.subDraw(e.Graphics, ReportViewer.Zoom)
        End Sub

        ''' <summary>ページを描く面（キーを受けるためフォーカスを持ちます）</summary>
        Private Class clsPage
            Inherits Control
            Public Sub New()
                SetStyle(ControlStyles.Selectable Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
                TabStop = True
            End Sub
            Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
                Focus()
                MyBase.OnMouseDown(e)
            End Sub
        End Class
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        PushButton
        Button
    End Enum

    Public Class Tool
        Public Property Id As Integer
        Public Property Caption As String
        Public Property ToolTip As String
    End Class

    ''' <summary>
    ''' ImageIndex and ButtonStyle are ignored in this stub: subToolbar作成 builds each
    ''' ToolStripButton from Caption and ToolTip only, so no image is shown, unlike the
    ''' ActiveReports toolbar, which draws the button's image.
    ''' </summary>
    Public Class Button
        Inherits Tool
        Public Property ImageIndex As Integer
        Public Property ButtonStyle As ButtonStyle
    End Class

    ''' <summary>ツールの並び。Insert の位置が数を超えるときは末尾に加えます。</summary>
    Public Class ToolsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Tool)

        Friend Event Changed()

        Public Shadows Sub Insert(ByVal index As Integer, ByVal item As Tool)
            MyBase.Insert(Math.Min(index, Count), item)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Tool)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed()
        End Sub
    End Class

    Public Class Toolbar
        Public Property Font As Font
        Public ReadOnly Property Tools As New ToolsCollection
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As Tool
        Public Sub New(ByVal objTool As Tool)
            Tool = objTool
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Export.Pdf

    <Flags>
    Public Enum PdfPermissions
        None = 0
    End Enum

    ''' <summary>PDF の権限（暗号化はしないので PDF には書きません）</summary>
    Public Class PdfSecurity
        Public Property Permissions As PdfPermissions
    End Class

    ''' <summary>PDF 出力</summary>
    Public Class PdfExport
        Public ReadOnly Property Security As New PdfSecurity

        Shared Sub New()
            GlobalFontSettings.FontResolver = New clsFontResolver
        End Sub

        ''' <summary>文書の全ページを PDF ファイル filePath に書きます。</summary>
        Public Sub Export(ByVal document As 帳票文書.Document, ByVal filePath As String)
            Using pdf As New PdfDocument
                For Each pg As 帳票文書.Page In document.Pages
                    Dim pdfPage As PdfPage = pdf.AddPage()
                    pdfPage.Width = XUnit.FromPoint(pg.Size.Width)
                    pdfPage.Height = XUnit.FromPoint(pg.Size.Height)
                    Using gfx As XGraphics = XGraphics.FromPdfPage(pdfPage)
                        pg.subDraw(gfx)
                    End Using
                Next
                pdf.Save(filePath)
            End Using
        End Sub
    End Class

    ''' <summary>どの書体名（ＭＳ ゴシック など）にも IPA ゴシックを使います。</summary>
    Friend Class clsFontResolver
        Implements IFontResolver

        Private Const C_書体 As String = "IPAGothic"

        Public ReadOnly Property DefaultFontName As String Implements IFontResolver.DefaultFontName
            Get
                Return C_書体
            End Get
        End Property

        ''' <summary>
        ''' isBold and isItalic are ignored as well as familyName, so bold or italic text in the PDF
        ''' comes out in the one regular face, unlike ActiveReports PDF export, which uses the
        ''' styled fonts the report asks for.
        ''' </summary>
        Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo(C_書体)
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
            Return System.IO.File.ReadAllBytes("/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf")
        End Function
    End Class

End Namespace
