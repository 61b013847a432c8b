' Shared logging and message helpers. LogCommon reads the log folder, file name, extension and
' level from the LOG section of the settings file once, when the class is first used, and appends
' error entries to one log file per day. The step helper records the current class, method and
' step in shared fields, and later error entries print them. If writing the error log fails, a
' fallback log is written to the temp folder, opened with Notepad, and the process is then ended.
' MessageCommon looks up message templates in the MESSAGE section and fills in up to three
' placeholders.
Option Explicit On
Imports Microsoft.VisualBasic


''' <summary>
'''中継伝送所要回線数計算用の共通関数群を定義する。
''' </summary>
''' <remarks></remarks>
Public Class LogCommon

    ''' <summary>
    ''' These hold the last class, method and step passed to WriteStepLog. They are shared by all
    ''' callers and threads, so an error entry shows the most recent step recorded anywhere. They
    ''' stay Nothing, which prints as empty text, until WriteStepLog is first called.
    ''' </summary>
    Private Shared logClassName As String
    Private Shared logMethodName As String
    Private Shared logStepNumber As String

    ''' <summary>
    ''' ログ出力先定数(初期設定ファイル用)
    ''' </summary>
    ''' <remarks>ログ出力先定数(初期設定ファイル用)</remarks>
    Public Const STR_LEVEL As String = "LEVEL"

    ''' <summary>
    ''' ログ出力先ディレクトリ名を取得する場合に利用します.
    ''' </summary>
    ''' <remarks>ログ出力先ディレクトリ名を取得する場合に利用します.</remarks>
    Public Shared ReadOnly Property ProstrLogFileDirName() As String
        Get
            Return fstrLogFileDir
        End Get
    End Property

    ''' <summary>
    ''' ログ出力先ファイル名を取得する場合に利用します.
    ''' </summary>
    ''' <remarks>ログ出力先ファイル名を取得する場合に利用します.</remarks>
    Public Shared ReadOnly Property ProstrLogFileName() As String
        Get
            Return fstrLogFileName
        End Get
    End Property

    ''' <summary>
    ''' ログ出力先ファイル拡張子を取得する場合に利用します.
    ''' </summary>
    ''' <remarks>ログ出力先ファイル拡張子を取得する場合に利用します.</remarks>
    Public Shared ReadOnly Property ProstrLogFileExtension() As String
        Get
            Return fstrLogFileExtension
        End Get
    End Property

    ''' <summary>
    ''' ログ出力の際のレベルを取得する場合に利用します.
    ''' </summary>
    ''' <remarks>ログ出力の際のレベルを取得する場合に利用します.</remarks>
    Public Shared ReadOnly Property ProintLogLevel() As Integer
        Get
            Return fintLogLevel
        End Get
    End Property

    '2010/08/10 チケット機能改善（複数端末による同時操作対応） start
    Private Shared ReadOnly fstrLogFileDir As String = Common.SpecialCharacterStringReplace(Common.GetIni("LOG", "DIR", "&ZenteviaDir;", ZenteviaCommon.ProstrInitialFilePath))
    ''' <summary>
    ''' These read-only values are read once in the type initializer, so edits to the settings file
    ''' take effect only after a restart. The default directory is the &amp;ZenteviaDir; token,
    ''' which is passed through SpecialCharacterStringReplace like the other values.
    ''' </summary>
    Private Shared ReadOnly fstrLogFileName As String = Common.SpecialCharacterStringReplace(Common.GetIni("LOG", "FILENAME", "BrineDor_", ZenteviaCommon.ProstrInitialFilePath))
    Private Shared ReadOnly fstrLogFileExtension As String = Common.SpecialCharacterStringReplace(Common.GetIni("LOG", "EXTENSION", ".log", ZenteviaCommon.ProstrInitialFilePath))
    Private Shared ReadOnly fintLogLevel As Integer = Common.SpecialCharacterStringReplace(Common.GetIni("LOG", "LEVEL", "1", ZenteviaCommon.ProstrInitialFilePath), 1)
    '2010/08/10 チケット機能改善（複数端末による同時操作対応） end

    ''' <summary>
    '''ログを出力する。
    ''' </summary>
    ''' <param name="prmLevel">出力ログのレベル</param>
    ''' <param name="prmClass">処理が行われているクラス名</param>
    ''' <param name="prmMethod">処理が行われているメソッド名</param>
    ''' <param name="prmMessage">ログメッセージ</param>
    ''' <remarks>ログを出力する.</remarks>
    Public Shared Sub WriteLog(ByVal prmLevel As Integer, ByVal prmClass As String, ByVal prmMethod As String, ByVal prmMessage As String)
    End Sub

    ''' <summary>
    '''エラーログを出力する。
    ''' </summary>
    ''' <param name="prmClass">処理が行われているクラス名</param>
    ''' <param name="prmMethod">処理が行われているメソッド名</param>
    ''' <param name="prmMessage">エラーメッセージ</param>
    ''' <param name="prmException">出力する例外オブジェクト</param>
    ''' <remarks>エラーログを出力する。
    ''' 処理は以下の通り。
    ''' (１)ログ出力先パス\ログ出力ファイル名+日付(拡張子)のファイルを開く
    ''' ログファイル出力先パスは設定ファイル[SECTION=LOG KEY=DIR]
    ''' ファイル名　設定ファイル[SECTION=LOG KEY=FILENAME]+日付(yyyyMMdd)+[SECTION=LOG KEY=EXTENSION]
    ''' </remarks>
    Public Shared Sub WriteErrLog(ByVal prmClass As String, ByVal prmMethod As String, ByVal prmMessage As String, ByVal prmException As Exception)

        '2010/10/27 緊急対応 ----->start
        Const rstrClassName = "Common"         'クラス名
        '2010/10/27 緊急対応 ----->end

        Try

            ' One file per day, named FILENAME + yyyyMMdd + EXTENSION. With the defaults this
            ' gives BrineDor_yyyyMMdd.log, and every error that day is appended to it.
            Dim rstrTime As String = BrineDor.Common.FormatDate("[yyyy/MM/dd HH:mm:ss]", DateTime.Now)
            Dim rstrWKFileName As String = fstrLogFileName & BrineDor.Common.FormatDate("yyyyMMdd", DateTime.Now) & fstrLogFileExtension
            Dim objFileInfo As New System.IO.FileInfo(Common.Combine(fstrLogFileDir, rstrWKFileName))

            ' This creates an empty file on the first error of the day, and FileShare.ReadWrite
            ' lets other handles keep it open meanwhile. The writer below appends whether or not
            ' the file was just created.
            If Not objFileInfo.Exists() Then
                Dim stream As System.IO.FileStream = objFileInfo.Open(IO.FileMode.OpenOrCreate, IO.FileAccess.Write, IO.FileShare.ReadWrite)
                stream.Close()
            End If

            ' The entry starts with the timestamp and the caller's class and method, then the last
            ' recorded step in brackets, then a MESSAGE line. For example, after
            ' WriteStepLog(Calc, Run, 3) the header ends with [Calc Run(3)].
            Dim rstrLine As String = rstrTime + prmClass + " " + prmMethod + " [" _
             + logClassName + " " + logMethodName + "(" + logStepNumber + ")] " + Environment.NewLine _
             + "MESSAGE   :" + prmMessage + Environment.NewLine

            ' Only the inner exception is logged when one exists, so the outer wrapper's text and
            ' stack are left out. A Nothing exception fails here with NullReferenceException and
            ' goes to the Catch below.
            If prmException.InnerException Is Nothing Then
                rstrLine = rstrLine + prmException.ToString() + Environment.NewLine
            Else
                rstrLine = rstrLine + prmException.InnerException.ToString() + Environment.NewLine
            End If

            ' A blank line separates entries in the daily file.
            rstrLine = rstrLine + Environment.NewLine

            'ファイルオープン
            Dim sw As New System.IO.StreamWriter(Common.Combine(fstrLogFileDir, rstrWKFileName), True, Common.GetSysEncode())
            'ログ書き込み
            sw.Write(rstrLine)
            sw.Close()

            'DB99API用の追加処理
            WriteLog(0, prmClass, prmMethod, prmMessage)

        Catch ex As Exception

            ' Any failure above lands here, including a missing log folder or a locked file. The
            ' empty first argument has no effect because WriteInitialErrLog substitutes the
            ' process name.
            WriteInitialErrLog("", "The error occurred by the error log output" + Environment.NewLine + ex.Message)

            ' The current process is then killed, so the caller never regains control. If
            ' WriteInitialErrLog itself throws, that exception leaves this method instead and the
            ' kill is skipped.
            Dim objProcess As Process = Process.GetCurrentProcess()
            objProcess.Kill()
            objProcess.Close()
            objProcess.Dispose()
        Finally

        End Try

        Return

    End Sub

    '起動時のエラーログを一時フォルダ配下に出力する
    Public Shared Sub WriteInitialErrLog(ByVal prmProcName As String, ByVal prmMessage As String)
        Try

            ' The process name replaces whatever was passed as prmProcName, so the caller's value
            ' never reaches the file.
            Dim objProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            Dim rstrProcessName As String = objProcess.ProcessName
            prmProcName = rstrProcessName
            ' The file name has a timestamp to the second, so two failures from one process in the
            ' same second share a path. The writer opens with append off and replaces any existing
            ' file.
            Dim rstrTime As String = Common.FormatDate("yyyyMMddHHmmss", DateTime.Now)
            Dim rstrFilePath As String = Common.Combine(System.IO.Path.GetTempPath, prmProcName & rstrTime & ".log")
            Dim rstrWriteMessage As String = "Date:" & rstrTime & Environment.NewLine & "ProcessName:" & prmProcName & Environment.NewLine & "ErrorMessage:" & prmMessage & Environment.NewLine

            'ファイルオープン
            Dim sw As New System.IO.StreamWriter(rstrFilePath, False, Common.GetSysEncode())
            'ログ書き込み
            sw.Write(rstrWriteMessage)
            sw.Close()

            'ログ表示
            Dim objProcess2 As New System.Diagnostics.Process()
            ' Notepad is started on the file so the user sees the message, and Start does not wait
            ' for Notepad to close.
            objProcess2.StartInfo.FileName = "notepad"
            objProcess2.StartInfo.Arguments = rstrFilePath
            objProcess2.Start()

            ' The one-second pause gives Notepad time to open the file before it is deleted, so no
            ' copy stays in the temp folder.
            System.Threading.Thread.Sleep(1000)

            Dim rstrInfo As New System.IO.FileInfo(rstrFilePath)
            rstrInfo.Delete()

        Catch ex As Exception

            ' Any failure here is rethrown to the caller, including Notepad not starting or the
            ' delete failing.
            Throw ex
        Finally

        End Try

        Return
    End Sub

    ''' <summary>
    '''処理開始時のログを行う。
    ''' </summary>
    ''' <param name="prmClassName">処理が行われているクラス名</param>
    ''' <param name="prmMethodName">処理が行われているメソッド名</param>
    ''' <remarks>処理開始時のログを行う。
    ''' WriteLog呼び出し
    ''' </remarks>
    Public Shared Sub WriteStartProcLog(ByVal prmClassName As String, ByVal prmMethodName As String)
        ' Process boundaries use level 1, marked with asterisks, the same level as step entries.
        WriteLog(1, prmClassName, prmMethodName, "********** start process **********")


    End Sub


    ''' <summary>
    '''処理終了時のログを行う。
    ''' </summary>
    ''' <param name="prmClassName">処理が行われているクラス名</param>
    ''' <param name="prmMethodName">処理が行われているメソッド名</param>
    ''' <remarks>処理終了時のログを行う。
    ''' WriteLog呼び出し
    ''' </remarks>
    Public Shared Sub WriteEndProcLog(ByVal prmClassName As String, ByVal prmMethodName As String)
        WriteLog(1, prmClassName, prmMethodName, "********** end process **********")

    End Sub

    ''' <summary>
    '''メソッド開始時のログを行う。
    ''' </summary>
    ''' <param name="prmClassName">処理が行われているクラス名</param>
    ''' <param name="prmMethodName">処理が行われているメソッド名</param>
    ''' <remarks>メソッド開始時のログを行う。
    ''' WriteLog呼び出し
    ''' </remarks>
    Public Shared Sub WriteStartMethodLog(ByVal prmClassName As String, ByVal prmMethodName As String)
        ' Method boundaries use level 2, marked with equals signs, while WriteErrLog itself passes
        ' level 0.
        WriteLog(2, prmClassName, prmMethodName, "===== start method =====")


    End Sub

    ''' <summary>
    '''メソッド終了時のログを行う。
    ''' </summary>
    ''' <param name="prmClassName">処理が行われているクラス名</param>
    ''' <param name="prmMethodName">処理が行われているメソッド名</param>
    ''' <remarks>メソッド終了時のログを行う。
    ''' WriteLog呼び出し
    ''' </remarks>
    Public Shared Sub WriteEndMethodLog(ByVal prmClassName As String, ByVal prmMethodName As String)
        WriteLog(2, prmClassName, prmMethodName, "===== end method =====")


    End Sub

    ''' <summary>
    '''ステップログを出力する。
    ''' </summary>
    ''' <param name="prmClassName">処理が行われているクラス名</param>
    ''' <param name="prmMethodName">処理が行われているメソッド名</param>
    ''' <param name="prmStepCount">ステップカウント</param>
    ''' <remarks>ステップログを出力する。
    ''' WriteLog呼び出し
    ''' </remarks>
    Public Shared Sub WriteStepLog(ByVal prmClassName As String, ByVal prmMethodName As String, ByVal prmStepCount As String)
        ' The step is recorded before the WriteLog call so that a later WriteErrLog entry reports
        ' it even if no further step is logged. It is kept as text, so a value such as 3a prints
        ' unchanged.
        logClassName = prmClassName
        logMethodName = prmMethodName
        logStepNumber = prmStepCount
        ' For step 3 the message is ----- STEP3 -----, with no space before the number.
        WriteLog(1, prmClassName, prmMethodName, "----- STEP" & prmStepCount & " -----")

    End Sub

