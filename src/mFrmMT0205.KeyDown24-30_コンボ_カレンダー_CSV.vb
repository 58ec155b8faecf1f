' This code serves a range-condition form and its CSV export. Pressing Enter or Tab in the
' year-month "to" box turns the from/to year-months into a day range through the system record and
' g日付管理. In items 25 to 30, the same keys copy the From value into To when that item's copy flag
' is 1. Combo selections and calendar picks write into the cntTextBox/cntlbl arrays, where an
' item's end control sits 30 entries after its start control. These handlers share the form fields
' mintcboNo and mintkey, which the combo and double-click handlers set before the calendar
' handlers read them. The subGet*NM routines build keyed code-to-name tables for the configured
' company, and the CSV export asks gobjCommDB for a file, then writes a heading line, a
' column-title line and one line per row of gDBTableM, looking names up in those tables.
Imports System.Data.OracleClient    'NO201403 Update

Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

#Region "イベント"

#Region "テキスト変更処理（テキストボックスの内容が変わった時、コンボボックスに反映）"
#Region "統合管理"

    ''' <summary>
    ''' Only Return or Tab does anything here; every other key passes through untouched.
    ''' </summary>
    Private Sub txt24年月To_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt24年月To.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
            Dim m_bln As Boolean
            Dim intFrom As Integer
            Dim intTo As Integer

            '期首年月の取得
            ReDim gobjSystm.mudtSYSTM(0)
            gobjSystm.mudtSYSTM(C_DEF).mintKAISYA = gintIni会社
            ' The system record is read for company gintIni会社; if that read fails the handler ends
            ' without a message and both date boxes keep their previous values.
            m_bln = gobjSystm.fncシステム_get()
            If m_bln Then
                ' After the "/" is removed the text must be all digits, e.g. "2014/04" becomes
                ' 201404. Replace gives Nothing for empty text, which CInt reads as 0 (no
                ' year-month).
                intFrom = CInt(Replace(txt24年月From.Text.Trim, "/", ""))
                ' Text that still holds non-digits once the "/" is removed, such as "2014/4a",
                ' makes CInt throw.
                intTo = CInt(Replace(txt24年月To.Text.Trim, "/", ""))
                '取得した年月から日付を算出する
                g日付管理.mint期首 = gobjSystm.mudtSYSTM(C_DEF).mintHAJIME
                ' The fiscal start and closing day from the system record, plus both year-months,
                ' are all placed in g日付管理 before Fnc年月範囲取得 is called; the day range comes back in
                ' mintStart年日付 and mintEnd年日付.
                g日付管理.mint締日 = gobjSystm.mudtSYSTM(C_DEF).mintSIME

                g日付管理.mintStart年月度 = intFrom
                g日付管理.mintEnd年月度 = intTo

                m_bln = g日付管理.Fnc年月範囲取得()
                If m_bln Then
                    ' Format fills the pattern's digits from the right, so a day value of 20140401
                    ' is shown as "2014/04/01".
                    txt1日付From.Text = Format(g日付管理.mintStart年日付, "0000/00/00")
                    txt1日付To.Text = Format(g日付管理.mintEnd年日付, "0000/00/00")
                Else
                    With gobjCommDB
                        ' When no range can be worked out, message 15 is shown with the title 注意
                        ' and the date boxes are left as they were; if the message cannot be
                        ' fetched, nothing is shown at all.
                        If .FncGET_MSG(15, 15) = True Then
                            MsgBox(.mstrMsg_1, , "注意")
                        End If
                    End With
                End If
            End If
        End If
    End Sub

#End Region

#Region "項目２５"
    ''' <summary>
    ''' Copy-forward for item 25: with its copy flag at 1, Return or Tab copies the From text into
    ''' To, so a single-value range needs only one entry. Items 26 to 30 below repeat this pattern
    ''' with their own flag and boxes.
    ''' </summary>
    Private Sub txt25伝票日付From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt25伝票日付From.KeyDown
        If gudt項目Data(C_伝票日付).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
                ' In VB, comparing a string with Nothing is true for empty text, so an empty From,
                ' like the literal "0", leaves To unchanged.
                If txt25伝票日付From.Text = Nothing Then Exit Sub
                If txt25伝票日付From.Text = "0" Then Exit Sub
                txt25伝票日付To.Text = txt25伝票日付From.Text
            End If
        End If
    End Sub
