Imports System.Reflection

''' <summary>試験から画面を操作する道具（キーと文字はコントロールの WndProc へ送るので、利用者の操作と同じ経路を通ります）</summary>
Public Module mod画面操作

    ''' <summary>
    ''' The key code goes in wParam and lParam stays zero for all three messages.
    ''' </summary>
    Private Const WM_KEYDOWN As Integer = &H100
    Private Const WM_KEYUP As Integer = &H101
    Private Const WM_CHAR As Integer = &H102

    ''' <summary>名前でコントロールを探します（Private のテキストボックスも含みます）。</summary>
    Public Function Ctl(ByVal frm As Form, ByVal strName As String) As Control
        ' Find with True also searches nested containers; Single throws if no control, or more
        ' than one, has the name.
        Return frm.Controls.Find(strName, True).Single()
    End Function

    Private Sub subメッセージ送信(ByVal ctl As Control, ByVal intMsg As Integer, ByVal intParam As Integer)
        ' lParam is zero, so no repeat count or scan code goes with the message; WndProc is
        ' Protected, hence reflection.
        Dim m As Message = Message.Create(ctl.Handle, intMsg, New IntPtr(intParam), IntPtr.Zero)
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {m})
    End Sub

    ''' <summary>キーを押します（フォームの KeyPreview を経てコントロールの KeyDown まで）。</summary>
    Public Sub gsubキー(ByVal ctl As Control, ByVal key As Keys)
        ' Only a key-down is sent, never a key-up.
        subメッセージ送信(ctl, WM_KEYDOWN, CInt(key))
    End Sub

    ''' <summary>
    ''' Shift を押したままキーを押します（Shift の押し離しも画面へ送ります）。blnダイアログ なら、Shift は
    ''' そのキーが開いたダイアログの上で離したことになり、画面へは離したことを送りません。
    ''' </summary>
    Public Sub gsubShiftキー(ByVal ctl As Control, ByVal key As Keys, Optional ByVal blnダイアログ As Boolean = False)
        ' Order is Shift down, key down, then Shift up unless blnダイアログ; the key itself gets no
        ' key-up.
        subメッセージ送信(ctl, WM_KEYDOWN, Keys.ShiftKey)
        gsubキー(ctl, key)
        If Not blnダイアログ Then subメッセージ送信(ctl, WM_KEYUP, Keys.ShiftKey)
    End Sub

    ''' <summary>文字を１字ずつ打ちます（KeyPress を経て入力されます）。</summary>
    Public Sub gsub文字(ByVal ctl As Control, ByVal strText As String)
        For Each ch As Char In strText
            ' AscW gives the UTF-16 code unit of each character as WM_CHAR's wParam.
            subメッセージ送信(ctl, WM_CHAR, AscW(ch))
        Next
    End Sub

    ''' <summary>入力欄に入って内容を消し、文字を打って、次の項目へ移ります。</summary>
    Public Sub gsub入力(ByVal frm As Form, ByVal strName As String, ByVal strText As String)
        Dim box As Control = Ctl(frm, strName)
        box.Focus()
        ' Text is cleared directly; only the new characters are typed through key handling.
        box.Text = ""
        gsub文字(box, strText)
        ' Moves forward among tab stops, searching nested controls and wrapping at the end;
        ' leaving the box is what runs its exit checks.
        frm.SelectNextControl(box, True, True, True, True)
    End Sub

    ''' <summary>次に開くメッセージボックスの文言を lst に加えて OK で閉じます。</summary>
    Public Sub gsubメッセージ予約(ByVal lst As List(Of String))
        gsubダイアログ予約(Function(frm As Form)
                         ' A form without a non-public msgbox_text field is not taken for a
                         ' message box, and the handler returns False for it.
                         Dim fld As FieldInfo = frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                         If fld Is Nothing Then Return False
                         lst.Add(CStr(fld.GetValue(frm)))
                         ' DialogResult is set before Close so that the code showing the box gets
                         ' OK.
                         frm.DialogResult = DialogResult.OK
                         frm.Close()
                         Return True
                     End Function)
    End Sub

    ''' <summary>次に開く保存ダイアログでファイル strFile を選びます（Nothing なら取消）。</summary>
    Public Sub gsub保存先予約(ByVal strFile As String)
        gsubダイアログ予約(Function(frm As Form)
                         ' A file dialog's form is told apart by its non-public owner field
                         ' holding a FileDialog.
                         Dim fld As FieldInfo = frm.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                         If fld Is Nothing OrElse Not TypeOf fld.GetValue(frm) Is FileDialog Then Return False
                         Dim dlg As Object = fld.GetValue(frm)
                         If strFile Is Nothing Then
                             fncダイアログ部品(Of Button)(dlg, "cancelButton").PerformClick()
                         Else
                             ' The name is put in the dialog's file-name box before the open/save
                             ' button is pressed.
                             fncダイアログ部品(Of ComboBox)(dlg, "fileNameComboBox").Text = strFile
                             fncダイアログ部品(Of Button)(dlg, "openSaveButton").PerformClick()
                         End If
                         Return True
                     End Function)
    End Sub

    Private Function fncダイアログ部品(Of T)(ByVal dlg As Object, ByVal strName As String) As T
        ' Reads the named non-public FileDialog field of dlg and casts it to T.
        Return CType(GetType(FileDialog).GetField(strName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), T)
    End Function

End Module