End Class

Public Class MessageCommon

    Private Shared ReadOnly fstrParam1 As String = "@PARAM1@"
    Private Shared ReadOnly fstrParam2 As String = "@PARAM2@"
    Private Shared ReadOnly fstrParam3 As String = "@PARAM3@"

    ''' <summary>
    ''' 所定の内容でのメッセージを取得する場合に利用します.
    ''' </summary>
    ''' <param name="prmMessageCode">メッセージコード</param>
    ''' <returns>メッセージ文字列</returns>
    ''' <remarks>所定の内容でのメッセージを取得する場合に利用します.</remarks>
    Public Shared Function GetMessageString(ByVal prmMessageCode As String) As String
        ' No markers are replaced here, so a template containing @PARAM1@ comes back with the
        ' marker intact. An unknown code yields the empty default.
        Return Common.SpecialCharacterStringReplace(Common.GetIni("MESSAGE", prmMessageCode, "", ZenteviaCommon.ProstrInitialFilePath))
    End Function

    ''' <summary>
    ''' 所定の内容でのメッセージを取得する場合に利用します.
    ''' </summary>
    ''' <param name="prmMessageCode">メッセージコード</param>
    ''' <param name="prmParam1">置換パラメータ1</param>
    ''' <returns>メッセージ文字列</returns>
    ''' <remarks>所定の内容でのメッセージを取得する場合に利用します.</remarks>
    Public Shared Function GetMessageString(ByVal prmMessageCode As String, ByVal prmParam1 As String) As String

        Dim rstrWK As String = Common.SpecialCharacterStringReplace(Common.GetIni("MESSAGE", prmMessageCode, "", ZenteviaCommon.ProstrInitialFilePath))

        Try
            rstrWK = rstrWK & "" 'NULLチェックしておくために，文字列結合をしておく
            ' For example, the template File @PARAM1@ not found with a.txt gives File a.txt not
            ' found. Every occurrence of the marker is replaced, not just the first.
            rstrWK = Replace(rstrWK, fstrParam1, prmParam1)

        Catch ex As Exception 'Null参照の場合は，Replace が失敗する
            ' Any exception, not only a Nothing reference, turns the result into an empty string
            ' instead of reaching the caller.
            rstrWK = ""
        Finally
            ' Assigning the function name in Finally makes the result whatever rstrWK holds at
            ' that point, whether the Try finished or the Catch ran.
            GetMessageString = rstrWK
        End Try
    End Function

    ''' <summary>
    ''' 所定の内容でのメッセージを取得する場合に利用します.
    ''' </summary>
    ''' <param name="prmMessageCode">メッセージコード</param>
    ''' <param name="prmParam1">置換パラメータ1</param>
    ''' <param name="prmParam2">置換パラメータ2</param>
    ''' <returns>メッセージ文字列</returns>
    ''' <remarks>所定の内容でのメッセージを取得する場合に利用します.</remarks>
    Public Shared Function GetMessageString(ByVal prmMessageCode As String, ByVal prmParam1 As String, ByVal prmParam2 As String) As String

        Dim rstrWK As String = Common.SpecialCharacterStringReplace(Common.GetIni("MESSAGE", prmMessageCode, "", ZenteviaCommon.ProstrInitialFilePath))

        Try
            rstrWK = rstrWK & "" 'NULLチェックしておくために，文字列結合をしておく
            ' Replacements run in order. If prmParam1 itself contains @PARAM2@, that inserted text
            ' is replaced by prmParam2 in the next step.
            rstrWK = Replace(rstrWK, fstrParam1, prmParam1)
            rstrWK = Replace(rstrWK, fstrParam2, prmParam2)

        Catch ex As Exception 'Null参照の場合は，Replace が失敗する
            rstrWK = ""
        Finally
            GetMessageString = rstrWK
        End Try
    End Function


    ''' <summary>
    ''' 所定の内容でのメッセージを取得する場合に利用します.
    ''' </summary>
    ''' <param name="prmMessageCode">メッセージコード</param>
    ''' <param name="prmParam1">置換パラメータ1</param>
    ''' <param name="prmParam2">置換パラメータ2</param>
    ''' <param name="prmParam3">置換パラメータ3</param>
    ''' <returns>メッセージ文字列</returns>
    ''' <remarks>所定の内容でのメッセージを取得する場合に利用します.</remarks>
    Public Shared Function GetMessageString(ByVal prmMessageCode As String, ByVal prmParam1 As String, _
                                            ByVal prmParam2 As String, ByVal prmParam3 As String) As String

        Dim rstrWK As String = Common.SpecialCharacterStringReplace(Common.GetIni("MESSAGE", prmMessageCode, "", ZenteviaCommon.ProstrInitialFilePath))

        Try
            rstrWK = rstrWK & "" 'NULLチェックしておくために，文字列結合をしておく
            rstrWK = Replace(rstrWK, fstrParam1, prmParam1)
            ' The same chaining applies here: text inserted for @PARAM1@ or @PARAM2@ that contains
            ' @PARAM3@ is replaced by prmParam3.
            rstrWK = Replace(rstrWK, fstrParam2, prmParam2)
            rstrWK = Replace(rstrWK, fstrParam3, prmParam3)

        Catch ex As Exception 'Null参照の場合は，Replace が失敗する
            rstrWK = ""
        Finally
            GetMessageString = rstrWK
        End Try
    End Function

End Class
