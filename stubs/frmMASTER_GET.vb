' 社内ライブラリ frmMASTER_GET（Home キーで開く汎用マスタ検索画面）の代替実装（stand-in）です。
Imports Npgsql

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

    End Class

End Namespace
