' Handles the function keys, the staff check and the focus-leave checks of a search-and-output
' form. A key press first resets the progress bar and message line. It then closes, clears, opens
' the settings, checks the staff, or runs one of four output keys. An output key is refused unless
' no error is flagged and the header staff equals the confirmed one. Otherwise fcGet_Exec copies
' the on-screen conditions into the monitor form's parameter arrays, shows that form to search and
' re-sorts the master rows it returns; only a nonzero count reaches the report form, PDF or CSV
' writer. The focus-leave checks, the staff check and the home-key lookup all set and clear the
' shared flags mblnERR_On and mblnChk_Cancel.
Imports MT0205.ModMT0205_Main

Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

#Region "メンバー変数定義"
    '他画面で変更された時
    '入力用テキストボックス
#End Region

#Region "項目数"

#End Region

#Region "コントロール"
    'コントロールのオーナー宣言
#End Region

#Region "ファンクションキー押下時の処理"
    ''' <summary>
    ''' Keys: 1 closes, 3 clears, 5 previews, 6 prints, 7 writes a PDF, 8 writes a CSV, 13 checks the
    ''' staff and 17 opens the settings. The
    ''' progress bar and the message line are reset before any of them runs.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        ' A new report form is built on every key press. Only the preview, print and PDF paths
        ' show and dispose it, and each sets gintPrintType first: 1, 2 and 3.
        Dim ofrmPrint As New mFrmRptPrint               '//帳票作成用フォーム
        Dim intRtn As Integer           '//ＰＤＦ書出し用
        ' The function-key panel is stored in the shared gcntFP before any branch runs.
        gcntFP = Me.CntFP
        ' Each value is set before its cntsubFP_Disp call so the redraw shows it: area 6 holds the
        ' bar, area 5 the message.
        Me.CntFP.mcntFPintPbar(1) = 0
        Me.CntFP.cntsubFP_Disp(6)
        Me.CntFP.mcntFPstrMsg = ""
        Me.CntFP.cntsubFP_Disp(5)
        ' The key code is compared with the named key constants in turn. A code matching none does
        ' nothing beyond the reset above.
        If e = F終了 Then
            Me.Close()                      'screen close
        ElseIf e = F中止 Then
            sub画面初期化()                 '//クリアー
        ElseIf e = F印刷 Then               '//プレビュー
            ' While the error flag is set, or the staff in the header is not the one subTANTO_OK
            ' confirmed, output is refused and message 17 is shown.
            If mblnERR_On Or CntHP.mcntHP_NAME(8) <> Format(glngIni担当者, "00000") Then
                With gobjCommDB
                    If .FncGET_MSG(17, 17) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
            Else
                ' The chosen sort order goes into gintRbnFlag. If no radio button is checked, the
                ' previous value is kept.
                If rbn1_1.Checked Then
                    gintRbnFlag = 1             '//店舗順
                ElseIf rbn2_1.Checked Then
                    gintRbnFlag = 2             '//酒級順
                ElseIf rbn3_1.Checked Then
                    gintRbnFlag = 3             '//スリップ順
                ElseIf rbn4_1.Checked Then
                    gintRbnFlag = 4             '//レジ順
                End If
                ' subSearch_Syori leaves mdecRec_Cnt at the master plus detail row count. It
                ' leaves 0 when the search is interrupted or finds no master rows, so a zero skips
                ' the report form.
                Call subSearch_Syori()
                If mdecRec_Cnt > 0 Then
                    gintPrintType = 1
                    ' ShowDialog blocks until the report form closes, and the form is then
                    ' disposed.
                    ofrmPrint.ShowDialog()
                    ofrmPrint.Dispose()
                    ofrmPrint = Nothing
                End If
            End If

        ElseIf e = F即印刷 Then               '//印刷
            ' Same guard as the preview branch. The comparison is textual, so with glngIni担当者 = 42
            ' the header must read "00042"; "42" is refused.
            If mblnERR_On Or CntHP.mcntHP_NAME(8) <> Format(glngIni担当者, "00000") Then
                With gobjCommDB
                    If .FncGET_MSG(17, 17) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
            Else
                If rbn1_1.Checked Then
                    gintRbnFlag = 1             '//店舗順
                ElseIf rbn2_1.Checked Then
                    gintRbnFlag = 2             '//酒級順
                ElseIf rbn3_1.Checked Then
                    gintRbnFlag = 3             '//スリップ順
                ElseIf rbn4_1.Checked Then
                    gintRbnFlag = 4             '//レジ順
                End If
                Call subSearch_Syori()
                If mdecRec_Cnt > 0 Then
                    ' Same steps as the preview branch, except that gintPrintType is 2.
                    gintPrintType = 2
                    ofrmPrint.ShowDialog()
                    ofrmPrint.Dispose()
                    ofrmPrint = Nothing
                End If
            End If

        ElseIf e = FＰＤＦ Then               '//ＰＤＦ書出し
            If mblnERR_On Or CntHP.mcntHP_NAME(8) <> Format(glngIni担当者, "00000") Then
                With gobjCommDB
                    If .FncGET_MSG(17, 17) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
            Else
                If rbn1_1.Checked Then
                    gintRbnFlag = 1             '//店舗順
                ElseIf rbn2_1.Checked Then
                    gintRbnFlag = 2             '//酒級順
                ElseIf rbn3_1.Checked Then
                    gintRbnFlag = 3             '//スリップ順
                ElseIf rbn4_1.Checked Then
                    gintRbnFlag = 4             '//レジ順
                End If
                Call subSearch_Syori()
                If mdecRec_Cnt > 0 Then

                    ' Rows were found, so message 28 is shown while the file is chosen and
                    ' written. subPDFFile_Out then replaces it with its own result message.
                    With gobjCommDB
                        If .FncGET_MSG(28, 28) Then
                            Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    Me.CntFP.cntsubFP_Disp(5)
                    intRtn = subPDFFile_Out()
                    ' Only status 0 opens the report form, with type 3. Any other status leaves
                    ' its message on the line.
                    If intRtn = 0 Then
                        gintPrintType = 3
                        ofrmPrint.ShowDialog()
                        ofrmPrint.Dispose()
                        ofrmPrint = Nothing
                    End If

                Else
                    ' Whether the search was interrupted or found nothing, the message line is
                    ' cleared and nothing is written.
                    Me.CntFP.mcntFPstrMsg = ""
                    Me.CntFP.cntsubFP_Disp(5)
                End If

            End If

        ElseIf e = FＣＳＶ Then               'ＣＳＶ書出し
            If mblnERR_On Or CntHP.mcntHP_NAME(8) <> Format(glngIni担当者, "00000") Then
                With gobjCommDB
                    If .FncGET_MSG(17, 17) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
            Else
                If rbn1_1.Checked Then
                    gintRbnFlag = 1             '//店舗順
                ElseIf rbn2_1.Checked Then
                    gintRbnFlag = 2             '//酒級順
                ElseIf rbn3_1.Checked Then
                    gintRbnFlag = 3             '//スリップ順
                ElseIf rbn4_1.Checked Then
                    gintRbnFlag = 4             '//レジ順
                End If
                Call subSearch_Syori()
                If mdecRec_Cnt > 0 Then
                    ' The CSV writer runs only when rows exist. Unlike the other outputs, no
                    ' report form is opened.
                    subＣＳＶ書出処理()
                Else
                    '2003/03/13 ADD 件数０時 Print キャンセル時の処理も行う
                    Me.CntFP.mcntFPstrMsg = ""
                    Me.CntFP.cntsubFP_Disp(5)
                End If
            End If

        ElseIf e = F担当 Then               '//担当者
            ' True makes subTANTO_Get ask for the password when the staff record has a nonzero
            ' one.
            Call subTANTO_Get(True)
        ElseIf e = F設定 Then               '//設定
            Call New FrmMT0205_設定() With {.Enabled = True}.ShowDialog(Me)  '使用不可のフォームは ShowDialog できないため
        End If
        e = Nothing
    End Sub
