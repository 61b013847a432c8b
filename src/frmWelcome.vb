' Serves as the entry screen and decides between starting a new project or opening an existing
' project file. On load it opens the master database on the shared DAO workspace, creates the
' project work folder if needed, deletes the old report database and centres the form. The OK
' button either copies the base database to the report work path or lets the user pick a file,
' adds any missing columns to it, then shows the next form and hides this one. The
' fblnIsOkButtonClick flag ties these paths together: whenever the form is disposed while it is
' False, the application exit routine runs.
Partial Public Class frmWelcome
    Inherits FormBase
	''' <summary>
	''' Filled from the shared logo settings during Load and read by the two Paint handlers on every
	''' repaint.
	''' </summary>
	Dim fstrLogo1FilePath As String = String.Empty
	Dim fstrLogo2FilePath As String = String.Empty
	''' <summary>
	''' Read only by the Disposed handler, where True skips the application exit. btnOK_Click sets
	''' it to True and its error handlers leave it unchanged.
	''' </summary>
	Dim fblnIsOkButtonClick As Boolean = False
	Private Shared ReadOnly fstrMyClassName As String = "frmWelcome"

#Region "イベントハンドラ"

	''' <summary>
	''' Helpメニュー選択時のイベント処理
	''' </summary>
	''' <param name="sender">イベント発行元</param>
	''' <param name="e">イベント引数</param>
	Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, _
				ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
		OpenPopup_HelpAbout()
	End Sub

	''' <summary>
	''' Helpメニュー選択時のイベント処理
	''' </summary>
	''' <param name="sender">イベント発行元</param>
	''' <param name="e">イベント引数</param>
	Private Sub mnuHelpAbout_Popup(ByVal sender As Object, _
				ByVal e As System.EventArgs) Handles mnuHelpAbout.Popup
		OpenPopup_HelpAbout()
	End Sub

	''' <summary>
	''' Both the Click and Popup handlers of the help menu come here, so either one shows the same
	''' notice.
	''' </summary>
	Private Sub OpenPopup_HelpAbout()
		Dim _FmImportantPopup As frmImportantNotice = New frmImportantNotice()
		' ShowDialog blocks until the notice closes, so Dispose runs only after the user dismisses
		' it.
		_FmImportantPopup.ShowDialog(Me)
		_FmImportantPopup.Dispose()

	End Sub

	Private Sub picLogo1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picLogo1.Paint
		' The logo is stretched to the box size. If the file is missing, nothing is drawn and the
		' border is left as it is.
		If (System.IO.File.Exists(fstrLogo1FilePath)) Then
			' The bitmap is reloaded on every paint, and Using disposes it straight away so the
			' image file is not held open between paints.
			Using bmp As New System.Drawing.Bitmap(fstrLogo1FilePath)
				e.Graphics.DrawImage(bmp, 0, 0, picLogo1.Width, _
				picLogo1.Height)
			End Using
			picLogo1.BorderStyle = BorderStyle.Fixed3D
		End If

	End Sub
	''' <summary>
	''' Unlike the first logo, this one is drawn at its natural size and the box is resized to
	''' match. For example, a 120x40 image gives a 120x40 box.
	''' </summary>
	Private Sub picLogo2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picLogo2.Paint

		If (System.IO.File.Exists(fstrLogo2FilePath)) Then
			Using bmp As New System.Drawing.Bitmap(fstrLogo2FilePath)
				e.Graphics.DrawImage(bmp, 0, 0, bmp.Width, bmp.Height)
				picLogo2.Width = bmp.Width
				picLogo2.Height = bmp.Height
			End Using
		Else
			' With no file, the box shrinks to 1x1 so it takes up almost no space on the form.
			picLogo2.Width = 1
			picLogo2.Height = 1
		End If

	End Sub

	Private Sub frmWelcome_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Call LogCommon.WriteStartMethodLog(fstrMyClassName, "frmWelcome_Load")

		'画面部表示
		fblnIsOkButtonClick = False

		fstrLogo1FilePath = ProstrLogoFilePath1
		fstrLogo2FilePath = ProstrLogoFilePath2

		Dim strProcessName As String
		' Counts the running processes that share this process's name. UBound returns the last
		' index, so two matching processes give 1, which passes the test below.
		strProcessName = System.Diagnostics.Process.GetCurrentProcess.ProcessName
		Dim processes As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcessesByName(strProcessName)

		If (UBound(processes) > 0) Then
			fblnIsOkButtonClick = False

			' Because the flag is False, the Disposed handler calls ApplicationExitProc.
			Call Dispose()

		End If


		'基本MDBファイルの設定
		ProobjWS = DAODBEngine_definst.Workspaces.Item(0)

		' If the application path already ends with the separator, the file name is appended
		' directly; otherwise the separator is inserted first. Either way there is exactly one
		' separator between folder and file. IIf returns Object, hence ToString.
		Dim consPath As String = IIf(Microsoft.VisualBasic.Strings.Right(GetAppPath, 1) = ProstrPathSign, _
																	 GetAppPath & ProstrMasterDatabaseFile, GetAppPath & ProstrPathSign & _
																	 ProstrMasterDatabaseFile).ToString
		' btnOK_Click reopens this database if an earlier error cleared ProobjWS.
		ProobjDB = ProobjWS.OpenDatabase(consPath)

		'################################################
		Dim ProjectDirectory As Object

		'レポート出力用データベーステーブルのコメントを設定して、今のフォルダーのチェック
		Dim consFolderPath As String = IIf(Microsoft.VisualBasic.Strings.Right(GetAppPath, 1) = ProstrPathSign, GetAppPath & ProstrProjectDir, _
																					 GetAppPath & ProstrPathSign & ProstrProjectDir).ToString

		'プロジェクトワーク用ディレクトリが存在するか？
		If Dir(consFolderPath, FileAttribute.Directory) = "" Then
			'存在しない場合
			'プロジェクトワーク用ディレクトリ作成
			ProjectDirectory = CreateObject("Scripting.FileSystemObject") '後で使う事を前提にCreateObjに設定する
			'フォルダ作成
			ProjectDirectory.CreateFolder(consFolderPath)
			' Releases the late-bound FileSystemObject once the folder is created.
			ProjectDirectory = Nothing
		End If
		'レポート出力用データベースのファイルPath組み立て
		ProstrProject_Work = IIf(Microsoft.VisualBasic.Strings.Right(GetAppPath, 1) = ProstrPathSign, GetAppPath & ProstrReportDatabaseFile, _
																		GetAppPath & ProstrPathSign & ProstrReportDatabaseFile).ToString
		'古いレポートファイル削除
		On Error Resume Next
		' On Error Resume Next lets Kill pass silently when no old report file exists. The setting
		' stays active for the rest of this procedure.
		Kill(ProstrProject_Work)
		' 表示位置を中央にする
		Me.Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
		' Centres on the primary screen. For example, a 1920-wide screen and a 600-wide form give
		' Left 660.
		Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2

		'デフォルトの設定
		rdoFile1.Checked = True
		Call LogCommon.WriteEndMethodLog(fstrMyClassName, "frmWelcome_Load")
	End Sub


	''' <summary>
	''' 閉じるボタンが押されたとき
	''' </summary>
	Private Sub frmWelcome_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
		'フォーム閉じるボタン押されたとき
		fblnIsOkButtonClick = False
		Call Dispose()
	End Sub

	''' <summary>
	''' 終了ボタンがクリックされたとき
	''' </summary>
	Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
		'自分自身のフォーム題消す
		fblnIsOkButtonClick = False
		Call Dispose()
	End Sub

	''' <summary>
	''' Closing the form and the Exit button both dispose it with the flag False, so both end the
	''' application here.
	''' </summary>
	Private Sub frmWelcome_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
		'Welcomeフォーム消されたとき
		'アプリケーションの終了処理を行う
		If fblnIsOkButtonClick = False Then
			ApplicationExitProc()
		End If
	End Sub


	''' <summary>
	''' 次フォームへ遷移
	''' </summary>
	Private Sub OpenFormMicrowava()
		Dim wkFrmMicrowave As New frmMicrowave()
		' Passes this form to the next form. Hiding rather than disposing keeps this form alive
		' and stops the exit routine in the Disposed handler from running.
		wkFrmMicrowave.ProobjWelcomeForm = Me

		wkFrmMicrowave.Show()
		Me.Hide()
	End Sub

	''' <summary>
	''' OKボタンがクリックされた
	''' </summary>
	Private Sub btnOK_Click(ByVal sender As System.Object, _
													ByVal e As System.EventArgs) Handles btnOK.Click
		Call LogCommon.WriteStartMethodLog(fstrMyClassName, "btnOK_Click")
		' Set before any work, so that the Hide in OpenFormMicrowava and any later disposal do not
		' end the application.
		fblnIsOkButtonClick = True
		Dim consMethod As String = String.Empty
		Dim rc As BrineDorCommonDialog
		Dim strMsg As String
		Dim strProjectFiles As String
		Dim db As DAO.Database

		Try
			consMethod = ""
			' The catch blocks set ProobjWS to Nothing, so a retry after an error reopens the
			' master database here.
			If ProobjWS Is Nothing Then
				ProobjWS = DAODBEngine_definst.Workspaces.Item(0)
				ProobjDB = ProobjWS.OpenDatabase(IIf(Microsoft.VisualBasic.Strings.Right(GetAppPath, 1) = ProstrPathSign, _
					GetAppPath & ProstrMasterDatabaseFile, GetAppPath & ProstrPathSign & ProstrMasterDatabaseFile).ToString)
			End If

			ProstrProjectFile = ""


			'新プロジェクトファイル
			If rdoFile2.Checked Then
				ProstrProjectFile = ""

				' A new project starts as a copy of the base database at the report work path that
				' Load cleared.
				strProjectFiles = IIf(Microsoft.VisualBasic.Strings.Right(GetAppPath, 1) = ProstrPathSign, GetAppPath & ProstrBaseDatabaseFile, _
																			 GetAppPath & ProstrPathSign & ProstrBaseDatabaseFile).ToString

				'基本のデータベースをコピーする
				FileSystem.FileCopy(strProjectFiles, ProstrProject_Work)
			Else
				'既存プロジェクトファイル   
				consMethod = "Open"
				' consMethod was set to "Open" just before this, so any failure from here on is
				' reported as ERR002 instead of ERR001.
				rc = New BrineDorCommonDialog(True)
				Dim consExtensionFilter As String
				'拡張子を指定してファイルダイアログの設定
				consExtensionFilter = "Zentevia File(*" & ProstrDataFileExtension & ")|*" & _
							ProstrDataFileExtension
				rc.ProstrExtensionFilter = consExtensionFilter

				'拡張子を指定してファイルダイアログを開く
				ProstrRet = rc.FileOpenDlg

				' A blank result means the dialog was cancelled. The method then returns without
				' moving on, and the flag stays True.
				If IsBlank(ProstrRet) = False Then

					ProstrProjectFile = ProstrRet
					' Old files get missing columns added before use. A False result is raised as
					' an error so that it is reported as ERR002.
					If CheckProjectFiles(ProstrProjectFile) = False Then
						Throw New OriginalException("CheckProjectFiles: " & ProstrProjectFile)
					End If


					' Opening and closing the file checks that the workspace can open it. A
					' failure goes to the catch blocks and is reported as ERR002.
					db = ProobjWS.OpenDatabase(ProstrProjectFile)
					db.Close()
					db = Nothing


				Else
					Call LogCommon.WriteEndMethodLog(fstrMyClassName, "btnOK_Click")
					Exit Sub
				End If
			End If

			Call OpenFormMicrowava()
			Call LogCommon.WriteEndMethodLog(fstrMyClassName, "btnOK_Click")

		Catch ex As OriginalException
			' Both catch blocks pick the message from consMethod and reset the same shared state
			' in the same way.
			Select Case consMethod
				Case "Open"
					strMsg = MessageCommon.GetMessageString("ERR002")
				Case Else
					strMsg = MessageCommon.GetMessageString("ERR001")
			End Select

			MsgBox(strMsg, MsgBoxStyle.Critical, "error")

			db = Nothing
			' Clearing the workspace and database makes the next OK click reopen the master
			' database.
			ProobjWS = Nothing
			ProobjDB = Nothing
			consMethod = ""
			ProstrProjectFile = ""

			Call LogCommon.WriteErrLog(fstrMyClassName, "btnOK_Click", ex.Message, ex)
		Catch ex As Exception
			Select Case consMethod
				Case "Open"
					strMsg = MessageCommon.GetMessageString("ERR002")
				Case Else
					strMsg = MessageCommon.GetMessageString("ERR001")
			End Select

			MsgBox(strMsg, MsgBoxStyle.Critical, "error")

			db = Nothing
			ProobjWS = Nothing
			ProobjDB = Nothing
			consMethod = ""
			ProstrProjectFile = ""

			Call LogCommon.WriteErrLog(fstrMyClassName, "btnOK_Click", ex.Message, ex)

		End Try
	End Sub

	''' <summary>
	''' プロジェクトファイルの中の必要なテーブルないフィールドをチェックする
	''' </summary>
	''' <param name="ProjectFileName">プロジェクトファイル名称</param>
	Private Function CheckProjectFiles(ByVal ProjectFileName As String) As Boolean
		' Wraps the single name in a one-element array and hands it to the array overload.
		Dim strProjectFile() As String = {ProjectFileName}
		CheckProjectFiles = CheckProjectFiles(strProjectFile)
	End Function

	''' <summary>
	''' プロジェクトファイルの中の必要なテーブルないフィールドをチェックする(Update 2010/12/03)
	''' </summary>
	''' <param name="ProjectFileName">プロジェクトファイル名称</param>
	Private Function CheckProjectFiles(ByVal ProjectFileName As String()) As Boolean
		Dim db As DAO.Database
		Dim rsTPath As DAO.Recordset
		Dim rsWPrint1 As DAO.Recordset
		Dim rsWPrint2 As DAO.Recordset
		Dim rsWPrint3 As DAO.Recordset
		Dim rsWPrint4 As DAO.Recordset
		Dim rsWPrint5 As DAO.Recordset
		' Stays False unless every file in the array is processed without an unhandled error.
		CheckProjectFiles = False

		Try
			' For each file, six tables are probed by selecting TOTAL_Annual_3. Any failure of
			' that select is treated as a missing column: the column is added as DOUBLE and the
			' field list is refreshed.
			For i As Integer = 0 To ProjectFileName.Length - 1
				db = ProobjWS.OpenDatabase(ProjectFileName(i))
				Try
					rsTPath = db.OpenRecordset("SELECT TOTAL_Annual_3 FROM T_PATH", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
				Catch ex As Exception
					' If this ALTER fails too, for example because the table does not exist, the
					' outer catch makes the function return False.
					db.Execute("ALTER TABLE T_PATH ADD COLUMN TOTAL_Annual_3 DOUBLE")
					db.TableDefs.Item("T_PATH").Fields.Refresh()
				End Try
				Try
					rsWPrint1 = db.OpenRecordset("SELECT TOTAL_Annual_3 FROM W_PRINT1", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
				Catch ex As Exception
					db.Execute("ALTER TABLE W_PRINT1 ADD COLUMN TOTAL_Annual_3 DOUBLE")
					db.TableDefs.Item("W_PRINT1").Fields.Refresh()
				End Try
				Try
					rsWPrint2 = db.OpenRecordset("SELECT TOTAL_Annual_3 FROM W_PRINT2", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
				Catch ex As Exception
					db.Execute("ALTER TABLE W_PRINT2 ADD COLUMN TOTAL_Annual_3 DOUBLE")
					db.TableDefs.Item("W_PRINT2").Fields.Refresh()
				End Try
				Try
					rsWPrint3 = db.OpenRecordset("SELECT TOTAL_Annual_3 FROM W_PRINT3", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
				Catch ex As Exception
					db.Execute("ALTER TABLE W_PRINT3 ADD COLUMN TOTAL_Annual_3 DOUBLE")
					db.TableDefs.Item("W_PRINT3").Fields.Refresh()
				End Try
				Try
					rsWPrint4 = db.OpenRecordset("SELECT TOTAL_Annual_3 FROM W_PRINT4", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
				Catch ex As Exception
					db.Execute("ALTER TABLE W_PRINT4 ADD COLUMN TOTAL_Annual_3 DOUBLE")
					db.TableDefs.Item("W_PRINT4").Fields.Refresh()
				End Try
				Try
					rsWPrint5 = db.OpenRecordset("SELECT TOTAL_Annual_3 FROM W_PRINT5", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
				Catch ex As Exception
					db.Execute("ALTER TABLE W_PRINT5 ADD COLUMN TOTAL_Annual_3 DOUBLE")
					db.TableDefs.Item("W_PRINT5").Fields.Refresh()
				End Try
				db.Close()
				db = Nothing
			Next
			CheckProjectFiles = True
		Catch ex As Exception
			' Closes the database that was open when the failure happened, before reporting False.
			If db IsNot Nothing Then db.Close()
			CheckProjectFiles = False
		End Try
	End Function
#End Region

End Class
