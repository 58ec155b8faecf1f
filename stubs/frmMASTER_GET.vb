' 社内ライブラリ frmMASTER_GET（Home キーで開く汎用マスタ検索画面）の代替実装（stand-in）です。
' マスタ番号 mintInMaster の会社 mintInKaisya のコードと名称を一覧にし、選んだ行を返します。
Imports Npgsql
Imports clsCommDB

Namespace frmMASTER_GET

    Public Class mfrmMASTER_GET
        Inherits System.Windows.Forms.Form

        Public mcnnMate As NpgsqlConnection
        Public mobjCmn As clsCommDB.mclsCommDB

        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long

        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String

        Private mlbl条件 As New Label With {.Name = "lbl条件", .Dock = DockStyle.Top, .Height = 48}
        Private mlvw一覧 As New ListView With {.Name = "lvw一覧", .Dock = DockStyle.Fill, .View = View.Details,
            .FullRowSelect = True, .MultiSelect = False, .HideSelection = False}
        Private mbtnOK As New Button With {.Name = "btnOK", .Text = "選択", .Dock = DockStyle.Right}
        Private mbtnCancel As New Button With {.Name = "btnCancel", .Text = "取消", .Dock = DockStyle.Right, .DialogResult = DialogResult.Cancel}

        Public Sub New()
            Me.Text = "マスタ検索"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterParent
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.Size = New Size(440, 450)
            mlvw一覧.Columns.Add("コード", 150)
            mlvw一覧.Columns.Add("名称", 250)
            Dim pnlButton As New Panel With {.Dock = DockStyle.Bottom, .Height = 36, .Padding = New Padding(4)}
            pnlButton.Controls.AddRange(New Control() {mbtnOK, mbtnCancel})
            Me.Controls.AddRange(New Control() {mlvw一覧, mlbl条件, pnlButton})
            Me.AcceptButton = mbtnOK
            Me.CancelButton = mbtnCancel
            AddHandler mbtnOK.Click, AddressOf sub選択
            AddHandler mlvw一覧.ItemActivate, AddressOf sub選択
        End Sub

        ''' <summary>
        ''' マスタ番号ごとの表とコードの列：3 店舗、4 取引先（仕入先）、5・14 担当者、6 大分類、7 分類、8 部門、
        ''' 9 メーカー、10 商品（店舗ごと）、22 顧客、23 クラス。知らない番号は Nothing。
        ''' </summary>
        Private Shared Function fnc表(ByVal intMaster As Integer) As String()
            Select Case intMaster
                Case 3 : Return {"tenpo", "cd"}
                Case 4 : Return {"siire", "cd"}
                Case 5, 14 : Return {"tanto", "cd"}
                Case 6 : Return {"dbnri", "cd"}
                Case 7 : Return {"bunri", "cd"}
                Case 8 : Return {"bumon", "cd"}
                Case 9 : Return {"maker", "cd"}
                Case 10 : Return {"syohn", "cd"}
                Case 22 : Return {"kmf", "ccd"}
                Case 23 : Return {"class", "cd"}
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' 一覧を読み込んで検索画面を出します。店舗の列を持つマスタ（商品）は、フラグの立った条件１・２の
        ''' From～To の店舗に絞ります。知らないマスタ番号のときは画面を出さずに戻ります（mblnOutFlag は False）。
        ''' </summary>
        Public Shadows Function ShowDialog() As DialogResult
            mblnOutFlag = False
            Dim str表() As String = fnc表(mintInMaster)
            If str表 Is Nothing Then
                Return DialogResult.Cancel
            End If
            Dim strSQL As String = "SELECT DISTINCT " & str表(1) & " AS cd, nm FROM " & str表(0) & " WHERE kaisya = @p0"
            Dim lstPara As New List(Of Object) From {mintInKaisya}
            Dim strCond As String = ""
            For Each udt In {Tuple.Create(mblnInCond1_Flag, mstrInCond1_Name, mlngInCond1_From, mlngInCond1_To),
                             Tuple.Create(mblnInCond2_Flag, mstrInCond2_Name, mlngInCond2_From, mlngInCond2_To)}
                If udt.Item1 Then
                    strCond = strCond & udt.Item2 & "：" & udt.Item3 & "～" & udt.Item4 & vbCrLf
                    If str表(0) = "syohn" Then
                        strSQL = strSQL & " AND tenpo BETWEEN @p" & lstPara.Count & " AND @p" & (lstPara.Count + 1)
                        lstPara.AddRange(New Object() {udt.Item3, udt.Item4})
                    End If
                End If
            Next
            mlbl条件.Text = strCond
            mlbl条件.Visible = strCond <> ""
            mlvw一覧.Items.Clear()
            For Each row As DataRow In fncSelect(mcnnMate, strSQL & " ORDER BY cd, nm", lstPara.ToArray).Rows
                mlvw一覧.Items.Add(New ListViewItem({row("cd").ToString, row("nm").ToString}))
            Next
            If mlvw一覧.Items.Count > 0 Then
                mlvw一覧.Items(0).Selected = True
                mlvw一覧.Items(0).Focused = True
            End If
            Me.ActiveControl = mlvw一覧
            ' 閉じた後は（Windows と同じく）呼出し元の画面の入力欄へフォーカスを戻します
            Dim frmOwner As Form = Nothing
            For Each frm As Form In Application.OpenForms
                If frm IsNot Me AndAlso frm.Visible Then frmOwner = frm
            Next
            ShowDialog = MyBase.ShowDialog(frmOwner)
            If frmOwner IsNot Nothing AndAlso frmOwner.ActiveControl IsNot Nothing Then
                frmOwner.ActiveControl.Focus()
            End If
        End Function

        ''' <summary>選んだ行のコードと名称を返して閉じます。</summary>
        Private Sub sub選択(ByVal sender As Object, ByVal e As EventArgs)
            If mlvw一覧.SelectedItems.Count = 0 Then
                Exit Sub
            End If
            With mlvw一覧.SelectedItems(0)
                mlngOutCD = CLng(.Text)
                mstrOutNM = .SubItems(1).Text
            End With
            mblnOutFlag = True
            Me.DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