#End Region

#Region "検索条件取得処理"
    Private Sub subSearch_Syori()
        ' On success, subChangeState(1) enables key 3. On False the total is forced to 0 even if
        ' detail rows came back: 0 master and 5 detail rows give mdecRec_Cnt 0 and no output.
        If fcGet_Exec() = True Then
            Call subChangeState(1)      '//ボタン制御
        Else
            mdecRec_Cnt = 0
        End If
    End Sub
#End Region

#Region "ＰＤＦファイル書き出し処理"
    Private Function subPDFFile_Out() As Integer
        gobjCommDB.mstrCSV_Write_Title = Replace(gstrTitle, "　", "") & "ＰＤＦ書出し"
        gobjCommDB.mstrCSV_Write_Path = gstrIniPDF_PATH
        gobjCommDB.mstrCSV_Write_Name = Replace(gstrTitle, "　", "") & "_" & gstrPGMID & ".PDF"
        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"
        ' pfcCSV_Write_Main uses the path, name and filter fields set above. It leaves its outcome
        ' in mintCSV_Write_Status, which becomes this function's return value.
        Call gobjCommDB.pfcCSV_Write_Main()
        '2004/01/19 ADD START
        Dim strReturn_File As String
        'call 先（パラメータ）でファイル指定を拾う
        strReturn_File = gobjCommDB.mstrCSV_Write_File_Name
        '2004/01/19 ADD END
        subPDFFile_Out = gobjCommDB.mintCSV_Write_Status
        ' Each status picks its own message for the line: 0 gives 29, 1 gives 21, 2 gives 23 and
        ' any other gives 20.
        Select Case subPDFFile_Out
            Case 0
                With gobjCommDB
                    If .FncGET_MSG(29, 29) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
            Case 1
                With gobjCommDB
                    If .FncGET_MSG(21, 21) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
            Case 2
                With gobjCommDB
                    If .FncGET_MSG(23, 23) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
            Case Else
                With gobjCommDB
                    If .FncGET_MSG(20, 20) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
        End Select
    End Function