#End Region
#Region "項目２６"
    ''' <summary>
    ''' Same copy rule as item 25, driven by the flag of C_入荷日付.
    ''' </summary>
    Private Sub txt26入荷日付From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt26入荷日付From.KeyDown
        If gudt項目Data(C_入荷日付).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
                If txt26入荷日付From.Text = Nothing Then Exit Sub
                If txt26入荷日付From.Text = "0" Then Exit Sub
                txt26入荷日付To.Text = txt26入荷日付From.Text
            End If
        End If
    End Sub
#End Region
#Region "項目２７"
    Private Sub txt27発注日付From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt27発注日付From.KeyDown
        If gudt項目Data(C_発注日付).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
                If txt27発注日付From.Text = Nothing Then Exit Sub
                If txt27発注日付From.Text = "0" Then Exit Sub
                txt27発注日付To.Text = txt27発注日付From.Text
            End If
        End If
    End Sub
#End Region
#Region "項目２８"
    Private Sub txt28ダミー1From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt28ダミー1From.KeyDown
        If gudt項目Data(C_ダミー1).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
                If txt28ダミー1From.Text = Nothing Then Exit Sub
                If txt28ダミー1From.Text = "0" Then Exit Sub
                txt28ダミー1To.Text = txt28ダミー1From.Text
            End If
        End If
    End Sub

#End Region
#Region "項目２９"
    Private Sub txt29ダミー2From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt29ダミー2From.KeyDown
        If gudt項目Data(C_ダミー2).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
                If txt29ダミー2From.Text = Nothing Then Exit Sub
                If txt29ダミー2From.Text = "0" Then Exit Sub
                txt29ダミー2To.Text = txt29ダミー2From.Text
            End If
        End If
    End Sub

#End Region
#Region "項目３０"
    ''' <summary>
    ''' Same copy rule, driven by the flag of C_ダミー3; it is the last of the six copy handlers.
    ''' </summary>
    Private Sub txt30ダミー3From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt30ダミー3From.KeyDown
        If gudt項目Data(C_ダミー3).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
                If txt30ダミー3From.Text = Nothing Then Exit Sub
                If txt30ダミー3From.Text = "0" Then Exit Sub
                txt30ダミー3To.Text = txt30ダミー3From.Text
            End If
        End If
    End Sub

#End Region

#End Region

#End Region

