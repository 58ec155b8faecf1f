' Checks the From and To code boxes of seven ranges on this form (store, major category, category,
' department, supplier, maker and class) as each box loses focus. Every handler takes the same
' path. If mintHomeFlag is set, the passed mstrCd and mstrNm are shown and the flag is consumed.
' If mblnChk_Cancel or the box's NnsErrValue is True, checking is skipped. An empty box is
' refilled with its default from gudt項目Data and gets focus back. Otherwise the leading digits are
' looked up in the matching DataTable and its NM column is shown in the label. Only the To
' handlers then compare both ends with Val and report a reversed range through gobjCommDB and
' CntFP. All handlers share mblnERR_On, mconCONTROL and mblnChk_Cancel.
Option Strict On
Option Explicit On

Partial Public Class mFrmMT0205
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Store From handler. It has no range check, so a From value above To is caught only when
    ''' txt3店舗To next loses focus.
    ''' </summary>
    Private Sub txt3店舗From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt3店舗From.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        ' Cleared first so the flag reflects only this run; it is set True again only on the
        ' empty-input path.
        mblnERR_On = False
        ' Stores the form's ActiveControl as it stands while this event runs, overwriting what any
        ' earlier handler stored.
        mconCONTROL = Me.ActiveControl

        ' When mintHomeFlag is 1, mstrCd and mstrNm are shown as they are, with no lookup and no
        ' empty check. Putting the flag back to 0 makes the next LostFocus take the normal path.
        If mintHomeFlag = 1 Then
            txt3店舗From.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl3店舗NmFrom.Text = mstrNm '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt3店舗From.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt3店舗From.Text = vbNullString Then
                ' Empty box: the From default is written in and focus is pulled back, so the box
                ' cannot be left blank. The name label is not touched here.
                txt3店舗From.Text = CType(gudt項目Data(C_店舗).mlngInitFrom, String)
                txt3店舗From.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Mid takes at most the first five characters, so "123456" looks up 12345 and
                ' "00042" looks up 42. Those characters must form a number, or the conversion
                ' throws.
                intCd = CType(Mid(txt3店舗From.Text, 1, 5), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' Rows.Find needs gdtbTenpo to have a one-column primary key. It returns Nothing
                ' when no row holds that key.
                rowCheck = gdtbTenpo.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    ' Unknown store: the label is blanked, the typed code stays in the box, and
                    ' mblnERR_On stays False.
                    lbl3店舗NmFrom.Text = ""
                    If txt3店舗From.Text = "0" Then 'INIT値を入れていなかったら
                        lbl3店舗NmFrom.Text = ""
                    End If
                Else
                    ' The NM column of the matched row gives the label text.
                    lbl3店舗NmFrom.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        ' Reset on every path, so a cancel flag set before this event suppresses checking for this
        ' one LostFocus only.
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Same steps as the From handler, followed by a range check. The check reads both boxes after
    ''' this handler has changed them.
    ''' </summary>
    Private Sub txt3店舗To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt3店舗To.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt3店舗To.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl3店舗NmTo.Text = mstrNm   '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt3店舗To.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt3店舗To.Text = vbNullString Then
                ' After the To default is written in, the range check below still runs against
                ' whatever the From box holds.
                txt3店舗To.Text = CType(gudt項目Data(C_店舗).mlngInitTo, String)
                txt3店舗To.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Same five-character width as the From box, so both ends are keyed into gdtbTenpo
                ' the same way.
                intCd = CType(Mid(txt3店舗To.Text, 1, 5), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                rowCheck = gdtbTenpo.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl3店舗NmTo.Text = ""
                    If txt3店舗To.Text = "99999" Then  'INIT値を入れていなかったら
                        lbl3店舗NmTo.Text = ""
                    End If
                Else
                    lbl3店舗NmTo.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        ' Runs on every path, including the home-value and cancel paths, so passed values are
        ' order-checked too. The codes are compared as numbers, so 5 comes before 10.
        If Val(txt3店舗From.Text) > Val(txt3店舗To.Text) Then
            ' Reversed range, e.g. From "120" and To "45" (120 > 45): a message is shown, focus
            ' returns to the To box and mblnERR_On is set.
            With gobjCommDB
                ' mstrMsg_1 is assigned only when FncGET_MSG returns True; otherwise
                ' cntsubFP_Disp(5) redisplays whatever text CntFP already held.
                If .FncGET_MSG(16, 16) Then
                    Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                Me.CntFP.cntsubFP_Disp(5)
                txt3店舗To.Focus()
                mblnERR_On = True
            End With
        Else
            ' Equal codes pass, since only > fails. The message text is cleared and redisplayed,
            ' wiping an earlier range error.
            Me.CntFP.mcntFPstrMsg = ""
            Me.CntFP.cntsubFP_Disp(5)
        End If

        ' Reset here so the next box starts with no cancel pending.
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Major category From box. Same steps as the store box, with a four-character code looked up
    ''' in gdtbDbnri and the default from gudt項目Data(C_大分類).
    ''' </summary>
    Private Sub txt4大分類From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt4大分類From.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        ' Starts each run clear, as in the store handlers.
        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt4大分類From.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl4大分類NmFrom.Text = mstrNm '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt4大分類From.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt4大分類From.Text = vbNullString Then
                ' An empty major category box gets its From default and keeps focus.
                txt4大分類From.Text = CType(gudt項目Data(C_大分類).mlngInitFrom, String)
                txt4大分類From.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Four characters: "12345" looks up 1234 in gdtbDbnri, and "7" looks up 7.
                intCd = CType(Mid(txt4大分類From.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' Needs a one-column primary key on gdtbDbnri; a miss gives Nothing and a blank
                ' label.
                rowCheck = gdtbDbnri.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl4大分類NmFrom.Text = ""
                    If txt4大分類From.Text = "0" Then
                        lbl4大分類NmFrom.Text = ""
                    End If
                Else
                    lbl4大分類NmFrom.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Mirrors the store To handler, with four-character codes and gdtbDbnri.
    ''' </summary>
    Private Sub txt4大分類To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt4大分類To.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt4大分類To.Text = mstrCd  'ﾎｰﾑから渡された値を表示する
            lbl4大分類NmTo.Text = mstrNm    '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt4大分類To.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt4大分類To.Text = vbNullString Then
                ' The To default is written in, then the range check below still runs.
                txt4大分類To.Text = CType(gudt項目Data(C_大分類).mlngInitTo, String)
                txt4大分類To.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Same four-character cut as the From box, so both ends compare on the same
                ' digits.
                intCd = CType(Mid(txt4大分類To.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                rowCheck = gdtbDbnri.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl4大分類NmTo.Text = ""
                    If txt4大分類To.Text = "9999" Then
                        lbl4大分類NmTo.Text = ""
                    End If
                Else
                    lbl4大分類NmTo.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If
        ' Val reads leading digits and stops at the first non-digit, so "0012" gives 12, "12ab"
        ' gives 12, and an empty box gives 0.
        If Val(txt4大分類From.Text) > Val(txt4大分類To.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) Then
                    Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                Me.CntFP.cntsubFP_Disp(5)
                ' Focus goes to the To box even when the From box was the one changed.
                txt4大分類To.Focus()
                mblnERR_On = True
            End With
        Else
            Me.CntFP.mcntFPstrMsg = ""
            Me.CntFP.cntsubFP_Disp(5)
        End If

        ' Reset whichever branch ran.
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Category From box. Four-character code, looked up in gdtbBunri, default from gudt項目Data(C_分類).
    ''' </summary>
    Private Sub txt5分類From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt5分類From.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt5分類From.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl5分類NmFrom.Text = mstrNm   '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt5分類From.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt5分類From.Text = vbNullString Then
                ' An empty category box is refilled from gudt項目Data(C_分類) and keeps focus.
                txt5分類From.Text = CType(gudt項目Data(C_分類).mlngInitFrom, String)
                txt5分類From.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' "98765" looks up 9876 in gdtbBunri; leading zeros drop out, so "0005" finds key
                ' 5.
                intCd = CType(Mid(txt5分類From.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' A miss returns Nothing and blanks the label without flagging an error.
                rowCheck = gdtbBunri.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl5分類NmFrom.Text = ""
                    If txt5分類From.Text = "0" Then
                        lbl5分類NmFrom.Text = ""
                    End If
                Else
                    lbl5分類NmFrom.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Category To handler, with the same lookup and range check as the other To handlers.
    ''' </summary>
    Private Sub txt5分類To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt5分類To.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt5分類To.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl5分類NmTo.Text = mstrNm   '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt5分類To.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt5分類To.Text = vbNullString Then
                ' Writes the To default; mblnERR_On is set, and the range check below can set it
                ' again.
                txt5分類To.Text = CType(gudt項目Data(C_分類).mlngInitTo, String)
                txt5分類To.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有
            Else
                intCd = CType(Mid(txt5分類To.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' Looks up the four-character key in gdtbBunri; a row supplies the NM text.
                rowCheck = gdtbBunri.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl5分類NmTo.Text = ""
                    If txt5分類To.Text = "9999" Then
                        lbl5分類NmTo.Text = ""
                    End If
                Else
                    lbl5分類NmTo.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If
        ' Compares only the category boxes; the other ranges are checked by their own To handlers.
        If Val(txt5分類From.Text) > Val(txt5分類To.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) Then
                    Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                Me.CntFP.cntsubFP_Disp(5)
                ' Returns focus so the user corrects the upper bound first.
                txt5分類To.Focus()
                mblnERR_On = True
            End With
        Else
            Me.CntFP.mcntFPstrMsg = ""
            Me.CntFP.cntsubFP_Disp(5)
        End If
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Department From box. Four-character code, looked up in gdtbBumon, default from
    ''' gudt項目Data(C_部門).
    ''' </summary>
    Private Sub txt6部門From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt6部門From.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt6部門From.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl6部門NmFrom.Text = mstrNm    '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt6部門From.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt6部門From.Text = vbNullString Then
                ' An empty department box gets its From default and keeps focus.
                txt6部門From.Text = CType(gudt項目Data(C_部門).mlngInitFrom, String)
                txt6部門From.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Four characters: "40021" looks up 4002 in gdtbBumon.
                intCd = CType(Mid(txt6部門From.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' Needs gdtbBumon to have a one-column primary key.
                rowCheck = gdtbBumon.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl6部門NmFrom.Text = ""
                    If txt6部門From.Text = "0" Then
                        lbl6部門NmFrom.Text = ""
                    End If
                Else
                    ' The matched row's NM value goes to the label.
                    lbl6部門NmFrom.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Department To handler, with the same steps as the other To handlers.
    ''' </summary>
    Private Sub txt6部門To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt6部門To.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt6部門To.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl6部門NmTo.Text = mstrNm   '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt6部門To.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt6部門To.Text = vbNullString Then
                ' The To default is written in before the range check compares both boxes.
                txt6部門To.Text = CType(gudt項目Data(C_部門).mlngInitTo, String)
                txt6部門To.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Same four-character cut as the From side.
                intCd = CType(Mid(txt6部門To.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                rowCheck = gdtbBumon.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl6部門NmTo.Text = ""
                    If txt6部門To.Text = "9999" Then
                        lbl6部門NmTo.Text = ""
                    End If
                Else
                    lbl6部門NmTo.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If
        ' E.g. From "300" and To "0250" gives Val 300 > 250, so the range is reported.
        If Val(txt6部門From.Text) > Val(txt6部門To.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) Then
                    Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                Me.CntFP.cntsubFP_Disp(5)
                txt6部門To.Focus()
                mblnERR_On = True
            End With
        Else
            ' Clears any earlier range message once the bounds are in order.
            Me.CntFP.mcntFPstrMsg = ""
            Me.CntFP.cntsubFP_Disp(5)
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Supplier From box. Six-character code, looked up in gdtbSiire, default from gudt項目Data(C_仕入).
    ''' </summary>
    Private Sub txt7仕入From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt7仕入From.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt7仕入From.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl7仕入NmFrom.Text = mstrNm  '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt7仕入From.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt7仕入From.Text = vbNullString Then
                ' An empty supplier box is refilled from gudt項目Data(C_仕入) and keeps focus.
                txt7仕入From.Text = CType(gudt項目Data(C_仕入).mlngInitFrom, String)
                txt7仕入From.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有
            Else
                ' Six characters: "1234567" looks up 123456; six digits stay well inside Integer
                ' range.
                intCd = CType(Mid(txt7仕入From.Text, 1, 6), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' Needs gdtbSiire to have a one-column primary key; a miss blanks the label.
                rowCheck = gdtbSiire.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl7仕入NmFrom.Text = ""
                    If txt7仕入From.Text = "0" Then
                        lbl7仕入NmFrom.Text = ""
                    End If
                Else
                    lbl7仕入NmFrom.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Supplier To handler, with a six-character lookup and the shared range check.
    ''' </summary>
    Private Sub txt7仕入To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt7仕入To.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt7仕入To.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl7仕入NmTo.Text = mstrNm   '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt7仕入To.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt7仕入To.Text = vbNullString Then
                txt7仕入To.Text = CType(gudt項目Data(C_仕入).mlngInitTo, String)
                txt7仕入To.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Same six-character width as the From box.
                intCd = CType(Mid(txt7仕入To.Text, 1, 6), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' The key goes into gdtbSiire; a found row gives the NM text.
                rowCheck = gdtbSiire.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl7仕入NmTo.Text = ""
                    If txt7仕入To.Text = "999999" Then
                        lbl7仕入NmTo.Text = ""
                    End If
                Else
                    lbl7仕入NmTo.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        ' E.g. From "500000" and To "123" gives 500000 > 123, so a message is shown and focus
        ' returns here.
        If Val(txt7仕入From.Text) > Val(txt7仕入To.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) Then
                    Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                Me.CntFP.cntsubFP_Disp(5)
                ' Pulls focus back into the To box while it is losing focus.
                txt7仕入To.Focus()
                mblnERR_On = True
            End With
        Else
            Me.CntFP.mcntFPstrMsg = ""
            Me.CntFP.cntsubFP_Disp(5)
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Maker From box. Nine-character code, looked up in gdtbMaker, default from gudt項目Data(C_メーカー).
    ''' </summary>
    Private Sub txt8メーカーFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt8メーカーFrom.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt8メーカーFrom.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl8メーカーNmFrom.Text = mstrNm '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt8メーカーFrom.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt8メーカーFrom.Text = vbNullString Then
                ' An empty maker box gets its From default and keeps focus.
                txt8メーカーFrom.Text = CType(gudt項目Data(C_メーカー).mlngInitFrom, String)
                txt8メーカーFrom.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有
            Else
                ' Nine characters: "999999999" converts to 999,999,999, below the Integer limit of
                ' 2,147,483,647, so any nine-digit code fits.
                intCd = CType(Mid(txt8メーカーFrom.Text, 1, 9), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' Needs gdtbMaker to have a one-column primary key; a miss returns Nothing.
                rowCheck = gdtbMaker.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl8メーカーNmFrom.Text = ""
                    If txt8メーカーFrom.Text = "0" Then
                        lbl8メーカーNmFrom.Text = ""
                    End If
                Else
                    lbl8メーカーNmFrom.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Maker To handler, with nine-character codes and the shared range check.
    ''' </summary>
    Private Sub txt8メーカーTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt8メーカーTo.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt8メーカーTo.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl8メーカーNmTo.Text = mstrNm   '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt8メーカーTo.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt8メーカーTo.Text = vbNullString Then
                txt8メーカーTo.Text = CType(gudt項目Data(C_メーカー).mlngInitTo, String)
                txt8メーカーTo.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有
            Else
                ' Same nine-character cut as the From box; a tenth character is ignored.
                intCd = CType(Mid(txt8メーカーTo.Text, 1, 9), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                rowCheck = gdtbMaker.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl8メーカーNmTo.Text = ""
                    If txt8メーカーTo.Text = "999999999" Then
                        lbl8メーカーNmTo.Text = ""
                    End If
                Else
                    lbl8メーカーNmTo.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        ' Val returns a Double, so nine-digit codes compare exactly.
        If Val(txt8メーカーFrom.Text) > Val(txt8メーカーTo.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) Then
                    Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                Me.CntFP.cntsubFP_Disp(5)
                txt8メーカーTo.Focus()
                mblnERR_On = True
            End With
        Else
            ' Clears and redisplays the message area when the range is in order.
            Me.CntFP.mcntFPstrMsg = ""
            Me.CntFP.cntsubFP_Disp(5)
        End If
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Class From box. Four-character code, looked up in gdtbClass, default from gudt項目Data(C_クラス).
    ''' </summary>
    Private Sub txt9クラスFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt9クラスFrom.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt9クラスFrom.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl9クラスNmFrom.Text = mstrNm  '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt9クラスFrom.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt9クラスFrom.Text = vbNullString Then
                ' An empty class box is refilled from gudt項目Data(C_クラス) and keeps focus.
                txt9クラスFrom.Text = CType(gudt項目Data(C_クラス).mlngInitFrom, String)
                txt9クラスFrom.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有
            Else
                ' Four characters: "01234" looks up 123 in gdtbClass.
                intCd = CType(Mid(txt9クラスFrom.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                ' Needs gdtbClass to have a one-column primary key; a miss blanks the label.
                rowCheck = gdtbClass.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl9クラスNmFrom.Text = ""
                    If txt9クラスFrom.Text = "0" Then
                        lbl9クラスNmFrom.Text = ""
                    End If
                Else
                    lbl9クラスNmFrom.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Class To handler, the last of the seven To handlers, with the same steps.
    ''' </summary>
    Private Sub txt9クラスTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt9クラスTo.LostFocus
        Dim KeyValue(0) As Object   ' ｷｰ項目数分の配列を確保
        Dim rowCheck As DataRow     'ﾃﾞｰﾀﾃｰﾌﾞﾙﾚｺｰﾄﾞ
        Dim intCd As Integer        'コード

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        If mintHomeFlag = 1 Then
            txt9クラスTo.Text = mstrCd   'ﾎｰﾑから渡された値を表示する
            lbl9クラスNmTo.Text = mstrNm    '名称ﾗﾍﾞルを表示する
            mintHomeFlag = 0    'ﾘｾｯﾄする
        Else
            '■ｷｬﾝｾﾙﾎﾞﾀﾝ
            If mblnChk_Cancel = True Or txt9クラスTo.NnsErrValue = True Then

            '■未入力時のｱﾗｰﾑ処理
            ElseIf txt9クラスTo.Text = vbNullString Then
                txt9クラスTo.Text = CType(gudt項目Data(C_クラス).mlngInitTo, String)
                txt9クラスTo.Focus()
                mblnERR_On = True     '入力ｴﾗｰ有

            Else
                ' Same four-character cut as the From side.
                intCd = CType(Mid(txt9クラスTo.Text, 1, 4), Integer)  '項目を切り出す
                '項目を配列に格納する
                KeyValue(0) = intCd
                rowCheck = gdtbClass.Rows.Find(KeyValue)    '検索開始

                '検索がヒットしない場合は空白を表示
                If rowCheck Is Nothing = True Then
                    lbl9クラスNmTo.Text = ""
                    If txt9クラスTo.Text = "9999" Then
                        lbl9クラスNmTo.Text = ""
                    End If
                Else
                    lbl9クラスNmTo.Text = rowCheck.Item("NM").ToString
                End If
            End If
        End If

        ' Compares the class boxes only, after any default this handler wrote.
        If Val(txt9クラスFrom.Text) > Val(txt9クラスTo.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) Then
                    Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                Me.CntFP.cntsubFP_Disp(5)
                ' Focus returns to the class To box with mblnERR_On set.
                txt9クラスTo.Focus()
                mblnERR_On = True
            End With
        Else
            Me.CntFP.mcntFPstrMsg = ""
            Me.CntFP.cntsubFP_Disp(5)
        End If
        ' Reset on every path, as in each handler above.
        mblnChk_Cancel = False
    End Sub

End Class
