' Event handlers for the microwave path form: loading fills the series and rain-zone lists and
' starts either a blank path or the project's first path, while changing tabs enables only that
' tab's frame groups and re-applies the stored combo indexes. The text of lblFlag holds the edit
' state ("F", "", "T" or "T+"), and the path combo, the close handler and lblFlag_Change all
' branch on it. Closing asks whether to save; saving may first create a project file from the
' template database and checks the station pair against T_PATH before the record is written. The
' welcome form is hidden on load and shown again once a close goes ahead, and W_AUTOFLAG stops the
' path and flag handlers from reacting.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Public Class frmMicrowave
	Inherits BrineDor.FormBase
	
	'************************************************************************************************
	'機能:         初期設定
	'対象画面:     フォーム全体
	'名称:         frmMicrowave_Load
	'引数:         送信側からのメッセージ、イベント情報
	'戻り値:
	'機能説明:     オブジェクト、変数を初期化する。「GLB_Project」からの呼び出し時、設定ファイルから
	'              プロジェクト読込
	'備考:
	'************************************************************************************************
	Private Sub frmMicrowave_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Any exception here is only logged, so the form still opens, possibly with empty lists or
		' data.
		Try
			
			'画面の表示位置を設定
			fobjWelcomeForm.Top = (Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
			' Both offsets centre a rectangle the size of this form on the primary screen; e.g. a
			' 1080-pixel-high screen and a 600-pixel form give Top = 240.
			fobjWelcomeForm.Left = (Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
			'初期画面の非表示
			fobjWelcomeForm.Hide()
			
			'SERIESコンボボックスの登録を行う
			Call SetSeriesList()
			
			'Rain-Zoneコンボボックスの登録を行う
			Call blnRain_Zone_Set()
			
			'Pathタブの選択
			tabMain.SelectedIndex = 0
			
			'ファイル制御
			If (ZenteviaCommon.ProstrProjectFile = "") Then
				'新規
				Call MicroWave_NEW_Data_Set()
			Else
				'既存
				Call MicroWave_Init_Data_Set(0, "WHERE Path_No >=", "ORDER BY Path_No")
			End If
			
		Catch ex As OriginalException
			LogCommon.WriteErrLog(fstrMyClassName, "frmMicrowave_Load", ex.Message, ex)
		Catch ex As Exception
			LogCommon.WriteErrLog(fstrMyClassName, "frmMicrowave_Load", ex.Message, ex)
		End Try
		
	End Sub
	
	
	'************************************************************************************************
	'機能:         フォーカス設定
	'対象画面:     フォーム全体
	'名称:         frmMicrowave_Activated
	'引数:         送信側からのメッセージ、イベント情報
	'戻り値:
	'機能説明:     初期画面よりファイル選択で呼び出された場合フォーカスをONにする
	'備考:
	'************************************************************************************************
	Private Sub frmMicrowave_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		' Focus moves to the tab control only when the welcome form's rdoFile1 option is checked.
		If fobjWelcomeForm.rdoFile1.Checked = True Then
			tabMain.Focus()
		End If
		
	End Sub
	
	
	'************************************************************************************************
	'機能:         次の画面への移行処理
	'対象画面:     フォーム全体
	'名称:         frmMicrowave_Closing
	'引数:         送信側からのメッセージ、イベント情報
	'戻り値:
	'機能説明:     更新されていない場合登録するか、中止するかの問い合わせを表示。
	'              中断の場合、キャンセル。
	'備考:
	'************************************************************************************************
	Private Sub frmMicrowave_Closing(ByVal eventSender As Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
		' Runs as the form closes; setting eventArgs.Cancel keeps it open, and the welcome form is
		' shown again only when the close goes ahead.
		Dim intRetCode As Short
		Dim strMsg As String
		Dim objROFC As BrineDorCommonDialog = Nothing
		Dim strExtensionFilter As String
		Dim strInitialDirectory As String
		Dim strBaseDBFile As String
		Dim blnFileSave As Boolean
		Dim intPath_No As Integer
		Dim strSQL As String
		
		Dim objDB As DAO.Database = Nothing
		Dim objQD As DAO.QueryDef = Nothing
		Dim objRS As DAO.Recordset = Nothing
		Try
			'----------------------------
			'Dataの更新有無確認
			'----------------------------
			If (lblFlag.Text <> "F") Then
				strMsg = MessageCommon.GetMessageString("CHK002")
				' MsgBoxStyle.AbortRetryIgnore (2) Or MsgBoxStyle.OkCancel (1) gives 3, the
				' YesNoCancel style, so the answer is compared with Yes and Cancel. No skips
				' saving but still lets the form close.
				intRetCode = MsgBox(strMsg, MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, ZenteviaCommon.ProstrDialogTitleConfirmation)
				strMsg = String.Empty
				
				If (intRetCode = MsgBoxResult.Yes) Then
					'----------------------------
					'プロジェクト名入力チェック
					'----------------------------
					If (lblFlag.Text = "") Then
						If (txtProjectName.Text = "") Then
							strMsg = MessageCommon.GetMessageString("ERR007")
							MsgBox(strMsg, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleInputError)
						Else
							strMsg = MessageCommon.GetMessageString("ERR008")
							MsgBox(strMsg, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleInputError)
						End If
						strMsg = String.Empty
						eventArgs.Cancel = True
						Exit Sub
					End If
					
					
					' With no project file yet, the user picks a save path, and the template
					' database is copied there to become the new project file.
					If (ZenteviaCommon.ProstrProjectFile = "") Then
						objROFC = New BrineDorCommonDialog(False)
						strExtensionFilter = "Zentevia File(*" & ZenteviaCommon.ProstrDataFileExtension & ")|*" & ZenteviaCommon.ProstrDataFileExtension
						' A path separator is added only when the application path lacks a
						' trailing one, so the folder is never joined with a doubled separator.
						strInitialDirectory = IIf(Strings.Right(Common.GetAppPath(), 1) = ZenteviaCommon.ProstrPathSign, Common.GetAppPath() & ZenteviaCommon.ProstrProjectDir, Common.GetAppPath() & ZenteviaCommon.ProstrPathSign & ZenteviaCommon.ProstrProjectDir).ToString
						objROFC.ProstrExtensionFilter = strExtensionFilter
						objROFC.ProstrInitialDirectory = strInitialDirectory
						objROFC.ProstrInitialFile = txtProjectName.Text & ZenteviaCommon.ProstrDataFileExtension
						ZenteviaCommon.ProstrRet = objROFC.FileSaveDlg
						objROFC = Nothing
						
						'入力がない場合
						If Common.IsBlank(ZenteviaCommon.ProstrRet) Then
							eventArgs.Cancel = True
							Exit Sub
						End If
						
						'指定名称に拡張子がついていない場合追加
						If (Strings.Right(ZenteviaCommon.ProstrRet, Len(ZenteviaCommon.ProstrDataFileExtension)) <> ZenteviaCommon.ProstrDataFileExtension) Then
							ZenteviaCommon.ProstrRet = ZenteviaCommon.ProstrRet & ZenteviaCommon.ProstrDataFileExtension
						End If
						
						'----------------------------
						'ファイル退避及びテンプレートDBコピー
						'----------------------------
						strBaseDBFile = IIf(Strings.Right(Common.GetAppPath(), 1) = ZenteviaCommon.ProstrPathSign, Common.GetAppPath() & ZenteviaCommon.ProstrBaseDatabaseFile, Common.GetAppPath() & ZenteviaCommon.ProstrPathSign & ZenteviaCommon.ProstrBaseDatabaseFile).ToString
						' The template database must exist at the application path; a failed copy
						' lands in the catch blocks, which cancel the close.
						FileCopy(strBaseDBFile, ZenteviaCommon.ProstrRet)
						'----------------------------
						'制御変数設定
						'----------------------------
						ZenteviaCommon.ProstrProjectFile = ZenteviaCommon.ProstrRet
						'----------------------------
						'----------------------------
						blnFileSave = True
						'----------------------------
						'リターン区分指定
						'----------------------------
						intPath_No = 0
					Else
						'----------------------------
						'重複レコードチェック
						'----------------------------
						strSQL = "PARAMETERS pStationA Text (255), pStationB Text (255);"
						strSQL = strSQL & " SELECT * FROM T_PATH"
						strSQL = strSQL & " WHERE StationA = [pStationA] AND"
						strSQL = strSQL & " StationB = [pStationB]"
						
						objDB = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)
						objQD = objDB.CreateQueryDef("")
						objQD.SQL = strSQL
						objQD.Parameters("pStationA").Value = txtStation_0.Text
						objQD.Parameters("pStationB").Value = txtStation_1.Text
						objRS = objQD.OpenRecordset()
						' No match means this station pair is new; the user confirms adding it
						' (CHK003), and answering No closes the query and database and cancels the
						' close.
						If objRS.EOF Then
							objRS.Close()
							objRS = Nothing
							
							strMsg = MessageCommon.GetMessageString("CHK003", txtStation_0.Text, txtStation_1.Text)
							If (MsgBox(strMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.No) Then
								objQD.Close()
								objDB.Close()
								eventArgs.Cancel = True
								Exit Sub
							End If
							
							' The new path number is one more than the largest stored, e.g. a
							' maximum of 4 gives 5; a blank result (no rows) starts numbering at
							' 0.
							strSQL = "SELECT MAX(Path_No) FROM T_PATH"
							objQD.SQL = strSQL
							objRS = objQD.OpenRecordset()
							If Common.IsBlank(objRS.Fields(0).Value) Then
								intPath_No = 0
							Else
								intPath_No = CInt(objRS.Fields(0).Value) + 1
							End If
							
							'Ver1.1 2011/04/20 INSERT START 障害No.XI-1
							objRS.Close()
							objQD.Close()
							objDB.Close()
							'Ver1.1 2011/04/20 INSERT END 障害No.XI-1
							
							blnFileSave = True
						Else
							' A match was found. CHK006 asks before overwriting it when the shown
							' path has a different number, or when it has no number yet; a
							' matching number saves without asking.
							If IsNumeric(lblPathNo.Text) Then
								If (CInt(objRS.Fields("Path_No").Value) <> CInt(lblPathNo.Text)) Then
									strMsg = MessageCommon.GetMessageString("CHK006", txtStation_0.Text, txtStation_1.Text, Str(objRS.Fields("Path_No").Value))
									If (MsgBox(strMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.No) Then
										objRS.Close()
										objQD.Close()
										objDB.Close()
										eventArgs.Cancel = True
										Exit Sub
									End If
								End If
							Else
								strMsg = MessageCommon.GetMessageString("CHK006", txtStation_0.Text, txtStation_1.Text, Str(objRS.Fields("Path_No").Value))
								If (MsgBox(strMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.No) Then
									objRS.Close()
									objQD.Close()
									objDB.Close()
									eventArgs.Cancel = True
									Exit Sub
								End If
							End If
							
							'----------------------------
							'リターン区分指定
							'----------------------------
							intPath_No = objRS.Fields("Path_No").Value
							
							objRS.Close()
							objQD.Close()
							objDB.Close()
							
							blnFileSave = False
						End If
					End If
					
					' Every branch that reaches here has already closed the recordset, query and
					' database; only the references are cleared.
					objRS = Nothing
					objQD = Nothing
					objDB = Nothing
					
					'----------------------------
					' データ更新
					'----------------------------
					Call ZenteviaCommon.pblnResult_Set(Me)
					
					'----------------------------
					'レコード作成
					'----------------------------
					Call ZenteviaCommon.GLB_Record_Creation(Me, intPath_No, blnFileSave)
					
					'----------------------------
					'プロジェクトテーブル更新処理
					'----------------------------
					Call ZenteviaCommon.GLB_Project_INS(Me)
				ElseIf (intRetCode = MsgBoxResult.Cancel) Then
					' Cancel keeps the form open and unchanged, with nothing saved.
					eventArgs.Cancel = True
					Exit Sub
				End If
			End If
			
			'------------------------------------
			'閉じる前処理が成功した場合、ウィンドウ表示
			'------------------------------------
			fobjWelcomeForm.Show()
			
		Catch ex As OriginalException
			' After an exception the error is shown and the close is cancelled, so the data stays
			' on screen. The DAO references are only released here, not closed.
			objRS = Nothing
			objQD = Nothing
			objDB = Nothing
			MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
			LogCommon.WriteErrLog(fstrMyClassName, "frmMicrowave_Closing", ex.Message, ex)
			eventArgs.Cancel = True
		Catch ex As Exception
			' Handled the same way as the exception above: references cleared, the error shown and
			' logged, and the close cancelled.
			objRS = Nothing
			objQD = Nothing
			objDB = Nothing
			MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
			LogCommon.WriteErrLog(fstrMyClassName, "frmMicrowave_Closing", ex.Message, ex)
			eventArgs.Cancel = True
		End Try
		
	End Sub
	
	
	
	'************************************************************************************************
	'機能:        表示Path変更処理
	'対象画面:    cmbPath
	'名称:        cmbPath_SelectedIndexChanged
	'引数:        送信側からのメッセージ、イベント情報
	'戻り値:
	'機能説明:    選択されたコンボボックスのPath_Noの情報でディスプレイに表示する。
	'備考:
	'************************************************************************************************
	Private Sub cmbPath_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPath.SelectedIndexChanged
		' The body runs only while IsInitialized is True.
		If IsInitialized Then
			Dim iPath_No As Short
			Dim strMsg As String
			
			
			Try
				
				strMsg = String.Empty
				
				'AUTOFLGON時は何もしない
				If W_AUTOFLAG Then
					' W_AUTOFLAG is set during automatic updates, so selection changes made then
					' do not reload data.
					Exit Sub
				End If
				
				'インデックス設定時は処理を行う
				If cmbPath.SelectedIndex < 0 Then
					' An index of -1, as set by cmdPath_LISTTEXT_CHANGE when no path number is
					' shown, is ignored.
					Exit Sub
				End If
				
				'同一Path_Noの場合は終了
				If IsNumeric(lblPathNo.Text) Then
					' The first four characters of each combo item hold the path number, padded on
					' the left; e.g. "  12..." trims to 12. Reselecting the shown path does
					' nothing, which also stops the re-entry caused by cmdPath_LISTTEXT_CHANGE.
					If CInt(Strings.LTrim(Strings.Left(cmbPath.Text, 4))) = CInt(lblPathNo.Text) Then
						Exit Sub
					End If
				End If
				
				'----------------------------
				'データ更新
				'----------------------------
				If lblFlag.Text <> "F" Then
					' Current screen values are gathered before leaving the path, except in state
					' "F".
					Call ZenteviaCommon.pblnResult_Set(Me)
				End If
				
				'選択したアイテムのPath_No取得
				'Ver1.1 2011/04/29 INSERT START 最終列での不具合
				iPath_No = CShort(Trim(Strings.Left(VB6.GetItemString(cmbPath, cmbPath.SelectedIndex), 4)))
				'Ver1.1 2011/04/29 INSERT END   最終列での不具合
				
				'----------------------------
				'フラグがT+の時動作
				'----------------------------
				If lblFlag.Text = "T+" Then
					' In state "T+" the current path is saved first; a negative result puts the
					' combo back on the shown path and the new path is not loaded.
					If (ZenteviaCommon.GLB_Data_Save(Me, 0, ePreservationBasis.SelectingPath) < 0) Then
						cmdPath_LISTTEXT_CHANGE()
						Exit Sub
					End If
					
					' Loads only the selected path (Path_No equal to it), replacing the screen
					' contents.
					Call MicroWave_Init_Data_Set(iPath_No, "WHERE Path_No =", "ORDER BY Path_No DESC")
					Exit Sub
				End If
				
				'----------------------------
				'フラグが、データがない場合
				'----------------------------
				If lblFlag.Text = "" Then
					' Empty flag means incomplete input that cannot be saved; the message asks
					' whether to leave it, and Yes loads the new path and discards the edits.
					If txtProjectName.Text = "" Then
						strMsg = MessageCommon.GetMessageString("ERR007") & MessageCommon.GetMessageString("ERR009")
						If MsgBox(strMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
							Call MicroWave_Init_Data_Set(iPath_No, "WHERE Path_No =", "ORDER BY Path_No DESC")
						Else
							' Declining returns the combo to the shown path, and the handler then
							' exits at the same-number check when it runs again.
							cmdPath_LISTTEXT_CHANGE()
							Exit Sub
						End If
					Else
						strMsg = MessageCommon.GetMessageString("ERR008") & MessageCommon.GetMessageString("ERR009")
						If MsgBox(strMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
							Call MicroWave_Init_Data_Set(iPath_No, "WHERE Path_No =", "ORDER BY Path_No DESC")
						Else
							cmdPath_LISTTEXT_CHANGE()
							Exit Sub
						End If
					End If
					Exit Sub
				End If
				
				'----------------------------
				'フラグがランク出力の場合
				'----------------------------
				Call MicroWave_Init_Data_Set(iPath_No, "WHERE Path_No =", "ORDER BY Path_No DESC")
				
			Catch ex As OriginalException
				LogCommon.WriteErrLog(fstrMyClassName, "cmbPath_SelectedIndexChanged", ex.Message, ex)
			Catch ex As Exception
				LogCommon.WriteErrLog(fstrMyClassName, "cmbPath_SelectedIndexChanged", ex.Message, ex)
			End Try
		End If
	End Sub
	
	''' <summary>
	''' Puts the combo selection back on the path number in lblPathNo. Every item is checked and the
	''' last one whose leading number matches is selected, so with no match the selection is left as
	''' it is.
	''' </summary>
	Private Sub cmdPath_LISTTEXT_CHANGE()

		If IsNumeric(lblPathNo.Text) Then
			Dim nIdx As Short
			For nIdx = 0 To cmbPath.Items.Count - 1
				' AndAlso keeps CInt from running on items whose first four characters are not
				' numeric.
				If IsNumeric(Strings.LTrim(Strings.Left(VB6.GetItemString(cmbPath, nIdx), 4))) AndAlso CInt(Strings.LTrim(Strings.Left(VB6.GetItemString(cmbPath, nIdx), 4))) = CInt(lblPathNo.Text) Then
					cmbPath.SelectedIndex = nIdx
				End If
			Next 
		Else
			' A non-numeric lblPathNo means no path is shown, so the selection is cleared.
			cmbPath.SelectedIndex = -1
		End If

	End Sub
	
	'************************************************************************************************
	'機能:         XPIC設定
	'対象画面:     フォーム全体
	'名称:         cmbCapacity_Leave
	'引数:         送信側からのメッセージ、イベント情報
	'戻り値:
	'機能説明:     Capacityによって画面の色を変更
	'備考:
	'************************************************************************************************
	Private Sub cmbCapacity_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbCapacity.Leave
		If IsInitialized Then
			' XPIC settings are re-applied each time focus leaves the capacity combo, once the
			' form is initialized.
			Call txtXPIC_Setting()
		End If
	End Sub
	
	'************************************************************************************************
	'機能:         Sheet変更
	'対象画面:     フォーム全体
	'名称:         tabMain_SelectedIndexChanged
	'引数:         送信側からのメッセージ、イベント情報
	'戻り値:
	'機能説明:     選択されたSheetを表示し他を非表示	  現在のTabが設定(保持)する
	'備考:
	'************************************************************************************************
	Private Sub tabMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabMain.SelectedIndexChanged
		If IsInitialized Then
			Static pintBeforeIndex As Short = tabMain.SelectedIndex
			
			'----------------------------
			'データ更新
			'----------------------------
			If lblFlag.Text <> "F" Then
				' Screen values are gathered before the tab changes, except in state "F".
				Call ZenteviaCommon.pblnResult_Set(Me)
			End If
			
			'Series.IndexとFlag別Index設定
			If cmbSeries.SelectedIndex <> fintCmbSeriesIndex Then
				cmbSeries.SelectedIndex = fintCmbSeriesIndex
			End If
			'Rain-Zone.IndexとFlag別Index
			If cmbRF.SelectedIndex <> fintCmbRF Then
				cmbRF.SelectedIndex = fintCmbRF
			End If
			'Capacity.IndexとFlag別Index
			If cmbCapacity.SelectedIndex <> fintCmbCapacity Then
				cmbCapacity.SelectedIndex = fintCmbCapacity
			End If
			'Ver6.0 2月対応 START
			'Modulation.IndexとFlag別Index
			If cmbModulation.SelectedIndex <> fintCmbModulation Then
				cmbModulation.SelectedIndex = fintCmbModulation
			End If
			'Ver6.0 2月対応 END
			
			Select Case tabMain.SelectedIndex
				'------------------------
				'Pathタブ
				'------------------------
				Case 0
					'Savedによってコンボボックスの設定をEnable及びDisableにする。
					fraBigFrame_0.Enabled = True
					fraBigFrame_1.Enabled = True
					fraBigFrame_2.Enabled = True
					fraBigFrame_3.Enabled = True
					
					fraBigFrame_4.Enabled = False
					fraBigFrame_5.Enabled = False
					fraBigFrame_6.Enabled = False
					fraBigFrame_7.Enabled = False
					fraBigFrame_8.Enabled = False
					fraBigFrame_9.Enabled = False
					fraBigFrame_10.Enabled = False
					fraBigFrame_11.Enabled = False
					fraBigFrame_12.Enabled = False
					fraBigFrame_13.Enabled = False
					fraBigFrame_14.Enabled = False
					fraBigFrame_15.Enabled = False
					fraBigFrame_16.Enabled = False
					'------------------------
					'Feederタブ
					'------------------------
				Case 1
					'Savedによってコンボボックスの設定をEnable及びDisableにする。
					fraBigFrame_0.Enabled = False
					fraBigFrame_1.Enabled = False
					fraBigFrame_2.Enabled = False
					fraBigFrame_3.Enabled = False
					
					fraBigFrame_4.Enabled = True
					fraBigFrame_5.Enabled = True
					fraBigFrame_6.Enabled = True
					fraBigFrame_7.Enabled = False
					fraBigFrame_8.Enabled = False
					fraBigFrame_9.Enabled = False
					fraBigFrame_10.Enabled = False
					fraBigFrame_11.Enabled = False
					fraBigFrame_12.Enabled = False
					fraBigFrame_13.Enabled = False
					fraBigFrame_14.Enabled = False
					fraBigFrame_15.Enabled = False
					fraBigFrame_16.Enabled = False
					'------------------------
					'BWタブ
					'------------------------
				Case 2
					'Savedによってコンボボックスの設定をEnable及びDisableにする。
					fraBigFrame_0.Enabled = False
					fraBigFrame_1.Enabled = False
					fraBigFrame_2.Enabled = False
					fraBigFrame_3.Enabled = False
					
					fraBigFrame_4.Enabled = False
					fraBigFrame_5.Enabled = False
					fraBigFrame_6.Enabled = False
					'Ver2.0 2011/12/12 BW Start
					fraBigFrame_7.Enabled = True
					fraBigFrame_8.Enabled = True
					fraBigFrame_9.Enabled = True
					'Ver2.0 2011/12/12 BW End
					fraBigFrame_10.Enabled = False
					fraBigFrame_11.Enabled = False
					fraBigFrame_12.Enabled = False
					fraBigFrame_13.Enabled = False
					fraBigFrame_14.Enabled = False
					fraBigFrame_15.Enabled = False
					'Ver2.0 2011/12/12 BW Start
					fraBigFrame_16.Enabled = True
					'Ver2.0 2011/12/12 BW End
					'------------------------
					'Result1タブ
					'------------------------
				Case 3
					'Savedによってコンボボックスの設定をEnable及びDisableにする。
					fraBigFrame_0.Enabled = False
					fraBigFrame_1.Enabled = False
					fraBigFrame_2.Enabled = False
					fraBigFrame_3.Enabled = False
					
					fraBigFrame_4.Enabled = False
					fraBigFrame_5.Enabled = False
					fraBigFrame_6.Enabled = False
					fraBigFrame_7.Enabled = False
					fraBigFrame_8.Enabled = False
					fraBigFrame_9.Enabled = False
					
					fraBigFrame_10.Enabled = True
					fraBigFrame_11.Enabled = True
					
					fraBigFrame_12.Enabled = False
					fraBigFrame_13.Enabled = False
					fraBigFrame_14.Enabled = False
					fraBigFrame_15.Enabled = False
					fraBigFrame_16.Enabled = False
					
					' TX options on the Result1 tab depend on the selected series key. Some series
					' force TX 0 and disable 1 and 2; the Mx series enables 1 only; the compact
					' NEO series disables 1 and 2 without selecting 0. A series not listed leaves
					' the options as they are.
					If cmbSeries.SelectedIndex <> -1 Then
						If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then
							optTX_1.Enabled = True
							optTX_2.Enabled = True
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then
							optTX_1.Enabled = True
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
							optTX_1.Enabled = True
							optTX_2.Enabled = True
							' When 1 and 2 are both allowed but neither is checked, TX 0 is
							' checked so one option is always chosen.
							If (Not (optTX_1.Checked) And Not (optTX_2.Checked)) Then
								optTX_0.Checked = True
							End If
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
							optTX_0.Checked = True
							optTX_1.Enabled = False
							optTX_2.Enabled = False
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then
							optTX_1.Enabled = True
							optTX_2.Enabled = True
							If (Not (optTX_1.Checked) And Not (optTX_2.Checked)) Then
								optTX_0.Checked = True
							End If
							'Ver2.0 2012/03/xx Series.12 KIT240追加 START
						ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then
							optTX_1.Enabled = True
							optTX_2.Enabled = True
							If (Not (optTX_1.Checked) And Not (optTX_2.Checked)) Then
								optTX_0.Checked = True
							End If
							'Ver2.0 2012/03/xx Series.12 KIT240追加 END
						End If
					End If
					'------------------------
					'Result2タブ
					'------------------------
				Case 4
					'Savedによってコンボボックスの設定をEnable及びDisableにする。
					fraBigFrame_0.Enabled = False
					fraBigFrame_1.Enabled = False
					fraBigFrame_2.Enabled = False
					fraBigFrame_3.Enabled = False
					
					fraBigFrame_4.Enabled = False
					fraBigFrame_5.Enabled = False
					fraBigFrame_6.Enabled = False
					fraBigFrame_7.Enabled = False
					fraBigFrame_8.Enabled = False
					fraBigFrame_9.Enabled = False
					fraBigFrame_10.Enabled = False
					fraBigFrame_11.Enabled = False
					
					fraBigFrame_12.Enabled = True
					fraBigFrame_13.Enabled = True
					fraBigFrame_14.Enabled = True
					fraBigFrame_15.Enabled = True
					fraBigFrame_16.Enabled = False
					
			End Select
			pintBeforeIndex = tabMain.SelectedIndex
			
		End If
	End Sub
	
	'************************************************************************************************
	'機能:         表示フラグチェンジ処理
	'対象画面:     lblFlag
	'名称:         lblFlag_Change()
	'引数:
	'戻り値:
	'機能説明:     フラッグの状態により、状態制御を行う
	'備考:
	'************************************************************************************************
	Private Sub lblFlag_Change()
		
		'AUTOFLGON時は何もしない
		If W_AUTOFLAG Then
			Exit Sub
		End If
		
		' Settles the edit state. "T" becomes "" when station 0, station 1 or the project name is
		' empty, and "T+" otherwise; the recursive call then applies the new state's buttons.
		If (lblFlag.Text = "T") Then
			If (txtStation_0.Text = "") Or (txtStation_1.Text = "") Or (txtProjectName.Text = "") Then
				lblFlag.Text = ""
				Call lblFlag_Change()
			Else
				If IsNumeric(lblPathNo.Text) Then
					' Button 2 is enabled only when a path number is shown; button 3 needs only
					' the three required fields.
					cmdButton_2.Enabled = True
				End If
				cmdButton_3.Enabled = True
				lblFlag.Text = "T+"
				' With "T+" the recursive call matches no branch and returns, so the recursion
				' stops after one level.
				Call lblFlag_Change()
			End If
		ElseIf (lblFlag.Text = "F") Then
			cmdButton_2.Enabled = False
			cmdButton_3.Enabled = False
		ElseIf (lblFlag.Text = "") Then
			' Both "F" and an empty flag disable buttons 2 and 3.
			cmdButton_2.Enabled = False
			cmdButton_3.Enabled = False
		End If
		
	End Sub
	
End Class