#Region "汎用コードをコードにする為の処理"

    ''' <summary>
    ''' Builds the store code-to-name table with CD as primary key, so that DataRowCollection.Find
    ''' can return a name by code, as fncCSV_Write_Item does. Columns.Add throws when a column name
    ''' already exists, so each subGet*NM routine can run only once per table instance.
    ''' </summary>
    Private Sub subGetTenpoNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn

        key(0) = gdtbTenpo.Columns.Add("CD", GetType(Integer))
        gdtbTenpo.PrimaryKey = key

        gdtbTenpo.Columns.Add("NM", GetType(String))
        With gobjTenpo
            .mintKAISYA = gintIni会社
            ' The company is set on gobjTenpo before the fill call that loads gdtbTenpo through
            ' it.
            m_bln = .fncSQL_DataTable_Index_Get(gdtbTenpo)
        End With
    End Sub

    Private Sub subGetDbnriNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn

        key(0) = gdtbDbnri.Columns.Add("CD", GetType(Integer))
        gdtbDbnri.PrimaryKey = key

        gdtbDbnri.Columns.Add("NM", GetType(String))
        With gobjDbnri
            .mintKAISYA = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbDbnri)
        End With
    End Sub

    Private Sub subGetBunriNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn

        key(0) = gdtbBunri.Columns.Add("CD", GetType(Integer))
        gdtbBunri.PrimaryKey = key

        gdtbBunri.Columns.Add("NM", GetType(String))

        With gobjBunri
            .mintKAISYA = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbBunri)
        End With
    End Sub

    Private Sub subGetBumonNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn
        key(0) = gdtbBumon.Columns.Add("CD", GetType(Integer))
        gdtbBumon.PrimaryKey = key
        gdtbBumon.Columns.Add("NM", GetType(String))

        With gobjBumon
            .mintKaisya = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbBumon)
        End With
    End Sub

    ''' <summary>
    ''' fncCSV_Write_Item looks supplier names up in this table by the row's SIIRE code; a code with
    ''' no row here is written as 未登録.
    ''' </summary>
    Private Sub subGetSiireNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn
        key(0) = gdtbSiire.Columns.Add("CD", GetType(Integer))
        gdtbSiire.PrimaryKey = key
        gdtbSiire.Columns.Add("NM", GetType(String))

        With gobjSiire
            .mintKAISYA = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbSiire)
        End With
    End Sub

    Private Sub subGetMakerNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn

        key(0) = gdtbMaker.Columns.Add("CD", GetType(Integer))
        gdtbMaker.PrimaryKey = key

        gdtbMaker.Columns.Add("NM", GetType(String))
        With gobjMaker
            .mintKaisya = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbMaker)
        End With
    End Sub

    Private Sub subGetClassNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn

        key(0) = gdtbClass.Columns.Add("CD", GetType(Integer))
        gdtbClass.PrimaryKey = key

        gdtbClass.Columns.Add("NM", GetType(String))
        With gobjClass
            .mintKaisya = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbClass)
        End With
    End Sub

    ''' <summary>
    ''' Unlike the other single-key tables, this code column is Long, so codes beyond the Integer
    ''' range still fit.
    ''' </summary>
    Private Sub subGetTantoNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(0) As DataColumn

        key(0) = gdtbTanto.Columns.Add("CD", GetType(Long))
        gdtbTanto.PrimaryKey = key

        gdtbTanto.Columns.Add("NM", GetType(String))
        With gobjTanto
            .mintKAISYA = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbTanto)
        End With
    End Sub

    ''' <summary>
    ''' This table has a two-column key, store then code, so a Find on it needs a two-element array
    ''' in that order, such as {store, register code}.
    ''' </summary>
    Private Sub subGetRegmfNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(1) As DataColumn

        key(0) = gdtbRegmf.Columns.Add("TENPO", GetType(Integer))
        key(1) = gdtbRegmf.Columns.Add("CD", GetType(Integer))
        gdtbRegmf.PrimaryKey = key

        gdtbRegmf.Columns.Add("NM", GetType(String))
        With gobjRegmf
            .mintKaisya = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbRegmf)
        End With
    End Sub

    ''' <summary>
    ''' The key is MAIN (Integer) then SUB (Long); a lookup has to supply both values in that order.
    ''' </summary>
    Private Sub subGetSnameNM()
        Dim m_bln As Boolean
        Dim strWhere As String = ""
        Dim key(1) As DataColumn

        key(0) = gdtbSname.Columns.Add("MAIN", GetType(Integer))
        key(1) = gdtbSname.Columns.Add("SUB", GetType(Long))
        gdtbSname.PrimaryKey = key

        gdtbSname.Columns.Add("NM", GetType(String))
        With gobjSname
            .mintKaisya = gintIni会社
            m_bln = .fncSQL_DataTable_Index_Get(gdtbSname)
        End With
    End Sub

#End Region

    '以下のCboxxxxxx_changeは、コンボボックスが変わった時、テキストボックスに反映します
#Region "コンボボックス又はカレンダーの選択（コンボボックスが変わった時、テキストボックスに反映）"

