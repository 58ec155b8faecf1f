' Handles LostFocus for the From and To boxes of range items 16 to 28 on this form. Each handler
' first clears the shared mblnERR_On flag and stores Me.ActiveControl in mconCONTROL. It skips its
' checks when mblnChk_Cancel is set or the box reports NnsErrValue. An empty box gets a default,
' taken either from the item's entry in gudt項目Data or from gintSTART_Date; focus returns to that
' box and mblnERR_On is raised. The To handlers also test From against To, then show message 16,16
' through CntFP and refocus To, or clear the message; every handler ends by resetting
' mblnChk_Cancel.
Imports System.Data.OracleClient
Imports DataDynamics.ActiveReports
Imports System.Data.SqlClient

Partial Public Class mFrmMT0205
	Inherits System.Windows.Forms.Form

#Region "項目レスポンダー関連"
	'************************************************************
	' メソッド名　：txt16棚番号From_LostFocus  項目No（16）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt16棚番号From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt16棚番号From.LostFocus
		' Cleared first so the flag reflects only this handler's outcome; it becomes True again
		' only where focus is pushed back to a box.
		mblnERR_On = False
		' Captured before any Focus() call below, so it holds whichever control was active when
		' the event fired, not the box refocused on error.
		mconCONTROL = Me.ActiveControl
		' When a cancel is pending or the box already flags NnsErrValue, the text is left as typed
		' and mblnERR_On stays False.
		If Not (mblnChk_Cancel = True Or txt16棚番号From.NnsErrValue = True) Then
			If txt16棚番号From.Text = "" Then
				' An empty From box receives the item's initial From value from gudt項目Data, shown
				' as its whole-number text, and focus returns so the user sees the default before
				' moving on.
				txt16棚番号From.Text = CStr(gudt項目Data(C_棚番号).mlngInitFrom)
				txt16棚番号From.Focus()
				mblnERR_On = True
			End If
		End If

		' Reset on every exit path, so a cancel request suppresses only the one LostFocus that
		' follows it.
		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt16棚番号To_LostFocus    項目No（16）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt16棚番号To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt16棚番号To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' Both the default fill and the From/To order test are inside this guard, so neither runs
		' for a cancelled or already-erroneous To box.
		If Not (mblnChk_Cancel = True Or txt16棚番号To.NnsErrValue = True) Then

			If txt16棚番号To.Text = "" Then
				' After this fill, execution continues to the order test, which then compares From
				' against this default To value.
				txt16棚番号To.Text = CStr(gudt項目Data(C_棚番号).mlngInitTo)
				txt16棚番号To.Focus()
				mblnERR_On = True
			End If

			' The two Text values are compared as numbers. The order is checked only when the To
			' box loses focus, so a From value changed later is not rechecked until To is left
			' again.
			If Val(txt16棚番号From.Text) > Val(txt16棚番号To.Text) Then
				' Message 16,16 comes from the common DB object; if the fetch returns False,
				' mcntFPstrMsg keeps whatever text it already held and that text is what gets
				' displayed.
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				' The display refresh runs in both branches, always after the message text has
				' been set or cleared.
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				' Focus goes back to To, not From, so the user is sent to correct the upper bound.
				txt16棚番号To.Focus()
				mblnERR_On = True
			Else
				' An in-order pair clears any range message left by an earlier failed check on any
				' item.
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		' Runs even when the guard above skipped all checks.
		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt17端末番号From_LostFocus  項目No（17）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt17端末番号From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt17端末番号From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' Same guard as the other From handlers: no default is applied while cancelling or while
		' NnsErrValue is set.
		If Not (mblnChk_Cancel = True Or txt17端末番号From.NnsErrValue = True) Then
			If txt17端末番号From.Text = "" Then
				' The default is the initial From value stored for 端末番号 in gudt項目Data.
				txt17端末番号From.Text = CStr(gudt項目Data(C_端末番号).mlngInitFrom)
				txt17端末番号From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt17端末番号To_LostFocus  項目No（17）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt17端末番号To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt17端末番号To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' The default fill and the order test below only run when no cancel is pending and the box
		' has no NnsErrValue flag.
		If Not (mblnChk_Cancel = True Or txt17端末番号To.NnsErrValue = True) Then

			If txt17端末番号To.Text = "" Then
				txt17端末番号To.Text = CStr(gudt項目Data(C_端末番号).mlngInitTo)
				txt17端末番号To.Focus()
				mblnERR_On = True
			End If

			' Val reads the leading number, so From "12" and To "9" compare as 12 > 9 and fail the
			' test, whereas a text comparison of the same strings would pass them.
			If Val(txt17端末番号From.Text) > Val(txt17端末番号To.Text) Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt17端末番号To.Focus()
				' Setting the flag here marks the range error in the same way as an empty-box fill
				' does.
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt18区分From_LostFocus  項目No（18）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt18区分From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt18区分From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' Guarded in the same way; an empty 区分 From box is filled and refocused.
		If Not (mblnChk_Cancel = True Or txt18区分From.NnsErrValue = True) Then
			If txt18区分From.Text = "" Then
				' Uses the 区分 entry of gudt項目Data for the initial From value.
				txt18区分From.Text = CStr(gudt項目Data(C_区分).mlngInitFrom)
				txt18区分From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt18区分To_LostFocus  項目No（18）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt18区分To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt18区分To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt18区分To.NnsErrValue = True) Then

			If txt18区分To.Text = "" Then
				txt18区分To.Text = CStr(gudt項目Data(C_区分).mlngInitTo)
				txt18区分To.Focus()
				mblnERR_On = True
			End If

			' Numeric comparison through Val; an empty From box counts as 0, so it never exceeds
			' To.
			If Val(txt18区分From.Text) > Val(txt18区分To.Text) Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt18区分To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt19振替区分From_LostFocus  項目No（19）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt19振替区分From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt19振替区分From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' The guard is the same as for the other From boxes.
		If Not (mblnChk_Cancel = True Or txt19振替区分From.NnsErrValue = True) Then
			If txt19振替区分From.Text = "" Then
				txt19振替区分From.Text = CStr(gudt項目Data(C_振替区分).mlngInitFrom)
				txt19振替区分From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt19振替区分To_LostFocus  項目No（19）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt19振替区分To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt19振替区分To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt19振替区分To.NnsErrValue = True) Then
			If txt19振替区分To.Text = "" Then
				txt19振替区分To.Text = CStr(gudt項目Data(C_振替区分).mlngInitTo)
				txt19振替区分To.Focus()
				mblnERR_On = True
			End If

			' Each side is converted with Val before comparing, so leading zeros are ignored; for
			' example "007" and "7" count as equal and pass.
			If Val(txt19振替区分From.Text) > Val(txt19振替区分To.Text) Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt19振替区分To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt20伝票番号From_LostFocus  項目No（20）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt20伝票番号From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt20伝票番号From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' An empty 伝票番号 From box is filled from gudt項目Data and refocused; any other text is
		' accepted here without checks.
		If Not (mblnChk_Cancel = True Or txt20伝票番号From.NnsErrValue = True) Then
			If txt20伝票番号From.Text = "" Then
				txt20伝票番号From.Text = CStr(gudt項目Data(C_伝票番号).mlngInitFrom)
				txt20伝票番号From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt20伝票番号To_LostFocus  項目No（20）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt20伝票番号To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt20伝票番号To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt20伝票番号To.NnsErrValue = True) Then
			If txt20伝票番号To.Text = "" Then
				txt20伝票番号To.Text = CStr(gudt項目Data(C_伝票番号).mlngInitTo)
				txt20伝票番号To.Focus()
				mblnERR_On = True
			End If

			' Compared through Val, like items 16 to 19.
			If Val(txt20伝票番号From.Text) > Val(txt20伝票番号To.Text) Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt20伝票番号To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt21特売From_LostFocus  項目No（21）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt21特売From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt21特売From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt21特売From.NnsErrValue = True) Then
			' A missing 特売 From value is replaced by the stored initial From value.
			If txt21特売From.Text = "" Then
				txt21特売From.Text = CStr(gudt項目Data(C_特売).mlngInitFrom)
				txt21特売From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt21特売To_LostFocus  項目No（21）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt21特売To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt21特売To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt21特売To.NnsErrValue = True) Then
			If txt21特売To.Text = "" Then
				txt21特売To.Text = CStr(gudt項目Data(C_特売).mlngInitTo)
				txt21特売To.Focus()
				mblnERR_On = True
			End If

			' Unlike items 16 to 20, the two Text values are compared here as strings, character
			' by character; "9" > "10" is True, while text of equal length orders the same as its
			' numbers.
			If txt21特売From.Text > txt21特売To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				' On failure the To box is refocused and keeps its text, for the user to edit.
				txt21特売To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt22委託From_LostFocus  項目No（22）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt22委託From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt22委託From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' Same guard and default logic as the other From handlers, using the 委託 entry.
		If Not (mblnChk_Cancel = True Or txt22委託From.NnsErrValue = True) Then
			If txt22委託From.Text = "" Then
				txt22委託From.Text = CStr(gudt項目Data(C_委託).mlngInitFrom)
				txt22委託From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt22委託To_LostFocus  項目No（22）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt22委託To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt22委託To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt22委託To.NnsErrValue = True) Then
			If txt22委託To.Text = "" Then
				txt22委託To.Text = CStr(gudt項目Data(C_委託).mlngInitTo)
				txt22委託To.Focus()
				mblnERR_On = True
			End If

			' A string comparison, as for item 21, so the outcome depends on character order
			' rather than on numeric value.
			If txt22委託From.Text > txt22委託To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt22委託To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt23移動先店舗From_LostFocus  項目No（23）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt23移動先店舗From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt23移動先店舗From.LostFocus
		Dim int移動先店舗From As Integer
		Dim key As Object()
		Dim drwTenpo As DataRow
		ReDim key(0)
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' With mintHomeFlag = 1 the code and name come from mstrCd and mstrNm, not from a lookup
		' or a default; clearing the flag limits this to one LostFocus.
		If mintHomeFlag = 1 Then
			txt23移動先店舗From.Text = mstrCd
			lbl23移動先店舗NmFrom.Text = mstrNm
			mintHomeFlag = 0
		ElseIf Not (mblnChk_Cancel = True Or txt23移動先店舗From.NnsErrValue = True) Then

			' An empty box gets the initial value; no shop-name lookup is made for that default.
			If txt23移動先店舗From.Text = "" Then
				txt23移動先店舗From.Text = CStr(gudt項目Data(C_移動先店舗).mlngInitFrom)
				txt23移動先店舗From.Focus()
				mblnERR_On = True
			Else
				' Only the first five characters are converted; text "123456" looks up key 12345.
				' CInt raises an error for text that is not numeric.
				int移動先店舗From = CInt(Mid(txt23移動先店舗From.Text, 1, 5))
				key(0) = int移動先店舗From
				' Rows.Find searches by the primary key of gdtbTenpo; the single-element key array
				' holds the shop code.
				drwTenpo = gdtbTenpo.Rows.Find(key)

				' When no shop row matches, the name label is left blank, whatever the code text
				' is.
				If drwTenpo Is Nothing Then
					lbl23移動先店舗NmFrom.Text = ""
					If txt23移動先店舗From.Text = "0" Then
						lbl23移動先店舗NmFrom.Text = ""
					End If
				Else
					' A matching row supplies the display name from its NM column.
					lbl23移動先店舗NmFrom.Text = drwTenpo.Item("NM").ToString
				End If
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt23移動先店舗To_LostFocus  項目No（23）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt23移動先店舗To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt23移動先店舗To.LostFocus
		Dim int移動先店舗To As Integer
		Dim key As Object()
		Dim drwTenpo As DataRow
		ReDim key(0)
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' Same shortcut as the From handler: the flag is consumed here, so the other box does not
		' reuse the values.
		If mintHomeFlag = 1 Then
			txt23移動先店舗To.Text = mstrCd
			lbl23移動先店舗NmTo.Text = mstrNm
			mintHomeFlag = 0
		ElseIf Not (mblnChk_Cancel = True Or txt23移動先店舗To.NnsErrValue = True) Then

			If txt23移動先店舗To.Text = "" Then
				txt23移動先店舗To.Text = CStr(gudt項目Data(C_移動先店舗).mlngInitTo)
				txt23移動先店舗To.Focus()
				mblnERR_On = True
			Else
				' The first five characters are used as the lookup key, as in the From handler.
				int移動先店舗To = CInt(Mid(txt23移動先店舗To.Text, 1, 5))
				key(0) = int移動先店舗To
				drwTenpo = gdtbTenpo.Rows.Find(key)

				If drwTenpo Is Nothing Then
					lbl23移動先店舗NmTo.Text = ""
					' A missing row blanks the label whether or not the text is 99999.
					If txt23移動先店舗To.Text = "99999" Then
						lbl23移動先店舗NmTo.Text = ""
					End If
				Else
					lbl23移動先店舗NmTo.Text = drwTenpo.Item("NM").ToString
				End If
			End If
		End If

		' This order test sits outside the guard above, so it runs after the mintHomeFlag copy and
		' also when a cancel is pending or NnsErrValue is set.
		If Val(txt23移動先店舗From.Text) > Val(txt23移動先店舗To.Text) Then
			With gobjCommDB
				If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
			End With
			CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			' Refocusing To here can follow a To value that was just copied from mstrCd.
			txt23移動先店舗To.Focus()
			mblnERR_On = True
		Else
			CntFP.mcntFPstrMsg = ""
			CntFP.cntsubFP_Disp(5) '表示前初期化をコール
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt24年月From_LostFocus  項目No（24）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt24年月From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt24年月From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt24年月From.NnsErrValue = True) Then
			If txt24年月From.Text = "" Then
				' The default year-month is the first six digits of gintSTART_Date shown through
				' the pattern 0000/00; 12345678 gives 123456, displayed as 1234/56.
				txt24年月From.Text = Format(CInt(Mid(CStr(gintSTART_Date), 1, 6)), "0000/00")
				txt24年月From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt24年月To_LostFocus  項目No（24）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt24年月To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt24年月To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt24年月To.NnsErrValue = True) Then

			If txt24年月To.Text = "" Then
				' Same default as the From box, so a To box left empty never fails the order test
				' against an equal From.
				txt24年月To.Text = Format(CInt(Mid(CStr(gintSTART_Date), 1, 6)), "0000/00")
				txt24年月To.Focus()
				mblnERR_On = True
			End If

			' Compared as strings; when both boxes hold the same 0000/00 layout, character order
			' matches year-month order.
			If txt24年月From.Text > txt24年月To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt24年月To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt25伝票日付From_LostFocus  項目No（25）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt25伝票日付From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt25伝票日付From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt25伝票日付From.NnsErrValue = True) Then
			If txt25伝票日付From.Text = "" Then
				' The default date is the whole gintSTART_Date shown through 0000/00/00; 12345678
				' becomes 1234/56/78.
				txt25伝票日付From.Text = Format(gintSTART_Date, "0000/00/00")
				txt25伝票日付From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt25伝票日付To_LostFocus  項目No（25）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt25伝票日付To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt25伝票日付To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt25伝票日付To.NnsErrValue = True) Then
			If txt25伝票日付To.Text = "" Then
				txt25伝票日付To.Text = Format(gintSTART_Date, "0000/00/00")
				txt25伝票日付To.Focus()
				mblnERR_On = True
			End If

			' A string comparison; two dates in the same 0000/00/00 layout order by character just
			' as they do by value.
			If txt25伝票日付From.Text > txt25伝票日付To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt25伝票日付To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt26入荷日付From_LostFocus  項目No（26）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt26入荷日付From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt26入荷日付From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt26入荷日付From.NnsErrValue = True) Then
			If txt26入荷日付From.Text = "" Then
				' Same default as the other date items: gintSTART_Date formatted with slashes.
				txt26入荷日付From.Text = Format(gintSTART_Date, "0000/00/00")
				txt26入荷日付From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt26入荷日付To_LostFocus  項目No（26）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt26入荷日付To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt26入荷日付To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt26入荷日付To.NnsErrValue = True) Then
			If txt26入荷日付To.Text = "" Then
				txt26入荷日付To.Text = Format(gintSTART_Date, "0000/00/00")
				txt26入荷日付To.Focus()
				mblnERR_On = True
			End If

			' Both sides are compared as text; an empty From box sorts before any To text and
			' passes.
			If txt26入荷日付From.Text > txt26入荷日付To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt26入荷日付To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt27発注日付From_LostFocus  項目No（27）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt27発注日付From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt27発注日付From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt27発注日付From.NnsErrValue = True) Then
			If txt27発注日付From.Text = "" Then
				' An empty 発注日付 From box is given the formatted gintSTART_Date and refocused.
				txt27発注日付From.Text = Format(gintSTART_Date, "0000/00/00")
				txt27発注日付From.Focus()
				mblnERR_On = True
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt27発注日付To_LostFocus  項目No（27）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt27発注日付To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt27発注日付To.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		If Not (mblnChk_Cancel = True Or txt27発注日付To.NnsErrValue = True) Then

			If txt27発注日付To.Text = "" Then
				' The To default equals the From default, so two defaulted boxes pass the order
				' test.
				txt27発注日付To.Text = Format(gintSTART_Date, "0000/00/00")
				txt27発注日付To.Focus()
				mblnERR_On = True
			End If

			' Text comparison, as for items 24 to 26.
			If txt27発注日付From.Text > txt27発注日付To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then CntFP.mcntFPstrMsg = .mstrMsg_1
				End With
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
				txt27発注日付To.Focus()
				mblnERR_On = True
			Else
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5) '表示前初期化をコール
			End If
		End If

		mblnChk_Cancel = False
	End Sub

	'************************************************************
	' メソッド名　：txt28ダミー1From_LostFocus  項目No（28）
	' 処理内容　　：数値のセットと校正
	'************************************************************


	Private Sub txt28ダミー1From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt28ダミー1From.LostFocus
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		' Same guard as the other From handlers; this handler makes no order test.
		If Not (mblnChk_Cancel = True Or txt28ダミー1From.NnsErrValue = True) Then
			If txt28ダミー1From.Text = "" Then
				' The default comes from the ダミー1 entry of gudt項目Data.
				txt28ダミー1From.Text = CStr(gudt項目Data(C_ダミー1).mlngInitFrom)
				txt28ダミー1From.Focus()
				mblnERR_On = True
			End If
		End If

		' Reset last, as in every other handler in this region.
		mblnChk_Cancel = False
	End Sub

#End Region

End Class
