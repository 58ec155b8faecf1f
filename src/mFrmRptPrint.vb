' Shows, prints or exports the MT0205 report in an ActiveReports viewer form, with the mode chosen
' by the global gintPrintType. Load first refreshes the system date and the document sequence
' number, since every path logs that number along with the title and staff code. The Shown handler
' then reshapes the viewer toolbar. Both the added buttons and the F1/F9 keys lead either to
' closing the form or to subPRINT_Go.
Imports DataDynamics.ActiveReports.Viewer
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Toolbar
Imports DataDynamics.ActiveReports.Export.Pdf


Public Class mFrmRptPrint
    Const mstrPGMID As String = "mFrmRptPrint"


    Private Sub mFrmRptPrint_get_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gobjCommDB.pfcGetSysdate()
        gobjCommDB.pfcGetRrinrSEQ_999()
        Select Case gintPrintType
            Case 1
                ' The thread only Invokes back onto the UI thread, so the preview report is built
                ' once that thread pumps messages again. By then Load has returned and the preview
                ' log line has already been written.
                Dim th As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf Thread1))
                th.IsBackground = True                      'バックグランドで実行
                th.SetApartmentState(System.Threading.ApartmentState.STA)   'Single Thread
                th.Start()      '別スレッド起動　（非同期処理）
                ' The sequence number is logged as eight digits (123 becomes 00000123). The staff
                ' code has no padding (7 stays 7).
                gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(gstrTitle, "　", "") & "プレビュー ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))
            Case 2
                Dim rpt As New RptMT0205_Out
                Viewer1.Document = rpt.Document
                rpt.Run()      '印刷時 : False, プレビュー時 False
                rpt.Document.Print(True, True, False)
                ' Close does not leave the handler, so the log line below still runs after the
                ' report has been printed.
                Me.Close()
                gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(gstrTitle, "　", "") & "即印字 ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))
            Case 3
                Dim rpt As New RptMT0205_Out
                Viewer1.Document = rpt.Document
                rpt.Run()      '印刷時 : False, プレビュー時 False
                PdfExport1.Export(rpt.Document, gobjCommDB.mstrCSV_Write_File_Name)
                Me.Close()
                gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(gstrTitle, "　", "") & "ＰＤＦ ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))
        End Select
    End Sub

    Private Sub Thread1()
        Viewer1.Invoke(New CreatereportDelegate(AddressOf subCreateRun))
    End Sub
    Public Delegate Sub CreatereportDelegate()
    ''' <summary>
    ''' Runs on the UI thread through Thread1's Invoke. The document is attached to Viewer1 before
    ''' Run, and gintIniTotalPage = 1 selects the first-page-only run.
    ''' </summary>
    Private Sub subCreateRun()
        Dim rpt As New RptMT0205_Out
        Viewer1.Document = rpt.Document
        If gintIniTotalPage = 1 Then
            rpt.Run(True)       '1ページ目のみ False = ANY, True = １P目のみ
        Else
            rpt.Run()       '印刷時 : False, プレビュー時 False
        End If
    End Sub

    Private Sub rptmFrmRptPrint_Shown(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Shown

        With Me
            .StartPosition = FormStartPosition.CenterScreen
            .MaximizeBox = False
            .MinimizeBox = False
            .FormBorderStyle = FormBorderStyle.Fixed3D
            .BringToFront()

            '縮小表示（デフォルト100%）
            .Viewer1.ReportViewer.Zoom = 0.83
            '不要なボタンを削る
            .Viewer1.Toolbar.Tools.RemoveAt(4)        '読込
            ' Index 4 is removed first on purpose, because removing index 2 first would shift the
            ' item at 4 down one place.
            .Viewer1.Toolbar.Tools.RemoveAt(2)        'OutLine
            'Print追加
            Dim btnPrint As New Button

            With btnPrint
                .Caption = "F9 印刷"
                .ToolTip = "印刷"
                .ImageIndex = 1
                .ButtonStyle = ButtonStyle.PushButton
                ' 333 here and 444 below are the Ids that virPrtViewer_ToolClick switches on, so
                ' any change must be made in both places.
                .Id = 333
            End With
            ' Inserting at 20 needs at least 20 tools to remain after the removals. The END button
            ' is inserted afterwards at 2, ahead of the earlier tools.
            .Viewer1.Toolbar.Tools.Insert(20, btnPrint)
            btnPrint = Nothing

            Dim btnEND As New Button
            With btnEND
                .Caption = "F1 終了"
                .ToolTip = "終了"
                .ButtonStyle = ButtonStyle.Button
                .Id = 444
            End With
            .Viewer1.Toolbar.Tools.Insert(2, btnEND)
            btnEND = Nothing


        End With
    End Sub

    Private Sub Viewer1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Viewer1.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                Me.Close()
            Case Keys.F9
                subPRINT_Go()
        End Select
    End Sub

    Private Sub virPrtViewer_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick

        Select Case e.Tool.Id
            Case 333      'Print
                Call subPRINT_Go()
            Case 444      'END
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Opens the system print dialog on the viewer document's printer settings. The form closes
    ''' only when the user confirms, so cancelling leaves the preview open.
    ''' </summary>
    Private Sub subPRINT_Go()
        Me.Refresh()
        Dim oPrintDialog As New PrintDialog()

        '印刷時にWindows印刷ダイアログを表示
        '★PrintDialogコントロールでは部数指定ができない　帳票本体で設定するか
        '  PrintDocumentを生成してPrintDialogコントロールに渡すか
        'ここで設定のため、プレビューを印刷の動作で表示
        'ActiveReportsコントロール印刷拡張メソッドを使う
        '未検討

        oPrintDialog.Document = Viewer1.Document.Printer

        'プレビュー上必要

        oPrintDialog.AllowPrintToFile = False


        'ページ制御は、PrintDocumentではなく帳票でせっていされるものとする。

        'ページ指定が可能とする
        If 1 < Viewer1.Document.Pages.Count Then
            ' A page range is offered only for documents with more than one page, and it defaults
            ' to all pages; a 5-page report proposes 1 to 5.
            oPrintDialog.AllowSomePages = True
            oPrintDialog.PrinterSettings.PrintRange = Printing.PrintRange.SomePages

            'PrintDocument.PageCountは常に 0 コードで任意の開始、終了頁を設定すること
            '印刷ページの初期値を設定
            oPrintDialog.PrinterSettings.FromPage = 1
            '印刷ページの最終ページの初期値を設定

            oPrintDialog.PrinterSettings.ToPage = Viewer1.Document.Pages.Count
        End If

        If oPrintDialog.ShowDialog() = DialogResult.OK Then
            '印刷中はカーソルを砂時計にする
            Cursor = Cursors.WaitCursor
            Me.Refresh()


            Viewer1.Document.Print(False, False, False)

            Cursor = Cursors.Default

            oPrintDialog = Nothing
            Me.Close()
        End If
        oPrintDialog = Nothing


    End Sub

    Private Sub onEndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Me.Close()
    End Sub


End Class
