' Range-entry handlers for one partial form. LostFocus handlers on the ダミー From/To boxes of fields
' 28 to 30 refill an empty box with that field's default from gudt項目Data, and the To handlers also
' check that From does not exceed To. KeyDown handlers on the From boxes of fields 1 to 24 copy
' the From text into the matching To box when that field's mintCopyFlag is 1. The LostFocus
' handlers share three form-level fields: mblnERR_On is cleared on entry and set when a box is
' refilled or a range error is found, mconCONTROL takes the active control, and mblnChk_Cancel
' skips the checks for one loss of focus before being cleared. The year-month handler also turns
' the entered year-month into a date range in field 1, using period settings read through
' gobjSystm and g日付管理.
Option Strict Off
Option Explicit On

Imports NnsTextBox
Imports MT0205.ModMT0205_Main
Imports clsSYSTM
Imports cls共通

Partial Public Class mFrmMT0205
	Inherits System.Windows.Forms.Form

#Region "28 [ダミー1To]エントリ・フォーカス処理"
	''' <summary>
	''' An empty upper box of field 28 is given the field's default upper value and focus is pulled
	''' back. The range check then runs against that new text, so a filled-in default can still
	''' raise the From &gt; To message.
	''' </summary>
	Private Sub txt28ダミー1To_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt28ダミー1To.LostFocus
		'更新されたコントロールをモジュール側で特定する為の情報を記憶
		mblnERR_On = False
		' This is captured before any Focus call below, which would change the active control.
		mconCONTROL = Me.ActiveControl
		
		'-- キャンセルボタンのフラグを確認（更新を行わない)
		If Not (mblnChk_Cancel Or txt28ダミー1To.NnsErrValue) Then
			
			'-- 上限のチェック
			If txt28ダミー1To.Text = vbNullString Then
				' mlngInitTo is numeric. Option Strict Off lets it convert implicitly to the box
				' text, so a value of 9999 becomes "9999".
				txt28ダミー1To.Text = gudt項目Data(C_ダミー1).mlngInitTo
				' Calling Focus inside LostFocus keeps the user on this box. mblnERR_On is set so
				' the failure stays recorded after the handler returns.
				txt28ダミー1To.Focus()
				mblnERR_On = True
			End If


			'-- 大小チェック
			If txt28ダミー1From.Text > txt28ダミー1To.Text Then
				' Both operands are String, so this is a text comparison: "0200" in From against
				' "0100" in To shows the message, while equal texts pass.
				With gobjCommDB
					' If message 16 cannot be fetched, mcntFPstrMsg keeps whatever text it already
					' held, yet the display below is still refreshed with it.
					If .FncGET_MSG(16, 16) = True Then
						CntFP.mcntFPstrMsg = .mstrMsg_1
					End If
					' After the message area is redrawn, focus goes back to the upper box, so the
					' user corrects To rather than From.
					CntFP.cntsubFP_Disp(5)
					txt28ダミー1To.Focus()
					mblnERR_On = True
				End With
				
			Else
				
				'-- メッセージ表示を消去
				CntFP.mcntFPstrMsg = ""
				' A valid range clears any earlier message text, so a previous range error does
				' not linger once the values are corrected.
				CntFP.cntsubFP_Disp(5)
				
			End If
		End If
		
		'-- キャンセルボタンのフラグリセット
		mblnChk_Cancel = False
	End Sub
#End Region
	
#Region "29 [ダミー2From]エントリ・フォーカス処理"
	''' <summary>
	''' The lower box of field 29 only receives its default when left empty. It makes no From/To
	''' comparison itself; in these handlers that comparison is done only when a To box loses focus.
	''' </summary>
	Private Sub txt29ダミー2From_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt29ダミー2From.LostFocus
		'更新されたコントロールをモジュール側で特定する為の情報を記憶
		mblnERR_On = False
		' mconCONTROL and mblnERR_On are refreshed on every loss of focus, even when the cancel
		' flag or NnsErrValue skips the checks below.
		mconCONTROL = Me.ActiveControl
		
		'-- キャンセルボタンのフラグを確認（更新を行わない)
		If Not (mblnChk_Cancel Or txt29ダミー2From.NnsErrValue) Then
			
			'-- 初期値設定
			If txt29ダミー2From.Text = vbNullString Then
				' The default comes from mlngInitFrom of the entry at index C_ダミー2, the same entry
				' the field 29 To handler reads mlngInitTo from.
				txt29ダミー2From.Text = gudt項目Data(C_ダミー2).mlngInitFrom
				txt29ダミー2From.Focus()
				mblnERR_On = True
			End If
		End If
		
		'-- キャンセルボタンのフラグリセット
		mblnChk_Cancel = False
	End Sub
#End Region
	
#Region "29 [ダミー2To]エントリ・フォーカス処理"
	''' <summary>
	''' This follows the field 28 To handler step for step, but reads gudt項目Data(C_ダミー2) and
	''' compares against txt29ダミー2From.
	''' </summary>
	Private Sub txt29ダミー2To_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt29ダミー2To.LostFocus
		'更新されたコントロールをモジュール側で特定する為の情報を記憶
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		
		'-- キャンセルボタンのフラグを確認（更新を行わない)
		If Not (mblnChk_Cancel Or txt29ダミー2To.NnsErrValue) Then
			
			'-- 上限のチェック
			If txt29ダミー2To.Text = vbNullString Then
				txt29ダミー2To.Text = gudt項目Data(C_ダミー2).mlngInitTo
				txt29ダミー2To.Focus()
				mblnERR_On = True
			End If


			'-- 大小チェック
			If txt29ダミー2From.Text > txt29ダミー2To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then
						CntFP.mcntFPstrMsg = .mstrMsg_1
					End If
					' CntFP is the single message area used by fields 28 to 30, so this redraw
					' replaces whatever another field's check last displayed.
					CntFP.cntsubFP_Disp(5)
					txt29ダミー2To.Focus()
					mblnERR_On = True
				End With
				
			Else
				
				'-- メッセージ表示を消去
				CntFP.mcntFPstrMsg = ""
				' The message is cleared even if it was raised by a different field, because all
				' three To handlers write to the same CntFP text.
				CntFP.cntsubFP_Disp(5)
				
			End If
		End If
		
		'-- キャンセルボタンのフラグリセット
		mblnChk_Cancel = False
	End Sub
#End Region
	
#Region "30 [ダミー3From]エントリ・フォーカス処理"
	''' <summary>
	''' Field 30 From repeats the field 29 From logic with the defaults at index C_ダミー3. Its cancel
	''' flag is still cleared at the end, so a cancel affects only this one loss of focus.
	''' </summary>
	Private Sub txt30ダミー3From_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt30ダミー3From.LostFocus
		'更新されたコントロールをモジュール側で特定する為の情報を記憶
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		
		'-- キャンセルボタンのフラグを確認（更新を行わない)
		If Not (mblnChk_Cancel Or txt30ダミー3From.NnsErrValue) Then
			
			'-- 初期値設定
			If txt30ダミー3From.Text = vbNullString Then
				txt30ダミー3From.Text = gudt項目Data(C_ダミー3).mlngInitFrom
				txt30ダミー3From.Focus()
				mblnERR_On = True
			End If
		End If
		
		'-- キャンセルボタンのフラグリセット
		mblnChk_Cancel = False
	End Sub
#End Region
	
#Region "30 [ダミー3To]エントリ・フォーカス処理"
	''' <summary>
	''' Field 30 To refills from mlngInitTo at index C_ダミー3, then checks txt30ダミー3From against the
	''' possibly refilled upper text.
	''' </summary>
	Private Sub txt30ダミー3To_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt30ダミー3To.LostFocus
		'更新されたコントロールをモジュール側で特定する為の情報を記憶
		mblnERR_On = False
		mconCONTROL = Me.ActiveControl
		
		'-- キャンセルボタンのフラグを確認（更新を行わない)
		If Not (mblnChk_Cancel Or txt30ダミー3To.NnsErrValue) Then
			
			'-- 上限のチェック
			If txt30ダミー3To.Text = vbNullString Then
				txt30ダミー3To.Text = gudt項目Data(C_ダミー3).mlngInitTo
				txt30ダミー3To.Focus()
				mblnERR_On = True
			End If


			'-- 大小チェック
			If txt30ダミー3From.Text > txt30ダミー3To.Text Then
				With gobjCommDB
					If .FncGET_MSG(16, 16) = True Then
						CntFP.mcntFPstrMsg = .mstrMsg_1
					End If
					CntFP.cntsubFP_Disp(5)
					txt30ダミー3To.Focus()
					mblnERR_On = True
				End With
				
			Else
				
				'-- メッセージ表示を消去
				CntFP.mcntFPstrMsg = ""
				CntFP.cntsubFP_Disp(5)
				
			End If
		End If
		
		'-- キャンセルボタンのフラグリセット
		mblnChk_Cancel = False
	End Sub
#End Region
	
#Region "1 [日付From]フォーカス処理"
	''' <summary>
	''' When mintCopyFlag is 1 and Return or Tab is pressed with a non-empty From, the date is
	''' copied into To. Unlike most fields below, a From of "0" is copied as well.
	''' </summary>
	Private Sub txt1日付From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt1日付From.KeyDown
		If gudt項目Data(C_日付).mintCopyFlag = 1 Then
			' Or does not short-circuit, so both comparisons are evaluated; that is harmless
			' because each only reads KeyCode.
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt1日付From.Text <> vbNullString Then
					txt1日付To.Text = txt1日付From.Text
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "2 [時間From]フォーカス処理"
	''' <summary>
	''' Time follows the same rule as the date: any non-empty From, including "0", overwrites the To
	''' box.
	''' </summary>
	Private Sub txt2時間From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt2時間From.KeyDown
		If gudt項目Data(C_時間).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt2時間From.Text <> vbNullString Then
					txt2時間To.Text = txt2時間From.Text
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "3 [店舗From]フォーカス処理"
	''' <summary>
	''' A From of "0" is not copied, so a zero start leaves the To box as it was; any other
	''' non-empty text, such as "12", overwrites To.
	''' </summary>
	Private Sub txt3店舗From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt3店舗From.KeyDown
		If gudt項目Data(C_店舗).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt3店舗From.Text <> vbNullString Then
					If txt3店舗From.Text <> "0" Then
						txt3店舗To.Text = txt3店舗From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "4 [大分類From]フォーカス処理"
	''' <summary>
	''' e is not marked Handled, so the key keeps its normal effect after the copy.
	''' </summary>
	Private Sub txt4大分類From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt4大分類From.KeyDown
		If gudt項目Data(C_大分類).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt4大分類From.Text <> vbNullString Then
					If txt4大分類From.Text <> "0" Then
						txt4大分類To.Text = txt4大分類From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "5 [分類From]フォーカス処理"
	Private Sub txt5分類From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt5分類From.KeyDown
		If gudt項目Data(C_分類).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt5分類From.Text <> vbNullString Then
					If txt5分類From.Text <> "0" Then
						txt5分類To.Text = txt5分類From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "6 [部門From]フォーカス処理"
	Private Sub txt6部門From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt6部門From.KeyDown
		If gudt項目Data(C_部門).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt6部門From.Text <> vbNullString Then
					If txt6部門From.Text <> "0" Then
						txt6部門To.Text = txt6部門From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "7_[仕入先From]フォーカス処理"
	Private Sub txt7仕入From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt7仕入From.KeyDown
		If gudt項目Data(C_仕入).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt7仕入From.Text <> vbNullString Then
					If txt7仕入From.Text <> "0" Then
						txt7仕入To.Text = txt7仕入From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "8_[メーカーFrom]フォーカス処理"
	Private Sub txt8メーカーFrom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt8メーカーFrom.KeyDown
		If gudt項目Data(C_メーカー).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt8メーカーFrom.Text <> vbNullString Then
					If txt8メーカーFrom.Text <> "0" Then
						txt8メーカーTo.Text = txt8メーカーFrom.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "9_[クラスFrom]フォーカス処理"
	Private Sub txt9クラスFrom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt9クラスFrom.KeyDown
		If gudt項目Data(C_クラス).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt9クラスFrom.Text <> vbNullString Then
					If txt9クラスFrom.Text <> "0" Then
						txt9クラスTo.Text = txt9クラスFrom.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "10_[商品From]フォーカス処理"
	Private Sub txt10商品From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt10商品From.KeyDown
		If gudt項目Data(C_商品).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt10商品From.Text <> vbNullString Then
					If txt10商品From.Text <> "0" Then
						txt10商品To.Text = txt10商品From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "11_[担当From]フォーカス処理"
	Private Sub txt11担当From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt11担当From.KeyDown
		If gudt項目Data(C_担当).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt11担当From.Text <> vbNullString Then
					If txt11担当From.Text <> "0" Then
						txt11担当To.Text = txt11担当From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "12_[顧客From]フォーカス処理"
	Private Sub txt12顧客From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt12顧客From.KeyDown
		If gudt項目Data(C_顧客).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt12顧客From.Text <> vbNullString Then
					If txt12顧客From.Text <> "0" Then
						txt12顧客To.Text = txt12顧客From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "13_[客層From]フォーカス処理"
	Private Sub txt13客層From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt13客層From.KeyDown
		If gudt項目Data(C_客層).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt13客層From.Text <> vbNullString Then
					If txt13客層From.Text <> "0" Then
						txt13客層To.Text = txt13客層From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "14_[酒級From]フォーカス処理"
	Private Sub txt14酒級From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt14酒級From.KeyDown
		If gudt項目Data(C_酒級).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt14酒級From.Text <> vbNullString Then
					If txt14酒級From.Text <> "0" Then
						txt14酒級To.Text = txt14酒級From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "15_[レジ番号From]フォーカス処理"
	''' <summary>
	''' The copy happens during KeyDown, so To is overwritten at the key press whether or not focus
	''' then moves.
	''' </summary>
	Private Sub txt15レジ番号From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt15レジ番号From.KeyDown
		If gudt項目Data(C_レジ番号).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt15レジ番号From.Text <> vbNullString Then
					If txt15レジ番号From.Text <> "0" Then
						txt15レジ番号To.Text = txt15レジ番号From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "16_[棚番号From]フォーカス処理"
	Private Sub txt16棚番号From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt16棚番号From.KeyDown
		If gudt項目Data(C_棚番号).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt16棚番号From.Text <> vbNullString Then
					If txt16棚番号From.Text <> "0" Then
						txt16棚番号To.Text = txt16棚番号From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "17_[端末番号From]フォーカス処理"
	Private Sub txt17端末番号From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt17端末番号From.KeyDown
		If gudt項目Data(C_端末番号).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt17端末番号From.Text <> vbNullString Then
					If txt17端末番号From.Text <> "0" Then
						txt17端末番号To.Text = txt17端末番号From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "18_[区分From]フォーカス処理"
	Private Sub txt18区分From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt18区分From.KeyDown
		If gudt項目Data(C_区分).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt18区分From.Text <> vbNullString Then
					If txt18区分From.Text <> "0" Then
						txt18区分To.Text = txt18区分From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "19_[振替区分From]フォーカス処理"
	Private Sub txt19振替区分From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt19振替区分From.KeyDown
		If gudt項目Data(C_振替区分).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt19振替区分From.Text <> vbNullString Then
					If txt19振替区分From.Text <> "0" Then
						txt19振替区分To.Text = txt19振替区分From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "20_[伝票番号From]フォーカス処理"
	Private Sub txt20伝票番号From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt20伝票番号From.KeyDown
		If gudt項目Data(C_伝票番号).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt20伝票番号From.Text <> vbNullString Then
					If txt20伝票番号From.Text <> "0" Then
						txt20伝票番号To.Text = txt20伝票番号From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "21_[特売From]フォーカス処理"
	Private Sub txt21特売From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt21特売From.KeyDown
		If gudt項目Data(C_特売).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt21特売From.Text <> vbNullString Then
					If txt21特売From.Text <> "0" Then
						txt21特売To.Text = txt21特売From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "22_[委託From]フォーカス処理"
	Private Sub txt22委託From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt22委託From.KeyDown
		If gudt項目Data(C_委託).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt22委託From.Text <> vbNullString Then
					If txt22委託From.Text <> "0" Then
						txt22委託To.Text = txt22委託From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "23_[移動先店舗]フォーカス処理"
	Private Sub txt23移動先店舗From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt23移動先店舗From.KeyDown
		If gudt項目Data(C_移動先店舗).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt23移動先店舗From.Text <> vbNullString Then
					If txt23移動先店舗From.Text <> "0" Then
						txt23移動先店舗To.Text = txt23移動先店舗From.Text
					End If
				End If
			End If
		End If
	End Sub