#End Region

#Region "検索条件設定処理"
    Private Function fcGet_Exec() As Boolean

        Dim intCnt As Integer
        Dim dtbTableM As DataTable
        Dim strSort As String
        Dim drvR As DataView
        Dim drwR As DataRowView
        'foolproof
        mdecRec_Cnt = 0
        Me.mdecRec_Cnt_M = 0
        Me.mdecRec_Cnt_T = 0
        With gFrmモニター明細

            ' subPara_new prepares the monitor form's parameter arrays. They are copied into the
            ' globals, edited below and assigned back before ShowDialog, so the search runs with
            ' these edits.
            .subPara_new()
            gPara基本 = .gPara基本              '//キー情報用構造体
            gpara取得M = .gPara取得M            '//マスタ情報用構造体
            gpara取得T = .gPara取得T            '//マスタ情報用構造体

            ' These options are fixed on every search: bara type 0, table C_発注_T, detail rows
            ' wanted, totals not, and the monitor form displayed.
            .gintBaraType = 0                   '//バラ集計区分
            .gintTABLE = C_発注_T               '//テーブル区分
            .gblnGeT明細 = True
            .gblnGet合計 = False
            .gblnFrmDisp = True
            '//ソート順セット
            For intCnt = 1 To CInt(mintMax_項目 / 2)
                gPara基本(intCnt).intOrderBy = gudt項目Data(intCnt).mintOrder
            Next
            '検索条件設定
            sub検索条件設定()
            ' Columns 2 to 60 are requested from both the master and the detail results. Column 1
            ' keeps whatever subPara_new gave it.
            For intCnt = 2 To 60
                gpara取得M(intCnt).blnGetFlag = True
                gpara取得T(intCnt).blnGetFlag = True
            Next
            '検索条件MASTER設定（振替区分）
            gPara基本(C_振替区分).blnWhereFlag = True
            ' These two conditions are set after sub検索条件設定, so they override anything the screen
            ' gave these items. C_振替区分 is limited to exactly 2 and item 37 to exactly 0.
            gPara基本(C_振替区分).lngFrom = 2
            gPara基本(C_振替区分).lngTo = 2
            '検索条件MASTER設定（特売区分）
            gPara基本(37).blnWhereFlag = True
            gPara基本(37).lngFrom = 0
            gPara基本(37).lngTo = 0
            .gPara基本 = gPara基本
            .gPara取得M = gpara取得M
            .gPara取得T = gpara取得T
            .ShowDialog()                       '//モニター画面呼出し（検索）
            gDBTableM = .gdtbOutTableM          '//取得ＳＥＴ
            gDBTableT = .gdtbOutTableT          '//取得ＳＥＴ

            ' The master rows are re-sorted by TENPO, S_DATE, DENP and GYO. Clone gives an empty
            ' table with the same columns, and rows imported from the sorted view land in sort
            ' order. The detail table is left as returned.
            strSort = " TENPO , S_DATE , DENP , GYO "
            drvR = gDBTableM.DefaultView        '使っているテーブルで準備
            dtbTableM = gDBTableM.Clone()       'レイアウトのみをコピー
            drvR.Sort = strSort                 '使っているカラムを選択
            For Each drwR In drvR
                dtbTableM.ImportRow(drwR.Row)   '１行ずつ自動で挿入してくれる
            Next
            ' The old master table is emptied, and the global now refers to the sorted copy.
            gDBTableM.Clear()
            gDBTableM = dtbTableM

            Me.mdecRec_Cnt_M = .gintRowCoM
            Me.mdecRec_Cnt_T = .gintRowCoT
            ' The total counts master and detail rows, but the return value below depends on the
            ' master count alone.
            Me.mdecRec_Cnt = .gintRowCoM + .gintRowCoT

        End With
        'Refresh
        Me.Refresh()

        ' A negative master count is treated as an interrupted search and returns False with no
        ' message. A count of zero shows message 15 in a box and returns focus to mTxtBox.
        If mdecRec_Cnt_M >= 0 Then
            If mdecRec_Cnt_M = 0 Then
                With gobjCommDB
                    If .FncGET_MSG(15, 15) Then     '該当データはありませんでした
                        MsgBox(.mstrMsg_1)
                    End If
                End With
                mTxtBox.Focus()
                Return False
            End If
            Return True             '//データ有り
        End If
        Return False                '//中断
    End Function
