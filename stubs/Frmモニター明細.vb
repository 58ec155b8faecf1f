' 社内ライブラリ Frmモニター明細（検索モニター：条件でデータベースを検索して明細・合計を返す画面）の
' 代替実装（stand-in）です。
Imports Npgsql

Namespace Frmモニター明細

    Public Class mFrmモニター明細
        Inherits System.Windows.Forms.Form

        Public Structure 基本項目
            Public intOrderBy As Integer
            Public blnWhereFlag As Boolean
            Public lngFrom As Long
            Public lngTo As Long
        End Structure

        Public Structure 取得項目
            Public blnGetFlag As Boolean
        End Structure

        Public gcnnMate As NpgsqlConnection
        Public gPara基本() As 基本項目
        Public gPara取得M() As 取得項目
        Public gPara取得T() As 取得項目
        Public gintBaraType As Integer
        Public gintTABLE As Integer
        Public gblnGeT明細 As Boolean
        Public gblnGet合計 As Boolean
        Public gblnFrmDisp As Boolean

        Public gdtbOutTableM As New DataTable
        Public gdtbOutTableT As New DataTable
        Public gintRowCoM As Integer
        Public gintRowCoT As Integer

        ''' <summary>条件の配列を新しく作ります。</summary>
        Public Sub subPara_new()
            ReDim gPara基本(40)
            ReDim gPara取得M(60)
            ReDim gPara取得T(60)
        End Sub

    End Class

End Namespace