#End Region
	
#Region "24_[年月From]フォーカス処理"
	''' <summary>
	''' After the usual copy step, when mintToTxtFlag is 0, the entered year-month is turned into a
	''' day range that is written into the field 1 date boxes.
	''' </summary>
	Private Sub txt24年月From_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt24年月From.KeyDown
		Dim blnRtn As Boolean
		
		' The copy block runs first, so txt24年月To may already hold the From text before the range
		' is computed.
		If gudt項目Data(C_年月).mintCopyFlag = 1 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				If txt24年月From.Text <> vbNullString Then
					If txt24年月From.Text <> "0" Then
						txt24年月To.Text = txt24年月From.Text
					End If
				End If
			End If
		End If
		' This block does not depend on mintCopyFlag, only on mintToTxtFlag and the key pressed.
		If gudt項目Data(C_年月).mintToTxtFlag = 0 Then
			If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
				
				' ReDim without Preserve leaves a single new element in mudtSYSTM and discards any
				' earlier record. This happens before the company code gintIni会社 is stored and
				' fncシステム_get is called.
				ReDim gobjSystm.mudtSYSTM(0)
				With gobjSystm
					.mudtSYSTM(C_DEF).mintKAISYA = gintIni会社
					' If reading the system record fails, the handler ends quietly, with no
					' message, and the date boxes are left untouched.
					blnRtn = gobjSystm.fncシステム_get
					If blnRtn = True Then
						' Slashes are removed before conversion, so "2023/04" becomes 202304. Replace
						' gives Nothing for empty text, which CInt reads as 0 (no year-month).
						Dim intHAT1 As Integer = CInt(Replace(txt24年月From.Text.Trim, "/", ""))
						Dim intEND1 As Integer
						If gudt項目Data(C_年月).mintToTxtFlag = 1 Then
							intEND1 = CInt(Replace(txt24年月To.Text.Trim, "/", ""))
						Else
							' When mintToTxtFlag is 0 the end month is also taken from the From
							' box, so "2024/11" gives 202411 for both start and end.
							intEND1 = CInt(Replace(txt24年月From.Text.Trim, "/", ""))
						End If
						' mintHAJIME and mintSIME from the system record are passed as 期首 and 締日.
						' All four inputs are set before Fnc年月範囲取得 is called.
						g日付管理.mint期首 = .mudtSYSTM(C_DEF).mintHAJIME
						g日付管理.mint締日 = .mudtSYSTM(C_DEF).mintSIME
						g日付管理.mintStart年月度 = intHAT1
						g日付管理.mintEnd年月度 = intEND1

						blnRtn = g日付管理.Fnc年月範囲取得()
						If blnRtn = True Then
							' Format pads the integer to eight digits with slashes, so 20241121 is
							' shown as "2024/11/21".
							txt1日付From.Text = Format(g日付管理.mintStart年日付, "0000/00/00")
							txt1日付To.Text = Format(g日付管理.mintEnd年日付, "0000/00/00")
						Else
							' On failure, message 15 is shown in a modal OK box titled 注意. If that
							' message cannot be fetched, no box appears and the date boxes keep
							' their earlier text.
							With gobjCommDB
								If .FncGET_MSG(15, 15) = True Then MsgBox(.mstrMsg_1, MsgBoxStyle.OkOnly, "注意")
							End With
						End If
					End If
				End With
			End If
		End If
	End Sub
#End Region
	
End Class
