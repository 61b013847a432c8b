' Routes each cmdButton_N click through one index-driven handler that prints, saves, moves between
' paths, deletes a path, exports, opens map windows or closes the form. Moving between paths
' depends on lblFlag: "T+" saves before moving, an empty flag asks the user first, and any other
' value moves directly. After index 2 or 3, the path combo is rebuilt from T_PATH and reselected
' by path number. OpenMapForm keeps one map window alive across clicks. The RX and txtCrossPol
' handlers validate input, and the txtCrossPol handler also derives the shared XPDo value.
' CountNine turns the text of txtOutage_4R into a count of nines for a heading label.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmMicrowave
	Inherits FormBase

	' ----------------------------------------------------------------
	'
	' 定数・変数の宣言
	'
	' ----------------------------------------------------------------



	' Message


	' ----------------------------------------------------------------
	'
	' 関数定義
	'
	' ----------------------------------------------------------------

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_Click<intIndex>
	'
	'   Parameter       : intIndex
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_Click(ByVal intIndex As Short)

		' intIndex is the button number 0 to 10 forwarded by the cmdButton_N handlers; an index
		' outside that range matches no case, so only the pblnResult_Set call runs.
		Dim strMapPath As String = String.Empty      '地図ファイルパス
		Dim i As Short
		Dim j, intRet As Short
		Dim strMessage, strSQL As String

		' The DAO objects are opened only in case 6 and in the path-list refresh below. Both catch
		' blocks close whichever of them is still set, so each is set to Nothing after a normal
		' close to keep it from being closed a second time.
		Dim objDB As DAO.Database
		Dim objQD As DAO.QueryDef
		Dim objRD As DAO.Recordset

		Dim objPrintForm As frmPrintPreview
		Dim objDataExportForm As frmDataExport

		Try
			' Select Data --> Do NOT Call a pblnResut_Set(Msring Flad Off)
			If Me.lblFlag.Text <> "F" Then
				' This runs before every index, including 9, which closes the form. It is skipped
				' only when lblFlag is exactly "F", the value cases 2, 3 and 5 assign after
				' saving.
				Call BrineDor.ZenteviaCommon.pblnResult_Set(Me)      ' Print Message & Message Flag Set
			End If

			Select Case intIndex
				Case 0
					' The cursor is switched before the preview opens; ShowDialog blocks until the
					' preview closes, and ProfrmMainForm hands it a reference to this form.
					ChangeMouseCursor(True)
					objPrintForm = New frmPrintPreview
					objPrintForm.ProfrmMainForm = Me
					objPrintForm.ShowInTaskbar = False
					objPrintForm.ShowDialog(Me)

				Case 1
					If Me.cmbPath.Items.Count > 0 Then
						' j becomes one more than the number at the start of the last combo item:
						' an item "  12 ..." gives Left 4 "  12", then Trim "12", so j = 13. A
						' non-numeric prefix makes CShort throw, which lands in the generic catch.
						j = CShort(VB.Trim(VB.Left(VB.Compatibility.VB6.Support.GetItemString(Me.cmbPath, Me.cmbPath.Items.Count - 1), 4))) + 1
					Else
						j = 1
					End If
					' With flag "T+", the current data is saved as a new path first; a negative
					' result from GLB_Data_Save aborts, so the form is not reloaded after a failed
					' save.
					If Me.lblFlag.Text = "T+" Then
						intRet = BrineDor.ZenteviaCommon.GLB_Data_Save(Me, 0, ePreservationBasis.NewPath)
						If intRet < 0 Then
							Exit Sub
						End If
						Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
					ElseIf Me.lblFlag.Text = "" Then
						' With an empty flag, the user confirms before moving. The prompt starts
						' with ERR007 when the project name is empty and ERR008 otherwise, both
						' followed by ERR009; answering No leaves the form as it is.
						If Me.txtProjectName.Text = "" Then
							strMessage = MessageCommon.GetMessageString("ERR007")
							strMessage = strMessage & MessageCommon.GetMessageString("ERR009")
							If MsgBox(strMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BrineDor.ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
								' With no project file name there is no database to load path j
								' from, so a blank new path is set up instead.
								If BrineDor.ZenteviaCommon.ProstrProjectFile = "" Then
									Call MicroWave_NEW_Data_Set()
								Else
									Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
								End If
							Else
								Exit Sub
							End If
							strMessage = ""
						Else
							strMessage = MessageCommon.GetMessageString("ERR008")
							strMessage = strMessage & MessageCommon.GetMessageString("ERR009")
							If MsgBox(strMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BrineDor.ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
								If BrineDor.ZenteviaCommon.ProstrProjectFile = "" Then
									Call MicroWave_NEW_Data_Set()
								Else
									Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
								End If
							Else
								Exit Sub
							End If
							strMessage = ""
						End If
					Else
						' Any other flag value, such as "F", moves without saving or asking.
						If BrineDor.ZenteviaCommon.ProstrProjectFile = "" Then
							Call MicroWave_NEW_Data_Set()
						Else
							Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
						End If
					End If

				' Cases 2 and 3 differ only in the second argument to GLB_Data_Save (1 versus 0).
				' After a successful save, lblFlag is forced to "F" and lblFlag_Change is applied,
				' and the path combo is rebuilt after the Select.
				Case 2
					' Change Unit System : DataSave --> Recal --> DataOpen(No Save)
					' Data Save
					intRet = BrineDor.ZenteviaCommon.GLB_Data_Save(Me, 1, 0)
					If intRet < 0 Then
						Exit Sub
					End If
					Me.lblFlag.Text = "F"
					lblFlag_Change()

				Case 3
					' Change Unit System : DataSave --> Recal --> DataOpen(No Save)
					' Data Save
					intRet = BrineDor.ZenteviaCommon.GLB_Data_Save(Me, 0, 0)
					If intRet < 0 Then
						Exit Sub
					End If
					Me.lblFlag.Text = "F"
					lblFlag_Change()

				Case 4
					' j is the current path number when lblPathNo is numeric, else one past the
					' last combo entry; if neither holds, j keeps its initial value 0.
					If IsNumeric(Me.lblPathNo.Text) Then
						j = CShort(Me.lblPathNo.Text)
					ElseIf Me.cmbPath.Items.Count > 0 Then
						j = CShort(VB.Trim(VB.Left(VB.Compatibility.VB6.Support.GetItemString(Me.cmbPath, Me.cmbPath.Items.Count - 1), 4))) + 1
					End If

					' The flag handling matches case 1, but the save uses PreviousRecord and the
					' reload is given "<" with a descending sort, the mirror of case 5.
					If Me.lblFlag.Text = "T+" Then
						intRet = BrineDor.ZenteviaCommon.GLB_Data_Save(Me, 0, ePreservationBasis.PreviousRecord)
						If intRet < 0 Then
							Exit Sub
						End If
						Call MicroWave_Init_Data_Set(j, "WHERE Path_No <", "ORDER BY Path_No DESC")
					ElseIf Me.lblFlag.Text = "" Then
						' Unlike cases 1 and 5, confirming here always reloads path data, with no
						' check of the project file name.
						If Me.txtProjectName.Text = "" Then
							strMessage = MessageCommon.GetMessageString("ERR007")
							strMessage = strMessage & MessageCommon.GetMessageString("ERR009")
							If MsgBox(strMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BrineDor.ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
								Call MicroWave_Init_Data_Set(j, "WHERE Path_No <", "ORDER BY Path_No DESC")
							Else
								Exit Sub
							End If
							strMessage = ""
						Else
							strMessage = MessageCommon.GetMessageString("ERR008")
							strMessage = strMessage & MessageCommon.GetMessageString("ERR009")
							If MsgBox(strMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BrineDor.ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
								Call MicroWave_Init_Data_Set(j, "WHERE Path_No <", "ORDER BY Path_No DESC")
							Else
								Exit Sub
							End If
							strMessage = ""
						End If
					Else
						Call MicroWave_Init_Data_Set(j, "WHERE Path_No <", "ORDER BY Path_No DESC")
					End If

					' After the reload, the combo selections are taken from the fintCmb* fields.
					' For a "NEW" path only the series combo is cleared, leaving RF, capacity and
					' modulation unchanged.
					If Me.lblPathNo.Text = "NEW" Then
						Me.cmbSeries.SelectedIndex = -1
					Else
						Me.cmbSeries.SelectedIndex = fintCmbSeriesIndex
						Me.cmbRF.SelectedIndex = fintCmbRF
						Me.cmbCapacity.SelectedIndex = fintCmbCapacity
						Me.cmbModulation.SelectedIndex = fintCmbModulation
					End If

				Case 5
					' Unlike case 4, j falls back to 1 when the combo is empty.
					If IsNumeric(Me.lblPathNo.Text) Then
						j = CShort(Me.lblPathNo.Text)
					ElseIf Me.cmbPath.Items.Count > 0 Then
						j = CShort(VB.Trim(VB.Left(VB.Compatibility.VB6.Support.GetItemString(Me.cmbPath, Me.cmbPath.Items.Count - 1), 4))) + 1
					Else
						j = 1
					End If

					' The save uses LaterRecords, and the reload pairs ">" with an ascending sort.
					' When no project file name is set, the blank new path also sets lblFlag to
					' "F" and applies lblFlag_Change, which case 1 does not do.
					If Me.lblFlag.Text = "T+" Then
						intRet = BrineDor.ZenteviaCommon.GLB_Data_Save(Me, 0, ePreservationBasis.LaterRecords)
						If intRet < 0 Then
							Exit Sub
						End If
						Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
					ElseIf Me.lblFlag.Text = "" Then
						If Me.txtProjectName.Text = "" Then
							strMessage = MessageCommon.GetMessageString("ERR007")
							strMessage = strMessage & MessageCommon.GetMessageString("ERR009")
							If MsgBox(strMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BrineDor.ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
								If BrineDor.ZenteviaCommon.ProstrProjectFile = "" Then
									Call MicroWave_NEW_Data_Set()
									Me.lblFlag.Text = "F"
									lblFlag_Change()
								Else
									Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
								End If
							Else
								Exit Sub
							End If
							strMessage = ""
						Else
							strMessage = MessageCommon.GetMessageString("ERR008")
							strMessage = strMessage & MessageCommon.GetMessageString("ERR009")
							If MsgBox(strMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BrineDor.ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
								If BrineDor.ZenteviaCommon.ProstrProjectFile = "" Then
									Call MicroWave_NEW_Data_Set()
									Me.lblFlag.Text = "F"
									lblFlag_Change()
								Else
									Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
								End If
							Else
								Exit Sub
							End If
							strMessage = ""
						End If
					Else
						If BrineDor.ZenteviaCommon.ProstrProjectFile = "" Then
							Call MicroWave_NEW_Data_Set()
							Me.lblFlag.Text = "F"
							lblFlag_Change()
						Else
							Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
						End If
					End If

					If Me.lblPathNo.Text = "NEW" Then
						Me.cmbSeries.SelectedIndex = -1
					Else
						Me.cmbSeries.SelectedIndex = fintCmbSeriesIndex
						Me.cmbRF.SelectedIndex = fintCmbRF
						Me.cmbCapacity.SelectedIndex = fintCmbCapacity
						Me.cmbModulation.SelectedIndex = fintCmbModulation
					End If

				Case 6
					' Deletion applies only to a numbered path; for "NEW" this case does nothing.
					If Me.lblPathNo.Text <> "NEW" Then
						j = CShort(lblPathNo.Text)
						objDB = BrineDor.ZenteviaCommon.ProobjWS.OpenDatabase(BrineDor.ZenteviaCommon.ProstrProjectFile)
						objQD = objDB.CreateQueryDef("")

						' The station names go in as query parameters, so quotes in them need no
						' escaping, while Path_No is concatenated after CShort, so only a number
						' reaches the SQL. A row is deleted only if the number and both stations
						' still match what the form shows.
						strSQL = "PARAMETERS prmStationA Text ( 255 ), prmStationB Text ( 255 );"
						strSQL = strSQL & " SELECT * FROM T_PATH"
						strSQL = strSQL & " WHERE Path_No = " & CShort(Me.lblPathNo.Text) & " AND"
						strSQL = strSQL & " StationA = prmStationA AND"
						strSQL = strSQL & " StationB = prmStationB"

						objQD.SQL = strSQL
						objQD.Parameters("prmStationA").Value = Me.txtStation_0.Text
						objQD.Parameters("prmStationB").Value = Me.txtStation_1.Text
						objRD = objQD.OpenRecordset()

						' When no row matches, ERR012 is shown with the three values, and j = -1
						' marks that nothing was deleted, so no reload follows.
						If objRD.EOF Then
							strMessage = MessageCommon.GetMessageString("ERR012")
							strMessage = strMessage & "SiteA : " & Me.txtStation_0.Text & vbCrLf
							strMessage = strMessage & "SiteB : " & Me.txtStation_1.Text & vbCrLf
							strMessage = strMessage & "Path No : " & Me.lblPathNo.Text
							MsgBox(strMessage, MsgBoxStyle.Critical, "")
							j = -1
						Else
							strMessage = MessageCommon.GetMessageString("CHK001")
							If MsgBox(strMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BrineDor.ZenteviaCommon.ProstrDialogTitleConfirmation) = MsgBoxResult.Yes Then
								' Delete removes the recordset's current row, which is the first
								' matching row.
								objRD.Delete()
							Else
								j = -1
							End If
						End If

						' The objects are closed in reverse order of opening and set to Nothing,
						' so the catch blocks will not close them again.
						objRD.Close()
						objQD.Close()
						objDB.Close()
						objRD = Nothing
						objQD = Nothing
						objDB = Nothing

						' After a delete, j still holds the deleted number, so the reload starts
						' past it: deleting path 4 reloads with j = 4 and "WHERE Path_No >".
						If j > 0 Then
							Call MicroWave_Init_Data_Set(j, "WHERE Path_No >", "ORDER BY Path_No")
						End If
					End If

				Case 7
					' This follows the same pattern as case 0: busy cursor, then the export dialog
					' shown modally with this form as ProfrmMainForm.
					ChangeMouseCursor(True)
					objDataExportForm = New frmDataExport
					objDataExportForm.ProfrmMainForm = Me
					objDataExportForm.ShowInTaskbar = False
					objDataExportForm.ShowDialog(Me)

				Case 8
					Dim strTag As String
					' タグの値を取り出す。
					strTag = Me.FrameMonth.Tag.ToString

					' 変数を入れる
					' この場合はボタンの分の順番
					If strTag = CStr(0) Then
						' Tag values "0" to "3" pick one of four map paths; any other tag leaves
						' strMapPath empty, and OpenMapForm is still called with it.
						strMapPath = BrineDor.ZenteviaCommon.ProstrClimaticVariablesMapPath1
					ElseIf strTag = CStr(1) Then
						strMapPath = BrineDor.ZenteviaCommon.ProstrClimaticVariablesMapPath2
					ElseIf strTag = CStr(2) Then
						strMapPath = BrineDor.ZenteviaCommon.ProstrClimaticVariablesMapPath3
					ElseIf strTag = CStr(3) Then
						strMapPath = BrineDor.ZenteviaCommon.ProstrClimaticVariablesMapPath4
					End If

					Me.OpenMapForm(strMapPath, "  CALTETIX BrineDor  --Map(Climatic Variables)")

				Case 9
					Me.Close()

				Case 10
					' The rain zone uses a single map path, with no tag lookup.
					strMapPath = BrineDor.ZenteviaCommon.ProstrRainZoneMapPath1
					Me.OpenMapForm(strMapPath, "  CALTETIX BrineDor  --Map(Rain Zone)")

			End Select

			' This block is reached only after a successful save in case 2 or 3, since a failed
			' save exits the Sub first. The list is rebuilt from scratch, so its order follows
			' Path_No.
			If intIndex = 2 Or intIndex = 3 Then
				cmbPath.Items.Clear()

				objDB = BrineDor.ZenteviaCommon.ProobjWS.OpenDatabase(BrineDor.ZenteviaCommon.ProstrProjectFile)
				objRD = objDB.OpenRecordset("SELECT Station_Name FROM T_PATH ORDER BY Path_No", DAO.RecordsetTypeEnum.dbOpenForwardOnly)

				' W_AUTOFLAG is True only while items are being added; both catch blocks reset it,
				' so a failure mid-loop does not leave it set.
				W_AUTOFLAG = True
				Do While Not objRD.EOF
					' A blank name still gets an empty item, so each item's index matches the
					' record's position in Path_No order.
					If Common.IsBlank(objRD.Fields("Station_Name").Value) Then
						cmbPath.Items.Add("")
					Else
						cmbPath.Items.Add(objRD.Fields("Station_Name").Value)
					End If

					objRD.MoveNext()
				Loop
				W_AUTOFLAG = False

				objRD.Close()
				objDB.Close()

				objRD = Nothing
				objDB = Nothing

				For i = 0 To cmbPath.Items.Count - 1
					' This reselects the item whose first four characters, left-trimmed, equal
					' lblPathNo: "   7 ..." gives "7", matching lblPathNo "7". AndAlso keeps CInt
					' off non-numeric prefixes, and the loop does not stop, so if several items
					' match, the last one wins.
					If IsNumeric(VB.LTrim(VB.Left(VB.Compatibility.VB6.Support.GetItemString(cmbPath, i), 4))) AndAlso CInt(VB.LTrim(VB.Left(VB.Compatibility.VB6.Support.GetItemString(cmbPath, i), 4))) = CInt(lblPathNo.Text) Then
						cmbPath.SelectedIndex = i
					End If
				Next
			End If

		Catch myException As OriginalException
			' Recovery restores the cursor, re-enables the form, resets W_AUTOFLAG, closes any DAO
			' object still set, then shows and logs the message.
			ChangeMouseCursor(False)
			Me.Enabled = True

			' Release object
			W_AUTOFLAG = False
			If Not objRD Is Nothing Then objRD.Close()
			If Not objQD Is Nothing Then objQD.Close()
			If Not objDB Is Nothing Then objDB.Close()
			objRD = Nothing
			objQD = Nothing
			objDB = Nothing

			MsgBox(myException.Message, MsgBoxStyle.Critical, BrineDor.ZenteviaCommon.ProstrDialogTitleSystemError)
			LogCommon.WriteErrLog(fstrMyClassName, "cmdButton_Click", myException.Message, myException)
		Catch exception As Exception
			' Any other exception, such as a failed CShort conversion of a path number, gets the
			' same recovery.
			ChangeMouseCursor(False)
			Me.Enabled = True

			' Release object
			W_AUTOFLAG = False
			If Not objRD Is Nothing Then objRD.Close()
			If Not objQD Is Nothing Then objQD.Close()
			If Not objDB Is Nothing Then objDB.Close()
			objRD = Nothing
			objQD = Nothing
			objDB = Nothing

			MsgBox(exception.Message, MsgBoxStyle.Critical, BrineDor.ZenteviaCommon.ProstrDialogTitleSystemError)
			LogCommon.WriteErrLog(fstrMyClassName, "cmdButton_Click", exception.Message, exception)
		End Try

	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_0_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_0.Click
		' Index 0 opens the print preview dialog.
		cmdButton_Click(0)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_1_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_1.Click
		' Index 1 saves as a new path when lblFlag is "T+" and reloads from one past the last
		' listed path.
		cmdButton_Click(1)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_2_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_2.Click
		' Index 2 saves with 1 as the second argument, then rebuilds the path list.
		cmdButton_Click(2)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_3_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_3.Click
		' Index 3 saves with 0 as the second argument, then rebuilds the path list.
		cmdButton_Click(3)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_4_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_4.Click
		' Index 4 moves toward lower path numbers.
		cmdButton_Click(4)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_5_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_5.Click
		' Index 5 moves toward higher path numbers.
		cmdButton_Click(5)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_6_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_6.Click
		' Index 6 deletes the displayed path after confirmation.
		cmdButton_Click(6)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_7_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_7.Click
		' Index 7 opens the data export dialog.
		cmdButton_Click(7)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_8_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_8.Click
		' Index 8 opens the climatic variables map chosen by FrameMonth.Tag.
		cmdButton_Click(8)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_9_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_9.Click
		' Index 9 closes this form.
		cmdButton_Click(9)
	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : cmdButton_10_Click
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Execute function used after click DB select
	'-----------------------------------------------------------------------------------
	Private Sub cmdButton_10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_10.Click
		' Index 10 opens the rain zone map.
		cmdButton_Click(10)
	End Sub


	'----------------------------------------------------------------------------------
	'   Function Name   : OpenMapForm
	'
	'   Parameter       : Proch Path
	'                     Form Caption
	'
	'   Return          : None
	'
	'   Comment         : Open form
	'----------------------------------------------------------------------------------
	Private Sub OpenMapForm(ByVal strPath As String, Optional ByVal strFormCaption As String = "")

		' OpenMapForm keeps a single frmMapForm. A new one is created only when none exists or the
		' last one was disposed, for example after it was closed, and Show is called only then. A
		' window that is already open just takes the new path and caption and is redrawn by
		' Refresh.
		Dim Open_Form As Boolean

		Open_Form = False
		If frmMapForm Is Nothing OrElse frmMapForm.IsDisposed = True Then
			frmMapForm = New frmMap
			Open_Form = True
		End If

		'読み込む地図ファイルのパスを設定する
		frmMapForm.ProstrMapFilePath = strPath

		'Caption設定
		If strFormCaption <> "" Then
			' An empty caption keeps whatever title the reused window already has.
			frmMapForm.Text = strFormCaption
		End If

		If Open_Form Then
			frmMapForm.Show()
		End If
		frmMapForm.Refresh()

	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : txtRX_Leave
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : RX Level
	'-----------------------------------------------------------------------------------
	'UPGRADE_WARNING: Event txtRX.Leave may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub txtRX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRX.Leave

		' RX input is validated when focus leaves: pintInput_Check gets the bounds -99.9 and 0 and
		' a last argument of 1. A result of 0 passes, while 1, 2 and 3 pick ERR004, ERR006 (filled
		' with "N" and the same 1) or ERR003 (filled with the same bounds).
		Dim intRet As Short
		Dim strMessage As String = String.Empty

		intRet = Common.pintInput_Check(txtRX.Text, -99.9, 0, 1)

		Select Case intRet
			Case 1
				strMessage = MessageCommon.GetMessageString("ERR004")
			Case 2
				strMessage = MessageCommon.GetMessageString("ERR006", "N", CStr(1))
			Case 3
				strMessage = MessageCommon.GetMessageString("ERR003", "-99.9", "0")
		End Select

		If intRet > 0 Then
			MsgBox(strMessage, MsgBoxStyle.Critical, BrineDor.ZenteviaCommon.ProstrDialogTitleInputError)
			' The bad entry is cleared, but focus is not forced back, unlike txtCrossPol.
			txtRX.Text = ""
			Exit Sub
		End If

	End Sub
	'-----------------------------------------------------------------------------------
	'   Function Name   : txtCrossPol_TextChanged
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : Cross Pol
	'-----------------------------------------------------------------------------------
	'UPGRADE_WARNING: Event txtCrossPol.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub txtCrossPol_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCrossPol.TextChanged

		' This runs on every text change, so each keystroke is checked against the range 0 to 999
		' with a last argument of 0; the result codes map to messages as in txtRX_Leave.
		Dim intRet As Short
		Dim strMessage As String = String.Empty

		intRet = Common.pintInput_Check(txtCrossPol.Text, 0, 999, 0)

		Select Case intRet
			Case 1
				strMessage = MessageCommon.GetMessageString("ERR004")
			Case 2
				strMessage = MessageCommon.GetMessageString("ERR006", "N", CStr(1))
			Case 3
				strMessage = MessageCommon.GetMessageString("ERR003", "0", "999")
		End Select

		If intRet > 0 Then
			MsgBox(strMessage, MsgBoxStyle.Critical, BrineDor.ZenteviaCommon.ProstrDialogTitleInputError)
			' Clearing the text raises TextChanged again with an empty value, and Focus returns
			' the cursor to the box.
			txtCrossPol.Text = ""
			txtCrossPol.Focus()
			Exit Sub
		End If

		' The raw text is stored in the shared ProobjCross_Pol; with Option Strict Off, the
		' comparisons and the addition below convert it to a number.
		BrineDor.ZenteviaCommon.ProobjCross_Pol = txtCrossPol.Text

		' Input Value Check
		If Not Common.IsBlank(BrineDor.ZenteviaCommon.ProobjCross_Pol) Then

			' XPDo is the cross-pol value plus 5, capped at 40: 30 gives 35, 35 gives 40, and 36
			' or more gives 40.
			If BrineDor.ZenteviaCommon.ProobjCross_Pol > 35 Then
				BrineDor.ZenteviaCommon.ProobjXPDo = 40
			ElseIf BrineDor.ZenteviaCommon.ProobjCross_Pol <= 35 Then
				BrineDor.ZenteviaCommon.ProobjXPDo = BrineDor.ZenteviaCommon.ProobjCross_Pol + 5
			End If

		End If

	End Sub

	'-----------------------------------------------------------------------------------
	'   Function Name   : CountNine
	'
	'   Parameter       : None
	'
	'   Return          : None
	'
	'   Comment         : get Nine
	'-----------------------------------------------------------------------------------
	Public Sub CountNine()

		' Nines are counted by testing the longest prefix first, so "99.9995" stops at "99.999" (5
		' Nines) rather than at a shorter prefix. Mid returns fewer characters when the text is
		' shorter, so short text simply fails the longer tests.
		If Mid(Me.txtOutage_4R.Text, 1, 11) = "99.99999999" Then
			Me.lblHead_Nine.Text = "10 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 10) = "99.9999999" Then
			Me.lblHead_Nine.Text = "9 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 9) = "99.999999" Then
			Me.lblHead_Nine.Text = "8 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 8) = "99.99999" Then
			Me.lblHead_Nine.Text = "7 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 7) = "99.9999" Then
			Me.lblHead_Nine.Text = "6 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 6) = "99.999" Then
			Me.lblHead_Nine.Text = "5 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 5) = "99.99" Then
			Me.lblHead_Nine.Text = "4 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 4) = "99.9" Then
			Me.lblHead_Nine.Text = "3 Nines"
		ElseIf Mid(Me.txtOutage_4R.Text, 1, 3) = "99." Then
			Me.lblHead_Nine.Text = "2 Nines"
		ElseIf Int(Me.txtOutage_4R.Text) \ 10 = 9 Then
			Me.lblHead_Nine.Text = "1 Nine"
		Else
			' Anything else, such as 100 or 85, leaves the label blank.
			Me.lblHead_Nine.Text = ""
		End If

	End Sub
End Class
