Imports System.Drawing.Printing

Imports clsCommDB
Imports clsBUMON
Imports clsTANTO
Imports clsSNAME '顧客名称マスタ
Imports cls共通
Imports clsMAKER '追加
Imports clsCLASS '追加
Imports clsTENPO
Imports clsSIIRE
Imports clsSYSTM
Imports clsKMF '2015.0208ADD

Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
    ''' <summary>
    ''' 画面項目セット処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub sub画面項目セット処理()

        ' Row 0 of gudt項目Data is used here only for the title. Items are read from row 1 upward,
        ' so row n always drives the controls numbered n. RTrim drops trailing blanks only.
        gstrTitle = RTrim(gudt項目Data(0).mstrMemo1)
        '項目１～１０まで
        For i As Int32 = 1 To (mintMax_項目 / 2)
            ' The bound uses floating division, so the Double result is converted to Int32 once,
            ' when the loop starts. For example, 60 gives 30, and an odd 61 gives 30.5, which
            ' rounds to the even 30. Only cases 1 to 30 exist and there is no Case Else, so any i
            ' above 30 matches nothing and never reads the array.
            Select Case i
                ' Case numbers match both the row of gudt項目Data and the number in the control
                ' names. Moving a row in the configuration therefore changes which set of controls
                ' it drives.
                Case 1
                    ' Only a flag of exactly 1 turns the item on. A value of 0, 2 or anything else
                    ' skips the whole block, and the item's controls keep whatever state they had
                    ' before this call, because nothing in this method hides an item.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '日付
                        Me.lbl1日付.Left = gudt項目Data(i).mintPosX
                        ' Each part of a row sits at a fixed offset from the item's X. The caption
                        ' is at PosX, From at C_Left_A, the "から" label at C_Left_B, To at C_Left_C
                        ' and the "迄" label at C_Left_D. All 30 items use the same four offsets,
                        ' so changing one constant moves that column on every row.
                        Me.txt1日付From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        ' The "から" label sits at C_Left_B, between the From box at C_Left_A and
                        ' the To box at C_Left_C. The row reads From, から, To, 迄 only while the
                        ' four offsets stay in rising order, and nothing here checks that order.
                        Me.lbl1日付から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        ' With mintPosX 40, the To box lands at 40 + C_Left_C. Moving the date row
                        ' sideways needs only a new mintPosX in row 1; the offsets stay shared
                        ' with every other row.
                        Me.txt1日付To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl1日付迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' All five row controls share the item's Y, so the caption, both boxes and
                        ' both range labels stay on one line.
                        Me.lbl1日付.Top = gudt項目Data(i).mintPosY
                        ' Left and Top are set in separate statements, so each control moves twice
                        ' per call. With mintPosY 100, all five row controls end at Top 100,
                        ' whatever Top they had before.
                        Me.txt1日付From.Top = gudt項目Data(i).mintPosY
                        Me.lbl1日付から.Top = gudt項目Data(i).mintPosY
                        Me.txt1日付To.Top = gudt項目Data(i).mintPosY
                        Me.lbl1日付迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl1日付NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        ' NmTo sits under the To box at C_Left_C. NmFrom and the Note label both
                        ' use C_Left_A and the same Top, so they occupy the same spot under the
                        ' From box.
                        Me.lbl1日付NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        ' The Note label is positioned even when mintNoteFlag is not 1. It is
                        ' therefore already in place if a later configuration turns the note on,
                        ' and only its visibility and text then need setting.
                        Me.lbl1日付Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        ' The name and note labels sit 28 pixels below the row; a row at Y 100
                        ' puts them at Y 128. Rows configured less than 28 apart place these
                        ' labels onto the next row.
                        Me.lbl1日付NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        ' NmTo uses the same C_Top_A as NmFrom, so the two name labels stay on one
                        ' line under their boxes. They move together whenever mintPosY changes.
                        Me.lbl1日付NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl1日付Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        ' 99999 is the one value of gintIni処理店舗 under which the store range stays
                        ' editable (see item 3). In that case the From box of the item with tab
                        ' index 1 becomes mTxtBox; otherwise the item with index 3 is used. Every
                        ' item repeats this test in loop order. If two items carry the matching
                        ' index, the later one wins. If none does, mTxtBox keeps the value it had
                        ' before this call.
                        If (gintIni処理店舗 = 99999) Then
                            ' Under 99999 the start field is the item whose From box holds tab
                            ' number 1. If row 1 has mintIndex 1, the date From box takes tab
                            ' numbers 1 and 2 and becomes mTxtBox.
                            If gudt項目Data(i).mintIndex = 1 Then
                                ' mTxtBox is the box sub画面初期化 focuses, and its Tag picks the first
                                ' memo through subメモ設定. Page Up in FrmMT0205_KeyDown also returns
                                ' to it. The item chosen here is therefore the start field, the
                                ' first memo and the Page Up target at once.
                                mTxtBox = Me.txt1日付From
                            End If
                        Else
                            ' Under any store value other than 99999 the target is tab number 3.
                            ' If the store item holds numbers 1 and 2, number 3 is the From box of
                            ' the item after it, so input then starts just past the locked store
                            ' range.
                            If gudt項目Data(i).mintIndex = 3 Then
                                mTxtBox = Me.txt1日付From
                            End If
                        End If

                        ' The To box always takes the next tab number, so one item uses two. For
                        ' example, mintIndex 5 gives From 5 and To 6, and the next item must start
                        ' at 7 or higher, or two boxes share a tab index.
                        Me.txt1日付From.TabIndex = gudt項目Data(i).mintIndex
                        ' From and To share one TabStop setting. If mintTabStop is numeric, 0
                        ' converts to False and any other value to True.
                        Me.txt1日付From.TabStop = gudt項目Data(i).mintTabStop

                        ' Example: mintIndex 1 gives From 1 and To 2. If the next row uses 5,
                        ' numbers 3 and 4 stay unused, which does no harm. Only a number shared by
                        ' two boxes leaves their Tab order to something other than mintIndex.
                        Me.txt1日付To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 takes both date boxes out of the Tab order. It also
                        ' takes them out of the Up and Down moves in FrmMT0205_KeyDown, because
                        ' those keys call SelectNextControl with tabStopOnly set to True.
                        Me.txt1日付To.TabStop = gudt項目Data(i).mintTabStop

                        ' The caption comes from the item row on every call. Once the flag is 1,
                        ' the caption, NmFrom and the From box are always shown and enabled.
                        Me.lbl1日付.Text = gudt項目Data(i).mstrName
                        ' An empty mstrName still makes the caption label visible; the label is
                        ' simply blank.
                        Me.lbl1日付.Visible = True
                        ' NmFrom's text is not written here. sub画面初期化 clears every Nm label to an
                        ' empty string, so this method only decides where the name label sits and
                        ' whether it shows.
                        Me.lbl1日付NmFrom.Visible = True
                        ' Visible and Enabled are only ever set to True in this part. A second
                        ' call with a changed configuration will not hide controls that an earlier
                        ' call turned on.
                        Me.txt1日付From.Visible = True

                        ' Labels are enabled as well as shown, because a disabled label draws its
                        ' text greyed.
                        Me.lbl1日付.Enabled = True
                        Me.lbl1日付NmFrom.Enabled = True
                        ' This method writes no text into the date boxes. The text they hold comes
                        ' from sub画面初期化, which formats gintSTART_Date as yyyy/mm/dd into both.
                        Me.txt1日付From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            ' The To box and its "から" and "迄" labels appear only for ToTxtFlag =
                            ' 1; otherwise only the From box is shown. The To box still received a
                            ' tab index above, but a hidden control does not take focus.
                            Me.lbl1日付NmTo.Visible = True
                            ' から, 迄, NmTo and the To box switch on together under ToTxtFlag. With
                            ' a flag of 0, the row shows only the caption, the From box and
                            ' NmFrom, or the note in NmFrom's place.
                            Me.lbl1日付から.Visible = True
                            Me.lbl1日付迄.Visible = True
                            Me.txt1日付To.Visible = True

                            ' Enabled is set together with Visible on all four To-side controls,
                            ' so a To box that appears can be typed in at once.
                            Me.lbl1日付NmTo.Enabled = True
                            Me.lbl1日付から.Enabled = True
                            Me.lbl1日付迄.Enabled = True
                            Me.txt1日付To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            ' The note replaces the name labels: it sits where NmFrom sits, so
                            ' NmFrom and NmTo are turned off. This block must run after the
                            ' ToTxtFlag block, which turns NmTo on; swapping the two would leave
                            ' NmTo showing beside the note.
                            Me.lbl1日付Note.Visible = True
                            Me.lbl1日付Note.Enabled = True
                            ' An empty mstrNoteContents still shows the Note label and still hides
                            ' both name labels. The space under the boxes is then blank.
                            Me.lbl1日付Note.Text = gudt項目Data(i).mstrNoteContents
                            ' This hides NmFrom even though it was turned on a few lines above, so
                            ' the note takes precedence over the name labels.
                            Me.lbl1日付NmFrom.Visible = False
                            Me.lbl1日付NmFrom.Enabled = False
                            ' NmTo is hidden here even when ToTxtFlag never turned it on. With a
                            ' note set, the To side therefore never shows a name, whatever
                            ' ToTxtFlag holds.
                            Me.lbl1日付NmTo.Visible = False
                            Me.lbl1日付NmTo.Enabled = False
                        End If

                        'Add 2014.10.21 Byte数を格納
                        Me.txt1日付From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        ' Both boxes of the pair get the same byte setting, so a range can never
                        ' allow a longer To than From.
                        Me.txt1日付To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        ' MaxLength counts characters, not bytes, yet receives the same number as
                        ' NnsMaxByte. From and To share both limits.
                        Me.txt1日付From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' MaxLength limits what the user types, not text set through the Text
                        ' property. With mintNnsMaxByte 8, a longer value written by sub画面初期化
                        ' stays whole in the box, but typing stops at 8 characters.
                        Me.txt1日付To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' The time item follows the layout, tab and note rules of item 1. It gets no
                ' initial text here, so the boxes keep whatever they already hold.
                Case 2
                    ' Row 2 drives the time controls. sub画面初期化 writes HH:MM text from
                    ' gintSTART_Time into both time boxes without looking at this flag, so they
                    ' hold text even when this row leaves them hidden.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '時間
                        Me.lbl2時間.Left = gudt項目Data(i).mintPosX
                        Me.txt2時間From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl2時間から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt2時間To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        ' The time row uses the same four offsets as the date row, so the two rows
                        ' can differ only by their mintPosX and mintPosY.
                        Me.lbl2時間迄.Left = gudt項目Data(i).mintPosX + C_Left_D


                        Me.lbl2時間.Top = gudt項目Data(i).mintPosY
                        Me.txt2時間From.Top = gudt項目Data(i).mintPosY
                        Me.lbl2時間から.Top = gudt項目Data(i).mintPosY
                        Me.txt2時間To.Top = gudt項目Data(i).mintPosY
                        ' Nothing checks for overlap. Giving row 2 the same mintPosX and mintPosY
                        ' as row 1 would stack the time row exactly on top of the date row.
                        Me.lbl2時間迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl2時間NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl2時間NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl2時間Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl2時間NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl2時間NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl2時間Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                ' Example: under 99999, with row 2 holding mintIndex 1, the time
                                ' From box becomes mTxtBox. If row 1 also holds 1, row 2 still
                                ' wins, because its assignment runs later in the loop.
                                mTxtBox = Me.txt2時間From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                mTxtBox = Me.txt2時間From
                            End If
                        End If

                        ' With mintIndex 3, the time boxes take numbers 3 and 4. A date row
                        ' holding 1 and 2 then sits directly before them in Tab order.
                        Me.txt2時間From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt2時間From.TabStop = gudt項目Data(i).mintTabStop

                        ' The To box again takes mintIndex + 1; the time item and the date item
                        ' must not share or overlap their two tab numbers.
                        Me.txt2時間To.TabIndex = gudt項目Data(i).mintIndex + 1
                        Me.txt2時間To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl2時間.Text = gudt項目Data(i).mstrName
                        Me.lbl2時間.Visible = True
                        Me.lbl2時間NmFrom.Visible = True
                        Me.txt2時間From.Visible = True

                        Me.lbl2時間.Enabled = True
                        Me.lbl2時間NmFrom.Enabled = True
                        Me.txt2時間From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            ' Here 迄 is made visible before から, unlike in item 1. All four
                            ' controls end visible, so the order has no effect.
                            Me.lbl2時間NmTo.Visible = True
                            Me.lbl2時間迄.Visible = True
                            Me.txt2時間To.Visible = True
                            Me.lbl2時間から.Visible = True

                            Me.lbl2時間NmTo.Enabled = True
                            Me.lbl2時間から.Enabled = True
                            Me.lbl2時間迄.Enabled = True
                            Me.txt2時間To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl2時間Note.Visible = True
                            Me.lbl2時間Note.Enabled = True
                            Me.lbl2時間Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl2時間NmFrom.Visible = False
                            Me.lbl2時間NmFrom.Enabled = False
                            Me.lbl2時間NmTo.Visible = False
                            Me.lbl2時間NmTo.Enabled = False
                        End If

                        'Add 2014.10.21 Byte数を格納
                        Me.txt2時間From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt2時間To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt2時間From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: a mintNnsMaxByte of 4 leaves the text "14:30" from sub画面初期化
                        ' whole, since Text is not cut to MaxLength, but the user can type only 4
                        ' characters into either time box.
                        Me.txt2時間To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' The store item is the only one whose contents depend on gintIni処理店舗 beyond the
                ' mTxtBox choice. Under 99999 it is editable with configured defaults; otherwise
                ' it is fixed to one store.
                Case 3
                    ' sub画面初期化 writes the same kind of store text: the row C_店舗 defaults under
                    ' 99999, otherwise gintIni処理店舗 in both boxes. This case always reads row 3, so
                    ' the two writes agree only while C_店舗 is 3.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '店舗
                        Me.lbl3店舗.Left = gudt項目Data(i).mintPosX
                        Me.txt3店舗From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl3店舗から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt3店舗To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        ' The store row uses the shared offsets, so its layout is the same whether
                        ' or not the range is locked.
                        Me.lbl3店舗迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl3店舗.Top = gudt項目Data(i).mintPosY
                        Me.txt3店舗From.Top = gudt項目Data(i).mintPosY
                        Me.lbl3店舗から.Top = gudt項目Data(i).mintPosY
                        Me.txt3店舗To.Top = gudt項目Data(i).mintPosY
                        Me.lbl3店舗迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl3店舗NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl3店舗NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl3店舗Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl3店舗NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl3店舗NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl3店舗Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        ' The store item takes part in the mTxtBox choice like any other. Under a
                        ' fixed store its boxes are disabled further down, after this choice has
                        ' been made.
                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                ' Under 99999, with row 3 at mintIndex 1, the editable store From
                                ' box becomes the start field.
                                mTxtBox = Me.txt3店舗From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, with row 3 at mintIndex 3, mTxtBox becomes
                                ' a box that is disabled further down. A disabled control cannot
                                ' take focus, so Focus in sub画面初期化 leaves focus where it was. Page
                                ' Up in FrmMT0205_KeyDown then goes to the control after it.
                                mTxtBox = Me.txt3店舗From
                            End If
                        End If

                        Me.txt3店舗From.TabIndex = gudt項目Data(i).mintIndex
                        ' TabStop is taken from the row even for a locked store. Once the boxes
                        ' are disabled, Tab and the arrow-key moves pass over them whatever this
                        ' value is.
                        Me.txt3店舗From.TabStop = gudt項目Data(i).mintTabStop

                        ' With the store range locked, this To box still holds a tab index but is
                        ' disabled, so tabbing passes over it.
                        Me.txt3店舗To.TabIndex = gudt項目Data(i).mintIndex + 1
                        Me.txt3店舗To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl3店舗.Text = gudt項目Data(i).mstrName
                        Me.lbl3店舗.Visible = True
                        Me.lbl3店舗NmFrom.Visible = True
                        Me.txt3店舗From.Visible = True

                        Me.lbl3店舗.Enabled = True
                        Me.lbl3店舗NmFrom.Enabled = True
                        ' For a fixed store, this True lasts only until the branch below sets
                        ' Enabled back to False in the same call.
                        Me.txt3店舗From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl3店舗NmTo.Visible = True
                            Me.lbl3店舗から.Visible = True
                            Me.lbl3店舗迄.Visible = True
                            Me.txt3店舗To.Visible = True

                            Me.lbl3店舗NmTo.Enabled = True
                            Me.lbl3店舗から.Enabled = True
                            Me.lbl3店舗迄.Enabled = True
                            ' The same holds for the store To box. It is enabled here and disabled
                            ' again below when the store is fixed.
                            Me.txt3店舗To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl3店舗Note.Visible = True
                            Me.lbl3店舗Note.Enabled = True
                            Me.lbl3店舗Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl3店舗NmFrom.Visible = False
                            Me.lbl3店舗NmFrom.Enabled = False
                            Me.lbl3店舗NmTo.Visible = False
                            ' A locked store row can still carry a note. The note only swaps out
                            ' the name labels and does not touch the disabled boxes.
                            Me.lbl3店舗NmTo.Enabled = False
                        End If

                        '初期値設定
                        If (gintIni処理店舗 = 99999) Then
                            'Add 2014.10.21
                            Me.txt3店舗From.Text = gudt項目Data(i).mlngInitFrom
                            ' Only under 99999 does the store item take its configured initial
                            ' values. Under any other value, mlngInitFrom and mlngInitTo are never
                            ' read for this item.
                            Me.txt3店舗To.Text = gudt項目Data(i).mlngInitTo
                        Else
                            ' For any store value other than 99999, the store range is locked:
                            ' both boxes are disabled. These lines must stay after the Enabled =
                            ' True lines above and after the ToTxtFlag block, or the boxes would
                            ' be editable again.
                            Me.txt3店舗From.Enabled = False
                            ' Example: gintIni処理店舗 12 disables both boxes and writes 12 into each,
                            ' which gives the range 12 to 12.
                            Me.txt3店舗To.Enabled = False
                            ' From and To get the same store value, so the range always covers
                            ' exactly that one store and cannot be changed by typing.
                            Me.txt3店舗From.Text = gintIni処理店舗
                            ' The To box receives the store value even when ToTxtFlag leaves it
                            ' hidden, so both boxes hold the same store whether or not the To side
                            ' is shown.
                            Me.txt3店舗To.Text = gintIni処理店舗
                        End If

                        'Add 2014.10.21 Byte数を格納
                        Me.txt3店舗From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt3店舗To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt3店舗From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Byte limits are set on the store boxes even when they are disabled. They
                        ' only come into play under 99999, where the boxes accept typing.
                        Me.txt3店舗To.MaxLength = gudt項目Data(i).mintNnsMaxByte

                    End If
                ' Items 4 to 25 follow the layout, tab and note rules of item 1. They also receive
                ' their From/To text from mlngInitFrom and mlngInitTo on every call, for every
                ' user, so any text already in the boxes is replaced.
                Case 4
                    ' sub画面初期化 fills these boxes from row C_大分類, while this case reads row 4. The
                    ' two writes agree only while C_大分類 is 4; otherwise the method that runs later
                    ' decides the text.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '大分類
                        Me.lbl4大分類.Left = gudt項目Data(i).mintPosX
                        Me.txt4大分類From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl4大分類から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt4大分類To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        ' Example: mintPosX 200 puts the caption at 200, the From box at 200 +
                        ' C_Left_A and the 迄 label at 200 + C_Left_D.
                        Me.lbl4大分類迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl4大分類.Top = gudt項目Data(i).mintPosY
                        Me.txt4大分類From.Top = gudt項目Data(i).mintPosY
                        Me.lbl4大分類から.Top = gudt項目Data(i).mintPosY
                        Me.txt4大分類To.Top = gudt項目Data(i).mintPosY
                        Me.lbl4大分類迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl4大分類NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl4大分類NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl4大分類Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl4大分類NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl4大分類NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl4大分類Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                ' Rows are tested in loop order 1 to 30. Row 4 can therefore lose
                                ' the mTxtBox choice only to a later row with the same index,
                                ' never to rows 1 to 3.
                                mTxtBox = Me.txt4大分類From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                mTxtBox = Me.txt4大分類From
                            End If
                        End If

                        Me.txt4大分類From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt4大分類From.TabStop = gudt項目Data(i).mintTabStop

                        ' Item 4 (大分類) takes mintIndex and mintIndex + 1 like every item; an index
                        ' of 9 here occupies 9 and 10.
                        Me.txt4大分類To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' The 大分類 To box keeps its tab number even while ToTxtFlag hides it. That
                        ' number stays taken, so no later row should reuse it.
                        Me.txt4大分類To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl4大分類.Text = gudt項目Data(i).mstrName
                        Me.lbl4大分類.Visible = True
                        Me.lbl4大分類NmFrom.Visible = True
                        Me.txt4大分類From.Visible = True

                        Me.lbl4大分類.Enabled = True
                        Me.lbl4大分類NmFrom.Enabled = True
                        Me.txt4大分類From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl4大分類NmTo.Visible = True
                            Me.lbl4大分類から.Visible = True
                            Me.lbl4大分類迄.Visible = True
                            Me.txt4大分類To.Visible = True

                            Me.lbl4大分類NmTo.Enabled = True
                            Me.lbl4大分類から.Enabled = True
                            Me.lbl4大分類迄.Enabled = True
                            ' With ToTxtFlag 1 the 大分類 To box is editable. With any other value it
                            ' keeps its earlier state, yet it still receives the mlngInitTo text
                            ' below.
                            Me.txt4大分類To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl4大分類Note.Visible = True
                            Me.lbl4大分類Note.Enabled = True
                            Me.lbl4大分類Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl4大分類NmFrom.Visible = False
                            Me.lbl4大分類NmFrom.Enabled = False
                            Me.lbl4大分類NmTo.Visible = False
                            ' With a note on row 4, the name labels stay hidden. sub画面初期化 also
                            ' clears their text, so nothing shows under the 大分類 boxes except the
                            ' note.
                            Me.lbl4大分類NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt4大分類From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To box is filled even when ToTxtFlag keeps it hidden, so a hidden To
                        ' box still holds the configured value.
                        Me.txt4大分類To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt4大分類From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt4大分類To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt4大分類From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 3 caps typing at 3 characters in both 大分類 boxes.
                        ' A longer initial value written above through Text stays whole.
                        Me.txt4大分類To.MaxLength = gudt項目Data(i).mintNnsMaxByte

                    End If
                ' Item 5 (分類) uses the same rules as item 4. Its initial values are written on
                ' every call, whatever gintIni処理店舗 holds.
                Case 5
                    ' sub画面初期化 writes these boxes from row C_分類, while this case reads row 5. The
                    ' text matches only while C_分類 is 5.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '分類
                        Me.lbl5分類.Left = gudt項目Data(i).mintPosX
                        Me.txt5分類From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl5分類から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt5分類To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl5分類迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl5分類.Top = gudt項目Data(i).mintPosY
                        Me.txt5分類From.Top = gudt項目Data(i).mintPosY
                        Me.lbl5分類から.Top = gudt項目Data(i).mintPosY
                        Me.txt5分類To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 150 puts the caption, both boxes and both range labels
                        ' at Top 150, and the name and note labels at 150 + C_Top_A.
                        Me.lbl5分類迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl5分類NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl5分類NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl5分類Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl5分類NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl5分類NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl5分類Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt5分類From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 5 holding mintIndex 3 makes the 分類 From
                                ' box the start field and the Page Up target.
                                mTxtBox = Me.txt5分類From
                            End If
                        End If

                        Me.txt5分類From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt5分類From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt5分類To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' With mintIndex 11, From takes 11 and To takes 12. A row starting at 12
                        ' would then share a number with this To box.
                        Me.txt5分類To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl5分類.Text = gudt項目Data(i).mstrName
                        Me.lbl5分類.Visible = True
                        Me.lbl5分類NmFrom.Visible = True
                        Me.txt5分類From.Visible = True

                        Me.lbl5分類.Enabled = True
                        Me.lbl5分類NmFrom.Enabled = True
                        Me.txt5分類From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl5分類NmTo.Visible = True
                            Me.lbl5分類から.Visible = True
                            Me.lbl5分類迄.Visible = True
                            Me.txt5分類To.Visible = True

                            Me.lbl5分類NmTo.Enabled = True
                            Me.lbl5分類から.Enabled = True
                            Me.lbl5分類迄.Enabled = True
                            Me.txt5分類To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl5分類Note.Visible = True
                            Me.lbl5分類Note.Enabled = True
                            Me.lbl5分類Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl5分類NmFrom.Visible = False
                            Me.lbl5分類NmFrom.Enabled = False
                            Me.lbl5分類NmTo.Visible = False
                            ' The name labels of 分類 are turned off only when the note flag is
                            ' exactly 1. Any other value leaves them as the steps above set them.
                            Me.lbl5分類NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt5分類From.Text = gudt項目Data(i).mlngInitFrom
                        ' As with item 4, the To text is set whether or not the To box is visible.
                        Me.txt5分類To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt5分類From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt5分類To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt5分類From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        Me.txt5分類To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 6 (部門) uses the same rules as item 4. It is shown only when its own flag is
                ' exactly 1.
                Case 6
                    ' A flag of 0 on row 6 leaves the 部門 controls untouched by this method.
                    ' sub画面初期化 still writes text into them from row C_部門.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '部門
                        Me.lbl6部門.Left = gudt項目Data(i).mintPosX
                        Me.txt6部門From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl6部門から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt6部門To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl6部門迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl6部門.Top = gudt項目Data(i).mintPosY
                        Me.txt6部門From.Top = gudt項目Data(i).mintPosY
                        Me.lbl6部門から.Top = gudt項目Data(i).mintPosY
                        Me.txt6部門To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 220 places the whole 部門 row at Top 220, and its name
                        ' labels at 220 + C_Top_A.
                        Me.lbl6部門迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl6部門NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl6部門NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl6部門Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl6部門NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl6部門NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl6部門Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt6部門From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                mTxtBox = Me.txt6部門From
                            End If
                        End If

                        Me.txt6部門From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt6部門From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt6部門To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 keeps both 部門 boxes out of the Tab order and out of
                        ' the Up and Down moves in FrmMT0205_KeyDown. A mouse click can still put
                        ' the caret in them.
                        Me.txt6部門To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl6部門.Text = gudt項目Data(i).mstrName
                        Me.lbl6部門.Visible = True
                        Me.lbl6部門NmFrom.Visible = True
                        Me.txt6部門From.Visible = True

                        Me.lbl6部門.Enabled = True
                        Me.lbl6部門NmFrom.Enabled = True
                        Me.txt6部門From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl6部門NmTo.Visible = True
                            Me.lbl6部門から.Visible = True
                            Me.lbl6部門迄.Visible = True
                            Me.txt6部門To.Visible = True

                            Me.lbl6部門NmTo.Enabled = True
                            Me.lbl6部門から.Enabled = True
                            Me.lbl6部門迄.Enabled = True
                            Me.txt6部門To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl6部門Note.Visible = True
                            Me.lbl6部門Note.Enabled = True
                            ' An empty mstrNoteContents on row 6 still shows the Note label,
                            ' blank, and still hides the 部門 name labels.
                            Me.lbl6部門Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl6部門NmFrom.Visible = False
                            Me.lbl6部門NmFrom.Enabled = False
                            Me.lbl6部門NmTo.Visible = False
                            Me.lbl6部門NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt6部門From.Text = gudt項目Data(i).mlngInitFrom
                        ' The configured To value overwrites the box even when a note replaces the
                        ' name labels; the note changes only the labels.
                        Me.txt6部門To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt6部門From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt6部門To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt6部門From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 部門 boxes share one limit, so From and To always accept the same
                        ' typed length.
                        Me.txt6部門To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 7 (仕入) uses the same rules as item 4.
                Case 7
                    ' sub画面初期化 writes these boxes from row C_仕入, while this case reads row 7. The
                    ' two agree only while C_仕入 is 7.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '仕入
                        Me.lbl7仕入.Left = gudt項目Data(i).mintPosX
                        Me.txt7仕入From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl7仕入から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt7仕入To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        ' The 仕入 迄 label is placed at C_Left_D whether or not ToTxtFlag will show
                        ' it, so it needs no moving if the To side is turned on later.
                        Me.lbl7仕入迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl7仕入.Top = gudt項目Data(i).mintPosY
                        Me.txt7仕入From.Top = gudt項目Data(i).mintPosY
                        Me.lbl7仕入から.Top = gudt項目Data(i).mintPosY
                        Me.txt7仕入To.Top = gudt項目Data(i).mintPosY
                        Me.lbl7仕入迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl7仕入NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl7仕入NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl7仕入Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl7仕入NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl7仕入NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl7仕入Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt7仕入From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 7 at mintIndex 3 makes the 仕入 From box
                                ' mTxtBox. Its Tag then picks the first memo that subメモ設定 shows.
                                mTxtBox = Me.txt7仕入From
                            End If
                        End If

                        Me.txt7仕入From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt7仕入From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt7仕入To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' The 仕入 To box inherits the From box's TabStop. A pair can therefore not
                        ' be set to stop on From while skipping To.
                        Me.txt7仕入To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl7仕入.Text = gudt項目Data(i).mstrName
                        Me.lbl7仕入.Visible = True
                        Me.lbl7仕入NmFrom.Visible = True
                        Me.txt7仕入From.Visible = True

                        Me.lbl7仕入.Enabled = True
                        Me.lbl7仕入NmFrom.Enabled = True
                        Me.txt7仕入From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl7仕入NmTo.Visible = True
                            Me.lbl7仕入から.Visible = True
                            Me.lbl7仕入迄.Visible = True
                            Me.txt7仕入To.Visible = True

                            Me.lbl7仕入NmTo.Enabled = True
                            Me.lbl7仕入から.Enabled = True
                            Me.lbl7仕入迄.Enabled = True
                            ' The 仕入 To box becomes editable only here. A row with ToTxtFlag 0
                            ' never enables it in this method.
                            Me.txt7仕入To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl7仕入Note.Visible = True
                            Me.lbl7仕入Note.Enabled = True
                            Me.lbl7仕入Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl7仕入NmFrom.Visible = False
                            Me.lbl7仕入NmFrom.Enabled = False
                            Me.lbl7仕入NmTo.Visible = False
                            Me.lbl7仕入NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt7仕入From.Text = gudt項目Data(i).mlngInitFrom
                        ' Written on every call, so running this setup again discards what the
                        ' user typed in these boxes.
                        Me.txt7仕入To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt7仕入From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt7仕入To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt7仕入From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 6 on row 7 lets the user type at most 6
                        ' characters into either 仕入 box. A longer mlngInitFrom value written above
                        ' stays whole.
                        Me.txt7仕入To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 8 (メーカー) uses the same rules as item 4.
                Case 8
                    ' sub画面初期化 writes these boxes from row C_メーカー, while this case reads row 8.
                    ' The text matches only while C_メーカー is 8.
                    If gudt項目Data(i).mintFlag = 1 Then
                        'メーカー
                        Me.lbl8メーカー.Left = gudt項目Data(i).mintPosX
                        Me.txt8メーカーFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl8メーカーから.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt8メーカーTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        ' Example: with mintPosX 30, the 迄 label of メーカー sits at 30 + C_Left_D,
                        ' the rightmost point of the row.
                        Me.lbl8メーカー迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl8メーカー.Top = gudt項目Data(i).mintPosY
                        Me.txt8メーカーFrom.Top = gudt項目Data(i).mintPosY
                        Me.lbl8メーカーから.Top = gudt項目Data(i).mintPosY
                        Me.txt8メーカーTo.Top = gudt項目Data(i).mintPosY
                        Me.lbl8メーカー迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl8メーカーNmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl8メーカーNmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl8メーカーNote.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl8メーカーNmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl8メーカーNmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl8メーカーNote.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                ' Under 99999, row 8 holding mintIndex 1 makes the メーカー From box
                                ' the start field. A later row with index 1 would still replace
                                ' it.
                                mTxtBox = Me.txt8メーカーFrom
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                mTxtBox = Me.txt8メーカーFrom
                            End If
                        End If

                        Me.txt8メーカーFrom.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt8メーカーFrom.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt8メーカーTo.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 17 gives メーカー From 17 and To 18. The next row then
                        ' starts at 19 or above.
                        Me.txt8メーカーTo.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl8メーカー.Text = gudt項目Data(i).mstrName
                        Me.lbl8メーカー.Visible = True
                        Me.lbl8メーカーNmFrom.Visible = True
                        Me.txt8メーカーFrom.Visible = True

                        Me.lbl8メーカー.Enabled = True
                        Me.lbl8メーカーNmFrom.Enabled = True
                        Me.txt8メーカーFrom.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl8メーカーNmTo.Visible = True
                            Me.lbl8メーカーから.Visible = True
                            Me.lbl8メーカー迄.Visible = True
                            Me.txt8メーカーTo.Visible = True

                            Me.lbl8メーカーNmTo.Enabled = True
                            Me.lbl8メーカーから.Enabled = True
                            Me.lbl8メーカー迄.Enabled = True
                            ' With ToTxtFlag 0 the メーカー To side stays as it was, yet the To text
                            ' below is still written.
                            Me.txt8メーカーTo.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl8メーカーNote.Visible = True
                            Me.lbl8メーカーNote.Enabled = True
                            Me.lbl8メーカーNote.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl8メーカーNmFrom.Visible = False
                            Me.lbl8メーカーNmFrom.Enabled = False
                            Me.lbl8メーカーNmTo.Visible = False
                            ' The note flag is checked after ToTxtFlag, so a note on row 8 hides
                            ' the name labels even though NmTo was just turned on.
                            Me.lbl8メーカーNmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt8メーカーFrom.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is stored even if ToTxtFlag is not 1 and the box stays
                        ' hidden.
                        Me.txt8メーカーTo.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt8メーカーFrom.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt8メーカーTo.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt8メーカーFrom.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both メーカー boxes get one limit from row 8. A value of 0 is passed through
                        ' unchanged to both NnsMaxByte and MaxLength.
                        Me.txt8メーカーTo.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 9 (クラス) uses the same rules as item 4.
                Case 9
                    ' sub画面初期化 writes these boxes from row C_クラス, while this case reads row 9.
                    ' Both must point at the same row for the two writes to agree.
                    If gudt項目Data(i).mintFlag = 1 Then
                        'クラス
                        Me.lbl9クラス.Left = gudt項目Data(i).mintPosX
                        Me.txt9クラスFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl9クラスから.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt9クラスTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl9クラス迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl9クラス.Top = gudt項目Data(i).mintPosY
                        Me.txt9クラスFrom.Top = gudt項目Data(i).mintPosY
                        Me.lbl9クラスから.Top = gudt項目Data(i).mintPosY
                        Me.txt9クラスTo.Top = gudt項目Data(i).mintPosY
                        ' The クラス row shares one Top. A row 9 set only 10 pixels below row 8 would
                        ' bring their controls close together, since nothing adjusts the spacing.
                        Me.lbl9クラス迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl9クラスNmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl9クラスNmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl9クラスNote.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl9クラスNmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl9クラスNmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl9クラスNote.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt9クラスFrom
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 9 at mintIndex 3 makes the クラス From box
                                ' the start field. The choice changes only if a later row also
                                ' holds 3.
                                mTxtBox = Me.txt9クラスFrom
                            End If
                        End If

                        Me.txt9クラスFrom.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt9クラスFrom.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt9クラスTo.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 on row 9 removes both クラス boxes from the Tab order
                        ' and from the Up and Down key moves together.
                        Me.txt9クラスTo.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl9クラス.Text = gudt項目Data(i).mstrName
                        Me.lbl9クラス.Visible = True
                        Me.lbl9クラスNmFrom.Visible = True
                        Me.txt9クラスFrom.Visible = True

                        Me.lbl9クラス.Enabled = True
                        Me.lbl9クラスNmFrom.Enabled = True
                        Me.txt9クラスFrom.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl9クラスNmTo.Visible = True
                            Me.lbl9クラスから.Visible = True
                            Me.lbl9クラス迄.Visible = True
                            Me.txt9クラスTo.Visible = True

                            Me.lbl9クラスNmTo.Enabled = True
                            Me.lbl9クラスから.Enabled = True
                            Me.lbl9クラス迄.Enabled = True
                            ' The クラス To box becomes editable only when ToTxtFlag is exactly 1. A
                            ' value of 2 leaves it as it was.
                            Me.txt9クラスTo.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl9クラスNote.Visible = True
                            Me.lbl9クラスNote.Enabled = True
                            Me.lbl9クラスNote.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl9クラスNmFrom.Visible = False
                            Me.lbl9クラスNmFrom.Enabled = False
                            Me.lbl9クラスNmTo.Visible = False
                            Me.lbl9クラスNmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt9クラスFrom.Text = gudt項目Data(i).mlngInitFrom
                        ' Configured initial values replace any earlier text on every call.
                        Me.txt9クラスTo.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt9クラスFrom.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt9クラスTo.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt9クラスFrom.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 5 caps typing in both クラス boxes at 5 characters.
                        Me.txt9クラスTo.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 10 (商品) uses the same rules as item 4. If its mintIndex matches the mTxtBox
                ' test, its From box wins over any earlier item with the same index.
                Case 10
                    ' sub画面初期化 writes these boxes from row C_商品, while this case reads row 10. The
                    ' text agrees only while C_商品 is 10.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '商品
                        Me.lbl10商品.Left = gudt項目Data(i).mintPosX
                        Me.txt10商品From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl10商品から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt10商品To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl10商品迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl10商品.Top = gudt項目Data(i).mintPosY
                        Me.txt10商品From.Top = gudt項目Data(i).mintPosY
                        Me.lbl10商品から.Top = gudt項目Data(i).mintPosY
                        Me.txt10商品To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 300 puts the 商品 row at Top 300 and its name and note
                        ' labels at 300 + C_Top_A.
                        Me.lbl10商品迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl10商品NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl10商品NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl10商品Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl10商品NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl10商品NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl10商品Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt10商品From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, the 商品 From box becomes mTxtBox only if row
                                ' 10 holds mintIndex 3. It becomes the start field and the target
                                ' of Page Up.
                                mTxtBox = Me.txt10商品From
                            End If
                        End If

                        Me.txt10商品From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt10商品From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt10商品To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 21 gives 商品 From 21 and To 22. If row 11 also starts
                        ' at 21, From boxes of two items share a number.
                        Me.txt10商品To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl10商品.Text = gudt項目Data(i).mstrName
                        Me.lbl10商品.Visible = True
                        Me.lbl10商品NmFrom.Visible = True
                        Me.txt10商品From.Visible = True

                        Me.lbl10商品.Enabled = True
                        Me.lbl10商品NmFrom.Enabled = True
                        Me.txt10商品From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl10商品NmTo.Visible = True
                            Me.lbl10商品から.Visible = True
                            Me.lbl10商品迄.Visible = True
                            Me.txt10商品To.Visible = True

                            Me.lbl10商品NmTo.Enabled = True
                            Me.lbl10商品から.Enabled = True
                            Me.lbl10商品迄.Enabled = True
                            ' The 商品 To box and its range labels come on together, so a visible To
                            ' box always has its から and 迄 beside it.
                            Me.txt10商品To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl10商品Note.Visible = True
                            Me.lbl10商品Note.Enabled = True
                            Me.lbl10商品Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl10商品NmFrom.Visible = False
                            Me.lbl10商品NmFrom.Enabled = False
                            Me.lbl10商品NmTo.Visible = False
                            ' With the note on, the 商品 name labels are both hidden and disabled,
                            ' not just hidden.
                            Me.lbl10商品NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt10商品From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt10商品To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt10商品From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt10商品To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt10商品From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: a mintNnsMaxByte of 13 lets 13 characters be typed into each 商品
                        ' box, no more.
                        Me.txt10商品To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 11 (担当) uses the same rules as item 4.
                Case 11
                    ' sub画面初期化 writes these boxes from row C_担当, while this case reads row 11. The
                    ' two agree only while C_担当 is 11.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '担当
                        Me.lbl11担当.Left = gudt項目Data(i).mintPosX
                        Me.txt11担当From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl11担当から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt11担当To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        ' All 担当 controls take their X from row 11's mintPosX. Changing it shifts
                        ' the whole row, the range labels included.
                        Me.lbl11担当迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl11担当.Top = gudt項目Data(i).mintPosY
                        Me.txt11担当From.Top = gudt項目Data(i).mintPosY
                        Me.lbl11担当から.Top = gudt項目Data(i).mintPosY
                        Me.txt11担当To.Top = gudt項目Data(i).mintPosY
                        Me.lbl11担当迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl11担当NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl11担当NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl11担当Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl11担当NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl11担当NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl11担当Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                ' Under 99999, row 11 holding mintIndex 1 makes the 担当 From box
                                ' the start field. The 担当 memo is then the first one subメモ設定
                                ' shows, through that box's Tag.
                                mTxtBox = Me.txt11担当From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                mTxtBox = Me.txt11担当From
                            End If
                        End If

                        Me.txt11担当From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt11担当From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt11担当To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' The 担当 To box takes mintIndex + 1 even when the row hides it. Example:
                        ' mintIndex 23 leaves 24 taken.
                        Me.txt11担当To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl11担当.Text = gudt項目Data(i).mstrName
                        Me.lbl11担当.Visible = True
                        Me.lbl11担当NmFrom.Visible = True
                        Me.txt11担当From.Visible = True

                        Me.lbl11担当.Enabled = True
                        Me.lbl11担当NmFrom.Enabled = True
                        Me.txt11担当From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl11担当NmTo.Visible = True
                            Me.lbl11担当から.Visible = True
                            Me.lbl11担当迄.Visible = True
                            Me.txt11担当To.Visible = True

                            Me.lbl11担当NmTo.Enabled = True
                            Me.lbl11担当から.Enabled = True
                            Me.lbl11担当迄.Enabled = True
                            ' The 担当 To box is enabled only here, so a row with ToTxtFlag 0 leaves
                            ' the To side as this method found it.
                            Me.txt11担当To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl11担当Note.Visible = True
                            Me.lbl11担当Note.Enabled = True
                            Me.lbl11担当Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl11担当NmFrom.Visible = False
                            Me.lbl11担当NmFrom.Enabled = False
                            Me.lbl11担当NmTo.Visible = False
                            ' A note on row 11 replaces both 担当 name labels, whatever ToTxtFlag
                            ' did just before.
                            Me.lbl11担当NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt11担当From.Text = gudt項目Data(i).mlngInitFrom
                        ' Configured initial values replace any earlier text on every call.
                        Me.txt11担当To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt11担当From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt11担当To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt11担当From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 担当 boxes share row 11's limit. From and To can never differ in
                        ' typed length.
                        Me.txt11担当To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 12 (顧客) uses the same rules as item 4.
                Case 12
                    ' sub画面初期化 writes these boxes from row C_顧客, while this case reads row 12.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '顧客
                        Me.lbl12顧客.Left = gudt項目Data(i).mintPosX
                        Me.txt12顧客From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl12顧客から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt12顧客To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl12顧客迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl12顧客.Top = gudt項目Data(i).mintPosY
                        Me.txt12顧客From.Top = gudt項目Data(i).mintPosY
                        Me.lbl12顧客から.Top = gudt項目Data(i).mintPosY
                        Me.txt12顧客To.Top = gudt項目Data(i).mintPosY
                        ' The 顧客 row uses one mintPosY for all five controls. Example: 330 puts
                        ' them all at Top 330.
                        Me.lbl12顧客迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl12顧客NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl12顧客NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl12顧客Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl12顧客NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl12顧客NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl12顧客Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt12顧客From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 12 holding mintIndex 3 makes the 顧客
                                ' From box mTxtBox. Page Up in FrmMT0205_KeyDown then returns to
                                ' it while it is enabled.
                                mTxtBox = Me.txt12顧客From
                            End If
                        End If

                        Me.txt12顧客From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt12顧客From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt12顧客To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 on row 12 leaves both 顧客 boxes out of Tab, Up and
                        ' Down navigation. Page Down also skips them when it searches backward
                        ' from mTxtBox.
                        Me.txt12顧客To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl12顧客.Text = gudt項目Data(i).mstrName
                        Me.lbl12顧客.Visible = True
                        Me.lbl12顧客NmFrom.Visible = True
                        Me.txt12顧客From.Visible = True

                        Me.lbl12顧客.Enabled = True
                        Me.lbl12顧客NmFrom.Enabled = True
                        Me.txt12顧客From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl12顧客NmTo.Visible = True
                            Me.lbl12顧客から.Visible = True
                            Me.lbl12顧客迄.Visible = True
                            Me.txt12顧客To.Visible = True

                            Me.lbl12顧客NmTo.Enabled = True
                            Me.lbl12顧客から.Enabled = True
                            Me.lbl12顧客迄.Enabled = True
                            ' The 顧客 To box is enabled here only for ToTxtFlag 1. Its text below
                            ' is written either way.
                            Me.txt12顧客To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl12顧客Note.Visible = True
                            Me.lbl12顧客Note.Enabled = True
                            Me.lbl12顧客Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl12顧客NmFrom.Visible = False
                            Me.lbl12顧客NmFrom.Enabled = False
                            Me.lbl12顧客NmTo.Visible = False
                            ' The 顧客 name labels are hidden and disabled once the note is on, and
                            ' the Note label takes their place.
                            Me.lbl12顧客NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt12顧客From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt12顧客To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt12顧客From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt12顧客To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt12顧客From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 10 lets each 顧客 box take 10 typed characters.
                        Me.txt12顧客To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 13 (客層) uses the same rules as item 4.
                Case 13
                    ' sub画面初期化 writes these boxes from row C_客層, while this case reads row 13. The
                    ' text matches only while the two rows are the same.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '客層
                        Me.lbl13客層.Left = gudt項目Data(i).mintPosX
                        Me.txt13客層From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl13客層から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt13客層To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl13客層迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl13客層.Top = gudt項目Data(i).mintPosY
                        Me.txt13客層From.Top = gudt項目Data(i).mintPosY
                        Me.lbl13客層から.Top = gudt項目Data(i).mintPosY
                        Me.txt13客層To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 360 puts every 客層 row control at Top 360.
                        Me.lbl13客層迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl13客層NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl13客層NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl13客層Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl13客層NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl13客層NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl13客層Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt13客層From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 13 at mintIndex 3 makes the 客層 From box
                                ' the start field, unless a later row also holds 3.
                                mTxtBox = Me.txt13客層From
                            End If
                        End If

                        Me.txt13客層From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt13客層From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt13客層To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 25 gives 客層 From 25 and To 26.
                        Me.txt13客層To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl13客層.Text = gudt項目Data(i).mstrName
                        Me.lbl13客層.Visible = True
                        Me.lbl13客層NmFrom.Visible = True
                        Me.txt13客層From.Visible = True

                        Me.lbl13客層.Enabled = True
                        Me.lbl13客層NmFrom.Enabled = True
                        Me.txt13客層From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl13客層NmTo.Visible = True
                            Me.lbl13客層から.Visible = True
                            Me.lbl13客層迄.Visible = True
                            Me.txt13客層To.Visible = True

                            Me.lbl13客層NmTo.Enabled = True
                            Me.lbl13客層から.Enabled = True
                            Me.lbl13客層迄.Enabled = True
                            ' With ToTxtFlag 1, the 客層 To box, NmTo and both range labels are all
                            ' enabled. Otherwise they keep their earlier state.
                            Me.txt13客層To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl13客層Note.Visible = True
                            Me.lbl13客層Note.Enabled = True
                            Me.lbl13客層Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl13客層NmFrom.Visible = False
                            Me.lbl13客層NmFrom.Enabled = False
                            Me.lbl13客層NmTo.Visible = False
                            ' A note on row 13 hides the 客層 name labels even when its text is
                            ' empty.
                            Me.lbl13客層NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt13客層From.Text = gudt項目Data(i).mlngInitFrom
                        ' Configured initial values replace any earlier text on every call.
                        Me.txt13客層To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt13客層From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt13客層To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt13客層From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 客層 boxes take row 13's limit. A value of 2 allows two typed
                        ' characters in each.
                        Me.txt13客層To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 14 (酒級) uses the same rules as item 4.
                Case 14
                    ' sub画面初期化 writes these boxes from row C_酒級, while this case reads row 14.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '酒級
                        Me.lbl14酒級.Left = gudt項目Data(i).mintPosX
                        Me.txt14酒級From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl14酒級から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt14酒級To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl14酒級迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl14酒級.Top = gudt項目Data(i).mintPosY
                        Me.txt14酒級From.Top = gudt項目Data(i).mintPosY
                        Me.lbl14酒級から.Top = gudt項目Data(i).mintPosY
                        Me.txt14酒級To.Top = gudt項目Data(i).mintPosY
                        ' The 酒級 row is placed only by row 14, so moving it never disturbs the
                        ' other rows.
                        Me.lbl14酒級迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl14酒級NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl14酒級NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl14酒級Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl14酒級NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl14酒級NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl14酒級Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt14酒級From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 14 at mintIndex 3 makes the 酒級 From box
                                ' mTxtBox, and its Tag picks the first memo.
                                mTxtBox = Me.txt14酒級From
                            End If
                        End If

                        Me.txt14酒級From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt14酒級From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt14酒級To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 on row 14 keeps the Up and Down keys from landing on
                        ' either 酒級 box, because those keys move only between tab stops.
                        Me.txt14酒級To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl14酒級.Text = gudt項目Data(i).mstrName
                        Me.lbl14酒級.Visible = True
                        Me.lbl14酒級NmFrom.Visible = True
                        Me.txt14酒級From.Visible = True

                        Me.lbl14酒級.Enabled = True
                        Me.lbl14酒級NmFrom.Enabled = True
                        Me.txt14酒級From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl14酒級NmTo.Visible = True
                            Me.lbl14酒級から.Visible = True
                            Me.lbl14酒級迄.Visible = True
                            Me.txt14酒級To.Visible = True

                            Me.lbl14酒級NmTo.Enabled = True
                            Me.lbl14酒級から.Enabled = True
                            Me.lbl14酒級迄.Enabled = True
                            ' The 酒級 To box becomes editable only for ToTxtFlag 1.
                            Me.txt14酒級To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl14酒級Note.Visible = True
                            Me.lbl14酒級Note.Enabled = True
                            Me.lbl14酒級Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl14酒級NmFrom.Visible = False
                            Me.lbl14酒級NmFrom.Enabled = False
                            Me.lbl14酒級NmTo.Visible = False
                            ' With the note on, the 酒級 name labels stay hidden. sub画面初期化 has
                            ' already cleared their text.
                            Me.lbl14酒級NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt14酒級From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt14酒級To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt14酒級From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt14酒級To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt14酒級From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 1 limits each 酒級 box to one typed character.
                        Me.txt14酒級To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 15 (レジ番号) uses the same rules as item 4.
                Case 15
                    ' sub画面初期化 writes these boxes from row C_レジ番号, while this case reads row 15.
                    ' Both writes land in the same two boxes, so the later one wins if the rows
                    ' differ.
                    If gudt項目Data(i).mintFlag = 1 Then
                        'レジ番号
                        Me.lbl15レジ番号.Left = gudt項目Data(i).mintPosX
                        Me.txt15レジ番号From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl15レジ番号から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt15レジ番号To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl15レジ番号迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl15レジ番号.Top = gudt項目Data(i).mintPosY
                        Me.txt15レジ番号From.Top = gudt項目Data(i).mintPosY
                        Me.lbl15レジ番号から.Top = gudt項目Data(i).mintPosY
                        Me.txt15レジ番号To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 420 places the レジ番号 row at Top 420.
                        Me.lbl15レジ番号迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl15レジ番号NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl15レジ番号NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl15レジ番号Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl15レジ番号NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl15レジ番号NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl15レジ番号Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt15レジ番号From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 15 holding mintIndex 3 makes the レジ番号
                                ' From box the start field and the Page Up target.
                                mTxtBox = Me.txt15レジ番号From
                            End If
                        End If

                        Me.txt15レジ番号From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt15レジ番号From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt15レジ番号To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 29 gives レジ番号 From 29 and To 30.
                        Me.txt15レジ番号To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl15レジ番号.Text = gudt項目Data(i).mstrName
                        Me.lbl15レジ番号.Visible = True
                        Me.lbl15レジ番号NmFrom.Visible = True
                        Me.txt15レジ番号From.Visible = True

                        Me.lbl15レジ番号.Enabled = True
                        Me.lbl15レジ番号NmFrom.Enabled = True
                        Me.txt15レジ番号From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl15レジ番号NmTo.Visible = True
                            Me.lbl15レジ番号から.Visible = True
                            Me.lbl15レジ番号迄.Visible = True
                            Me.txt15レジ番号To.Visible = True

                            Me.lbl15レジ番号NmTo.Enabled = True
                            Me.lbl15レジ番号から.Enabled = True
                            Me.lbl15レジ番号迄.Enabled = True
                            ' With ToTxtFlag 0 the レジ番号 To side is not touched, yet it still
                            ' receives mlngInitTo below.
                            Me.txt15レジ番号To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl15レジ番号Note.Visible = True
                            Me.lbl15レジ番号Note.Enabled = True
                            Me.lbl15レジ番号Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl15レジ番号NmFrom.Visible = False
                            Me.lbl15レジ番号NmFrom.Enabled = False
                            Me.lbl15レジ番号NmTo.Visible = False
                            ' A note on row 15 hides both レジ番号 name labels.
                            Me.lbl15レジ番号NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt15レジ番号From.Text = gudt項目Data(i).mlngInitFrom
                        ' Configured initial values replace any earlier text on every call.
                        Me.txt15レジ番号To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt15レジ番号From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt15レジ番号To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt15レジ番号From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 4 caps typing in both レジ番号 boxes at 4
                        ' characters.
                        Me.txt15レジ番号To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 16 (棚番号) uses the same rules as item 4.
                Case 16
                    ' sub画面初期化 writes these boxes from row C_棚番号, while this case reads row 16.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '棚番号
                        Me.lbl16棚番号.Left = gudt項目Data(i).mintPosX
                        Me.txt16棚番号From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl16棚番号から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt16棚番号To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl16棚番号迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl16棚番号.Top = gudt項目Data(i).mintPosY
                        Me.txt16棚番号From.Top = gudt項目Data(i).mintPosY
                        Me.lbl16棚番号から.Top = gudt項目Data(i).mintPosY
                        Me.txt16棚番号To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 450 puts the whole 棚番号 row at Top 450.
                        Me.lbl16棚番号迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl16棚番号NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl16棚番号NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl16棚番号Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl16棚番号NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl16棚番号NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl16棚番号Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt16棚番号From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 16 at mintIndex 3 makes the 棚番号 From
                                ' box mTxtBox.
                                mTxtBox = Me.txt16棚番号From
                            End If
                        End If

                        Me.txt16棚番号From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt16棚番号From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt16棚番号To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 31 gives 棚番号 From 31 and To 32. TabIndex takes the
                        ' number as it is, with no cap at 30.
                        Me.txt16棚番号To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl16棚番号.Text = gudt項目Data(i).mstrName
                        Me.lbl16棚番号.Visible = True
                        Me.lbl16棚番号NmFrom.Visible = True
                        Me.txt16棚番号From.Visible = True

                        Me.lbl16棚番号.Enabled = True
                        Me.lbl16棚番号NmFrom.Enabled = True
                        Me.txt16棚番号From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl16棚番号NmTo.Visible = True
                            Me.lbl16棚番号から.Visible = True
                            Me.lbl16棚番号迄.Visible = True
                            Me.txt16棚番号To.Visible = True

                            Me.lbl16棚番号NmTo.Enabled = True
                            Me.lbl16棚番号から.Enabled = True
                            Me.lbl16棚番号迄.Enabled = True
                            ' The 棚番号 To box is enabled only under ToTxtFlag 1.
                            Me.txt16棚番号To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl16棚番号Note.Visible = True
                            Me.lbl16棚番号Note.Enabled = True
                            Me.lbl16棚番号Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl16棚番号NmFrom.Visible = False
                            Me.lbl16棚番号NmFrom.Enabled = False
                            Me.lbl16棚番号NmTo.Visible = False
                            ' The 棚番号 name labels are hidden once the note flag is 1.
                            Me.lbl16棚番号NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt16棚番号From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt16棚番号To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt16棚番号From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt16棚番号To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt16棚番号From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 棚番号 boxes share one typed-length limit from row 16.
                        Me.txt16棚番号To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 17 (端末番号) uses the same rules as item 4.
                Case 17
                    ' sub画面初期化 writes these boxes from row C_端末番号, while this case reads row 17.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '端末番号
                        Me.lbl17端末番号.Left = gudt項目Data(i).mintPosX
                        Me.txt17端末番号From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl17端末番号から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt17端末番号To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl17端末番号迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl17端末番号.Top = gudt項目Data(i).mintPosY
                        Me.txt17端末番号From.Top = gudt項目Data(i).mintPosY
                        Me.lbl17端末番号から.Top = gudt項目Data(i).mintPosY
                        Me.txt17端末番号To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 480 places the 端末番号 row at Top 480 and its name and
                        ' note labels at 480 + C_Top_A.
                        Me.lbl17端末番号迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl17端末番号NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl17端末番号NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl17端末番号Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl17端末番号NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl17端末番号NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl17端末番号Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt17端末番号From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 17 holding mintIndex 3 makes the 端末番号
                                ' From box the start field.
                                mTxtBox = Me.txt17端末番号From
                            End If
                        End If

                        Me.txt17端末番号From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt17端末番号From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt17端末番号To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 keeps both 端末番号 boxes out of keyboard navigation by
                        ' Tab, Up and Down.
                        Me.txt17端末番号To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl17端末番号.Text = gudt項目Data(i).mstrName
                        Me.lbl17端末番号.Visible = True
                        Me.lbl17端末番号NmFrom.Visible = True
                        Me.txt17端末番号From.Visible = True

                        Me.lbl17端末番号.Enabled = True
                        Me.lbl17端末番号NmFrom.Enabled = True
                        Me.txt17端末番号From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl17端末番号NmTo.Visible = True
                            Me.lbl17端末番号から.Visible = True
                            Me.lbl17端末番号迄.Visible = True
                            Me.txt17端末番号To.Visible = True

                            Me.lbl17端末番号NmTo.Enabled = True
                            Me.lbl17端末番号から.Enabled = True
                            Me.lbl17端末番号迄.Enabled = True
                            ' With ToTxtFlag 1 the 端末番号 To box can be typed in. Otherwise it keeps
                            ' its earlier state.
                            Me.txt17端末番号To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl17端末番号Note.Visible = True
                            Me.lbl17端末番号Note.Enabled = True
                            Me.lbl17端末番号Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl17端末番号NmFrom.Visible = False
                            Me.lbl17端末番号NmFrom.Enabled = False
                            Me.lbl17端末番号NmTo.Visible = False
                            ' A note on row 17 hides the 端末番号 name labels.
                            Me.lbl17端末番号NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt17端末番号From.Text = gudt項目Data(i).mlngInitFrom
                        ' Configured initial values replace any earlier text on every call.
                        Me.txt17端末番号To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt17端末番号From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt17端末番号To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt17端末番号From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 3 caps typing in both 端末番号 boxes at 3
                        ' characters.
                        Me.txt17端末番号To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 18 (区分) uses the same rules as item 4.
                Case 18
                    ' sub画面初期化 writes these boxes from row C_区分, while this case reads row 18.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '区分
                        Me.lbl18区分.Left = gudt項目Data(i).mintPosX
                        Me.txt18区分From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl18区分から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt18区分To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl18区分迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl18区分.Top = gudt項目Data(i).mintPosY
                        Me.txt18区分From.Top = gudt項目Data(i).mintPosY
                        Me.lbl18区分から.Top = gudt項目Data(i).mintPosY
                        Me.txt18区分To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 510 puts the 区分 row at Top 510.
                        Me.lbl18区分迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl18区分NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl18区分NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl18区分Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl18区分NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl18区分NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl18区分Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt18区分From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 18 at mintIndex 3 makes the 区分 From box
                                ' mTxtBox.
                                mTxtBox = Me.txt18区分From
                            End If
                        End If

                        Me.txt18区分From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt18区分From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt18区分To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 35 gives 区分 From 35 and To 36.
                        Me.txt18区分To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl18区分.Text = gudt項目Data(i).mstrName
                        Me.lbl18区分.Visible = True
                        Me.lbl18区分NmFrom.Visible = True
                        Me.txt18区分From.Visible = True

                        Me.lbl18区分.Enabled = True
                        Me.lbl18区分NmFrom.Enabled = True
                        Me.txt18区分From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl18区分NmTo.Visible = True
                            Me.lbl18区分から.Visible = True
                            Me.lbl18区分迄.Visible = True
                            Me.txt18区分To.Visible = True

                            Me.lbl18区分NmTo.Enabled = True
                            Me.lbl18区分から.Enabled = True
                            Me.lbl18区分迄.Enabled = True
                            ' The 区分 To box is enabled here only for ToTxtFlag 1.
                            Me.txt18区分To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl18区分Note.Visible = True
                            Me.lbl18区分Note.Enabled = True
                            Me.lbl18区分Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl18区分NmFrom.Visible = False
                            Me.lbl18区分NmFrom.Enabled = False
                            Me.lbl18区分NmTo.Visible = False
                            ' The 区分 name labels are hidden whenever row 18 carries a note.
                            Me.lbl18区分NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt18区分From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt18区分To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt18区分From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt18区分To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt18区分From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 区分 boxes share row 18's limit. Example: 2 allows two typed
                        ' characters in each.
                        Me.txt18区分To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 19 (振替区分) uses the same rules as item 4.
                Case 19
                    ' sub画面初期化 writes these boxes from row C_振替区分, while this case reads row 19.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '振替区分
                        Me.lbl19振替区分.Left = gudt項目Data(i).mintPosX
                        Me.txt19振替区分From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl19振替区分から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt19振替区分To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl19振替区分迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl19振替区分.Top = gudt項目Data(i).mintPosY
                        Me.txt19振替区分From.Top = gudt項目Data(i).mintPosY
                        Me.lbl19振替区分から.Top = gudt項目Data(i).mintPosY
                        Me.txt19振替区分To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 540 places the 振替区分 row at Top 540.
                        Me.lbl19振替区分迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl19振替区分NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl19振替区分NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl19振替区分Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl19振替区分NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl19振替区分NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl19振替区分Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt19振替区分From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 19 holding mintIndex 3 makes the 振替区分
                                ' From box the start field.
                                mTxtBox = Me.txt19振替区分From
                            End If
                        End If

                        Me.txt19振替区分From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt19振替区分From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt19振替区分To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 on row 19 keeps both 振替区分 boxes out of Tab, Up and
                        ' Down moves.
                        Me.txt19振替区分To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl19振替区分.Text = gudt項目Data(i).mstrName
                        Me.lbl19振替区分.Visible = True
                        Me.lbl19振替区分NmFrom.Visible = True
                        Me.txt19振替区分From.Visible = True

                        Me.lbl19振替区分.Enabled = True
                        Me.lbl19振替区分NmFrom.Enabled = True
                        Me.txt19振替区分From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl19振替区分NmTo.Visible = True
                            Me.lbl19振替区分から.Visible = True
                            Me.lbl19振替区分迄.Visible = True
                            Me.txt19振替区分To.Visible = True

                            Me.lbl19振替区分NmTo.Enabled = True
                            Me.lbl19振替区分から.Enabled = True
                            Me.lbl19振替区分迄.Enabled = True
                            ' The 振替区分 To box becomes editable only for ToTxtFlag 1.
                            Me.txt19振替区分To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl19振替区分Note.Visible = True
                            Me.lbl19振替区分Note.Enabled = True
                            Me.lbl19振替区分Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl19振替区分NmFrom.Visible = False
                            Me.lbl19振替区分NmFrom.Enabled = False
                            Me.lbl19振替区分NmTo.Visible = False
                            ' A note on row 19 hides the 振替区分 name labels.
                            Me.lbl19振替区分NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt19振替区分From.Text = gudt項目Data(i).mlngInitFrom
                        ' Configured initial values replace any earlier text on every call.
                        Me.txt19振替区分To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt19振替区分From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt19振替区分To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt19振替区分From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 振替区分 boxes take one limit from row 19.
                        Me.txt19振替区分To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 20 (伝票番号) uses the same rules as item 4.
                Case 20
                    ' sub画面初期化 writes these boxes from row C_伝票番号, while this case reads row 20.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '伝票番号
                        Me.lbl20伝票番号.Left = gudt項目Data(i).mintPosX
                        Me.txt20伝票番号From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl20伝票番号から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt20伝票番号To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl20伝票番号迄.Left = gudt項目Data(i).mintPosX + C_Left_D


                        Me.lbl20伝票番号.Top = gudt項目Data(i).mintPosY
                        Me.txt20伝票番号From.Top = gudt項目Data(i).mintPosY
                        Me.lbl20伝票番号から.Top = gudt項目Data(i).mintPosY
                        Me.txt20伝票番号To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 570 puts the 伝票番号 row at Top 570.
                        Me.lbl20伝票番号迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl20伝票番号NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl20伝票番号NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl20伝票番号Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl20伝票番号NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl20伝票番号NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl20伝票番号Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt20伝票番号From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 20 at mintIndex 3 makes the 伝票番号 From
                                ' box mTxtBox.
                                mTxtBox = Me.txt20伝票番号From
                            End If
                        End If

                        Me.txt20伝票番号From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt20伝票番号From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt20伝票番号To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 39 gives 伝票番号 From 39 and To 40.
                        Me.txt20伝票番号To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl20伝票番号.Text = gudt項目Data(i).mstrName
                        Me.lbl20伝票番号.Visible = True
                        Me.lbl20伝票番号NmFrom.Visible = True
                        Me.txt20伝票番号From.Visible = True

                        Me.lbl20伝票番号.Enabled = True
                        Me.lbl20伝票番号NmFrom.Enabled = True
                        Me.txt20伝票番号From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl20伝票番号NmTo.Visible = True
                            Me.lbl20伝票番号から.Visible = True
                            Me.lbl20伝票番号迄.Visible = True
                            Me.txt20伝票番号To.Visible = True

                            Me.lbl20伝票番号NmTo.Enabled = True
                            Me.lbl20伝票番号から.Enabled = True
                            Me.lbl20伝票番号迄.Enabled = True
                            ' With ToTxtFlag 1 the 伝票番号 To box is editable.
                            Me.txt20伝票番号To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl20伝票番号Note.Visible = True
                            Me.lbl20伝票番号Note.Enabled = True
                            Me.lbl20伝票番号Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl20伝票番号NmFrom.Visible = False
                            Me.lbl20伝票番号NmFrom.Enabled = False
                            Me.lbl20伝票番号NmTo.Visible = False
                            ' A note on row 20 hides the 伝票番号 name labels.
                            Me.lbl20伝票番号NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt20伝票番号From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt20伝票番号To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt20伝票番号From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt20伝票番号To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt20伝票番号From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 8 caps typing at 8 characters in each 伝票番号 box.
                        Me.txt20伝票番号To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 21 (特売) uses the same rules as item 4.
                Case 21
                    ' sub画面初期化 writes these boxes from row C_特売, while this case reads row 21.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '特売
                        Me.lbl21特売.Left = gudt項目Data(i).mintPosX
                        Me.txt21特売From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl21特売から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt21特売To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl21特売迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl21特売.Top = gudt項目Data(i).mintPosY
                        Me.txt21特売From.Top = gudt項目Data(i).mintPosY
                        Me.lbl21特売から.Top = gudt項目Data(i).mintPosY
                        Me.txt21特売To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 600 places the 特売 row at Top 600.
                        Me.lbl21特売迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl21特売NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl21特売NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl21特売Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl21特売NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl21特売NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl21特売Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt21特売From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 21 holding mintIndex 3 makes the 特売
                                ' From box the start field.
                                mTxtBox = Me.txt21特売From
                            End If
                        End If

                        Me.txt21特売From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt21特売From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt21特売To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 on row 21 removes both 特売 boxes from keyboard
                        ' navigation by Tab, Up and Down.
                        Me.txt21特売To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl21特売.Text = gudt項目Data(i).mstrName
                        Me.lbl21特売.Visible = True
                        Me.lbl21特売NmFrom.Visible = True
                        Me.txt21特売From.Visible = True

                        Me.lbl21特売.Enabled = True
                        Me.lbl21特売NmFrom.Enabled = True
                        Me.txt21特売From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl21特売NmTo.Visible = True
                            Me.lbl21特売から.Visible = True
                            Me.lbl21特売迄.Visible = True
                            Me.txt21特売To.Visible = True

                            Me.lbl21特売NmTo.Enabled = True
                            Me.lbl21特売から.Enabled = True
                            Me.lbl21特売迄.Enabled = True
                            ' The 特売 To box is enabled only for ToTxtFlag 1.
                            Me.txt21特売To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl21特売Note.Visible = True
                            Me.lbl21特売Note.Enabled = True
                            Me.lbl21特売Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl21特売NmFrom.Visible = False
                            Me.lbl21特売NmFrom.Enabled = False
                            Me.lbl21特売NmTo.Visible = False
                            ' A note on row 21 hides the 特売 name labels.
                            Me.lbl21特売NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt21特売From.Text = gudt項目Data(i).mlngInitFrom
                        ' Configured initial values replace any earlier text on every call.
                        Me.txt21特売To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt21特売From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt21特売To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt21特売From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 特売 boxes share row 21's limit.
                        Me.txt21特売To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 22 (委託) uses the same rules as item 4.
                Case 22
                    ' sub画面初期化 writes these boxes from row C_委託, while this case reads row 22.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '委託
                        Me.lbl22委託.Left = gudt項目Data(i).mintPosX
                        Me.txt22委託From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl22委託から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt22委託To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl22委託迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl22委託.Top = gudt項目Data(i).mintPosY
                        Me.txt22委託From.Top = gudt項目Data(i).mintPosY
                        Me.lbl22委託から.Top = gudt項目Data(i).mintPosY
                        Me.txt22委託To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 630 puts the 委託 row at Top 630.
                        Me.lbl22委託迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl22委託NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl22委託NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl22委託Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl22委託NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl22委託NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl22委託Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt22委託From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 22 at mintIndex 3 makes the 委託 From box
                                ' mTxtBox.
                                mTxtBox = Me.txt22委託From
                            End If
                        End If

                        Me.txt22委託From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt22委託From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt22委託To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 43 gives 委託 From 43 and To 44.
                        Me.txt22委託To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl22委託.Text = gudt項目Data(i).mstrName
                        Me.lbl22委託.Visible = True
                        Me.lbl22委託NmFrom.Visible = True
                        Me.txt22委託From.Visible = True

                        Me.lbl22委託.Enabled = True
                        Me.lbl22委託NmFrom.Enabled = True
                        Me.txt22委託From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl22委託NmTo.Visible = True
                            Me.lbl22委託から.Visible = True
                            Me.lbl22委託迄.Visible = True
                            Me.txt22委託To.Visible = True

                            Me.lbl22委託NmTo.Enabled = True
                            Me.lbl22委託から.Enabled = True
                            Me.lbl22委託迄.Enabled = True
                            ' The 委託 To box becomes editable only for ToTxtFlag 1.
                            Me.txt22委託To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl22委託Note.Visible = True
                            Me.lbl22委託Note.Enabled = True
                            Me.lbl22委託Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl22委託NmFrom.Visible = False
                            Me.lbl22委託NmFrom.Enabled = False
                            Me.lbl22委託NmTo.Visible = False
                            ' A note on row 22 hides the 委託 name labels.
                            Me.lbl22委託NmTo.Enabled = False
                        End If
                        '初期値設定(移動先店舗のTxt非表示用共通処理として必要)
                        Me.txt22委託From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt22委託To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt22委託From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt22委託To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt22委託From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 委託 boxes take row 22's limit.
                        Me.txt22委託To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 23 (移動先店舗) is a store range like item 3, but it does not look at
                ' gintIni処理店舗. It stays editable and takes its configured initial values for every
                ' user.
                Case 23
                    ' sub画面初期化 writes these boxes from row C_移動先店舗, while this case reads row 23.
                    ' Neither method applies the single-store rule of item 3 to this range.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '移動先店舗
                        Me.lbl23移動先店舗.Left = gudt項目Data(i).mintPosX
                        Me.txt23移動先店舗From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl23移動先店舗から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt23移動先店舗To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl23移動先店舗迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl23移動先店舗.Top = gudt項目Data(i).mintPosY
                        Me.txt23移動先店舗From.Top = gudt項目Data(i).mintPosY
                        Me.lbl23移動先店舗から.Top = gudt項目Data(i).mintPosY
                        Me.txt23移動先店舗To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 660 places the 移動先店舗 row at Top 660.
                        Me.lbl23移動先店舗迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl23移動先店舗NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl23移動先店舗NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl23移動先店舗Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl23移動先店舗NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl23移動先店舗NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl23移動先店舗Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt23移動先店舗From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 23 at mintIndex 3 can make the 移動先店舗
                                ' From box the start field. Unlike item 3, this box stays enabled,
                                ' so Focus in sub画面初期化 can reach it.
                                mTxtBox = Me.txt23移動先店舗From
                            End If
                        End If

                        Me.txt23移動先店舗From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt23移動先店舗From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt23移動先店舗To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' The 移動先店舗 boxes take tab numbers from row 23 like every other row.
                        ' Example: mintIndex 45 gives 45 and 46.
                        Me.txt23移動先店舗To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl23移動先店舗.Text = gudt項目Data(i).mstrName
                        Me.lbl23移動先店舗.Visible = True
                        Me.lbl23移動先店舗NmFrom.Visible = True
                        Me.txt23移動先店舗From.Visible = True

                        Me.lbl23移動先店舗.Enabled = True
                        Me.lbl23移動先店舗NmFrom.Enabled = True
                        Me.txt23移動先店舗From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl23移動先店舗NmTo.Visible = True
                            Me.lbl23移動先店舗から.Visible = True
                            Me.lbl23移動先店舗迄.Visible = True
                            Me.txt23移動先店舗To.Visible = True

                            Me.lbl23移動先店舗NmTo.Enabled = True
                            Me.lbl23移動先店舗から.Enabled = True
                            Me.lbl23移動先店舗迄.Enabled = True
                            ' The 移動先店舗 To box is enabled for ToTxtFlag 1 whatever gintIni処理店舗
                            ' holds.
                            Me.txt23移動先店舗To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl23移動先店舗Note.Visible = True
                            Me.lbl23移動先店舗Note.Enabled = True
                            Me.lbl23移動先店舗Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl23移動先店舗NmFrom.Visible = False
                            Me.lbl23移動先店舗NmFrom.Enabled = False
                            Me.lbl23移動先店舗NmTo.Visible = False
                            ' A note on row 23 hides the 移動先店舗 name labels.
                            Me.lbl23移動先店舗NmTo.Enabled = False
                        End If
                        '初期値設定
                        Me.txt23移動先店舗From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt23移動先店舗To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt23移動先店舗From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt23移動先店舗To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt23移動先店舗From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 移動先店舗 boxes share row 23's limit, even under a fixed store.
                        Me.txt23移動先店舗To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 24 (年月) uses the same rules as item 4, including initial values on every
                ' call.
                Case 24
                    ' sub画面初期化 writes yyyy/mm from gintSTART_Date into these boxes, while this
                    ' case writes row 24's mlngInitFrom and mlngInitTo. The method that runs later
                    ' decides what the 年月 boxes show.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '年月
                        Me.lbl24年月.Left = gudt項目Data(i).mintPosX
                        Me.txt24年月From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl24年月から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt24年月To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl24年月迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl24年月.Top = gudt項目Data(i).mintPosY
                        Me.txt24年月From.Top = gudt項目Data(i).mintPosY
                        Me.lbl24年月から.Top = gudt項目Data(i).mintPosY
                        Me.txt24年月To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 690 puts the 年月 row at Top 690.
                        Me.lbl24年月迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl24年月NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl24年月NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl24年月Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl24年月NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl24年月NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl24年月Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt24年月From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 24 at mintIndex 3 makes the 年月 From box
                                ' mTxtBox.
                                mTxtBox = Me.txt24年月From
                            End If
                        End If

                        Me.txt24年月From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt24年月From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt24年月To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 keeps both 年月 boxes out of Tab, Up and Down
                        ' navigation. Home can still open the calendar once a box has focus by
                        ' mouse.
                        Me.txt24年月To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl24年月.Text = gudt項目Data(i).mstrName
                        Me.lbl24年月.Visible = True
                        Me.lbl24年月NmFrom.Visible = True
                        Me.txt24年月From.Visible = True

                        Me.lbl24年月.Enabled = True
                        Me.lbl24年月NmFrom.Enabled = True
                        Me.txt24年月From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl24年月NmTo.Visible = True
                            Me.lbl24年月から.Visible = True
                            Me.lbl24年月迄.Visible = True
                            Me.txt24年月To.Visible = True

                            Me.lbl24年月NmTo.Enabled = True
                            Me.lbl24年月から.Enabled = True
                            Me.lbl24年月迄.Enabled = True
                            ' The 年月 To box is enabled only for ToTxtFlag 1.
                            Me.txt24年月To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl24年月Note.Visible = True
                            Me.lbl24年月Note.Enabled = True
                            Me.lbl24年月Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl24年月NmFrom.Visible = False
                            Me.lbl24年月NmFrom.Enabled = False
                            Me.lbl24年月NmTo.Visible = False
                            ' A note on row 24 hides the 年月 name labels.
                            Me.lbl24年月NmTo.Enabled = False
                        End If
                        '初期値設定
                        Me.txt24年月From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt24年月To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt24年月From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt24年月To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt24年月From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Example: mintNnsMaxByte 6 caps typing at 6 characters, while a value
                        ' such as "2024/05" set by sub画面初期化 through Text stays whole.
                        Me.txt24年月To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 25 (伝票日付) is the last item that receives configured initial values here.
                Case 25
                    ' sub画面初期化 writes the start date as yyyy/mm/dd into these boxes, while this
                    ' case writes row 25's configured values. The later of the two methods decides
                    ' the 伝票日付 text.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '伝票日付
                        Me.lbl25伝票日付.Left = gudt項目Data(i).mintPosX
                        Me.txt25伝票日付From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl25伝票日付から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt25伝票日付To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl25伝票日付迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl25伝票日付.Top = gudt項目Data(i).mintPosY
                        Me.txt25伝票日付From.Top = gudt項目Data(i).mintPosY
                        Me.lbl25伝票日付から.Top = gudt項目Data(i).mintPosY
                        Me.txt25伝票日付To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 720 places the 伝票日付 row at Top 720.
                        Me.lbl25伝票日付迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl25伝票日付NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl25伝票日付NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl25伝票日付Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl25伝票日付NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl25伝票日付NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl25伝票日付Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt25伝票日付From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 25 at mintIndex 3 makes the 伝票日付 From
                                ' box the start field.
                                mTxtBox = Me.txt25伝票日付From
                            End If
                        End If

                        Me.txt25伝票日付From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt25伝票日付From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt25伝票日付To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 49 gives 伝票日付 From 49 and To 50.
                        Me.txt25伝票日付To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl25伝票日付.Text = gudt項目Data(i).mstrName
                        Me.lbl25伝票日付.Visible = True
                        Me.lbl25伝票日付NmFrom.Visible = True
                        Me.txt25伝票日付From.Visible = True

                        Me.lbl25伝票日付.Enabled = True
                        Me.lbl25伝票日付NmFrom.Enabled = True
                        Me.txt25伝票日付From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl25伝票日付NmTo.Visible = True
                            Me.lbl25伝票日付から.Visible = True
                            Me.lbl25伝票日付迄.Visible = True
                            Me.txt25伝票日付To.Visible = True

                            Me.lbl25伝票日付NmTo.Enabled = True
                            Me.lbl25伝票日付から.Enabled = True
                            Me.lbl25伝票日付迄.Enabled = True
                            ' The 伝票日付 To box is editable only for ToTxtFlag 1.
                            Me.txt25伝票日付To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl25伝票日付Note.Visible = True
                            Me.lbl25伝票日付Note.Enabled = True
                            Me.lbl25伝票日付Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl25伝票日付NmFrom.Visible = False
                            Me.lbl25伝票日付NmFrom.Enabled = False
                            Me.lbl25伝票日付NmTo.Visible = False
                            ' A note on row 25 hides the 伝票日付 name labels.
                            Me.lbl25伝票日付NmTo.Enabled = False
                        End If
                        '初期値設定
                        Me.txt25伝票日付From.Text = gudt項目Data(i).mlngInitFrom
                        ' The To value is written whether or not the To box is visible.
                        Me.txt25伝票日付To.Text = gudt項目Data(i).mlngInitTo

                        'Add 2014.10.21 Byte数を格納
                        Me.txt25伝票日付From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt25伝票日付To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt25伝票日付From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 伝票日付 boxes share row 25's limit.
                        Me.txt25伝票日付To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Item 26 (入荷日付) follows the layout, tab and note rules of item 1 but gets no
                ' initial text, so the boxes keep whatever they already hold.
                Case 26
                    ' This case writes no text into the 入荷日付 boxes. The only text they receive
                    ' from the shown code is the start date that sub画面初期化 writes.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '入荷日付
                        Me.lbl26入荷日付.Left = gudt項目Data(i).mintPosX
                        Me.txt26入荷日付From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl26入荷日付から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt26入荷日付To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl26入荷日付迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl26入荷日付.Top = gudt項目Data(i).mintPosY
                        Me.txt26入荷日付From.Top = gudt項目Data(i).mintPosY
                        Me.lbl26入荷日付から.Top = gudt項目Data(i).mintPosY
                        Me.txt26入荷日付To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 750 places the 入荷日付 row at Top 750.
                        Me.lbl26入荷日付迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl26入荷日付NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl26入荷日付NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl26入荷日付Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl26入荷日付NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl26入荷日付NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl26入荷日付Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt26入荷日付From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 26 at mintIndex 3 makes the 入荷日付 From
                                ' box mTxtBox.
                                mTxtBox = Me.txt26入荷日付From
                            End If
                        End If

                        Me.txt26入荷日付From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt26入荷日付From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt26入荷日付To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 keeps both 入荷日付 boxes out of Tab, Up and Down moves.
                        Me.txt26入荷日付To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl26入荷日付.Text = gudt項目Data(i).mstrName
                        Me.lbl26入荷日付.Visible = True
                        Me.lbl26入荷日付NmFrom.Visible = True
                        Me.txt26入荷日付From.Visible = True

                        Me.lbl26入荷日付.Enabled = True
                        Me.lbl26入荷日付NmFrom.Enabled = True
                        Me.txt26入荷日付From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl26入荷日付NmTo.Visible = True
                            Me.lbl26入荷日付から.Visible = True
                            Me.lbl26入荷日付迄.Visible = True
                            Me.txt26入荷日付To.Visible = True

                            Me.lbl26入荷日付NmTo.Enabled = True
                            Me.lbl26入荷日付から.Enabled = True
                            Me.lbl26入荷日付迄.Enabled = True
                            ' The 入荷日付 To box is enabled only for ToTxtFlag 1.
                            Me.txt26入荷日付To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl26入荷日付Note.Visible = True
                            Me.lbl26入荷日付Note.Enabled = True
                            Me.lbl26入荷日付Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl26入荷日付NmFrom.Visible = False
                            Me.lbl26入荷日付NmFrom.Enabled = False
                            Me.lbl26入荷日付NmTo.Visible = False
                            ' A note on row 26 hides the 入荷日付 name labels.
                            Me.lbl26入荷日付NmTo.Enabled = False
                        End If

                        'Add 2014.10.21 Byte数を格納
                        Me.txt26入荷日付From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt26入荷日付To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt26入荷日付From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both 入荷日付 boxes share row 26's limit.
                        Me.txt26入荷日付To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Row 27 is read only when its flag is 1, so a row 27 with flag 0 never reaches
                ' the message check or the close.
                Case 27
                    ' The order-date item is the only one that can show a message and close the
                    ' screen. The close happens only when FncGET_MSG(20501, 20501) returns True.
                    ' If that lookup returns False, no warning appears and the item is laid out
                    ' like the others. The message text is kept in CntFP.mcntFPstrMsg before the
                    ' box is shown, and the box adds its own closing text after it.
                    If gudt項目Data(i).mintFlag = 1 Then
                        '発注日付
                        'ADD START 2015/11/13
                        '発注日付がある場合は、警告
                        If gobjCommDB.FncGET_MSG(20501, 20501) = True Then
                            'メッセージの内容保持()
                            CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                            '弾く
                            MsgBox(gobjCommDB.mstrMsg_1 & "強制終了いたします。")
                            ' Close does not leave this method. After the box is dismissed, the
                            ' rest of this item's layout still runs, then every later item, then
                            ' both option groups, all on the closing form.
                            Me.Close()
                        End If
                        'ADD END 2015/11/13
                        Me.lbl27発注日付.Left = gudt項目Data(i).mintPosX
                        ' From here on, the order-date item is laid out like item 26, with no
                        ' initial text.
                        Me.txt27発注日付From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        ' MsgBox is modal, so this layout waits until the user dismisses the
                        ' message. FncGET_MSG must fill mstrMsg_1 before returning True, because
                        ' the message text is read from it after the call.
                        Me.lbl27発注日付から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt27発注日付To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl27発注日付迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl27発注日付.Top = gudt項目Data(i).mintPosY
                        Me.txt27発注日付From.Top = gudt項目Data(i).mintPosY
                        Me.lbl27発注日付から.Top = gudt項目Data(i).mintPosY
                        Me.txt27発注日付To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 780 places the 発注日付 row at Top 780.
                        Me.lbl27発注日付迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl27発注日付NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl27発注日付NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl27発注日付Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl27発注日付NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl27発注日付NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl27発注日付Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt27発注日付From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 27 at mintIndex 3 makes the 発注日付 From
                                ' box mTxtBox, even after Close has been called above.
                                mTxtBox = Me.txt27発注日付From
                            End If
                        End If

                        Me.txt27発注日付From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt27発注日付From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt27発注日付To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 53 gives 発注日付 From 53 and To 54.
                        Me.txt27発注日付To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl27発注日付.Text = gudt項目Data(i).mstrName
                        Me.lbl27発注日付.Visible = True
                        Me.lbl27発注日付NmFrom.Visible = True
                        Me.txt27発注日付From.Visible = True

                        Me.lbl27発注日付.Enabled = True
                        Me.lbl27発注日付NmFrom.Enabled = True
                        Me.txt27発注日付From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl27発注日付NmTo.Visible = True
                            Me.lbl27発注日付から.Visible = True
                            Me.lbl27発注日付迄.Visible = True
                            Me.txt27発注日付To.Visible = True

                            Me.lbl27発注日付NmTo.Enabled = True
                            Me.lbl27発注日付から.Enabled = True
                            Me.lbl27発注日付迄.Enabled = True
                            ' The 発注日付 To box is editable only for ToTxtFlag 1. Its Home key
                            ' passes 5 to subCalender_show, where the other date fields pass 1.
                            Me.txt27発注日付To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl27発注日付Note.Visible = True
                            Me.lbl27発注日付Note.Enabled = True
                            Me.lbl27発注日付Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl27発注日付NmFrom.Visible = False
                            Me.lbl27発注日付NmFrom.Enabled = False
                            Me.lbl27発注日付NmTo.Visible = False
                            ' A note on row 27 hides the 発注日付 name labels.
                            Me.lbl27発注日付NmTo.Enabled = False
                        End If

                        'Add 2014.10.21 Byte数を格納
                        Me.txt27発注日付From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt27発注日付To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt27発注日付From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Like item 26, this case writes no text, so the boxes keep the start date
                        ' from sub画面初期化.
                        Me.txt27発注日付To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Items 28 to 30 follow the layout, tab and note rules of item 1 and get no
                ' initial text. They appear only when their row flag is exactly 1.
                Case 28
                    ' sub画面初期化 writes these boxes from row C_ダミー1. This case only lays them out
                    ' and writes no text.
                    If gudt項目Data(i).mintFlag = 1 Then
                        'ダミー1
                        Me.lbl28ダミー1.Left = gudt項目Data(i).mintPosX
                        Me.txt28ダミー1From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl28ダミー1から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt28ダミー1To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl28ダミー1迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl28ダミー1.Top = gudt項目Data(i).mintPosY
                        Me.txt28ダミー1From.Top = gudt項目Data(i).mintPosY
                        Me.lbl28ダミー1から.Top = gudt項目Data(i).mintPosY
                        Me.txt28ダミー1To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 810 places the ダミー1 row at Top 810.
                        Me.lbl28ダミー1迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl28ダミー1NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl28ダミー1NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl28ダミー1Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl28ダミー1NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl28ダミー1NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl28ダミー1Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt28ダミー1From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 28 at mintIndex 3 makes the ダミー1 From
                                ' box mTxtBox.
                                mTxtBox = Me.txt28ダミー1From
                            End If
                        End If

                        Me.txt28ダミー1From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt28ダミー1From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt28ダミー1To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 55 gives ダミー1 From 55 and To 56.
                        Me.txt28ダミー1To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl28ダミー1.Text = gudt項目Data(i).mstrName
                        Me.lbl28ダミー1.Visible = True
                        Me.lbl28ダミー1NmFrom.Visible = True
                        Me.txt28ダミー1From.Visible = True

                        Me.lbl28ダミー1.Enabled = True
                        Me.lbl28ダミー1NmFrom.Enabled = True
                        Me.txt28ダミー1From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl28ダミー1NmTo.Visible = True
                            Me.lbl28ダミー1から.Visible = True
                            Me.lbl28ダミー1迄.Visible = True
                            Me.txt28ダミー1To.Visible = True

                            Me.lbl28ダミー1NmTo.Enabled = True
                            Me.lbl28ダミー1から.Enabled = True
                            Me.lbl28ダミー1迄.Enabled = True
                            ' The ダミー1 To box is enabled only for ToTxtFlag 1.
                            Me.txt28ダミー1To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl28ダミー1Note.Visible = True
                            Me.lbl28ダミー1Note.Enabled = True
                            Me.lbl28ダミー1Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl28ダミー1NmFrom.Visible = False
                            Me.lbl28ダミー1NmFrom.Enabled = False
                            Me.lbl28ダミー1NmTo.Visible = False
                            ' A note on row 28 hides the ダミー1 name labels.
                            Me.lbl28ダミー1NmTo.Enabled = False
                        End If
                        'Add 2014.10.21 Byte数を格納
                        Me.txt28ダミー1From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt28ダミー1To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt28ダミー1From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both ダミー1 boxes share row 28's limit.
                        Me.txt28ダミー1To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Same rules as item 28.
                Case 29
                    ' sub画面初期化 writes these boxes from row C_ダミー2. This case writes no text.
                    If gudt項目Data(i).mintFlag = 1 Then
                        'ダミー2
                        Me.lbl29ダミー2.Left = gudt項目Data(i).mintPosX
                        Me.txt29ダミー2From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl29ダミー2から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt29ダミー2To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl29ダミー2迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl29ダミー2.Top = gudt項目Data(i).mintPosY
                        Me.txt29ダミー2From.Top = gudt項目Data(i).mintPosY
                        Me.lbl29ダミー2から.Top = gudt項目Data(i).mintPosY
                        Me.txt29ダミー2To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 840 places the ダミー2 row at Top 840.
                        Me.lbl29ダミー2迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl29ダミー2NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl29ダミー2NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl29ダミー2Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl29ダミー2NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl29ダミー2NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl29ダミー2Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt29ダミー2From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Under a fixed store, row 29 at mintIndex 3 makes the ダミー2 From
                                ' box mTxtBox.
                                mTxtBox = Me.txt29ダミー2From
                            End If
                        End If

                        Me.txt29ダミー2From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt29ダミー2From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt29ダミー2To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' A mintTabStop of 0 keeps both ダミー2 boxes out of Tab, Up and Down moves.
                        Me.txt29ダミー2To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl29ダミー2.Text = gudt項目Data(i).mstrName
                        Me.lbl29ダミー2.Visible = True
                        Me.lbl29ダミー2NmFrom.Visible = True
                        Me.txt29ダミー2From.Visible = True

                        Me.lbl29ダミー2.Enabled = True
                        Me.lbl29ダミー2NmFrom.Enabled = True
                        Me.txt29ダミー2From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl29ダミー2NmTo.Visible = True
                            Me.lbl29ダミー2から.Visible = True
                            Me.lbl29ダミー2迄.Visible = True
                            Me.txt29ダミー2To.Visible = True

                            Me.lbl29ダミー2NmTo.Enabled = True
                            Me.lbl29ダミー2から.Enabled = True
                            Me.lbl29ダミー2迄.Enabled = True
                            ' The ダミー2 To box is enabled only for ToTxtFlag 1.
                            Me.txt29ダミー2To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl29ダミー2Note.Visible = True
                            Me.lbl29ダミー2Note.Enabled = True
                            Me.lbl29ダミー2Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl29ダミー2NmFrom.Visible = False
                            Me.lbl29ダミー2NmFrom.Enabled = False
                            Me.lbl29ダミー2NmTo.Visible = False
                            ' A note on row 29 hides the ダミー2 name labels.
                            Me.lbl29ダミー2NmTo.Enabled = False
                        End If
                        'Add 2014.10.21 Byte数を格納
                        Me.txt29ダミー2From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt29ダミー2To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt29ダミー2From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both ダミー2 boxes share row 29's limit.
                        Me.txt29ダミー2To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
                ' Same rules as item 28. This is the last case; loop values above 30 match
                ' nothing.
                Case 30
                    ' sub画面初期化 writes these boxes from row C_ダミー3. This case writes no text.
                    If gudt項目Data(i).mintFlag = 1 Then
                        'ダミー3
                        Me.lbl30ダミー3.Left = gudt項目Data(i).mintPosX
                        Me.txt30ダミー3From.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl30ダミー3から.Left = gudt項目Data(i).mintPosX + C_Left_B
                        Me.txt30ダミー3To.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl30ダミー3迄.Left = gudt項目Data(i).mintPosX + C_Left_D

                        Me.lbl30ダミー3.Top = gudt項目Data(i).mintPosY
                        Me.txt30ダミー3From.Top = gudt項目Data(i).mintPosY
                        Me.lbl30ダミー3から.Top = gudt項目Data(i).mintPosY
                        Me.txt30ダミー3To.Top = gudt項目Data(i).mintPosY
                        ' Example: mintPosY 870 places the ダミー3 row at Top 870.
                        Me.lbl30ダミー3迄.Top = gudt項目Data(i).mintPosY

                        'ツールチップ用
                        Me.lbl30ダミー3NmFrom.Left = gudt項目Data(i).mintPosX + C_Left_A
                        Me.lbl30ダミー3NmTo.Left = gudt項目Data(i).mintPosX + C_Left_C
                        Me.lbl30ダミー3Note.Left = gudt項目Data(i).mintPosX + C_Left_A

                        Me.lbl30ダミー3NmFrom.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl30ダミー3NmTo.Top = gudt項目Data(i).mintPosY + C_Top_A
                        Me.lbl30ダミー3Note.Top = gudt項目Data(i).mintPosY + C_Top_A

                        If (gintIni処理店舗 = 99999) Then
                            If gudt項目Data(i).mintIndex = 1 Then
                                mTxtBox = Me.txt30ダミー3From
                            End If
                        Else
                            If gudt項目Data(i).mintIndex = 3 Then
                                ' Row 30 is the last to be tested, so if it holds the matching
                                ' index, its From box is the final mTxtBox whatever earlier rows
                                ' chose.
                                mTxtBox = Me.txt30ダミー3From
                            End If
                        End If

                        Me.txt30ダミー3From.TabIndex = gudt項目Data(i).mintIndex
                        Me.txt30ダミー3From.TabStop = gudt項目Data(i).mintTabStop

                        Me.txt30ダミー3To.TabIndex = gudt項目Data(i).mintIndex + 1
                        ' Example: mintIndex 59 gives ダミー3 From 59 and To 60.
                        Me.txt30ダミー3To.TabStop = gudt項目Data(i).mintTabStop

                        Me.lbl30ダミー3.Text = gudt項目Data(i).mstrName
                        Me.lbl30ダミー3.Visible = True
                        Me.lbl30ダミー3NmFrom.Visible = True
                        Me.txt30ダミー3From.Visible = True

                        Me.lbl30ダミー3.Enabled = True
                        Me.lbl30ダミー3NmFrom.Enabled = True
                        Me.txt30ダミー3From.Enabled = True
                        '「～」「～迄」があるのであれば項目を表示するのでは？
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            Me.lbl30ダミー3NmTo.Visible = True
                            Me.lbl30ダミー3から.Visible = True
                            Me.lbl30ダミー3迄.Visible = True
                            Me.txt30ダミー3To.Visible = True

                            Me.lbl30ダミー3NmTo.Enabled = True
                            Me.lbl30ダミー3から.Enabled = True
                            Me.lbl30ダミー3迄.Enabled = True
                            ' The ダミー3 To box is enabled only for ToTxtFlag 1.
                            Me.txt30ダミー3To.Enabled = True
                        End If
                        'Noteフラグ
                        If gudt項目Data(i).mintNoteFlag = 1 Then
                            Me.lbl30ダミー3Note.Visible = True
                            Me.lbl30ダミー3Note.Enabled = True
                            Me.lbl30ダミー3Note.Text = gudt項目Data(i).mstrNoteContents
                            Me.lbl30ダミー3NmFrom.Visible = False
                            Me.lbl30ダミー3NmFrom.Enabled = False
                            Me.lbl30ダミー3NmTo.Visible = False
                            ' A note on row 30 hides the ダミー3 name labels.
                            Me.lbl30ダミー3NmTo.Enabled = False
                        End If
                        'Add 2014.10.21 Byte数を格納
                        Me.txt30ダミー3From.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt30ダミー3To.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        Me.txt30ダミー3From.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        ' Both ダミー3 boxes share row 30's limit. This is the last assignment of the
                        ' item loop.
                        Me.txt30ダミー3To.MaxLength = gudt項目Data(i).mintNnsMaxByte
                    End If
            End Select
        Next i

        '項目ラジオボタン区分　分類１～２
        For i As Int32 = 1 To 2
            ' Exactly two option groups are read, from rows 1 and 2 of gudtラジオボタン項目Data. This
            ' bound is fixed and does not follow mintMax_項目, and row 0 of this array is not read.
            Select Case i
                ' Group 1 reads row 1 of gudtラジオボタン項目Data and drives gbxMain1 and the rbnN_1
                ' buttons.
                Case 1
                    ' A group flag of exactly 1 shows the group; any other value leaves the group
                    ' as it was. The buttons are named rbnN_M, meaning button N of group M. The
                    ' group's position and size are applied last, from mintLocationX/Y and
                    ' mintSizeWidth/Height.
                    If gudtラジオボタン項目Data(i).mintFlag = 1 Then
                        ' sub画面初期化 also checks rbn1_1, so group 1 starts on its first button
                        ' whichever of the two methods runs later.
                        Me.gbxMain1.Visible = True
                        Me.gbxMain1.Enabled = True
                        ' The first button is checked before any caption or visibility is set, and
                        ' before its own mintRbnFlag1 is read, so it holds the selection even when
                        ' that flag leaves it hidden. With the default AutoCheck, checking it
                        ' clears the other buttons in the same group box.
                        Me.rbn1_1.Checked = True
                        ' The group caption is replaced even when every button flag is off.
                        Me.gbxMain1.Text = gudtラジオボタン項目Data(i).mstrGbxNm
                        'ラジオボタン名
                        If gudtラジオボタン項目Data(i).mintRbnFlag1 = 1 Then
                            ' Each of the four buttons is shown only when its own flag is exactly
                            ' 1. Buttons left off keep their earlier caption and state.
                            Me.rbn1_1.Text = gudtラジオボタン項目Data(i).mstrRbnNm1
                            ' Example: button flags 1, 1, 0, 0 name and show rbn1_1 and rbn2_1,
                            ' and leave rbn3_1 and rbn4_1 untouched.
                            Me.rbn1_1.Enabled = True
                            Me.rbn1_1.Visible = True
                        End If
                        If gudtラジオボタン項目Data(i).mintRbnFlag2 = 1 Then
                            ' The second button gets its caption from mstrRbnNm2 only when its own
                            ' flag is 1. An empty name still shows the button, without a caption.
                            Me.rbn2_1.Text = gudtラジオボタン項目Data(i).mstrRbnNm2
                            Me.rbn2_1.Enabled = True
                            Me.rbn2_1.Visible = True
                        End If
                        If gudtラジオボタン項目Data(i).mintRbnFlag3 = 1 Then
                            Me.rbn3_1.Text = gudtラジオボタン項目Data(i).mstrRbnNm3
                            Me.rbn3_1.Enabled = True
                            Me.rbn3_1.Visible = True
                        End If
                        If gudtラジオボタン項目Data(i).mintRbnFlag4 = 1 Then
                            ' The fourth button is the last one read. No row in this structure can
                            ' add a fifth button.
                            Me.rbn4_1.Text = gudtラジオボタン項目Data(i).mstrRbnNm4
                            Me.rbn4_1.Enabled = True
                            Me.rbn4_1.Visible = True
                        End If

                        '座標
                        Me.gbxMain1.SetBounds(gudtラジオボタン項目Data(i).mintLocationX, _
                                             gudtラジオボタン項目Data(i).mintLocationY, _
                                             gudtラジオボタン項目Data(i).mintSizeWidth, _
                                             gudtラジオボタン項目Data(i).mintSizeHeight)
                    End If
                ' Group 2 reads row 2 and drives gbxMain2 and the rbnN_2 buttons. Its flag is
                ' independent of group 1's.
                Case 2
                    ' Group 2 repeats group 1 with the rbnN_2 buttons. The two group boxes are
                    ' separate containers, so each keeps its own checked button.
                    If gudtラジオボタン項目Data(i).mintFlag = 1 Then
                        ' Group 2 is shown only when row 2's flag is exactly 1. A flag of 1 on row
                        ' 1 alone leaves gbxMain2 as it was.
                        Me.gbxMain2.Visible = True
                        Me.gbxMain2.Enabled = True
                        ' As in group 1, the first button is checked whether or not mintRbnFlag1
                        ' shows it.
                        Me.rbn1_2.Checked = True
                        ' The group 2 caption is replaced from mstrGbxNm whenever the group flag
                        ' is 1, even if no button flag is set.
                        Me.gbxMain2.Text = gudtラジオボタン項目Data(i).mstrGbxNm
                        'ラジオボタン名
                        If gudtラジオボタン項目Data(i).mintRbnFlag1 = 1 Then
                            ' Example: row 2 with button flags 0, 1, 1, 0 shows rbn2_2 and rbn3_2,
                            ' while rbn1_2 stays checked but keeps its earlier visibility.
                            Me.rbn1_2.Text = gudtラジオボタン項目Data(i).mstrRbnNm1
                            Me.rbn1_2.Enabled = True
                            Me.rbn1_2.Visible = True
                        End If
                        If gudtラジオボタン項目Data(i).mintRbnFlag2 = 1 Then
                            Me.rbn2_2.Text = gudtラジオボタン項目Data(i).mstrRbnNm2
                            Me.rbn2_2.Enabled = True
                            Me.rbn2_2.Visible = True
                        End If
                        If gudtラジオボタン項目Data(i).mintRbnFlag3 = 1 Then
                            Me.rbn3_2.Text = gudtラジオボタン項目Data(i).mstrRbnNm3
                            Me.rbn3_2.Enabled = True
                            Me.rbn3_2.Visible = True
                        End If
                        If gudtラジオボタン項目Data(i).mintRbnFlag4 = 1 Then
                            ' The fourth button of group 2 is the last control this method
                            ' configures before the group's bounds are applied.
                            Me.rbn4_2.Text = gudtラジオボタン項目Data(i).mstrRbnNm4
                            Me.rbn4_2.Enabled = True
                            Me.rbn4_2.Visible = True
                        End If

                        '座標
                        Me.gbxMain2.SetBounds(gudtラジオボタン項目Data(i).mintLocationX, _
                                             gudtラジオボタン項目Data(i).mintLocationY, _
                                             gudtラジオボタン項目Data(i).mintSizeWidth, _
                                             gudtラジオボタン項目Data(i).mintSizeHeight)

                    End If
            End Select
        Next i

    End Sub

#End Region


End Class