#End Region

#Region "検索条件設定処理"
    ''' <summary>
    ''' Copies each item from 1 to C_ダミー3 whose mintFlag is 1 into gPara基本. From comes from box n.
    ''' When mintToTxtFlag is 1, To comes from box n + 30 and blnWhereFlag is True; otherwise To
    ''' repeats From and blnWhereFlag is False.
    ''' </summary>
    Private Sub sub検索条件設定()

        Dim inti As Integer

        For inti = 1 To C_ダミー3
            If gudt項目Data(inti).mintFlag = 1 Then
                Select Case inti
                    Case 1, 24, 25, 26, 27
                        ' The To box of item n sits at cntTextBox(n + 30), so
                        ' the From of item 1 is box 1 and its To is box 31. A date in yyyy/mm/dd
                        ' form loses its slashes and becomes an eight-digit yyyymmdd number.
                        gPara基本(inti).lngFrom = CLng(Replace(cntTextBox(inti).Text, "/", ""))
                        If gudt項目Data(inti).mintToTxtFlag = 1 Then
                            gPara基本(inti).blnWhereFlag = True
                            gPara基本(inti).lngTo = CLng(Replace(cntTextBox(inti + 30).Text, "/", ""))
                        Else
                            gPara基本(inti).blnWhereFlag = False
                            gPara基本(inti).lngTo = CLng(Replace(cntTextBox(inti).Text, "/", ""))
                        End If
                    Case 2
                        ' Times lose their colons, so "10:30" becomes 1030.
                        gPara基本(inti).lngFrom = CLng(Replace(cntTextBox(inti).Text, ":", ""))
                        If gudt項目Data(inti).mintToTxtFlag = 1 Then
                            gPara基本(inti).blnWhereFlag = True
                            gPara基本(inti).lngTo = CLng(Replace(cntTextBox(inti + 30).Text, ":", ""))
                        Else
                            gPara基本(inti).blnWhereFlag = False
                            gPara基本(inti).lngTo = CLng(Replace(cntTextBox(inti).Text, ":", ""))
                        End If
                    Case Else
                        ' Other items are read as plain numbers, with no separators removed.
                        gPara基本(inti).lngFrom = CLng(cntTextBox(inti).Text)
                        If gudt項目Data(inti).mintToTxtFlag = 1 Then
                            gPara基本(inti).blnWhereFlag = True
                            gPara基本(inti).lngTo = CLng(cntTextBox(inti + 30).Text)
                        Else
                            gPara基本(inti).blnWhereFlag = False
                            gPara基本(inti).lngTo = CLng(cntTextBox(inti).Text)
                        End If
                End Select
            End If
        Next
    End Sub
#End Region

#Region "処理状況による画面ボタン制御処理(0:処理中  1:完了)"
    ''' <summary>
    ''' Mode 1 enables key 3 and mode 0 disables it. Keys 5 to 8 are enabled exactly when mbln有効(0)
    ''' is False, whatever the mode. subFkey_Function then applies the new Fkey values.
    ''' </summary>
    Private Sub subChangeState(ByVal mode As Integer)
        If mode = 0 Then
            Me.Fkey(3) = False
        Else
            Me.Fkey(3) = True
        End If
        If Me.mbln有効(0) = False Then
            Me.Fkey(5) = True
            Me.Fkey(6) = True
            Me.Fkey(7) = True
            Me.Fkey(8) = True
        Else
            Me.Fkey(5) = False
            Me.Fkey(6) = False
            Me.Fkey(7) = False
            Me.Fkey(8) = False
        End If
        Call subFkey_Function()
    End Sub
#End Region

#Region "ＨＯＭＥキー押下時の処理"
    ''' <summary>
    ''' Opens the shared master lookup for the item at intTag. The choice is left in mstrCd and
    ''' mstrNm, and mintHomeFlag is 1 when the choice should go into an input box.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)
        Dim intMasterSet As Integer                     '//変更するマスター
        Dim objFrmMs_Get As frmMASTER_GET.mfrmMASTER_GET          'マスター検索用

        ' The master number comes from the item's mintHome. Tag 0 is the header staff field, and
        ' it is forced to master 14 below.
        intMasterSet = gudt項目Data(intTag).mintHome
        mstrCd = ""
        mstrNm = ""
        mintHomeFlag = 0

        If intTag = 0 Then
            intMasterSet = 14   '//Home時にＣＤ−実名称マスタを検索
        End If

        objFrmMs_Get = gFrmMs_Get
        '//マスタ検索フォームより
        '//取引先の時は、条件によりメーカーの場合があるため、特別処理
        If intMasterSet = 4 Then
            If gudt項目Data(C_店舗).mintFlag = 1 Then        '//メーカー項目がONの時
                If gudt項目Data(C_店舗).mintToTxtFlag = 1 Then    '//条件有り
                    '//ToとFromが同一な時のみ
                    If txt15レジ番号From.Text = txt15レジ番号To.Text Then
                        objFrmMs_Get.mlngInCond1_From = CLng(txt3店舗From.Text)
                        objFrmMs_Get.mlngInCond1_To = CLng(txt3店舗To.Text)
                    End If
                    '無し
                Else
                    objFrmMs_Get.mlngInCond1_From = CLng(txt3店舗From.Text)
                    objFrmMs_Get.mlngInCond1_To = CLng(txt3店舗From.Text)
                End If
            End If
            '//メーカーの時は、条件によりメーカーの場合があるため、特別処理
        ElseIf intMasterSet = 10 Then
            If gudt項目Data(C_店舗).mintFlag = 1 Then        '//メーカー項目がONの時
                If gudt項目Data(C_店舗).mintToTxtFlag = 1 Then    '//条件有り
                    '//ToとFromが同一な時のみ
                    If txt10商品From.Text = txt10商品To.Text Then
                        objFrmMs_Get.mlngInCond1_From = CLng(txt3店舗From.Text)
                        objFrmMs_Get.mlngInCond1_To = CLng(txt3店舗To.Text)
                    End If
                Else
                    '無し
                    objFrmMs_Get.mlngInCond1_From = CLng(txt3店舗From.Text)
                    objFrmMs_Get.mlngInCond1_To = CLng(txt3店舗From.Text)
                End If
            End If
        Else
            ' Any other master clears condition 1 entirely.
            objFrmMs_Get.mblnInCond1_Flag = False
            objFrmMs_Get.mstrInCond1_Name = ""
            objFrmMs_Get.mlngInCond1_From = 0
            objFrmMs_Get.mlngInCond1_To = 0
        End If
        ' Condition 2 is always cleared, and the master and company are set just before the dialog
        ' opens.
        objFrmMs_Get.mblnInCond2_Flag = False
        objFrmMs_Get.mstrInCond2_Name = ""
        objFrmMs_Get.mlngInCond2_From = 0
        objFrmMs_Get.mlngInCond2_To = 0
        objFrmMs_Get.mintInMaster = intMasterSet    '//検索マスター
        objFrmMs_Get.mintInKaisya = gintIni会社     '//会社

        ' Raised before the dialog so that the focus-leave handlers and subTANTO_Get skip their
        ' checks while it is set. Each of them resets it to False when it finishes.
        mblnChk_Cancel = True                 'ホーム起動を制御
        ' The dialog is made taller for condition rows: 500 with condition 1, and 525 with both
        ' conditions.
        If objFrmMs_Get.mblnInCond1_Flag = True Then
            objFrmMs_Get.Height = 500
            If objFrmMs_Get.mblnInCond2_Flag = True Then
                objFrmMs_Get.Height = 525
            End If
        End If
        objFrmMs_Get.ShowDialog()                               '//検索呼び出し
        ' On a choice, the code is formatted per master without leading zeros. Every pattern ends
        ' in 0, so a code of 0 still shows "0".
        If objFrmMs_Get.mblnOutFlag = True Then
            mintHomeFlag = 1
            Select Case objFrmMs_Get.mintInMaster
                Case 3                                          '//店舗マスタ
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "####0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 4                                          '//取引先マスタ
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "###0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 5                                          '//担当者マスタ
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "###0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 6
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "###0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 7
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "###0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 8
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "#####0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 9
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "########0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 10
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "############0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 14                                         '//酒級マスタ
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "####0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    ' For the header (tag 0) the code goes into slot 8 unpadded, so 42 is written
                    ' as "42". mintHomeFlag is reset so no input box is filled. Until subTANTO_OK
                    ' rewrites the code as "00042", the output guard, which compares the
                    ' five-digit form, keeps refusing.
                    If intTag = 0 Then CntHP.mcntHP_NAME(8) = mstrCd : mintHomeFlag = 0 '//担当者の選択はヘッダーへ（入力欄へは入れない）
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                Case 22
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "############0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
                Case 23
                    mstrCd = Format(objFrmMs_Get.mlngOutCD, "###0")
                    mstrNm = gFrmMs_Get.mstrOutNM
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
                Case Else
            End Select
        ElseIf intTag = 0 Then
            ' Cancelling the header lookup only refreshes the function keys.
            Call subFkey_Function()
        End If
        objFrmMs_Get = Nothing
    End Sub
