' Binds the form's ten pairs of From/To combo boxes to search items and manages their drop-downs.
' fnc検索項目数 collects the keys of flagged items into gudtKey項目, which then maps each combo slot to
' an item key. subコンボボタン uses that count to place, show or hide and bind each pair, with
' fncSetTable choosing the list DataTable per item. subcbo_Init stores the designer combos in
' udt_cboS and udt_cboE, wires their events and sets textbox Tags, while sublbl_Init fills cntlbl
' with the name labels. On drop-down, subDropDown widens a combo leftward over its textbox and
' keeps the old left and width in intSaveLeft and intSaveSize, which subDropDownClose puts back,
' so only one set of saved bounds exists at a time.
Imports System.Drawing.Color
Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

#Region " カレンダー構造体 "
    ''' <summary>
    ''' Holds one String per search item plus a name, a title, a report header and two radio-button
    ''' values, so dates, times and codes are all kept as text.
    ''' </summary>
    Public Structure XmlData
        Dim Xml名称 As String
        Dim Xmlタイトル As String
        Dim Xml日付 As String
        Dim Xml時間 As String
        Dim Xml店舗 As String
        Dim Xml大分類 As String
        Dim Xml分類 As String
        Dim Xml部門 As String
        Dim Xml仕入 As String
        Dim Xmlメーカー As String
        Dim Xmlクラス As String
        Dim Xml商品 As String
        Dim Xml担当 As String
        Dim Xml顧客 As String
        Dim Xml客層 As String
        Dim Xml酒級 As String
        Dim Xmlレジ番号 As String
        Dim Xml棚番号 As String
        Dim Xml端末番号 As String
        Dim Xml区分 As String
        Dim Xml振替区分 As String
        Dim Xml伝票番号 As String
        Dim Xml特売 As String
        Dim Xml委託 As String
        Dim Xml移動先店舗 As String
        Dim Xml年月 As String
        Dim Xml伝票日付 As String
        Dim Xml入荷日付 As String
        Dim Xml発注日付 As String
        Dim Xmlダミー1 As String
        Dim Xmlダミー2 As String
        Dim Xmlダミー3 As String
        Dim Xml帳票ヘッダー As String
        Dim Xmlラジオボタン1 As String
        Dim Xmlラジオボタン2 As String

    End Structure