#Region "コンボボックス"
    ''' <summary>
    ''' コンボボックス（開始項目）の変更を反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intcboNo As Integer

        ' The combo's Tag holds its number, and gudtKey項目 maps that number to the item index. Both
        ' are kept in mintcboNo and mintkey, so the calendar handlers can reuse them later.
        intcboNo = CType(sender, System.Windows.Forms.ComboBox).Tag
        mintcboNo = intcboNo
        mintkey = gudtKey項目(intcboNo)
        ' intMode_S routes the chosen row to the start-side text box and label of the item.
        Call subSelectedIndexChanged(intMode_S, intcboNo, gudtKey項目(intcboNo))
    End Sub
    ''' <summary>
    ''' コンボボックス（終了項目）の変更を反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intcboNo As Integer

        intcboNo = CType(sender, System.Windows.Forms.ComboBox).Tag
        mintcboNo = intcboNo
        mintkey = gudtKey項目(intcboNo)
        ' Same as cboS, except that intMode_E sends the result to the end-side controls, 30
        ' entries further on.
        Call subSelectedIndexChanged(intMode_E, intcboNo, gudtKey項目(intcboNo))
    End Sub
#End Region

#Region "コンボボックスの項目選択（コンボボックスが変わった時、テキストボックスに反映）"
    ''' <summary>
    '''コンボボックスの選択を反映
    ''' </summary>
    ''' <param name="intMode"></param>
    ''' <param name="intcboNo"></param>
    ''' <param name="intIndex"></param>
    ''' <remarks></remarks>
    Private Sub subSelectedIndexChanged(ByVal intMode As Integer, ByVal intcboNo As Integer, ByVal intIndex As Integer)
        Dim datRow As DataRow = Nothing
        ' Row lookup uses the combo's SelectedIndex directly, so the combo items must be in the
        ' same order as the rows of gdtbTable. An index of -1 has no row.
        If fncGetTable(intIndex, gdtbTable) = intTable Then '商品（テーブルを持っている）
            If intMode = intMode_S Then
                'tableのdatarowを読む
                datRow = gdtbTable.Rows(udt_cboS(intcboNo).SelectedIndex)
                'テキストボックスを書き換える
                cntTextBox(intIndex).Text = CStr(datRow.Item("CD"))
                'ラベルを書き換える
                cntlbl(intIndex).Text = datRow.Item("NM").ToString
            Else
                'tableのdatarowを読む
                datRow = gdtbTable.Rows(udt_cboE(intcboNo).SelectedIndex)
                'テキストボックスを書き換える
                cntTextBox(intIndex + 30).Text = CStr(datRow.Item("CD"))
                'ラベルを書き換える
                cntlbl(intIndex + 30).Text = datRow.Item("NM").ToString
            End If
        End If
    End Sub

#End Region

#End Region

#Region "ボタンメニュー表示"


    ''' <summary>
    ''' Opening the start combo's list records its number in mintcboNo and hands the item index to
    ''' subDropDown; unlike SelectedIndexChanged, this handler leaves mintkey unchanged.
    ''' </summary>
    Private Sub cboS_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intcboNo As Integer
        '   テキスト変更時にボタンバー変更
        intcboNo = CType(sender, System.Windows.Forms.ComboBox).Tag
        mintcboNo = intcboNo
        Call subDropDown(intMode_S, intcboNo, gudtKey項目(intcboNo))
    End Sub
    Private Sub cboE_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intcboNo As Integer
        '   テキスト変更時にボタンバー変更
        intcboNo = CType(sender, System.Windows.Forms.ComboBox).Tag
        mintcboNo = intcboNo
        Call subDropDown(intMode_E, intcboNo, gudtKey項目(intcboNo))
    End Sub


#End Region

#Region "カレンダー表示"

#Region "カレンダーの日付選択（テキストボックスに反映）"

    ''' <summary>
    ''' カレンダーの選択反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mclMCalenderFrom_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mclMCalenderFrom.DateSelected
        ' The item comes from gudtKey項目(mintcboNo), so it follows whichever combo last set
        ' mintcboNo, not necessarily the box that opened the calendar.
        Call subCalender_close(intMode_S, gudtKey項目(mintcboNo))
    End Sub
    ''' <summary>
    ''' カレンダーの選択反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mclMCalenderTo_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mclMCalenderTo.DateSelected
        Call subCalender_close(intMode_E, gudtKey項目(mintcboNo))
    End Sub
    ''' <summary>
    ''' カレンダーの選択反映
    ''' </summary>
    ''' <param name="intMode"></param>
    ''' <param name="intIndex"></param>
    ''' <remarks></remarks>
    Private Sub subCalender_close(ByVal intMode As Integer, ByVal intIndex As Integer)
        'テキストボックスに設定
        If intIndex = C_DEF Then
            ' An index equal to C_DEF is replaced by mintkey, the item recorded by
            ' subTextBox_DoubleClick.
            intIndex = mintkey
        End If
        ' A mode of 0 closes the start calendar; any other value closes the end calendar.
        If intMode = 0 Then   '開始項目だったら
            'カレンダーを隠す
            With mclMCalenderFrom
                ' The calendar is hidden and disabled so it takes no more input until
                ' subCalender_show opens it again.
                .Visible = False
                .Enabled = False
                '選択した日付をテキストボックスに入れる
                cntTextBox(mintkey).Text = .SelectionEnd
                'フォーカス移動
                Call Me.SelectNextControl(cntTextBox(mintkey), True, True, True, True)
            End With
        Else    '終了項目だったら
            'カレンダーを隠す
            With mclMCalenderTo
                ' As on the start side, the picked date goes into cntTextBox(mintkey) through VB's
                ' implicit Date-to-String conversion. Focus then moves to the next tab stop after
                ' that box, wrapping round at the end of the tab order.
                .Visible = False
                .Enabled = False
                If intIndex + 30 > 60 Then
                    intIndex = intIndex - 30
                End If
                '選択した日付をテキストボックスに入れる
                cntTextBox(mintkey).Text = .SelectionEnd
                'フォーカス移動
                Call Me.SelectNextControl(cntTextBox(mintkey), True, True, True, True)
            End With
        End If
    End Sub

#End Region

#Region "カレンダーの位置設定（表示するカレンダーを選ぶ）"

    ''' <summary>
    ''' カレンダーを項目の位置に表示
    ''' </summary>
    ''' <param name="intMode"></param>
    ''' <param name="intcboNo"></param>
    ''' <param name="intIndex"></param>
    ''' <remarks></remarks>
    Private Sub subCalender_show(ByVal intMode As Integer, ByVal intcboNo As Integer, ByVal intIndex As Integer)
        ' The start calendar is placed at the fixed X C_CalendarX_From and at the item's stored Y,
        ' then brought in front of other controls and focused so that the pick goes to it.
        If intMode = 0 Then   '開始項目だったら
            With mclMCalenderFrom
                .Visible = True
                .Enabled = True
                .SetBounds(C_CalendarX_From, gudt項目Data(intIndex).mintPosY, C_CalendarWidth, C_CalendarHeight)
                .BringToFront()
                .Focus()
            End With
        Else    '終了項目だったら
            ' An end item with no Y of its own borrows the Y of its start item 30 entries earlier
            ' and keeps it; item 54, for example, takes item 24's Y. The +6 then places the end
            ' calendar slightly lower than the start one would be.
            If gudt項目Data(intIndex).mintPosY = 0 Then
                gudt項目Data(intIndex).mintPosY = gudt項目Data(intIndex - 30).mintPosY
            End If
            With mclMCalenderTo
                .Visible = True
                .Enabled = True
                .SetBounds(C_CalendarX_To, gudt項目Data(intIndex).mintPosY + 6, C_CalendarWidth, C_CalendarHeight)
                .BringToFront()
                .Focus()
            End With
        End If
    End Sub

    ''' <summary>
    ''' カレンダーの表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub subTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim intTAGNo As Integer
        Dim intIndex As Integer
        ' The Tag is converted to an item number and kept in mintkey, which subCalender_close
        ' later uses as the box to fill. mintkey is updated even when the item has no calendar.
        intTAGNo = CType(sender, System.Windows.Forms.TextBox).Tag
        intIndex = fncChangeTagNo(intTAGNo)
        mintkey = intIndex
        ' Only items 1 and 24 to 27 on the start side, and their ends 31 and 54 to 57, open a
        ' calendar; any other item passes through without action.
        Select Case intIndex
                '開始
            Case 1, 24, 25, 26, 27
                subCalender_show(intMode_S, 0, intIndex)
                '終了
            Case 31, 54, 55, 56, 57
                subCalender_show(intMode_E, 0, intIndex)
        End Select

    End Sub

    ''' <summary>
    ''' タグ番号を項目番号に変換
    ''' </summary>
    ''' <param name="intTAG"></param>
    ''' <remarks></remarks>
    Private Function fncChangeTagNo(ByVal intTAG As Integer) As Integer
        ' Tags alternate between start and end. Odd tags give start items (tag 47 → 46/2+1 = 24)
        ' and even tags give end items (tag 48 → 48/2+30 = 54), so each pair lands 30 apart. Both
        ' divisions are exact, so CInt never rounds.
        If intTAG Mod 2 = 0 Then
            fncChangeTagNo = CInt(intTAG / 2 + 30)
        Else
            fncChangeTagNo = CInt((intTAG - 1) / 2 + 1)
        End If
    End Function

#End Region

#End Region

#Region "CSV書出処理"

    ''' <summary>
    ''' ＣＳＶ書出処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subＣＳＶ書出処理()
        Dim m_intstatus As Integer      'CSVﾌｧｲﾙstatus
        Dim m_strPathName As String     'file名返還用

        With gobjCommDB
            ' Message 26 is shown on the CntFP panel in mode 5 before the file dialog. If the
            ' lookup fails, mode 5 still shows whatever text mcntFPstrMsg already held, and the
            ' same holds for the messages below.
            If .FncGET_MSG(26, 26) = True Then
                CntFP.mcntFPstrMsg = .mstrMsg_1
            End If
        End With
        Call CntFP.cntsubFP_Disp(5)
        gobjCommDB.mstrCSV_Write_Title = Replace(gstrTitle, "　", "") & "ＣＳＶ書出し"

        ' When gintIniCSV_WRITE_Last is 1, the export starts at the path saved by the last
        ' successful export at the end of Case 0; otherwise it uses the configured path.
        If gintIniCSV_WRITE_Last = 1 Then
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATHLast
        Else
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATH
        End If

        gobjCommDB.mstrCSV_Write_Name = Replace(gstrTitle, "　", "") & "_" & gstrPGMID & ".csv"
        gobjCommDB.mstrCSV_Write_Filter = "CSVファイル(*.csv)|*.CSV"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".CSV"

        ' pfcCSV_Write_Main reports back through mstrCSV_Write_File_Name and mintCSV_Write_Status,
        ' which are read straight after the call.
        gobjCommDB.pfcCSV_Write_Main()

        m_strPathName = gobjCommDB.mstrCSV_Write_File_Name
        m_intstatus = gobjCommDB.mintCSV_Write_Status

        ' Status 0 means a file was chosen. Status 1, status 2 and any other value only show
        ' message 21, 22 or 20 respectively, and write no rows.
        Select Case m_intstatus

            Case 0  'ＯＫ

                ' The heading, the title row and the data rows must succeed in turn. A failing
                ' step shows its own message box, and the success message 27 and the path save
                ' happen only when every step succeeds.
                If fncCSV_Write_Head() Then
                    If fncCSV_Write_Item() = True Then
                        '終了MSG表示
                        With gobjCommDB
                            If .FncGET_MSG(27, 27) = True Then
                                CntFP.mcntFPstrMsg = .mstrMsg_1
                            End If
                        End With
                        Call CntFP.cntsubFP_Disp(5)
                        '出力を保存する
                        gstrIniCSV_WRITE_PATHLast = gobjCommDB.mstrCSV_Write_Path
                    End If
                End If
            Case 1  'キャンセル
                With gobjCommDB
                    If .FncGET_MSG(21, 21) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                End With

            Case 2  '上書不可
                With gobjCommDB
                    If .FncGET_MSG(22, 22) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                End With

            Case Else  'エラー
                With gobjCommDB
                    If .FncGET_MSG(20, 20) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                End With
        End Select

    End Sub
    ''' <summary>
    ''' CSVファイルメニュー(ヘッダー部)
    ''' </summary>
    ''' <remarks></remarks>
    Private Function fncCSV_Write_Head() As Boolean
        Dim m_strline As String

        '見出し
        m_strline = Replace(gstrTitle, "　", "") & "(" & gstrPGMID & ")" & vbCrLf

        '見出し処理
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, False, m_strline) Then
            If fncCSV_Write_Title() Then
                fncCSV_Write_Head = True
            Else
                fncCSV_Write_Head = False
            End If
        Else
            With gobjCommDB
                '見出し・項目書き込みに失敗しました
                If .FncGET_MSG(20, 20) = True Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
            fncCSV_Write_Head = False
        End If
    End Function

    ''' <summary>
    ''' CSVファイル（見出し項目設定）
    ''' </summary>
    ''' <remarks></remarks>
    Private Function fncCSV_Write_Title() As Boolean
        Dim intLoop     As Integer
        Dim strTitle    As String

        Call subIDNM()  'ALL

        ' Item 1 is taken before the loop so that commas appear only between names: names A, B and
        ' C with gintIMAX 3 give "A,B,C". With gintIMAX 1 the loop is skipped and only item 1 is
        ' written.
        strTitle = gudtItemNM(1)    '先頭項目は先に処理する
        For intLoop = 2 To gintIMAX
            strTitle = strTitle & "," & gudtItemNM(intLoop)
        Next

        '項目処理
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strTitle) Then
            fncCSV_Write_Title = True
        Else
            With gobjCommDB
                '見出し・項目書き込みに失敗しました
                If .FncGET_MSG(20, 20) = True Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
            fncCSV_Write_Title = False
        End If
    End Function

    ''' <summary>
    ''' DBデータ（項目）をＣＳＶファイル（項目設定）
    ''' </summary>
    ''' <remarks></remarks>
    Private Function fncCSV_Write_Item() As Boolean
        '*****************************************************************************
        '** 機能       : DBデータ（項目）をＣＳＶファイル（項目設定）
        '** 返り値     : 処理結果 (True or False)
        '** 機能説明   : 項目をCSVファイルに書き込む
        '** 備考       : 
        '****************************************************************************
        Dim m_intI           As Integer         'テーブルカラムカウント
        Dim m_lngCount      As Integer         '明細表示数
        Dim m_bln As Boolean
        Dim m_strItems(0) As Object
        Dim m_strSiireItems(0) As Object
        Dim strline As String
        Dim rowName As DataRow


        '件数設定
        m_intI = gDBTableM.Columns.Count
        m_lngCount = 0


        'プログレスバーの最大値と現在値数
        CntFP.mcntFPintPbar(0) = gDBTableM.Rows.Count
        CntFP.mcntFPintPbar(1) = m_lngCount

        ' Starting at True means an empty gDBTableM writes no rows and still counts as success.
        fncCSV_Write_Item = True


        ' Each row becomes one line in a fixed column order, and every field, the last included,
        ' is followed by a comma. Both amounts are decimal products; DKINS 120.5 with KOSU 3, for
        ' example, gives 361.5.
        For Each rowM As DataRow In gDBTableM.Rows()
            m_lngCount = m_lngCount + 1
            CntFP.mcntFPintPbar(1) = m_lngCount
            '再表示
            Call CntFP.cntsubFP_Disp(6)  'ｶｳﾝﾀ/ﾊﾟｰｾﾝﾄ表示

            strline = ""    'type(文字列)

            '店舗
            strline = strline & rowM("TENPO").ToString & ","
            ' TENPO and SIIRE are cast to Integer for the one-element key arrays given to Find, so
            ' a DBNull in either column makes CType throw. Find needs the primary keys built by
            ' subGetTenpoNM and subGetSiireNM, so those must have run first; a code with no row is
            ' written as 未登録.
            m_strItems(0) = CType(rowM("TENPO"), Integer)
            rowName = gdtbTenpo.Rows.Find(m_strItems)
            If rowName Is Nothing Then
                strline = strline & "未登録" & ","
            Else
                strline = strline & rowName.Item("NM").ToString & ","
            End If
            '日付
            strline = strline & rowM("S_DATE").ToString & ","
            '仕入先
            strline = strline & rowM("SIIRE").ToString & ","
            m_strSiireItems(0) = CType(rowM("SIIRE"), Integer)
            rowName = gdtbSiire.Rows.Find(m_strSiireItems)
            If rowName Is Nothing Then
                strline = strline & "未登録" & ","
            Else
                strline = strline & rowName.Item("NM").ToString & ","
            End If
            '入荷日付
            strline = strline & rowM("NDATE").ToString & ","
            '委託
            If CType(rowM("ITAK"), Integer) = 0 Then
                strline = strline & "直営" & ","
            Else
                strline = strline & "委託" & ","
            End If
            '特売
            If CType(rowM("TOKUBAI"), Integer) = 0 Then
                strline = strline & "通常" & ","
            Else
                strline = strline & "特売" & ","
            End If
            '伝票
            strline = strline & rowM("DENP").ToString & ","
            '行
            strline = strline & rowM("GYO").ToString & ","
            '担当者
            strline = strline & rowM("TANTO").ToString & ","
            '部門
            strline = strline & rowM("BUMON").ToString & ","
            'ＪＡＮ
            strline = strline & rowM("JAN").ToString & ","
            '商品
            ReDim gobjSyohn.mudtSYOHN(0)
            ' The product name is read row by row through gobjSyohn, keyed by company, the row's
            ' store and its JAN taken as a Long. A failed read writes 未登録, and a DBNull JAN makes
            ' CType throw.
            gobjSyohn.mudtSYOHN(C_DEF).mintKAISYA = gintIni会社
            gobjSyohn.mudtSYOHN(C_DEF).mintTENPO = CType(rowM("TENPO"), Integer)
            gobjSyohn.mudtSYOHN(C_DEF).mlngCD = CType(rowM("JAN"), Long)
            m_bln = gobjSyohn.fnc商品_get()
            If m_bln Then
                strline = strline & gobjSyohn.mudtSYOHN(C_DEF).mstrNM & ","
            Else
                strline = strline & "未登録" & ","
            End If
            '個数
            strline = strline & rowM("KOSU").ToString & ","
            '単価
            strline = strline & rowM("DKINS").ToString & ","
            '単価金額
            strline = strline & CStr(CDec(rowM("DKINS")) * CDec(rowM("KOSU"))) & ","
            '売価
            strline = strline & rowM("UKINS").ToString & ","
            '売価金額
            strline = strline & CStr(CDec(rowM("UKINS")) * CDec(rowM("KOSU"))) & ","
            'メモ1
            strline = strline & rowM("MEMO1").ToString & ","
            '項目処理
            If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strline) Then
            Else
                ' A failed line write shows message 20 and returns False at once, skipping every
                ' later row; rows before it have already been passed to pfcCSV_Write_Item.
                With gobjCommDB
                    '見出し・項目書き込みに失敗しました
                    If .FncGET_MSG(20, 20) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With
                fncCSV_Write_Item = False
                Exit Function
            End If
        Next
    End Function
#End Region

End Class
