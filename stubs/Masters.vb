' 社内マスタクラス群（clsTENPO 店舗、clsDBNRI 大分類、clsBUNRI 分類、clsBUMON 部門、clsSIIRE 仕入先、
' clsMAKER メーカー、clsCLASS クラス、clsREGMF レジ、clsTANTO 担当者、clsSNAME その他名称、
' clsSYOHN 商品、clsKMF 顧客、clsSYSTM システム）の代替実装（stand-in）です。
' 会社ごとのマスタを PostgreSQL（stubs/db）から読みます。
Imports Npgsql
Imports clsCommDB

''' <summary>
''' コード・名称マスタ共通：呼出し側が作った DataTable（CD/NM など）に会社の行を読み込みます。
''' </summary>
Public MustInherit Class mclsマスタ
    Public mcnnMate As NpgsqlConnection
    Public mobjcommDB As clsCommDB.mclsCommDB
    Public mintKAISYA As Integer

    ''' <summary>会社コードを @p0 で受け取る一覧の SELECT 文（列名は呼出し側の DataTable に合わせる）</summary>
    Protected MustOverride ReadOnly Property mstrSQL_Index As String

    Public Function fncSQL_DataTable_Index_Get(ByVal dtb As DataTable) As Boolean
        dtb.Clear()
        Return fncFill(mcnnMate, dtb, mstrSQL_Index, mintKAISYA)
    End Function
End Class

Namespace clsTENPO
    Public Class mclsTENPO
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM tenpo WHERE kaisya = @p0 ORDER BY cd"
    End Class
End Namespace

Namespace clsDBNRI
    Public Class mclsDBNRI
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM dbnri WHERE kaisya = @p0 ORDER BY cd"
    End Class
End Namespace

Namespace clsBUNRI
    Public Class mclsBUNRI
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM bunri WHERE kaisya = @p0 ORDER BY cd"
    End Class
End Namespace

Namespace clsBUMON
    Public Class mclsBUMON
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM bumon WHERE kaisya = @p0 ORDER BY cd"
    End Class
End Namespace

Namespace clsSIIRE
    Public Class mclsSIIRE
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM siire WHERE kaisya = @p0 ORDER BY cd"
    End Class
End Namespace

Namespace clsMAKER
    Public Class mclsMAKER
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM maker WHERE kaisya = @p0 ORDER BY cd"
    End Class
End Namespace

Namespace clsCLASS
    Public Class mclsCLASS
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM class WHERE kaisya = @p0 ORDER BY cd"
    End Class
End Namespace

Namespace clsREGMF
    Public Class mclsREGMF
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT tenpo AS ""TENPO"", cd AS ""CD"", nm AS ""NM"" FROM regmf WHERE kaisya = @p0 ORDER BY tenpo, cd"
    End Class
End Namespace

Namespace clsTANTO
    Public Class mclsTANTO
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT cd AS ""CD"", nm AS ""NM"" FROM tanto WHERE kaisya = @p0 ORDER BY cd"

        Public mlngCD As Long
        Public mstrTANTO_Name As String
        Public mintPassWord As Integer
        Public mintLevel As Integer

        ''' <summary>
        ''' 会社 mintKAISYA の担当者 mlngCD を探し、名前・パスワード・レベルを設定します。
        ''' </summary>
        Public Function fncTANTO_Check() As Boolean
            Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT nm, password, level FROM tanto WHERE kaisya = @p0 AND cd = @p1", mintKAISYA, mlngCD)
            If dtb.Rows.Count = 0 Then
                Return False
            End If
            mstrTANTO_Name = dtb.Rows(0)("nm").ToString
            mintPassWord = CInt(dtb.Rows(0)("password"))
            mintLevel = CInt(dtb.Rows(0)("level"))
            Return True
        End Function
    End Class
End Namespace

Namespace clsSNAME
    Public Class mclsSNAME
        Inherits mclsマスタ
        Protected Overrides ReadOnly Property mstrSQL_Index As String = "SELECT main AS ""MAIN"", sub AS ""SUB"", nm AS ""NM"" FROM sname WHERE kaisya = @p0 ORDER BY main, sub"

        Public Structure udtSNAME
            Public mintKAISYA As Integer
            Public mintMAIN As Integer
            Public mlngSUB As Long
            Public mdecVALUE1 As Decimal
        End Structure

        Public mudtSNAME(0) As udtSNAME

        ''' <summary>
        ''' 会社・MAIN・SUB の値（VALUE1）を mudtSNAME(0) に読み込みます。
        ''' </summary>
        Public Function fncその他名_get() As Boolean
            With mudtSNAME(0)
                Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT value1 FROM sname WHERE kaisya = @p0 AND main = @p1 AND sub = @p2", .mintKAISYA, .mintMAIN, .mlngSUB)
                If dtb.Rows.Count = 0 Then
                    Return False
                End If
                .mdecVALUE1 = CDec(dtb.Rows(0)("value1"))
            End With
            Return True
        End Function
    End Class
End Namespace

Namespace clsSYOHN
    Public Class mclsSYOHN
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintSyohnTenpoLock As Integer

        Public Structure udtSYOHN
            Public mintKAISYA As Integer
            Public mintTENPO As Integer
            Public mlngCD As Long
            Public mstrNM As String
        End Structure

        Public mudtSYOHN() As udtSYOHN

        ''' <summary>
        ''' 会社・店舗の商品（JAN mlngCD）の名称を mudtSYOHN(0).mstrNM に読み込みます。
        ''' </summary>
        Public Function fnc商品_get() As Boolean
            With mudtSYOHN(0)
                Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT nm FROM syohn WHERE kaisya = @p0 AND tenpo = @p1 AND cd = @p2", .mintKAISYA, .mintTENPO, .mlngCD)
                If dtb.Rows.Count = 0 Then
                    Return False
                End If
                .mstrNM = dtb.Rows(0)("nm").ToString
            End With
            Return True
        End Function
    End Class
End Namespace

Namespace clsKMF
    Public Class mclsKMF
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB

        Public Structure udtKMF
            Public mintKAISYA As Integer
            Public mlngCCD As Long
            Public mstrNM As String
        End Structure

        Public mudtKMF() As udtKMF

        ''' <summary>
        ''' 会社の顧客 mlngCCD の名称を mudtKMF(0).mstrNM に読み込みます。
        ''' </summary>
        Public Function fnc顧客_get() As Boolean
            With mudtKMF(0)
                Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT nm FROM kmf WHERE kaisya = @p0 AND ccd = @p1", .mintKAISYA, .mlngCCD)
                If dtb.Rows.Count = 0 Then
                    Return False
                End If
                .mstrNM = dtb.Rows(0)("nm").ToString
            End With
            Return True
        End Function
    End Class
End Namespace

Namespace clsSYSTM
    Public Class mclsSYSTM
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB

        Public Structure udtSYSTM
            Public mintKAISYA As Integer
            Public mintHAJIME As Integer
            Public mintSIME As Integer
        End Structure

        Public mudtSYSTM() As udtSYSTM

        ''' <summary>
        ''' 会社の期首月（HAJIME）と締日（SIME）を mudtSYSTM(0) に読み込みます。
        ''' </summary>
        Public Function fncシステム_get() As Boolean
            With mudtSYSTM(0)
                Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT hajime, sime FROM systm WHERE kaisya = @p0", .mintKAISYA)
                If dtb.Rows.Count = 0 Then
                    Return False
                End If
                .mintHAJIME = CInt(dtb.Rows(0)("hajime"))
                .mintSIME = CInt(dtb.Rows(0)("sime"))
            End With
            Return True
        End Function
    End Class
End Namespace
