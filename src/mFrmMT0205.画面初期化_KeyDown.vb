' Sets up the range-entry form and routes its keys and function-key panel events. sub画面初期化 fills
' every From and To box from the start date and time and from each item's defaults in gudt項目Data,
' clears all name labels, flags the function keys, focuses mTxtBox and shows its memo.
' FrmMT0205_KeyDown forwards F1 to F24 to CntFP, opens a calendar and runs subHome_Key_Down on
' Home, and moves focus on the arrow and page keys. CntFP_cntFkey_Mouse turns NnsExitCheck on for
' every box or off for the active one. mblnChk_Cancel is written by initialisation, the Up key and
' the panel handler, so its value depends on which of them ran last.
Option Explicit On
Imports cntFkeyPanel
Imports cntFkeyPanel86
Imports cntHaedPanel
Imports cntHaedPanel86
Imports System.Exception
Imports DataDynamics.ActiveReports.Viewer
Imports clsBUMON
Imports clsSIIRE
Imports clsMAKER
Imports clsCLASS
Imports clsSYOHN
Imports clsTANTO
Imports clsKMF
Imports clsSNAME
Imports clsTENPO
Imports clsSYSTM
Imports NnsTextBox
Imports System.Data.OracleClient
Imports clsCommDB

Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    '画面初期化
    Private Sub sub画面初期化()

        '項目の設定
        txt1日付From.Text = Format(gintSTART_Date, "0000/00/00")
        ' The start time is padded to six digits (hhmmss) and its first four taken as HHMM, so
        ' 143059 gives 1430, which shows as 14:30, and 93059 gives 0930, which shows as 09:30.
        txt2時間From.Text = Format(CInt(Mid(Format(gintSTART_Time, "000000"), 1, 4)), "00:00")
        ' When gintIni処理店舗 holds 99999 the store box takes the configured default for the store
        ' item; any other value is written into the box as it stands.
        If gintIni処理店舗 = 99999 Then
            txt3店舗From.Text = gudt項目Data(C_店舗).mlngInitFrom
        Else
            txt3店舗From.Text = gintIni処理店舗
        End If

        ' Each From box takes mlngInitFrom from the gudt項目Data entry chosen by that item's C_
        ' constant, so changing a default means changing that table, not this code.
        txt4大分類From.Text = gudt項目Data(C_大分類).mlngInitFrom
        txt5分類From.Text = gudt項目Data(C_分類).mlngInitFrom
        txt6部門From.Text = gudt項目Data(C_部門).mlngInitFrom
        txt7仕入From.Text = gudt項目Data(C_仕入).mlngInitFrom
        txt8メーカーFrom.Text = gudt項目Data(C_メーカー).mlngInitFrom
        txt9クラスFrom.Text = gudt項目Data(C_クラス).mlngInitFrom
        txt10商品From.Text = gudt項目Data(C_商品).mlngInitFrom
        txt11担当From.Text = gudt項目Data(C_担当).mlngInitFrom
        txt12顧客From.Text = gudt項目Data(C_顧客).mlngInitFrom
        txt13客層From.Text = gudt項目Data(C_客層).mlngInitFrom
        txt14酒級From.Text = gudt項目Data(C_酒級).mlngInitFrom
        txt15レジ番号From.Text = gudt項目Data(C_レジ番号).mlngInitFrom
        txt16棚番号From.Text = gudt項目Data(C_棚番号).mlngInitFrom
        txt17端末番号From.Text = gudt項目Data(C_端末番号).mlngInitFrom
        txt18区分From.Text = gudt項目Data(C_区分).mlngInitFrom
        txt19振替区分From.Text = gudt項目Data(C_振替区分).mlngInitFrom
        txt20伝票番号From.Text = gudt項目Data(C_伝票番号).mlngInitFrom
        txt21特売From.Text = gudt項目Data(C_特売).mlngInitFrom
        txt22委託From.Text = gudt項目Data(C_委託).mlngInitFrom
        txt23移動先店舗From.Text = gudt項目Data(C_移動先店舗).mlngInitFrom
        ' Mid takes the first six characters of the start date, so an eight-digit yyyymmdd value
        ' becomes yyyymm and is shown as yyyy/mm. The three date items below show the full start
        ' date instead.
        txt24年月From.Text = Format(CInt(Mid(gintSTART_Date, 1, 6)), "0000/00")
        txt25伝票日付From.Text = Format(gintSTART_Date, "0000/00/00")
        txt26入荷日付From.Text = Format(gintSTART_Date, "0000/00/00")
        txt27発注日付From.Text = Format(gintSTART_Date, "0000/00/00")
        txt28ダミー1From.Text = gudt項目Data(C_ダミー1).mlngInitFrom
        txt29ダミー2From.Text = gudt項目Data(C_ダミー2).mlngInitFrom
        txt30ダミー3From.Text = gudt項目Data(C_ダミー3).mlngInitFrom

        ' The To side repeats the From logic: the same start date, time and year-month, the same
        ' store rule, and mlngInitTo in place of mlngInitFrom. A freshly opened form therefore
        ' starts with date and time ranges that begin and end on the same value.
        txt1日付To.Text = Format(gintSTART_Date, "0000/00/00")
        txt2時間To.Text = Format(CInt(Mid(Format(gintSTART_Time, "000000"), 1, 4)), "00:00")
        If gintIni処理店舗 = 99999 Then
            txt3店舗To.Text = gudt項目Data(C_店舗).mlngInitTo
        Else
            txt3店舗To.Text = gintIni処理店舗
        End If

        txt4大分類To.Text = gudt項目Data(C_大分類).mlngInitTo
        txt5分類To.Text = gudt項目Data(C_分類).mlngInitTo
        txt6部門To.Text = gudt項目Data(C_部門).mlngInitTo
        txt7仕入To.Text = gudt項目Data(C_仕入).mlngInitTo
        txt8メーカーTo.Text = gudt項目Data(C_メーカー).mlngInitTo
        txt9クラスTo.Text = gudt項目Data(C_クラス).mlngInitTo
        txt10商品To.Text = gudt項目Data(C_商品).mlngInitTo
        txt11担当To.Text = gudt項目Data(C_担当).mlngInitTo
        txt12顧客To.Text = gudt項目Data(C_顧客).mlngInitTo
        txt13客層To.Text = gudt項目Data(C_客層).mlngInitTo
        txt14酒級To.Text = gudt項目Data(C_酒級).mlngInitTo
        txt15レジ番号To.Text = gudt項目Data(C_レジ番号).mlngInitTo
        txt16棚番号To.Text = gudt項目Data(C_棚番号).mlngInitTo
        txt17端末番号To.Text = gudt項目Data(C_端末番号).mlngInitTo
        txt18区分To.Text = gudt項目Data(C_区分).mlngInitTo
        txt19振替区分To.Text = gudt項目Data(C_振替区分).mlngInitTo
        txt20伝票番号To.Text = gudt項目Data(C_伝票番号).mlngInitTo
        txt21特売To.Text = gudt項目Data(C_特売).mlngInitTo
        txt22委託To.Text = gudt項目Data(C_委託).mlngInitTo
        txt23移動先店舗To.Text = gudt項目Data(C_移動先店舗).mlngInitTo
        txt24年月To.Text = Format(CInt(Mid(gintSTART_Date, 1, 6)), "0000/00")
        txt25伝票日付To.Text = Format(gintSTART_Date, "0000/00/00")
        txt26入荷日付To.Text = Format(gintSTART_Date, "0000/00/00")
        txt27発注日付To.Text = Format(gintSTART_Date, "0000/00/00")
        txt28ダミー1To.Text = gudt項目Data(C_ダミー1).mlngInitTo
        txt29ダミー2To.Text = gudt項目Data(C_ダミー2).mlngInitTo
        txt30ダミー3To.Text = gudt項目Data(C_ダミー3).mlngInitTo

        '名称Lebel
        lbl1日付NmFrom.Text = ""
        ' Every name label for both ends of all thirty items starts empty, so no name is left over
        ' from an earlier use of the form.
        lbl1日付NmTo.Text = ""
        lbl2時間NmFrom.Text = ""
        lbl2時間NmTo.Text = ""
        lbl3店舗NmFrom.Text = ""
        lbl3店舗NmTo.Text = ""
        lbl4大分類NmFrom.Text = ""
        lbl4大分類NmTo.Text = ""
        lbl5分類NmFrom.Text = ""
        lbl5分類NmTo.Text = ""
        lbl6部門NmFrom.Text = ""
        lbl6部門NmTo.Text = ""
        lbl7仕入NmFrom.Text = ""
        lbl7仕入NmTo.Text = ""
        lbl8メーカーNmFrom.Text = ""
        lbl8メーカーNmTo.Text = ""
        lbl9クラスNmFrom.Text = ""
        lbl9クラスNmTo.Text = ""
        lbl10商品NmFrom.Text = ""
        lbl10商品NmTo.Text = ""
        lbl11担当NmFrom.Text = ""
        lbl11担当NmTo.Text = ""
        lbl12顧客NmFrom.Text = ""
        lbl12顧客NmTo.Text = ""
        lbl13客層NmFrom.Text = ""
        lbl13客層NmTo.Text = ""
        lbl14酒級NmFrom.Text = ""
        lbl14酒級NmTo.Text = ""
        lbl15レジ番号NmFrom.Text = ""
        lbl15レジ番号NmTo.Text = ""
        lbl16棚番号NmFrom.Text = ""
        lbl16棚番号NmTo.Text = ""
        lbl17端末番号NmFrom.Text = ""
        lbl17端末番号NmTo.Text = ""
        lbl18区分NmFrom.Text = ""
        lbl18区分NmTo.Text = ""
        lbl19振替区分NmFrom.Text = ""
        lbl19振替区分NmTo.Text = ""
        lbl20伝票番号NmFrom.Text = ""
        lbl20伝票番号NmTo.Text = ""
        lbl21特売NmFrom.Text = ""
        lbl21特売NmTo.Text = ""
        lbl22委託NmFrom.Text = ""
        lbl22委託NmTo.Text = ""
        lbl23移動先店舗NmFrom.Text = ""
        lbl23移動先店舗NmTo.Text = ""
        lbl24年月NmFrom.Text = ""
        lbl24年月NmTo.Text = ""
        lbl25伝票日付NmFrom.Text = ""
        lbl25伝票日付NmTo.Text = ""
        lbl26入荷日付NmFrom.Text = ""
        lbl26入荷日付NmTo.Text = ""
        lbl27発注日付NmFrom.Text = ""
        lbl27発注日付NmTo.Text = ""
        lbl28ダミー1NmFrom.Text = ""
        lbl28ダミー1NmTo.Text = ""
        lbl29ダミー2NmFrom.Text = ""
        lbl29ダミー2NmTo.Text = ""
        lbl30ダミー3NmFrom.Text = ""
        lbl30ダミー3NmTo.Text = ""

        'Fkey設定
        Fkey(1) = True
        ' Keys 1, 3, 5, 6, 7, 8, 13 and 17 are flagged here. subFkey_Function is called only after
        ' all of the flags are set, so it sees the complete set.
        Fkey(3) = True
        Fkey(5) = True
        Fkey(6) = True
        Fkey(7) = True
        Fkey(8) = True
        Fkey(13) = True
        Fkey(17) = True
        Call subFkey_Function()

        '前画面から初期値設定＆フォーカスSET
        mblnChk_Cancel = False
        ' The cancel flag is reset before focus moves to mTxtBox. The memo label is then filled
        ' from mTxtBox.Tag, so the memo shown at start belongs to the box that has focus.
        mTxtBox.Focus()
        rbn1_1.Checked = True
        subメモ設定(mTxtBox.Tag)
    End Sub

    ''' <summary>
    ''' Converts a control Tag to an item number with fncChangeTagNo and shows that item's mstrMemo1
    ''' in lblMemo1.
    ''' </summary>
    Private Sub subメモ設定(ByVal intTag As Integer)
        Dim intNo As Integer
        intNo = fncChangeTagNo(intTag)
        lblMemo1.Text = gudt項目Data(intNo).mstrMemo1
        '終了項目の場合
        If intNo > 30 Then
            ' To boxes (31 and above) are shifted down by 30, so a To box shows the memo of
            ' its item.
            lblMemo1.Text = gudt項目Data(intNo - 30).mstrMemo1
        End If
    End Sub

    '===============================================================================
    '   キー押下イベント
    '===============================================================================
    Private Sub FrmMT0205_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' A Shift press on its own is ignored. Shift held together with another key still reaches
        ' the branches below.
        If Not e.KeyCode = System.Windows.Forms.Keys.ShiftKey Then

            'Ｆキーが押された場合
            If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F24 Then 'F24キーが反応するように変更
                ' Keys.F1 is 112 in the Keys enumeration, so subtracting 111 turns F1 to F24 into
                ' panel key numbers 1 to 24. For example, F5 (116) becomes 5 and F24 (135) becomes
                ' 24.
                Me.CntFP.cntFkey_Down_Chk(e.KeyCode - 111)

                'ホームキーが押された場合
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Home Then
                ' As in subTextBox_DoubleClick, mintkey is set before the calendar opens because
                ' subCalender_close writes the picked date into cntTextBox(mintkey).
                mintkey = fncChangeTagNo(CInt(Me.ActiveControl.Tag))
                ' Each date-type box opens the calendar for its own item. From boxes are checked
                ' through their C_ constants with intMode_S. To boxes are checked by the fixed
                ' indexes 31 and 54 to 57, with intMode_E, while the calendar is still given the
                ' item constant. Only one control can be focused at a time, so at most one of
                ' these calls runs.
                If cntTextBox(C_日付).Focused Then subCalender_show(intMode_S, 1, C_日付)
                If cntTextBox(C_年月).Focused Then subCalender_show(intMode_S, 1, C_年月)
                If cntTextBox(C_伝票日付).Focused Then subCalender_show(intMode_S, 1, C_伝票日付)
                If cntTextBox(C_入荷日付).Focused Then subCalender_show(intMode_S, 1, C_入荷日付)
                If cntTextBox(C_発注日付).Focused Then subCalender_show(intMode_S, 5, C_発注日付)
                If cntTextBox(31).Focused Then subCalender_show(intMode_E, 1, C_日付)
                If cntTextBox(54).Focused Then subCalender_show(intMode_E, 1, C_年月)
                If cntTextBox(55).Focused Then subCalender_show(intMode_E, 1, C_伝票日付)
                If cntTextBox(56).Focused Then subCalender_show(intMode_E, 1, C_入荷日付)
                If cntTextBox(57).Focused Then subCalender_show(intMode_E, 5, C_発注日付)
                '===2008.08.04 ADD
                Dim intTag = CInt(Me.ActiveControl.Tag)
                ' subHome_Key_Down runs on every Home press, whether or not a calendar was opened
                ' above, using the item number of the active control.
                Dim intTagNo = fncChangeTagNo(intTag)
                ' This uses the same mapping above 30 as subメモ設定, so Home and the memo resolve to
                ' the same item.
                If intTagNo > 30 Then
                    subHome_Key_Down(intTagNo - 30)
                Else
                    subHome_Key_Down(intTagNo)
                End If

                '↑キーが押された場合
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Up Then
                ' Up from mTxtBox marks the move as a cancel before focus leaves the box. Up from
                ' any other box just moves back.
                If Me.ActiveControl.Name = "mTxtBox" Then
                    mblnChk_Cancel = True
                End If
                ' SelectNextControl is called with forward set to False, tab stops only, nested
                ' controls included and wrap on. Up therefore goes to the previous tab stop and
                ' wraps to the last one from the first.
                Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                '===2008.08.04 ADD END

                '↓キーが押された場合
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Down Then
                ' Same call with forward set to True, so Down moves to the next tab stop and wraps
                ' from the last back to the first.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                '"ページアップ"キーが押された場合
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Prior Then
                ' Page Up jumps to mTxtBox when it is enabled. Otherwise it goes to the first tab
                ' stop after mTxtBox, because a disabled control cannot take focus.
                If mTxtBox.Enabled Then
                    mTxtBox.Focus()
                Else
                    Me.SelectNextControl(mTxtBox, True, True, True, True)
                End If

                '"ページダウン"キーが押された場合
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Next Then
                ' Page Down searches backwards from mTxtBox, which lands on the tab stop just
                ' before it and wraps around the end of the tab order.
                Me.SelectNextControl(mTxtBox, False, True, True, True)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Raised by the function-key panel. e tells whether the panel is entering its wait state
    ''' (False) or reporting key intI (True).
    ''' </summary>
    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse

        ' On entering the wait state, the cancel and button-pressed flags are cleared and
        ' NnsExitCheck is switched on for all sixty From and To boxes. This restores the checking
        ' that the branch below may have switched off for one box.
        If e = False Then
            'FKey待機に入ったのでキャンセル処理は行わない
            mblnChk_Cancel = False
            'FKeyが押された場合
            mblnFButton_On = False
            '項目初期化
            'From
            txt1日付From.NnsExitCheck = True
            txt2時間From.NnsExitCheck = True
            txt3店舗From.NnsExitCheck = True
            txt4大分類From.NnsExitCheck = True
            txt5分類From.NnsExitCheck = True
            txt6部門From.NnsExitCheck = True
            txt7仕入From.NnsExitCheck = True
            txt8メーカーFrom.NnsExitCheck = True
            txt9クラスFrom.NnsExitCheck = True
            txt10商品From.NnsExitCheck = True
            txt11担当From.NnsExitCheck = True
            txt12顧客From.NnsExitCheck = True
            txt13客層From.NnsExitCheck = True
            txt14酒級From.NnsExitCheck = True
            txt15レジ番号From.NnsExitCheck = True
            txt16棚番号From.NnsExitCheck = True
            txt17端末番号From.NnsExitCheck = True
            txt18区分From.NnsExitCheck = True
            txt19振替区分From.NnsExitCheck = True
            txt20伝票番号From.NnsExitCheck = True
            txt21特売From.NnsExitCheck = True
            txt22委託From.NnsExitCheck = True
            txt23移動先店舗From.NnsExitCheck = True
            txt24年月From.NnsExitCheck = True
            txt25伝票日付From.NnsExitCheck = True
            txt26入荷日付From.NnsExitCheck = True
            txt27発注日付From.NnsExitCheck = True
            txt28ダミー1From.NnsExitCheck = True
            txt29ダミー2From.NnsExitCheck = True
            txt30ダミー3From.NnsExitCheck = True

            'To
            txt1日付To.NnsExitCheck = True
            txt2時間To.NnsExitCheck = True
            txt3店舗To.NnsExitCheck = True
            txt4大分類To.NnsExitCheck = True
            txt5分類To.NnsExitCheck = True
            txt6部門To.NnsExitCheck = True
            txt7仕入To.NnsExitCheck = True
            txt8メーカーTo.NnsExitCheck = True
            txt9クラスTo.NnsExitCheck = True
            txt10商品To.NnsExitCheck = True
            txt11担当To.NnsExitCheck = True
            txt12顧客To.NnsExitCheck = True
            txt13客層To.NnsExitCheck = True
            txt14酒級To.NnsExitCheck = True
            txt15レジ番号To.NnsExitCheck = True
            txt16棚番号To.NnsExitCheck = True
            txt17端末番号To.NnsExitCheck = True
            txt18区分To.NnsExitCheck = True
            txt19振替区分To.NnsExitCheck = True
            txt20伝票番号To.NnsExitCheck = True
            txt21特売To.NnsExitCheck = True
            txt22委託To.NnsExitCheck = True
            txt23移動先店舗To.NnsExitCheck = True
            txt24年月To.NnsExitCheck = True
            txt25伝票日付To.NnsExitCheck = True
            txt26入荷日付To.NnsExitCheck = True
            txt27発注日付To.NnsExitCheck = True
            txt28ダミー1To.NnsExitCheck = True
            txt29ダミー2To.NnsExitCheck = True
            txt30ダミー3To.NnsExitCheck = True
        ElseIf F終了 = intI Or F中止 = intI Or F担当 = intI Then
            ' Tags here interleave the two ends of each item: tag 2n−1 is the From box and tag 2n
            ' is the To box of item n. For example, tag 7 is 大分類 From and tag 8 is 大分類 To. A Tag
            ' outside 1 to 60 matches no case, so no box changes.
            Select Case CInt(Me.ActiveControl.Tag)
                Case 1
                    txt1日付From.NnsExitCheck = False
                Case 2
                    txt1日付To.NnsExitCheck = False
                Case 3
                    txt2時間From.NnsExitCheck = False
                Case 4
                    txt2時間To.NnsExitCheck = False
                Case 5
                    txt3店舗From.NnsExitCheck = False
                Case 6
                    txt3店舗To.NnsExitCheck = False
                Case 7
                    txt4大分類From.NnsExitCheck = False
                Case 8
                    txt4大分類To.NnsExitCheck = False
                Case 9
                    txt5分類From.NnsExitCheck = False
                Case 10
                    txt5分類To.NnsExitCheck = False
                Case 11
                    txt6部門From.NnsExitCheck = False
                Case 12
                    txt6部門To.NnsExitCheck = False
                Case 13
                    txt7仕入From.NnsExitCheck = False
                Case 14
                    txt7仕入To.NnsExitCheck = False
                Case 15
                    txt8メーカーFrom.NnsExitCheck = False
                Case 16
                    txt8メーカーTo.NnsExitCheck = False
                Case 17
                    txt9クラスFrom.NnsExitCheck = False
                Case 18
                    txt9クラスTo.NnsExitCheck = False
                Case 19
                    txt10商品From.NnsExitCheck = False
                Case 20
                    txt10商品To.NnsExitCheck = False
                Case 21
                    txt11担当From.NnsExitCheck = False
                Case 22
                    txt11担当To.NnsExitCheck = False
                Case 23
                    txt12顧客From.NnsExitCheck = False
                Case 24
                    txt12顧客To.NnsExitCheck = False
                Case 25
                    txt13客層From.NnsExitCheck = False
                Case 26
                    txt13客層To.NnsExitCheck = False
                Case 27
                    txt14酒級From.NnsExitCheck = False
                Case 28
                    txt14酒級To.NnsExitCheck = False
                Case 29
                    txt15レジ番号From.NnsExitCheck = False
                Case 30
                    txt15レジ番号To.NnsExitCheck = False
                Case 31
                    txt16棚番号From.NnsExitCheck = False
                Case 32
                    txt16棚番号To.NnsExitCheck = False
                Case 33
                    txt17端末番号From.NnsExitCheck = False
                Case 34
                    txt17端末番号To.NnsExitCheck = False
                Case 35
                    txt18区分From.NnsExitCheck = False
                Case 36
                    txt18区分To.NnsExitCheck = False
                Case 37
                    txt19振替区分From.NnsExitCheck = False
                Case 38
                    txt19振替区分To.NnsExitCheck = False
                Case 39
                    txt20伝票番号From.NnsExitCheck = False
                Case 40
                    txt20伝票番号To.NnsExitCheck = False
                Case 41
                    txt21特売From.NnsExitCheck = False
                Case 42
                    txt21特売To.NnsExitCheck = False
                Case 43
                    txt22委託From.NnsExitCheck = False
                Case 44
                    txt22委託To.NnsExitCheck = False
                Case 45
                    txt23移動先店舗From.NnsExitCheck = False
                Case 46
                    txt23移動先店舗To.NnsExitCheck = False
                Case 47
                    txt24年月From.NnsExitCheck = False
                Case 48
                    txt24年月To.NnsExitCheck = False
                Case 49
                    txt25伝票日付From.NnsExitCheck = False
                Case 50
                    txt25伝票日付To.NnsExitCheck = False
                Case 51
                    txt26入荷日付From.NnsExitCheck = False
                Case 52
                    txt26入荷日付To.NnsExitCheck = False
                Case 53
                    txt27発注日付From.NnsExitCheck = False
                Case 54
                    txt27発注日付To.NnsExitCheck = False
                Case 55
                    txt28ダミー1From.NnsExitCheck = False
                Case 56
                    txt28ダミー1To.NnsExitCheck = False
                Case 57
                    txt29ダミー2From.NnsExitCheck = False
                Case 58
                    txt29ダミー2To.NnsExitCheck = False
                Case 59
                    txt30ダミー3From.NnsExitCheck = False
                Case 60
                    txt30ダミー3To.NnsExitCheck = False
            End Select

            ' After the active box's check is turned off, an error that is still pending while no
            ' function button is marked as pressed sets the cancel flag.
            If mblnERR_On And Not mblnFButton_On Then
                mblnChk_Cancel = True
            End If

        End If

    End Sub

End Class
