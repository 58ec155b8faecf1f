' Handles focus loss for the From/To range boxes of 商品, 担当, 顧客, 客層, 酒級 and レジ番号: it fills an empty
' box with its default, shows the name that matches a code and checks that From does not exceed
' To. Every handler first clears mblnERR_On and stores Me.ActiveControl in mconCONTROL, and last
' clears mblnChk_Cancel, so a cancel request covers only the focus loss in progress. When
' mintHomeFlag is 1, the code and name in mstrCd and mstrNm are taken before any lookup and used
' once. Names come from gobjSyohn, gobjKmf, gdtbTanto or gdtbRegmf, and the To handlers report
' range errors through CntFP.
Option Strict Off
Option Explicit On
Imports NnsTextBox.NnsTextBox
Imports cntHaedPanel.cntHeadPanel
Imports cntFkeyPanel.cntFkeyPanel
Imports DataDynamics.ActiveReports
Partial Public Class mFrmMT0205
	Inherits System.Windows.Forms.Form
	
	Private Sub txt10商品From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt10商品From.LostFocus
		
		' Reset first so a flag left by an earlier handler does not carry over; only the empty-box
		' branch below sets it again.
		mblnERR_On = False
		
		' Records Me.ActiveControl as it stands while this box loses focus, for use elsewhere
		' through mconCONTROL.
		mconCONTROL = Me.ActiveControl
		
		' With mintHomeFlag at 1 the code and name already in mstrCd and mstrNm are copied in
		' without any lookup, and the flag is cleared so the next focus loss goes through the
		' normal checks.
		If mintHomeFlag = 1 Then
			
			txt10商品From.Text = mstrCd
			lbl10商品NmFrom.Text = mstrNm
			
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt10商品From.NnsErrValue = True Then
			
		ElseIf txt10商品From.Text = vbNullString Then
			' An empty box gets the field's initial From value as decimal text (a stored 0 becomes
			' "0"), keeps the focus and raises mblnERR_On.
			txt10商品From.Text = CStr(gudt項目Data(C_商品).mlngInitFrom)
			txt10商品From.Focus()
			mblnERR_On = True
			
		ElseIf gudt項目Data(C_商品).mintFlag = 1 Then
			
			' The product name depends on a store, so when mintToTxtFlag is 1 the lookup runs only
			' if both store boxes hold the same text.
			If gudt項目Data(C_商品).mintToTxtFlag = 1 Then
				
				' The name is looked up only when a single store is chosen; with a store range the
				' label is cleared.
				If txt3店舗From.Text = txt3店舗To.Text Then
					Dim intTenpo As Integer
					Dim lngCD As Long
					Dim blnRet As Boolean
					
					' Only the first 5 characters of the store and the first 13 of the product
					' code are converted, so "00123" gives store 123.
					intTenpo = CInt(Mid(txt3店舗From.Text, 1, 5))
					lngCD = CLng(Mid(txt10商品From.Text, 1, 13))
					
					' ReDim clears the shared mudtSYOHN array, so the key fields written next are
					' the only input to fnc商品_get, and the found name is read back from the same
					' element.
					ReDim gobjSyohn.mudtSYOHN(0)
					With gobjSyohn.mudtSYOHN(C_DEF)
						.mintKAISYA = gintIni会社
						.mintTENPO = intTenpo
						.mlngCD = lngCD
						
						blnRet = gobjSyohn.fnc商品_get()
						
						' If the lookup fails the label is emptied; the extra check for "0" leaves
						' it empty too, so an unknown code and the lowest code both show no name.
						If blnRet Then '商品名表示
							lbl10商品NmFrom.Text = .mstrNM
						Else
							lbl10商品NmFrom.Text = vbNullString
							If txt10商品From.Text = "0" Then
								lbl10商品NmFrom.Text = vbNullString
							End If
						End If
					End With
				Else
					lbl10商品NmFrom.Text = vbNullString
				End If
				
			Else
				
				' Without the store-range condition the lookup uses the From store, whatever the
				' To store holds.
				Dim intTenpo As Integer
				Dim lngCD As Long
				Dim blnRet As Boolean
				
				intTenpo = CInt(Mid(txt3店舗From.Text, 1, 5))
				lngCD = CLng(Mid(txt10商品From.Text, 1, 13))
				
				ReDim gobjSyohn.mudtSYOHN(0)
				With gobjSyohn.mudtSYOHN(C_DEF)
					.mintKAISYA = gintIni会社
					.mintTENPO = intTenpo
					.mlngCD = lngCD
					
					blnRet = gobjSyohn.fnc商品_get()
					
					If blnRet Then '商品名表示
						lbl10商品NmFrom.Text = .mstrNM
					Else
						lbl10商品NmFrom.Text = vbNullString
						If txt10商品From.Text = "0" Then
							lbl10商品NmFrom.Text = vbNullString
						End If
					End If
				End With
				
			End If
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Mirrors the From handler using mlngInitTo and, where the branch applies, the To store, then
	''' adds the From/To order check.
	''' </summary>
	Private Sub txt10商品To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt10商品To.LostFocus
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mintHomeFlag = 1 Then
			
			txt10商品To.Text = mstrCd
			lbl10商品NmTo.Text = mstrNm
			
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt10商品To.NnsErrValue = True Then
			
		ElseIf txt10商品To.Text = vbNullString Then
			txt10商品To.Text = CStr(gudt項目Data(C_商品).mlngInitTo)
			txt10商品To.Focus()
			mblnERR_On = True
			
		ElseIf gudt項目Data(C_商品).mintFlag = 1 Then
			
			If gudt項目Data(C_商品).mintToTxtFlag = 1 Then
				
				If txt3店舗From.Text = txt3店舗To.Text Then
					Dim intTenpo As Integer
					Dim lngCD As Long
					Dim blnRet As Boolean
					
					' In this branch both store boxes hold the same text, so taking the To store
					' gives the same key as taking the From store.
					intTenpo = CInt(Mid(txt3店舗To.Text, 1, 5))
					lngCD = CLng(Mid(txt10商品To.Text, 1, 13))
					
					ReDim gobjSyohn.mudtSYOHN(0)
					With gobjSyohn.mudtSYOHN(C_DEF)
						.mintKAISYA = gintIni会社
						.mintTENPO = intTenpo
						.mlngCD = lngCD
						
						blnRet = gobjSyohn.fnc商品_get()
						
						If blnRet Then '商品名表示
							lbl10商品NmTo.Text = .mstrNM
						Else
							lbl10商品NmTo.Text = vbNullString
							' As in the From handler, the check for the highest code
							' "9999999999999" leaves the label empty just as a failed lookup does.
							If txt10商品To.Text = "9999999999999" Then
								lbl10商品NmTo.Text = vbNullString
							End If
						End If
					End With
				Else
					lbl10商品NmTo.Text = vbNullString
				End If
				
			Else
				
				Dim intTenpo As Integer
				Dim lngCD As Long
				Dim blnRet As Boolean
				
				' Here the To store is used, so with a store range the name shown is the product's
				' name in the last store.
				intTenpo = CInt(Mid(txt3店舗To.Text, 1, 5))
				lngCD = CLng(Mid(txt10商品To.Text, 1, 13))
				
				ReDim gobjSyohn.mudtSYOHN(0)
				With gobjSyohn.mudtSYOHN(C_DEF)
					.mintKAISYA = gintIni会社
					.mintTENPO = intTenpo
					.mlngCD = lngCD
					
					blnRet = gobjSyohn.fnc商品_get()
					
					If blnRet Then '商品名表示
						lbl10商品NmTo.Text = .mstrNM
					Else
						lbl10商品NmTo.Text = vbNullString
						If txt10商品To.Text = "9999999999999" Then
							lbl10商品NmTo.Text = vbNullString
						End If
					End If
				End With
				
			End If
			
		End If
		
		' The codes are compared as numbers, so 5 comes before 10 whatever their lengths. This check
		' runs after every branch above, including cancel, error and the default fill.
		If Val(txt10商品From.Text) > Val(txt10商品To.Text) Then
			
			' If FncGET_MSG(16, 16) returns False the previous mcntFPstrMsg stays and is shown
			' again. Val("") is 0, so From "20" and To "5" fail (20 > 5) but From "5" and To ""
			' also fail.
			If gobjCommDB.FncGET_MSG(16, 16) = True Then
				CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
			End If
			
			CntFP.cntsubFP_Disp(5)
			
			' Focus returns to the To box, which is the one being corrected, and mblnERR_On marks
			' the failure.
			txt10商品To.Focus()
			mblnERR_On = True
			
		Else
			
			' A valid range clears any earlier range message before the panel is redrawn with
			' cntsubFP_Disp(5).
			CntFP.mcntFPstrMsg = vbNullString
			
			CntFP.cntsubFP_Disp(5)
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Looks up the 担当 name in gdtbTanto, which must have a one-column primary key for Rows.Find.
	''' No mintFlag or store condition applies here.
	''' </summary>
	Private Sub txt11担当From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt11担当From.LostFocus
		
		Dim intTanto As Integer
		Dim aryKEY(0) As Object
		Dim drwWK As DataRow
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mintHomeFlag = 1 Then
			
			txt11担当From.Text = mstrCd
			lbl11担当NmFrom.Text = mstrNm
			
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt11担当From.NnsErrValue = True Then
			
		ElseIf txt11担当From.Text = vbNullString Then
			txt11担当From.Text = CStr(gudt項目Data(C_担当).mlngInitFrom)
			txt11担当From.Focus()
			mblnERR_On = True
			
		Else
			
			' The key is the integer value of the first 5 characters, so "00042" finds the row
			' whose key is 42.
			intTanto = CInt(Mid(txt11担当From.Text, 1, 5))
			aryKEY(0) = intTanto
			
			drwWK = gdtbTanto.Rows.Find(aryKEY)
			
			If drwWK Is Nothing Then
				lbl11担当NmFrom.Text = vbNullString
				If txt11担当From.Text = "0" Then
					lbl11担当NmFrom.Text = vbNullString
				End If
			Else
				' A found row supplies its NM column as text; a missing row leaves the label
				' empty, including for "0".
				lbl11担当NmFrom.Text = drwWK.Item("NM").ToString
			End If
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Same lookup as the From handler with mlngInitTo as default; "99999" leaves the label empty
	''' as a failed lookup does.
	''' </summary>
	Private Sub txt11担当To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt11担当To.LostFocus
		
		Dim intTanto As Integer
		Dim aryKEY(0) As Object
		Dim drwWK As DataRow
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mintHomeFlag = 1 Then
			txt11担当To.Text = mstrCd
			lbl11担当NmTo.Text = mstrNm
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt11担当To.NnsErrValue = True Then
			
		ElseIf txt11担当To.Text = vbNullString Then
			txt11担当To.Text = CStr(gudt項目Data(C_担当).mlngInitTo)
			txt11担当To.Focus()
			mblnERR_On = True
			
		Else
			
			intTanto = CInt(Mid(txt11担当To.Text, 1, 5))
			aryKEY(0) = intTanto
			drwWK = gdtbTanto.Rows.Find(aryKEY)
			
			If drwWK Is Nothing Then
				lbl11担当NmTo.Text = vbNullString
				If txt11担当To.Text = "99999" Then
					lbl11担当NmTo.Text = vbNullString
				End If
			Else
				lbl11担当NmTo.Text = drwWK.Item("NM").ToString
			End If
			
		End If
		
		' Runs after every branch above, including the mintHomeFlag, cancel and default cases, so
		' a copied or default value is checked against the From box too.
		If Val(txt11担当From.Text) > Val(txt11担当To.Text) Then
			
			If gobjCommDB.FncGET_MSG(16, 16) = True Then
				CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
			End If
			
			CntFP.cntsubFP_Disp(5)
			
			txt11担当To.Focus()
			mblnERR_On = True
			
		Else
			
			CntFP.mcntFPstrMsg = vbNullString
			
			CntFP.cntsubFP_Disp(5)
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Looks up the 顧客 name through gobjKmf using the first 13 characters as a Long. Unlike 商品, no
	''' store is part of the key.
	''' </summary>
	Private Sub txt12顧客From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt12顧客From.LostFocus
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mintHomeFlag = 1 Then
			
			txt12顧客From.Text = mstrCd
			lbl12顧客NmFrom.Text = mstrNm
			
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt12顧客From.NnsErrValue = True Then
			
		ElseIf txt12顧客From.Text = vbNullString Then
			txt12顧客From.Text = CStr(gudt項目Data(C_顧客).mlngInitFrom)
			txt12顧客From.Focus()
			mblnERR_On = True
			
		Else
			Dim blnRet As Boolean
			Dim lngKOKYAKU As Long = CLng(Mid(txt12顧客From.Text, 1, 13))
			
			' ReDim resets mudtKMF so the key set in the With block is the only input to
			' fnc顧客_get, whose name is read back from the same element.
			ReDim gobjKmf.mudtKMF(0)
			With gobjKmf.mudtKMF(C_DEF)
				.mintKAISYA = gintIni会社
				.mlngCCD = lngKOKYAKU
				
				blnRet = gobjKmf.fnc顧客_get()
				
				If blnRet Then
					
					lbl12顧客NmFrom.Text = .mstrNM
					
				Else
					
					lbl12顧客NmFrom.Text = vbNullString
					
					If txt12顧客From.Text = "0" Then
						lbl12顧客NmFrom.Text = vbNullString
					End If
					
				End If
			End With
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Same lookup as the From handler with mlngInitTo as default, followed by the range check.
	''' </summary>
	Private Sub txt12顧客To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt12顧客To.LostFocus
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mintHomeFlag = 1 Then
			
			txt12顧客To.Text = mstrCd
			lbl12顧客NmTo.Text = mstrNm
			
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt12顧客To.NnsErrValue = True Then
			
		ElseIf txt12顧客To.Text = vbNullString Then
			txt12顧客To.Text = CStr(gudt項目Data(C_顧客).mlngInitTo)
			txt12顧客To.Focus()
			mblnERR_On = True
			
		Else
			Dim blnRet As Boolean
			Dim lngKOKYAKU As Long = CLng(Mid(txt12顧客To.Text, 1, 13))
			
			ReDim gobjKmf.mudtKMF(0)
			With gobjKmf.mudtKMF(C_DEF)
				.mintKAISYA = gintIni会社
				.mlngCCD = lngKOKYAKU
				
				blnRet = gobjKmf.fnc顧客_get()
				
				If blnRet Then
					
					lbl12顧客NmTo.Text = .mstrNM
					
				Else
					
					lbl12顧客NmTo.Text = vbNullString
					
					If txt12顧客To.Text = "9999999999999" Then
						lbl12顧客NmTo.Text = vbNullString
					End If
					
				End If
			End With
			
		End If
		
		' As with 商品 and 担当, this check also runs when the cancel flag or NnsErrValue skipped the
		' lookup.
		If Val(txt12顧客From.Text) > Val(txt12顧客To.Text) Then
			
			If gobjCommDB.FncGET_MSG(16, 16) = True Then
				CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
			End If
			
			CntFP.cntsubFP_Disp(5)
			
			txt12顧客To.Focus()
			mblnERR_On = True
			
		Else
			
			CntFP.mcntFPstrMsg = vbNullString
			
			CntFP.cntsubFP_Disp(5)
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' 客層 has no name label and no mintHomeFlag branch; the handler only supplies the default when
	''' the box is empty.
	''' </summary>
	Private Sub txt13客層From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt13客層From.LostFocus
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mblnChk_Cancel = True Or txt13客層From.NnsErrValue = True Then
			
		ElseIf txt13客層From.Text = vbNullString Then
			txt13客層From.Text = CStr(gudt項目Data(C_客層).mlngInitFrom)
			txt13客層From.Focus()
			mblnERR_On = True
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Unlike the 商品, 担当 and 顧客 To handlers, the range check sits inside the non-cancel branch, so
	''' a cancel or NnsErrValue skips it.
	''' </summary>
	Private Sub txt13客層To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt13客層To.LostFocus
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mblnChk_Cancel = True Or txt13客層To.NnsErrValue = True Then
			
		Else
			
			If txt13客層To.Text = vbNullString Then
				txt13客層To.Text = CStr(gudt項目Data(C_客層).mlngInitTo)
				txt13客層To.Focus()
				mblnERR_On = True
			End If
			
			' This check also runs right after a default fill, so a filled To value lower than
			' From is reported at once.
			If Val(txt13客層From.Text) > Val(txt13客層To.Text) Then
				
				If gobjCommDB.FncGET_MSG(16, 16) = True Then
					CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
				End If
				
				CntFP.cntsubFP_Disp(5)
				
				txt13客層To.Focus()
				mblnERR_On = True
				
			Else
				
				CntFP.mcntFPstrMsg = vbNullString
				
				CntFP.cntsubFP_Disp(5)
				
			End If
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Like 客層, 酒級 has no name lookup; only an empty box is handled.
	''' </summary>
	Private Sub txt14酒級From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt14酒級From.LostFocus
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mblnChk_Cancel = True Or txt14酒級From.NnsErrValue = True Then
			
		ElseIf txt14酒級From.Text = vbNullString Then
			txt14酒級From.Text = CStr(gudt項目Data(C_酒級).mlngInitFrom)
			txt14酒級From.Focus()
			mblnERR_On = True
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' The range check is skipped on cancel or NnsErrValue, as in the 客層 To handler.
	''' </summary>
	Private Sub txt14酒級To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt14酒級To.LostFocus
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mblnChk_Cancel = True Or txt14酒級To.NnsErrValue = True Then
			
		Else
			
			If txt14酒級To.Text = vbNullString Then
				txt14酒級To.Text = CStr(gudt項目Data(C_酒級).mlngInitTo)
				txt14酒級To.Focus()
				mblnERR_On = True
			End If
			
			If Val(txt14酒級From.Text) > Val(txt14酒級To.Text) Then
				
				If gobjCommDB.FncGET_MSG(16, 16) = True Then
					CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
				End If
				
				CntFP.cntsubFP_Disp(5)
				
				txt14酒級To.Focus()
				mblnERR_On = True
				
			Else
				
				CntFP.mcntFPstrMsg = vbNullString
				
				CntFP.cntsubFP_Disp(5)
				
			End If
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' The lookup depends on the C_店舗 flags rather than those of C_レジ番号, because a register is
	''' found by store and number together.
	''' </summary>
	Private Sub txt15レジ番号From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt15レジ番号From.LostFocus
		Dim intTenpo As Integer
		Dim intRegi As Integer
		
		Dim aryKEY(1) As Object
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mintHomeFlag = 1 Then
			
			txt15レジ番号From.Text = mstrCd
			lbl15レジ番号NmFrom.Text = mstrNm
			
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt15レジ番号From.NnsErrValue = True Then
			
		ElseIf txt15レジ番号From.Text = vbNullString Then
			txt15レジ番号From.Text = CStr(gudt項目Data(C_レジ番号).mlngInitFrom)
			txt15レジ番号From.Focus()
			mblnERR_On = True
			
		ElseIf gudt項目Data(C_店舗).mintFlag = 1 Then
			
			If gudt項目Data(C_店舗).mintToTxtFlag = 1 Then
				
				If txt3店舗From.Text = txt3店舗To.Text Then
					
					' The key is the store number (first 5 characters) followed by the register
					' number (first 4); gdtbRegmf's primary key must list its columns in that same
					' order for Find.
					intTenpo = CInt(Mid(txt3店舗From.Text, 1, 5))
					intRegi = CInt(Mid(txt15レジ番号From.Text, 1, 4))
					
					aryKEY(0) = intTenpo
					aryKEY(1) = intRegi
					
					Dim drwWK As DataRow = Nothing
					drwWK = gdtbRegmf.Rows.Find(aryKEY)
					
					If drwWK Is Nothing Then
						lbl15レジ番号NmFrom.Text = vbNullString
						If txt15レジ番号From.Text = "0" Then
							lbl15レジ番号NmFrom.Text = vbNullString
						End If
					Else
						lbl15レジ番号NmFrom.Text = drwWK.Item("NM").ToString
					End If
					
				Else
					
					' With a store range no single store identifies the register, so the name is
					' cleared.
					lbl15レジ番号NmFrom.Text = vbNullString
					
				End If
				
			Else
				
				' Without the To-store condition the From store alone forms the key.
				intTenpo = CInt(Mid(txt3店舗From.Text, 1, 5))
				intRegi = CInt(Mid(txt15レジ番号From.Text, 1, 4))
				
				aryKEY(0) = intTenpo
				aryKEY(1) = intRegi
				
				Dim drwWK As DataRow = Nothing
				drwWK = gdtbRegmf.Rows.Find(aryKEY)
				
				If drwWK Is Nothing Then
					lbl15レジ番号NmFrom.Text = vbNullString
					If txt15レジ番号From.Text = "0" Then
						lbl15レジ番号NmFrom.Text = vbNullString
					End If
				Else
					lbl15レジ番号NmFrom.Text = drwWK.Item("NM").ToString
				End If
				
			End If
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
	
	''' <summary>
	''' Same key rules as the From handler, with mlngInitTo as default and "9999" as the highest
	''' value.
	''' </summary>
	Private Sub txt15レジ番号To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt15レジ番号To.LostFocus
		
		Dim intTenpo As Integer
		Dim intRegi As Integer
		Dim aryKEY(1) As Object
		Dim drwWK As DataRow
		
		mblnERR_On = False
		
		mconCONTROL = Me.ActiveControl
		
		If mintHomeFlag = 1 Then
			
			txt15レジ番号To.Text = mstrCd
			lbl15レジ番号NmTo.Text = mstrNm
			
			mintHomeFlag = 0
			
		ElseIf mblnChk_Cancel = True Or txt15レジ番号To.NnsErrValue = True Then
			
		ElseIf txt15レジ番号To.Text = vbNullString Then
			txt15レジ番号To.Text = CStr(gudt項目Data(C_レジ番号).mlngInitTo)
			txt15レジ番号To.Focus()
			mblnERR_On = True
			
		ElseIf gudt項目Data(C_店舗).mintFlag = 1 Then
			
			If gudt項目Data(C_店舗).mintToTxtFlag = 1 Then
				
				If txt3店舗From.Text = txt3店舗To.Text Then
					
					intTenpo = CInt(Mid(txt3店舗From.Text, 1, 5))
					intRegi = CInt(Mid(txt15レジ番号To.Text, 1, 4))
					
					aryKEY(0) = intTenpo
					aryKEY(1) = intRegi
					
					drwWK = gdtbRegmf.Rows.Find(aryKEY)
					
					If drwWK Is Nothing Then
						lbl15レジ番号NmTo.Text = vbNullString
						If txt15レジ番号To.Text = "9999" Then
							lbl15レジ番号NmTo.Text = vbNullString
						End If
					Else
						lbl15レジ番号NmTo.Text = drwWK.Item("NM").ToString
					End If
					
				Else
					
					lbl15レジ番号NmTo.Text = vbNullString
					
				End If
				
			Else
				
				' The From store forms the key here, unlike the 商品 To handler, which uses the To
				' store in the matching branch.
				intTenpo = CInt(Mid(txt3店舗From.Text, 1, 5))
				intRegi = CInt(Mid(txt15レジ番号To.Text, 1, 4))
				
				aryKEY(0) = intTenpo
				aryKEY(1) = intRegi
				drwWK = Nothing
				drwWK = gdtbRegmf.Rows.Find(aryKEY)
				
				If drwWK Is Nothing Then
					lbl15レジ番号NmTo.Text = vbNullString
					If txt15レジ番号To.Text = "9999" Then
						lbl15レジ番号NmTo.Text = vbNullString
					End If
				Else
					lbl15レジ番号NmTo.Text = drwWK.Item("NM").ToString
				End If
				
			End If
			
		End If
		
		' Same numeric comparison as the other ranges; it also runs when the cancel flag or
		' NnsErrValue skipped the lookup.
		If Val(txt15レジ番号From.Text) > Val(txt15レジ番号To.Text) Then
			
			If gobjCommDB.FncGET_MSG(16, 16) = True Then
				CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
			End If
			
			CntFP.cntsubFP_Disp(5)
			
			txt15レジ番号To.Focus()
			' mblnERR_On stays set for whichever code reads it until the next handler clears it at
			' its start.
			mblnERR_On = True
			
		Else
			
			CntFP.mcntFPstrMsg = vbNullString
			
			CntFP.cntsubFP_Disp(5)
			
		End If
		
		mblnChk_Cancel = False
		
	End Sub
End Class