#End Region

    ''' <summary>
    ''' Prepares a combo for its drop-down: intMode picks the From combo (udt_cboS) or the To combo
    ''' (udt_cboE) in slot intcboNo, and intIndex is the item key used to find its textbox and its
    ''' list type. The combo is stretched so its left edge lines up with the textbox while its right
    ''' edge stays put: left 200, width 18 and textbox left 100 give left 100 and width 118, so the
    ''' right edge is still 218. Calendar items also open subCalender_show.
    ''' </summary>
    Private Sub subDropDown(ByVal intMode As Integer, ByVal intcboNo As Integer, ByVal intIndex As Integer)

        ' mintkey is set before the mode check, so it is updated even when the item turns out to
        ' be a calendar or a plain item.
        mintkey = gudtKey項目(intcboNo)

        If intMode = intMode_S Then

            With udt_cboS(intcboNo)
                ' These two form-level fields are the only record of the combo's original bounds;
                ' subDropDownClose restores the combo from them.
                intSaveLeft = .Left
                intSaveSize = .Width
                .SetBounds(cntTextBox(intIndex).Left, .Top, (intSaveLeft - cntTextBox(intIndex).Left) + .Size.Width, .Height)
                ' Caps the open list at ten rows; longer lists scroll.
                .MaxDropDownItems = 10

                ' fncGetTable assigns gdtbTable only for list items. For calendar items it leaves
                ' gdtbTable as it was.
                If fncGetTable(intIndex, gdtbTable) = intCalender Then
                    Call subCalender_show(intMode_S, intcboNo, intIndex)
                End If

            End With

        Else
            '### 20080528 START
            With udt_cboE(intcboNo)
                ' The To branch writes the same intSaveLeft and intSaveSize as the From branch, so
                ' a close restores whichever combo's bounds were saved last.
                intSaveLeft = .Left
                intSaveSize = .Width
                ' The To-side textbox of an item sits 30 slots after its From-side textbox.
                .SetBounds(cntTextBox(intIndex + 30).Left, .Top, (intSaveLeft - cntTextBox(intIndex + 30).Left) + .Size.Width, .Height)
                .MaxDropDownItems = 10

                If fncGetTable(intIndex, gdtbTable) = intCalender Then
                    Call subCalender_show(intMode_E, intcboNo, intIndex)
                End If

            End With
            '### 20080528 END
        End If

    End Sub

    ''' <summary>
    ''' DropDownClosed handler for every From combo, attached in subcbo_Init. The combo's Tag is
    ''' read as its slot number and mapped through gudtKey項目 to the item key.
    ''' </summary>
    Private Sub cboS_DropDownClose(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim intcboNo As Integer, intIndex As Integer

        intcboNo = CType(sender, ComboBox).Tag
        intIndex = gudtKey項目(intcboNo)

        Call subDropDownClose(intMode_S, intcboNo, intIndex)

    End Sub

    ''' <summary>
    ''' Same as cboS_DropDownClose, but for the To combos.
    ''' </summary>
    Private Sub cboE_DropDownClose(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim intcboNo As Integer, intIndex As Integer

        intcboNo = CType(sender, ComboBox).Tag
        intIndex = gudtKey項目(intcboNo)

        Call subDropDownClose(intMode_E, intcboNo, intIndex)

    End Sub

    ''' <summary>
    ''' Undoes the widening done by subDropDown by using the saved left and width; intIndex is not
    ''' used here. Refresh redraws the combo at its restored size straight away.
    ''' </summary>
    Private Sub subDropDownClose(ByVal intMode As Integer, ByVal intcboNo As Integer, ByVal intIndex As Integer)

        If intMode = intMode_S Then

            With udt_cboS(intcboNo)
                .SetBounds(intSaveLeft, .Top, intSaveSize, .Height)
                .Refresh()
            End With
        Else

            With udt_cboE(intcboNo)
                .SetBounds(intSaveLeft, .Top, intSaveSize, .Height)
                .Refresh()
            End With

        End If

    End Sub

    ''' <summary>
    ''' Classifies an item key. Date-like items (日付, 年月, 伝票日付, 入荷日付, 発注日付) return intCalender. List
    ''' items set the ByRef table to the matching global DataTable and return intTable, and every
    ''' other key returns intNothing. The list items here are the same ten keys for which
    ''' fncSetTable returns a table.
    ''' </summary>
    Private Function fncGetTable(ByVal intKey As Integer, Optional ByRef gdtbTable As DataTable = Nothing) As Integer
        '------------------------------------------------------------------------------
        '  機能      :テーブル取得
        '  返り値    :intTable　―　コンボボックス
        '             intCalendar―　カレンダー
        '             intNothing ―　処理なし
        '  機能説明  :各項目に該当する DataTable を取得する
        '  備考      :
        '------------------------------------------------------------------------------
        Select Case intKey
            Case C_日付, C_年月, C_伝票日付, C_入荷日付, C_発注日付 : Return intCalender
            Case C_時間 : Return intNothing
            ' The parameter shares its name with the global gdtbTable, so inside this function the
            ' name means the argument; callers in this file pass the global itself ByRef, so these
            ' list cases overwrite the global.
            Case C_店舗, C_移動先店舗 : gdtbTable = gdtbTenpo : Return intTable
            Case C_大分類 : gdtbTable = gdtbDbnri : Return intTable
            Case C_分類 : gdtbTable = gdtbBunri : Return intTable
            Case C_部門 : gdtbTable = gdtbBumon : Return intTable
            Case C_仕入 : gdtbTable = gdtbSiire : Return intTable
            Case C_メーカー : gdtbTable = gdtbMaker : Return intTable
            Case C_クラス : gdtbTable = gdtbClass : Return intTable
            Case C_商品 : Return intNothing
            Case C_担当 : gdtbTable = gdtbTanto : Return intTable

            Case C_顧客 : Return intNothing
            Case C_客層, C_酒級, C_棚番号, C_端末番号, C_区分, C_振替区分, C_伝票番号, C_特売, C_委託, C_ダミー1, C_ダミー2, C_ダミー3 : Return intNothing
            Case C_レジ番号 : gdtbTable = gdtbRegmf : Return intTable
            Case Else : Return intNothing
        End Select

    End Function


    ''' <summary>
    ''' Builds the slot-to-item map: scans items 1 to mintMax_項目/2, and for each item whose mintFlag
    ''' is 1 appends its mintKey to gudtKey項目 starting at index 1. With flags on items 3 and 6,
    ''' gudtKey項目(1) holds the key of item 3, gudtKey項目(2) holds the key of item 6, and the result
    ''' is 2. With no flagged item the array is left untouched and 0 is returned.
    ''' </summary>
    Private Function fnc検索項目数() As Integer
        Dim i As Integer
        Dim k As Integer

        For i = 1 To mintMax_項目 / 2
            With gudt項目Data(i)

                If .mintFlag = 1 Then

                    k = k + 1
                    ' ReDim Preserve keeps the keys already stored while adding one element each
                    ' time; index 0 is never written.
                    ReDim Preserve gudtKey項目(k)
                    gudtKey項目(k) = .mintKey

                End If

            End With

        Next

        Return k

    End Function

    ''' <summary>
    ''' Lays out and binds the combo pairs for the first intFlag_Count slots of gudtKey項目, so
    ''' fnc検索項目数 must have filled that array first. Each pair is 18 wide, sits on the item's row
    ''' (mintPosY) and is placed at the fixed offsets C_Left_cboS and C_Left_cboE from the item's
    ''' mintPosX.
    ''' </summary>
    Private Sub subコンボボタン(ByVal intFlag_Count As Integer)
        Dim intcCbo As Integer = 18
        Dim intIndex As Integer
        Dim i As Integer


        If intFlag_Count = 0 Then
            Exit Sub
        End If

        For i = 1 To intFlag_Count

            intIndex = gudtKey項目(i)

            ' Visibility from the textbox is set first because subSetSource may then hide the pair
            ' again when the item has no list, so an enabled item without a table still ends up
            ' hidden.
            subApparentCombo(intIndex, i)

            With udt_cboS(i)
                .Width = intcCbo
                .Left = gudt項目Data(intIndex).mintPosX + C_Left_cboS
                .Top = gudt項目Data(intIndex).mintPosY
            End With

            With udt_cboE(i)
                .Width = intcCbo
                .Left = gudt項目Data(intIndex).mintPosX + C_Left_cboE
                .Top = gudt項目Data(intIndex).mintPosY
            End With

            Call subSetSource(intIndex, i)
        Next

    End Sub

    ''' <summary>
    ''' Shows both combos of the slot only while the item's textbox is enabled, and hides both
    ''' otherwise.
    ''' </summary>
    Private Sub subApparentCombo(ByVal intKey As Integer, ByVal intcboNo As Integer)

        If cntTextBox(intKey).Enabled = False Then
            udt_cboS(intcboNo).Visible = False
            udt_cboE(intcboNo).Visible = False
        Else
            udt_cboS(intcboNo).Visible = True
            udt_cboE(intcboNo).Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Binds both combos of a slot to the item's DataTable and uses its NM column as the display
    ''' text, so each list table needs an NM column; items without a table hide both combos instead.
    ''' fncSetTable is called once for the test and once per combo, and it returns the same global
    ''' table each time.
    ''' </summary>
    Private Sub subSetSource(ByVal intKey As Integer, ByVal intcboNo As Integer)

        If fncSetTable(intKey) IsNot Nothing Then
            '検索対象項目の場合
            With udt_cboS(intcboNo)
                .DataSource = fncSetTable(intKey)
                .DisplayMember = "NM"
            End With
            With udt_cboE(intcboNo)
                .DataSource = fncSetTable(intKey)
                .DisplayMember = "NM"
            End With

        Else
            '非該当項目の場合
            udt_cboS(intcboNo).Visible = False
            udt_cboE(intcboNo).Visible = False
        End If


    End Sub


    ''' <summary>
    ''' Maps an item key to the global DataTable for its combo list, or to Nothing. Ten keys get a
    ''' table: 店舗 and 移動先店舗 both use gdtbTenpo, and 大分類, 分類, 部門, 仕入, メーカー, クラス, 担当 and レジ番号 each use
    ''' their own. Every other key, including an unknown one, returns Nothing.
    ''' </summary>
    Private Function fncSetTable(ByVal intKey As Integer) As DataTable
        '------------------------------------------------------------------------------
        '  機能      :テーブルの設定を行う
        '  返り値    :data_table コンボに設定するテーブルを返す
        '  機能説明  :区分コードからコンボボックスに設定を行う
        '             データテーブルをセットする
        '  備考      :
        '------------------------------------------------------------------------------

        Select Case intKey

            Case C_日付 : Return Nothing '### 20080528
            Case C_時間 : Return Nothing '### 20080528
            Case C_店舗 : Return gdtbTenpo
            Case C_大分類 : Return gdtbDbnri
            Case C_分類 : Return gdtbBunri
            Case C_部門 : Return gdtbBumon
            Case C_仕入 : Return gdtbSiire
            Case C_メーカー : Return gdtbMaker
            Case C_クラス : Return gdtbClass
            Case C_商品 : Return Nothing '### 20080528
            Case C_担当 : Return gdtbTanto
            Case C_顧客 : Return Nothing '### 20080528
            Case C_客層 : Return Nothing '### 20080528
            Case C_酒級 : Return Nothing '### 20080528
            Case C_レジ番号 : Return gdtbRegmf
            Case C_棚番号 : Return Nothing '### 20080528
            Case C_端末番号 : Return Nothing '### 20080528
            Case C_区分 : Return Nothing '### 20080528
            Case C_振替区分 : Return Nothing '### 20080528
            Case C_伝票番号 : Return Nothing '### 20080528
            Case C_特売 : Return Nothing '### 20080528
            Case C_委託 : Return Nothing '### 20080528
            Case C_移動先店舗 : Return gdtbTenpo
            Case C_年月 : Return Nothing '### 20080528
            Case C_伝票日付 : Return Nothing '### 20080528
            Case C_入荷日付 : Return Nothing '### 20080528
            Case C_発注日付 : Return Nothing '### 20080528
            Case C_ダミー1 : Return Nothing '### 20080528
            Case C_ダミー2 : Return Nothing '### 20080528
            Case C_ダミー3 : Return Nothing '### 20080528


            Case Else : Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' Fills combo slots 1 to 10 from the designer controls, attaches the selection, drop-down and
    ''' drop-down-closed handlers to each combo, then sets the textbox Tags. Each call attaches the
    ''' handlers again, so a second call would make each event run its handler twice.
    ''' SelectionChangeCommitted fires only when the user picks an entry, not when code changes the
    ''' selection.
    ''' </summary>
    Private Sub subcbo_Init()

        udt_cboS(1) = cboS1
        udt_cboS(2) = cboS2
        udt_cboS(3) = cboS3
        udt_cboS(4) = cboS4
        udt_cboS(5) = cboS5
        udt_cboS(6) = cboS6
        udt_cboS(7) = cboS7
        udt_cboS(8) = cboS8
        udt_cboS(9) = cboS9
        ' The loop below covers slots 1 to 10, so every slot up to 10 must be filled here.
        udt_cboS(10) = cboS10


        ' The To combos use the same slot numbers as their From partners, so slot n pairs cboSn
        ' with cboEn.
        udt_cboE(1) = cboE1
        udt_cboE(2) = cboE2
        udt_cboE(3) = cboE3
        udt_cboE(4) = cboE4
        udt_cboE(5) = cboE5
        udt_cboE(6) = cboE6
        udt_cboE(7) = cboE7
        udt_cboE(8) = cboE8
        udt_cboE(9) = cboE9
        udt_cboE(10) = cboE10

        Dim A As Integer
        For A = 1 To 10
            AddHandler udt_cboS(A).SelectionChangeCommitted, AddressOf Me.cboS_SelectedIndexChanged
            AddHandler udt_cboS(A).DropDown, AddressOf Me.cboS_DropDown
            AddHandler udt_cboS(A).DropDownClosed, AddressOf Me.cboS_DropDownClose

            AddHandler udt_cboE(A).SelectionChangeCommitted, AddressOf Me.cboE_SelectedIndexChanged
            AddHandler udt_cboE(A).DropDown, AddressOf Me.cboE_DropDown
            AddHandler udt_cboE(A).DropDownClosed, AddressOf Me.cboE_DropDownClose

        Next

        Call subTagの修正()

    End Sub

    ''' <summary>
    ''' Item n gets Tag 2n-1 on its From textbox and 2n on its To textbox. For example, item 6 gives
    ''' 11 and 12.
    ''' </summary>
    Private Sub subTagの修正()

        ' These Tags interleave From and To, unlike cntlbl, where the To labels are filled in the
        ' separate range 31 to 60.
        With txt1日付From
            .Tag = 1
        End With

        With txt2時間From
            .Tag = 3
        End With

        With txt3店舗From
            .Tag = 5
        End With

        With txt4大分類From
            .Tag = 7
        End With

        With txt5分類From
            .Tag = 9
        End With

        With txt6部門From
            .Tag = 11
        End With

        With txt7仕入From
            .Tag = 13
        End With

        With txt8メーカーFrom
            .Tag = 15
        End With

        With txt9クラスFrom
            .Tag = 17
        End With

        With txt10商品From
            .Tag = 19
        End With

        With txt11担当From
            .Tag = 21
        End With

        With txt12顧客From
            .Tag = 23
        End With

        With txt13客層From
            .Tag = 25
        End With

        With txt14酒級From
            .Tag = 27
        End With

        With txt15レジ番号From
            .Tag = 29
        End With

        With txt16棚番号From
            .Tag = 31
        End With

        With txt17端末番号From
            .Tag = 33
        End With

        With txt18区分From
            .Tag = 35
        End With

        With txt19振替区分From
            .Tag = 37
        End With

        With txt20伝票番号From
            .Tag = 39
        End With

        With txt21特売From
            .Tag = 41
        End With

        With txt22委託From
            .Tag = 43
        End With

        With txt23移動先店舗From
            .Tag = 45
        End With

        With txt24年月From
            .Tag = 47
        End With

        With txt25伝票日付From
            .Tag = 49
        End With

        With txt26入荷日付From
            .Tag = 51
        End With

        With txt27発注日付From
            .Tag = 53
        End With

        With txt28ダミー1From
            .Tag = 55
        End With

        With txt29ダミー2From
            .Tag = 57
        End With

        With txt30ダミー3From
            .Tag = 59
        End With

        ' Each To textbox takes the even Tag one above its From partner.
        With txt1日付To
            .Tag = 2
        End With

        With txt2時間To
            .Tag = 4
        End With

        With txt3店舗To
            .Tag = 6
        End With

        With txt4大分類To
            .Tag = 8
        End With

        With txt5分類To
            .Tag = 10
        End With

        With txt6部門To
            .Tag = 12
        End With

        With txt7仕入To
            .Tag = 14
        End With

        With txt8メーカーTo
            .Tag = 16
        End With

        With txt9クラスTo
            .Tag = 18
        End With

        With txt10商品To
            .Tag = 20
        End With

        With txt11担当To
            .Tag = 22
        End With

        With txt12顧客To
            .Tag = 24
        End With

        With txt13客層To
            .Tag = 26
        End With

        With txt14酒級To
            .Tag = 28
        End With

        With txt15レジ番号To
            .Tag = 30
        End With

        With txt16棚番号To
            .Tag = 32
        End With

        With txt17端末番号To
            .Tag = 34
        End With

        With txt18区分To
            .Tag = 36
        End With

        With txt19振替区分To
            .Tag = 38
        End With

        With txt20伝票番号To
            .Tag = 40
        End With

        With txt21特売To
            .Tag = 42
        End With

        With txt22委託To
            .Tag = 44
        End With

        With txt23移動先店舗To
            .Tag = 46
        End With

        With txt24年月To
            .Tag = 48
        End With

        With txt25伝票日付To
            .Tag = 50
        End With

        With txt26入荷日付To
            .Tag = 52
        End With

        With txt27発注日付To
            .Tag = 54
        End With

        With txt28ダミー1To
            .Tag = 56
        End With

        With txt29ダミー2To
            .Tag = 58
        End With

        With txt30ダミー3To
            .Tag = 60
        End With
    End Sub

    ''' <summary>
    ''' Fills cntlbl with the name labels. From labels go in the slots named by the item constants,
    ''' and To labels go in the fixed slots 31 to 60 in item order, so item 1's To label is at 31
    ''' and item 30's To label is at 60.
    ''' </summary>
    Private Sub sublbl_Init()
        cntlbl(C_日付) = lbl1日付NmFrom
        cntlbl(C_時間) = lbl2時間NmFrom
        cntlbl(C_店舗) = lbl3店舗NmFrom
        cntlbl(C_大分類) = lbl4大分類NmFrom
        cntlbl(C_分類) = lbl5分類NmFrom
        cntlbl(C_部門) = lbl6部門NmFrom
        cntlbl(C_仕入) = lbl7仕入NmFrom
        cntlbl(C_メーカー) = lbl8メーカーNmFrom
        cntlbl(C_クラス) = lbl9クラスNmFrom
        cntlbl(C_商品) = lbl10商品NmFrom
        cntlbl(C_担当) = lbl11担当NmFrom
        cntlbl(C_顧客) = lbl12顧客NmFrom
        cntlbl(C_客層) = lbl13客層NmFrom
        cntlbl(C_酒級) = lbl14酒級NmFrom
        cntlbl(C_レジ番号) = lbl15レジ番号NmFrom
        cntlbl(C_棚番号) = lbl16棚番号NmFrom
        cntlbl(C_端末番号) = lbl17端末番号NmFrom
        cntlbl(C_区分) = lbl18区分NmFrom
        cntlbl(C_振替区分) = lbl19振替区分NmFrom
        cntlbl(C_伝票番号) = lbl20伝票番号NmFrom
        cntlbl(C_特売) = lbl21特売NmFrom
        cntlbl(C_委託) = lbl22委託NmFrom
        cntlbl(C_移動先店舗) = lbl23移動先店舗NmFrom
        cntlbl(C_年月) = lbl24年月NmFrom
        cntlbl(C_伝票日付) = lbl25伝票日付NmFrom
        cntlbl(C_入荷日付) = lbl26入荷日付NmFrom
        cntlbl(C_発注日付) = lbl27発注日付NmFrom
        cntlbl(C_ダミー1) = lbl28ダミー1NmFrom
        cntlbl(C_ダミー2) = lbl29ダミー2NmFrom
        cntlbl(C_ダミー3) = lbl30ダミー3NmFrom
        cntlbl(31) = lbl1日付NmTo
        cntlbl(32) = lbl2時間NmTo
        cntlbl(33) = lbl3店舗NmTo
        cntlbl(34) = lbl4大分類NmTo
        cntlbl(35) = lbl5分類NmTo
        cntlbl(36) = lbl6部門NmTo
        cntlbl(37) = lbl7仕入NmTo
        cntlbl(38) = lbl8メーカーNmTo
        cntlbl(39) = lbl9クラスNmTo
        cntlbl(40) = lbl10商品NmTo
        cntlbl(41) = lbl11担当NmTo
        cntlbl(42) = lbl12顧客NmTo
        cntlbl(43) = lbl13客層NmTo
        cntlbl(44) = lbl14酒級NmTo
        cntlbl(45) = lbl15レジ番号NmTo
        cntlbl(46) = lbl16棚番号NmTo
        cntlbl(47) = lbl17端末番号NmTo
        cntlbl(48) = lbl18区分NmTo
        cntlbl(49) = lbl19振替区分NmTo
        cntlbl(50) = lbl20伝票番号NmTo
        cntlbl(51) = lbl21特売NmTo
        cntlbl(52) = lbl22委託NmTo
        cntlbl(53) = lbl23移動先店舗NmTo
        cntlbl(54) = lbl24年月NmTo
        cntlbl(55) = lbl25伝票日付NmTo
        cntlbl(56) = lbl26入荷日付NmTo
        cntlbl(57) = lbl27発注日付NmTo
        cntlbl(58) = lbl28ダミー1NmTo
        cntlbl(59) = lbl29ダミー2NmTo
        cntlbl(60) = lbl30ダミー3NmTo
    End Sub

End Class
