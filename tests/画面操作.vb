''' <summary>試験から主画面のコントロールを扱う道具</summary>
Public Module mod画面操作

    ''' <summary>名前でコントロールを探します（Private のテキストボックスも含みます）。</summary>
    Public Function Ctl(ByVal frm As Form, ByVal strName As String) As Control
        Return frm.Controls.Find(strName, True).Single()
    End Function

End Module
