Imports System.IO
Imports System.Reflection
Imports Npgsql

' 試験は同じ INI フォルダとデータベースを使うので、クラスを並行して実行しません
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' 試験は１件ずつ別のプロセス（mono MT0205.Tests.exe クラス.メソッド）で、プログラム本来の起動
''' （ModMT0205_Main.main）から動かします。試験の手順（シナリオ）は主画面が表示されてから
''' 画面のタイマーで実行し、最後に F1 で閉じます。Application.StartupPath がこの exe のフォルダ
''' になるので、出荷する INI（設定と画面定義）をそこへ置き直してから起動します。
''' </summary>
Public Module modシナリオ起動

    ''' <summary>シナリオの中で開いたダイアログを処理する手順（True で処理済み）</summary>
    Private mqueダイアログ As New Queue(Of Func(Of Form, Boolean))
    ''' <summary>
    ''' This holds the first failure text. If it is anything but Nothing, Main returns 1.
    ''' </summary>
    Private mstr失敗 As String = Nothing
    ''' <summary>
    ''' This is set once the scenario starts. It stops the driver timer from running the scenario
    ''' again, and Main fails if it is never set.
    ''' </summary>
    Private mbln実行済 As Boolean

    Public ReadOnly Property gstrリポジトリ As String
        Get
            Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            ' The search walks up parent folders from the exe folder until one contains stubs/db.
            Do Until Directory.Exists(Path.Combine(dir.FullName, "stubs", "db"))
                dir = dir.Parent
            Loop
            Return dir.FullName
        End Get
    End Property

    ''' <summary>親（xunit）側：シナリオを別プロセスで実行し、失敗ならその内容で落とします。</summary>
    Public Sub subシナリオ実行(ByVal strシナリオ As String)
        ' The child process is this same test exe, run under mono with the "Class.Method" name as
        ' its only argument, and it enters Main below.
        Dim psi As New ProcessStartInfo("mono", "--debug """ & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MT0205.Tests.exe") & """ " & strシナリオ)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        ' MONO_IOMAP=all asks Mono to map Windows-style paths, such as backslashes and case
        ' differences, for the child.
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using prc As Process = Process.Start(psi)
            ' Both streams are read asynchronously before waiting, so the child cannot block on a
            ' full pipe while the parent waits for it to exit.
            Dim tskErr = prc.StandardError.ReadToEndAsync()
            Dim tskOut = prc.StandardOutput.ReadToEndAsync()
            ' 180000 ms is three minutes. A child still running then is killed and the test fails.
            If Not prc.WaitForExit(180000) Then
                prc.Kill()
                Assert.Fail("時間切れ: " & strシナリオ)
            End If
            ' The child writes its failure to standard output, so the assert message carries the
            ' cause.
            Assert.True(prc.ExitCode = 0, strシナリオ & vbLf & tskOut.Result & vbLf & tskErr.Result)
        End Using
    End Sub

    ''' <summary>子（シナリオ）側の入口</summary>
    Public Function Main(ByVal args() As String) As Integer
        ' Splitting at the last dot turns "CSV書出Test.S_CSV書出" into class "CSV書出Test" and method
        ' "S_CSV書出". The class is then looked up under the MT0205.Tests namespace.
        Dim strClass As String = args(0).Substring(0, args(0).LastIndexOf("."c))
        Dim typ As Type = Assembly.GetExecutingAssembly().GetType("MT0205.Tests." & strClass)
        Dim mth As MethodInfo = typ.GetMethod(args(0).Substring(strClass.Length + 1))
        Try
            ' The INI files are copied and the database is rebuilt before the optional _準備 runs,
            ' so its edits land on fresh copies and the application reads them at startup.
            subINI配置()
            subDB初期化()
            Dim mthPrepare As MethodInfo = typ.GetMethod(mth.Name & "_準備")
            If mthPrepare IsNot Nothing Then mthPrepare.Invoke(Nothing, Nothing)

            ' Every 200 ms, the driver waits until the main form is visible and no other form is
            ' open over it. It then runs the scenario once on the UI thread.
            Dim tmrDriver As New Timer With {.Interval = 200}
            AddHandler tmrDriver.Tick, Sub()
                                           Dim frm As mFrmMT0205 = Application.OpenForms.OfType(Of mFrmMT0205)().FirstOrDefault()
                                           If mbln実行済 OrElse frm Is Nothing OrElse Not frm.Visible OrElse fncモーダル画面() IsNot Nothing Then Exit Sub
                                           mbln実行済 = True
                                           tmrDriver.Stop()
                                           Try
                                               mth.Invoke(Nothing, New Object() {frm})
                                           Catch ex As TargetInvocationException
                                               ' Reflection wraps the scenario's exception, so the
                                               ' inner one is stored for a readable report.
                                               mstr失敗 = ex.InnerException.ToString
                                           End Try
                                           ' Pressing key 1 through the panel ends the run; this
                                           ' is skipped if the scenario already disposed the form.
                                           If Not frm.IsDisposed Then frm.CntFP.cntFkey_Down_Chk(1)
                                       End Sub
            ' A second, faster timer feeds any open dialog to the queued handlers.
            Dim tmrDialog As New Timer With {.Interval = 100}
            AddHandler tmrDialog.Tick, AddressOf subダイアログ処理
            tmrDriver.Start()
            tmrDialog.Start()
            ' If(mstr失敗, ...) keeps an earlier failure, so only the first unhandled UI exception
            ' is reported.
            AddHandler Application.ThreadException, Sub(sender, e) mstr失敗 = If(mstr失敗, e.Exception.ToString)

            ' This blocks in the application's message loop until its forms close, and both timers
            ' fire inside it.
            ModMT0205_Main.main()

            Dim mthAfter As MethodInfo = typ.GetMethod(mth.Name & "_終了後")
            ' The _終了後 check runs only when nothing failed, because its assertions would be
            ' meaningless after an earlier failure.
            If mstr失敗 Is Nothing AndAlso mthAfter IsNot Nothing Then mthAfter.Invoke(Nothing, Nothing)
        Catch ex As Exception
            ' Exceptions from _準備 or _終了後 also come wrapped by Invoke, so they are unwrapped here.
            mstr失敗 = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex).ToString
        End Try
        If mstr失敗 IsNot Nothing Then
            Console.WriteLine(mstr失敗)
            Return 1
        End If
        ' If the main form never became visible with no dialog over it, the scenario never ran.
        If Not mbln実行済 Then
            Console.WriteLine("主画面が表示されませんでした")
            Return 1
        End If
        Return 0
    End Function

    ''' <summary>出荷する INI フォルダ（src/INI）を exe のフォルダへ置き直します。</summary>
    Private Sub subINI配置()
        Dim strTo As String = Path.Combine(Application.StartupPath, "INI")
        Directory.CreateDirectory(strTo)
        ' Only top-level files are copied, and existing copies are overwritten, which undoes a
        ' previous scenario's edits.
        For Each strFile As String In Directory.GetFiles(Path.Combine(gstrリポジトリ, "src", "INI"))
            File.Copy(strFile, Path.Combine(strTo, Path.GetFileName(strFile)), True)
        Next
    End Sub

    ''' <summary>データベースを stubs/db のスキーマ・データ・見本で作り直します。</summary>
    Private Sub subDB初期化()
        ' The files run in this order, each sent whole as one command on its own connection.
        For Each strFile As String In {"schema.sql", "data.sql", "sample.sql"}
            gsubSQL実行(File.ReadAllText(Path.Combine(gstrリポジトリ, "stubs", "db", strFile)))
        Next
    End Sub

    Public Sub gsubSQL実行(ByVal strSQL As String)
        Using cnn As New NpgsqlConnection(gstr接続文字列)
            cnn.Open()
            Using cmd As New NpgsqlCommand(strSQL, cnn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public ReadOnly Property gstr接続文字列 As String
        Get
            Dim xml As New Xml.XmlDocument
            xml.Load(gstr設定ファイル)
            ' The connection string is read from the copied settings file, from the first element
            ' with this name.
            Return xml.SelectSingleNode("//Xmlオラクル").InnerText
        End Get
    End Property

    Public ReadOnly Property gstr設定ファイル As String
        Get
            ' This is the copy under the exe folder, which the application reads and writes, not
            ' the file in src/INI.
            Return Path.Combine(Application.StartupPath, "INI", "初期設定.xml")
        End Get
    End Property

    ''' <summary>設定ファイルの項目を書き換えます（_準備 で使います）。</summary>
    Public Sub gsub設定変更(ByVal strName As String, ByVal strValue As String)
        Dim xml As New Xml.XmlDocument
        xml.Load(gstr設定ファイル)
        ' "//" picks the first element with that name anywhere in the file. A missing name gives
        ' Nothing, and setting InnerText then throws.
        xml.SelectSingleNode("//" & strName).InnerText = strValue
        xml.Save(gstr設定ファイル)
    End Sub

    ''' <summary>画面定義（Shift_JIS）の strOld を strNew に置き換えます（_準備 で使います）。</summary>
    Public Sub gsub画面定義変更(ByVal strOld As String, ByVal strNew As String)
        Dim strFile As String = Path.Combine(Application.StartupPath, "INI", "MT0205_fax発注.xml")
        Dim enc As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")
        ' The file is read and written as Shift_JIS so the Japanese text survives the round trip.
        ' Replace changes every occurrence, or nothing if the text is absent.
        File.WriteAllText(strFile, File.ReadAllText(strFile, enc).Replace(strOld, strNew), enc)
    End Sub

    ''' <summary>次に開くダイアログの処理を登録します。</summary>
    Public Sub gsubダイアログ予約(ByVal fnc As Func(Of Form, Boolean))
        ' Handlers are answered in the order they were queued, one per dialog.
        mqueダイアログ.Enqueue(fnc)
    End Sub

    ''' <summary>主画面の上に開いている画面（無ければ Nothing）</summary>
    Private Function fncモーダル画面() As Form
        ' The most recently opened visible form that is not the main form counts as the dialog on
        ' top.
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not TypeOf f Is mFrmMT0205)
    End Function

    Private Sub subダイアログ処理(ByVal sender As Object, ByVal e As EventArgs)
        If mqueダイアログ.Count = 0 Then Exit Sub
        Dim frm As Form = fncモーダル画面()
        If frm Is Nothing Then Exit Sub
        Try
            ' The handler is removed only when it returns True. A handler that returns False,
            ' because the dialog is not ready or is of another type, is retried on the next tick.
            If mqueダイアログ.Peek()(frm) Then mqueダイアログ.Dequeue()
        Catch ex As Exception
            ' After a handler throws, the failure is recorded, the remaining handlers are dropped,
            ' and the dialog is closed so the application can still reach its F1 exit.
            mstr失敗 = ex.ToString
            mqueダイアログ.Clear()
            frm.Close()
        End Try
    End Sub

End Module