#End Region

#Region "担当者チェック処理"
    ''' <summary>
    ''' Checks the staff code in header slot 8. A known code is accepted through subTANTO_OK when
    ''' blnCheck is False or no password is set. A wrong password or unknown code leaves the error
    ''' flag set and reopens the header lookup.
    ''' </summary>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        Dim blnTANTO_Check As Boolean
        Dim lngTANTO As Long

        ' The error flag is raised first and subTANTO_OK clears it. Leaving any box clears it too,
        ' so the output keys also refuse while the header's staff is not the confirmed one.
        mblnERR_On = True
        ' While mblnChk_Cancel is True the check is skipped, but the error flag stays raised until
        ' a later check passes.
        If mblnChk_Cancel = False Then
            ' The header slot is read as a number, so "00042" and "42" both give 42.
            lngTANTO = CLng(Me.CntHP.mcntHP_NAME(8))

            gobjTanto.mintKAISYA = gintIni会社
            gobjTanto.mlngCD = lngTANTO

            blnTANTO_Check = gobjTanto.fncTANTO_Check()

            If blnTANTO_Check = True Then
                If blnCheck = False Then
                    Call subTANTO_OK(lngTANTO)
                Else
                    ' A stored password of 0 means none is asked. Otherwise the entered value must
                    ' equal the stored one exactly.
                    If gobjTanto.mintPassWord = 0 Then
                        Call subTANTO_OK(lngTANTO)
                    Else
                        gobjPassWord.ShowDialog()
                        If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                            Call subTANTO_OK(lngTANTO)
                        Else
                            With gobjCommDB
                                If .FncGET_MSG(31, 31) Then
                                    MsgBox(.mstrMsg_1)
                                End If
                            End With
                            mblnERR_On = True
                            Call subHome_Key_Down(0)
                        End If
                    End If
                End If
            Else
                With gobjCommDB
                    If .FncGET_MSG(87, 87) Then    'マスタが登録されていません
                        ' The not-registered message goes into the header's name slot, not the
                        ' message line.
                        Me.CntHP.mcntHP_NAME(9) = .mstrMsg_1
                    End If
                End With
                mblnERR_On = True
                Call subHome_Key_Down(0)
            End If
        End If
        Me.CntHP.mcntHP_Disp()
        ' Reset last, after any lookup above has raised it, so the next check is not skipped.
        mblnChk_Cancel = False
    End Sub
#End Region

#Region "担当者確定処理"
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        ' Zero-padding to five digits makes the header match the output guard's Format(glngIni担当者,
        ' "00000"), so 42 becomes "00042".
        CntHP.mcntHP_NAME(8) = Format(lngTANTO, "00000")
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel
        mblnERR_On = False
        ' Runs only after the globals and the error flag are updated.
        Call sub画面項目セット処理()
    End Sub
#End Region

#Region "開始日付フォーカス抜けチェック処理"
    ''' <summary>
    ''' Clears the error flag on leaving the box. Unless a lookup is open or the control reports its
    ''' own error, an empty box is refilled with gintSTART_Date, keeps focus and raises the flag.
    ''' </summary>
    Private Sub txt1日付From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt1日付From.LostFocus
        mblnERR_On = False
        Me.mconCONTROL = Me.ActiveControl
        If mblnChk_Cancel = True Or Me.txt1日付From.NnsErrValue = True Then
        ElseIf Me.txt1日付From.Text = System.String.Empty Then
            ' Format puts slashes into the eight-digit yyyymmdd value, after its fourth and sixth
            ' digits.
            Me.txt1日付From.Text = Format(gintSTART_Date, "0000/00/00")
            Me.txt1日付From.Focus()
            mblnERR_On = True
        End If
        mblnChk_Cancel = False
    End Sub
#End Region

#Region "終了日付フォーカス抜けチェック処理"
    Private Sub txt1日付To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt1日付To.LostFocus
        mblnERR_On = False
        Me.mconCONTROL = Me.ActiveControl
        If mblnChk_Cancel = True Or Me.txt1日付To.NnsErrValue = True Then
        Else
            If Me.txt1日付To.Text = System.String.Empty Then
                Me.txt1日付To.Text = Format(gintSTART_Date, "0000/00/00")
                Me.txt1日付To.Focus()
                mblnERR_On = True
            End If
            ' Plain string comparison works because both boxes hold fixed-width yyyy/mm/dd text,
            ' which sorts in date order. An empty To was refilled just above, so it is never
            ' compared as empty.
            If Me.txt1日付From.Text > Me.txt1日付To.Text Then
                With gobjCommDB
                    If .FncGET_MSG(16, 16) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1     '入力オーバー
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
                Me.txt1日付To.Focus()
                mblnERR_On = True
            Else
                ' A valid order clears the message line.
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
            End If
        End If
        mblnChk_Cancel = False
    End Sub
#End Region

#Region "開始時間フォーカス抜けチェック処理"
    ''' <summary>
    ''' Follows the start-date rule, with gintSTART_Time as the default value.
    ''' </summary>
    Private Sub txt2時間From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt2時間From.LostFocus
        mblnERR_On = False
        Me.mconCONTROL = Me.ActiveControl
        If mblnChk_Cancel = True Or Me.txt2時間From.NnsErrValue = True Then
        ElseIf Me.txt2時間From.Text = System.String.Empty Then
            ' The first four digits of the six-digit start time are read as hhmm, so 103000
            ' shows as "10:30" and 93000 as "09:30".
            Me.txt2時間From.Text = Format(CInt(Mid(Format(gintSTART_Time, "000000"), 1, 4)), "00:00")
            Me.txt2時間From.Focus()
            mblnERR_On = True
        End If
        mblnChk_Cancel = False
    End Sub
