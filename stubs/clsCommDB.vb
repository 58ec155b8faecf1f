' 社内共通ライブラリ clsCommDB（共通環境：初期設定ファイル、データベース接続、メッセージ、
' システム日付、ログ、文書管理連番、CSV/PDF の保存ダイアログと書込み）の代替実装（stand-in）です。
' データベースは PostgreSQL（Npgsql）、スキーマは stubs/db にあります。
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization
Imports Npgsql

Namespace clsCommDB

    ''' <summary>
    ''' 初期設定ファイル（INI\初期設定.xml）の内容
    ''' </summary>
    Public Class XmlIniData
        Public Xml会社 As Integer
        Public Xml店舗 As Integer
        Public Xml名称 As String
        Public Xml端末 As Integer
        Public Xml端末名称 As String
        Public Xml担当者 As String
        Public Xml複数起動 As Integer
        Public Xmlオラクル As String
        Public XmlCSV_READ_PATH As String
        Public XmlCSV_READ_PATHLast As String
        Public XmlCSV_READ_Last As Integer
        Public XmlCSV_WRITE_PATH As String
        Public XmlCSV_WRITE_PATHLast As String
        Public XmlCSV_WRITE_Last As Integer
        Public XmlEXCEL_PATH As String
        Public XmlPDF_PATH As String
        Public XmlLOG_PATH As String
        Public XmlLOG As String
        Public Xml端末Level As Integer
        Public Xml担当Level As String
        Public XmlメンテMode As Integer
        Public Xml実行チェック As Boolean
        Public XmlSuperPassWord As Integer
        Public XmlPrintNo As Integer
        Public Xml検索 As Integer
        Public Xml処理店舗 As Integer
        Public XmlTotalPage As Integer
    End Class

    Public Class mclsCommDB

        Private Const C_初期設定_File As String = "初期設定.xml"

        Public mstrPATH As String
        Public Xml初期設定 As New XmlIniData
        Public mcnnMate As NpgsqlConnection

        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mstrMsg_1 As String
        Public mintPrintSEQ_999 As Integer

        Public mstrCSV_Write_Title As String
        Public mstrCSV_Write_Path As String
        Public mstrCSV_Write_Name As String
        Public mstrCSV_Write_Filter As String
        Public mstrCSV_Write_Filter_Chk As String
        Public mstrCSV_Write_File_Name As String
        Public mintCSV_Write_Status As Integer

        Private mserializer As New XmlSerializer(GetType(XmlIniData))
        Private mShift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")

        ''' <summary>設定ファイルのパス</summary>
        Private Function fnc初期設定_Path() As String
            Return Path.Combine(mstrPATH, "INI", C_初期設定_File)
        End Function

        ''' <summary>
        ''' 共通開始：初期設定ファイルを読み込みます。
        ''' </summary>
        Public Function pfc共通開始(ByVal objForm As Object) As Boolean
            Try
                Using sr As New StreamReader(fnc初期設定_Path(), Encoding.UTF8)
                    Xml初期設定 = CType(mserializer.Deserialize(sr), XmlIniData)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' 共通終了：初期設定を設定ファイルへ書き戻します。
        ''' </summary>
        Public Sub psb共通終了()
            Using sw As New StreamWriter(fnc初期設定_Path(), False, New UTF8Encoding(False))
                mserializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub

        ''' <summary>
        ''' データベース接続（接続文字列は初期設定の Xmlオラクル）
        ''' </summary>
        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New NpgsqlConnection(Xml初期設定.Xmlオラクル)
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' データベースの時計からシステム日付（yyyymmdd）と時刻（hhmmss）を取得します。
        ''' </summary>
        Public Function pfcGetSysdate() As Boolean
            Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT to_char(localtimestamp, 'YYYYMMDD')::int AS d, to_char(localtimestamp, 'HH24MISS')::int AS t")
            mintSYSDATE = CInt(dtb.Rows(0)("d"))
            mintSYSDATE_Time = CInt(dtb.Rows(0)("t"))
            Return True
        End Function

        ''' <summary>
        ''' メッセージ番号 intFrom の文言を mstrMsg_1 に設定します。無ければ False。
        ''' </summary>
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT msg FROM msg WHERE no = @p0", intFrom)
            If dtb.Rows.Count = 0 Then
                Return False
            End If
            mstrMsg_1 = dtb.Rows(0)("msg").ToString
            Return True
        End Function

        ''' <summary>
        ''' 文書管理連番：データベースのカウンタ（seq_999）の次の番号を mintPrintSEQ_999 に設定します。
        ''' </summary>
        Public Function pfcGetRrinrSEQ_999() As Boolean
            Dim dtb As DataTable = fncSelect(mcnnMate, "SELECT nextval('seq_999')::int AS no")
            mintPrintSEQ_999 = CInt(dtb.Rows(0)("no"))
            Return True
        End Function

        ''' <summary>
        ''' ログ出力：設定のログフォルダ（XmlLOG_PATH）のログファイル（XmlLOG）へ日時付きで１行追記します。
        ''' </summary>
        Public Sub psbログ出力(ByVal strLine As String)
            Dim strFolder As String = fncFullPath(Xml初期設定.XmlLOG_PATH)
            Directory.CreateDirectory(strFolder)
            File.AppendAllText(Path.Combine(strFolder, Xml初期設定.XmlLOG), Format(Now, "yyyy/MM/dd HH:mm:ss") & "," & strLine & vbCrLf, mShift_JIS)
        End Sub

        ''' <summary>
        ''' 設定のフォルダがアプリケーションフォルダからの相対指定のときは絶対パスにします。
        ''' </summary>
        Private Function fncFullPath(ByVal strPath As String) As String
            Return Path.GetFullPath(Path.Combine(mstrPATH, strPath))
        End Function

        ''' <summary>
        ''' 保存ダイアログ：mstrCSV_Write_File_Name と mstrCSV_Write_Path、状態 mintCSV_Write_Status
        ''' （0:選択 1:キャンセル 2:上書不可 9:エラー）を設定します。
        ''' </summary>
        Public Function pfcCSV_Write_Main() As Boolean
            Try
                Using dlg As New SaveFileDialog
                    dlg.Title = mstrCSV_Write_Title
                    dlg.InitialDirectory = fncFullPath(mstrCSV_Write_Path)
                    dlg.FileName = mstrCSV_Write_Name
                    dlg.Filter = mstrCSV_Write_Filter
                    If dlg.ShowDialog() <> DialogResult.OK Then
                        mintCSV_Write_Status = 1
                        Return False
                    End If
                    mstrCSV_Write_File_Name = dlg.FileName
                End Using
                If Not mstrCSV_Write_File_Name.ToUpper.EndsWith(mstrCSV_Write_Filter_Chk.ToUpper) Then
                    mstrCSV_Write_File_Name = mstrCSV_Write_File_Name & mstrCSV_Write_Filter_Chk
                End If
                mstrCSV_Write_Path = Path.GetDirectoryName(mstrCSV_Write_File_Name)
                If File.Exists(mstrCSV_Write_File_Name) AndAlso (File.GetAttributes(mstrCSV_Write_File_Name) And FileAttributes.ReadOnly) <> 0 Then
                    mintCSV_Write_Status = 2
                    Return False
                End If
                mintCSV_Write_Status = 0
                Return True
            Catch ex As Exception
                mintCSV_Write_Status = 9
                Return False
            End Try
        End Function

        ''' <summary>
        ''' CSV書込み：１行を Shift_JIS で書きます。blnFlag が False のときはファイルを新しく作ります。
        ''' </summary>
        Public Function pfcCSV_Write_Item(ByVal strPGMID As String, ByVal blnFlag As Boolean, ByVal strLine As String) As Boolean
            Try
                If Not strLine.EndsWith(vbCrLf) Then
                    strLine = strLine & vbCrLf
                End If
                If blnFlag Then
                    File.AppendAllText(mstrCSV_Write_File_Name, strLine, mShift_JIS)
                Else
                    File.WriteAllText(mstrCSV_Write_File_Name, strLine, mShift_JIS)
                End If
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class

    ''' <summary>
    ''' 代替実装が共通で使う SQL 実行（値はパラメータ @p0, @p1 ... で渡します）
    ''' </summary>
    Friend Module modDB
        Public Function fncSelect(ByVal cnn As NpgsqlConnection, ByVal strSQL As String, ByVal ParamArray objPara() As Object) As DataTable
            Dim dtb As New DataTable
            fncFill(cnn, dtb, strSQL, objPara)
            Return dtb
        End Function

        Public Function fncFill(ByVal cnn As NpgsqlConnection, ByVal dtb As DataTable, ByVal strSQL As String, ByVal ParamArray objPara() As Object) As Boolean
            Using cmd As New NpgsqlCommand(strSQL, cnn)
                For i As Integer = 0 To objPara.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, objPara(i))
                Next
                Using da As New NpgsqlDataAdapter(cmd)
                    da.Fill(dtb)
                End Using
            End Using
            Return dtb.Rows.Count > 0
        End Function
    End Module

End Namespace