#End Region

#Region "終了時間フォーカス抜けチェック処理"
    Private Sub txt2時間To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt2時間To.LostFocus
        mblnERR_On = False
        Me.mconCONTROL = Me.ActiveControl
        If mblnChk_Cancel = True Or Me.txt2時間To.NnsErrValue = True Then
        Else
            If Me.txt2時間To.Text = System.String.Empty Then
                Me.txt2時間To.Text = Format(CInt(Mid(Format(gintSTART_Time, "000000"), 1, 4)), "00:00")
                Me.txt2時間To.Focus()
                mblnERR_On = True
            End If
            ' Times compare as fixed-width hh:mm text, so "09:30" < "10:00". A From later than To
            ' shows message 16 and returns focus to To.
            If Me.txt2時間From.Text > Me.txt2時間To.Text Then
                With gobjCommDB
                    If .FncGET_MSG(16, 16) Then
                        Me.CntFP.mcntFPstrMsg = .mstrMsg_1     '入力オーバー
                    End If
                End With
                Me.CntFP.cntsubFP_Disp(5)
                Me.txt2時間To.Focus()
                mblnERR_On = True
            Else
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(5)
            End If
        End If
        ' Reset at the end of each handler, so only checks raised while a lookup is open are
        ' skipped.
        mblnChk_Cancel = False
    End Sub
#End Region

End Class
