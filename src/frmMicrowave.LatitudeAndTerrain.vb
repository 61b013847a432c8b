' Handles a microwave form's latitude, path-length, terrain, area and project-name inputs. Edits
' to the six latitude boxes and two hemisphere combos build the shared strings ProstrLatitude_A
' and ProstrLatitude_B. Together with the longitude strings, these feed pdblPath_Length, whose
' result is written to txtLength. Writing txtLength triggers its own validation and clears the
' free-space-loss field. The area code from pintLatitude_Aria enables and checks one of three
' latitude options, and that option's handler sets ProobjLatitude_Value. Every handler does
' nothing until IsInitialized is True, and most set lblFlag to "T" and call lblFlag_Change.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports BrineDor.Common
Partial Public Class frmMicrowave
	Inherits FormBase
	
#Region "Windows フォーム デザイナで生成されたコード "
#End Region 
	
	''' <summary>
	''' Runs when point A's hemisphere combo changes. ProstrLatitude_A is rebuilt only if it already
	''' holds a validated value, so a half-typed latitude is never composed here. The area options
	''' and path length are then refreshed from the new value.
	''' </summary>
	Private Sub cmbLatitude_0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLatitude_0.SelectedIndexChanged
		
		Dim dblLength As Double
		Dim intFlag As Short
		
		
		
		If IsInitialized = True Then
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
			
			If ProstrLatitude_A <> "" Then
				ProstrLatitude_A = cmbLatitude_0.Text & txtLatitude_0.Text & ":" & txtLatitude_1.Text & ":" & txtLatitude_2.Text
				intFlag = pintLatitude_Aria(ProstrLatitude_A)
			Else 
				' With no latitude A there is no area. Flag 3 matches none of the three cases
				' below, so every area option ends disabled and unchecked.
				ProobjLatitude_Value = Nothing
				intFlag = 3
			End If 
			
			' The three blocks below enable and check exactly one option, the one matching intFlag
			' (0, 1 or 2), and disable and uncheck the others. Changing Checked here also fires
			' optLatitude_CheckedChanged.
			If intFlag = 0 Then
				optLatitude_0.Enabled = True
				optLatitude_0.Checked = True
			Else 
				optLatitude_0.Enabled = False
				optLatitude_0.Checked = False
			End If 
			
			If intFlag = 1 Then
				optLatitude_1.Enabled = True
				optLatitude_1.Checked = True
			Else 
				optLatitude_1.Enabled = False
				optLatitude_1.Checked = False
			End If 
			
			If intFlag = 2 Then
				optLatitude_2.Enabled = True
				optLatitude_2.Checked = True
			Else 
				optLatitude_2.Enabled = False
				optLatitude_2.Checked = False
			End If 
			
			' The length is computed only when both ends have both coordinates. A negative result
			' from pdblPath_Length leaves txtLength untouched.
			If ProstrLongitude_A <> "" And ProstrLongitude_B <> "" And ProstrLatitude_A <> "" And ProstrLatitude_B <> "" Then
				dblLength = pdblPath_Length(ProstrLatitude_A, ProstrLatitude_B, ProstrLongitude_A, ProstrLongitude_B)
				
				If dblLength >= 0 Then
					' Format type "0" uses the delimiter and decimal marks from
					' GetDelimitationMark and GetDecimalMark and shows one decimal place. Other
					' types use the fixed "###,###0.00" pattern with two decimals, for example
					' 12345.678 becomes "12,345.68".
					If ProstrFormatType = "0" Then 
						txtLength.Text = VB6.Format(dblLength, "###" & GetDelimitationMark & "###0" & GetDecimalMark & "0")
					Else 
						txtLength.Text = VB6.Format(dblLength, "###,###0.00")
					End If 
				End If 
			End If 
		End If 
	End Sub
	''' <summary>
	''' The same as the point A combo handler but for point B, with one difference: the area options
	''' depend only on latitude A, so they are not touched here.
	''' </summary>
	Private Sub cmbLatitude_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLatitude_1.SelectedIndexChanged
		
		Dim dblLength As Double
		
		
		If IsInitialized = True Then
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
			
			' The form is flagged as changed before this exit, so a combo change with no validated
			' latitude B still counts as an edit.
			If ProstrLatitude_B = "" Then Exit Sub
			
			ProstrLatitude_B = cmbLatitude_1.Text & txtLatitude_3.Text & ":" & txtLatitude_4.Text & ":" & txtLatitude_5.Text
			
			If ProstrLongitude_A <> "" And ProstrLongitude_B <> "" And ProstrLatitude_A <> "" And ProstrLatitude_B <> "" Then
				dblLength = pdblPath_Length(ProstrLatitude_A, ProstrLatitude_B, ProstrLongitude_A, ProstrLongitude_B)
				If dblLength >= 0 Then
					If ProstrFormatType = "0" Then 
						txtLength.Text = VB6.Format(dblLength, "###" & GetDelimitationMark & "###0" & GetDecimalMark & "0")
					Else 
						txtLength.Text = VB6.Format(dblLength, "###,###0.00")
					End If 
				End If 
			End If 
		End If 
	End Sub
	''' <summary>
	''' Shared TextChanged logic for all six latitude boxes. Both latitude strings are cleared first
	''' and then rebuilt only as far as validation succeeds, in a fixed order: A degrees, minutes,
	''' seconds, then B degrees, minutes, seconds. Latitude B is therefore never composed unless
	''' latitude A is complete and valid.
	''' </summary>
	Private Sub txtLatitude_TextChanged()
		
		Dim typMsg As String
		Dim intReturn As Short
		Dim intFlag As Short
		
		
		If IsInitialized = True Then
			
			typMsg = String.Empty
			ProstrLatitude_A = ""
			ProstrLatitude_B = ""
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
			
			If txtLatitude_0.Text <> "" Then
				
				' pintInput_Check returns 0 for valid input. Codes 1, 2 and 3 choose the error
				' message, with 3 meaning out of range. The last two arguments are the maximum
				' value and the number of decimal places allowed.
				intReturn = pintInput_Check(txtLatitude_0.Text, 0, 90, 0)
				
				Select Case intReturn
					Case 1
						typMsg = GetMessageString("ERR004")
					Case 2
						typMsg = GetMessageString("ERR005")
					Case 3
						typMsg = GetMessageString("ERR003", "0", "90")
				End Select
				
				If intReturn > 0 Then
					MsgBox(typMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
					' Clearing the box fires its TextChanged handler, so this routine runs again
					' on the emptied input before the current call finishes.
					txtLatitude_0.Text = ""
				Else 
					
					' A degree value of exactly 90 leaves no room for minutes or seconds. They are
					' forced to "00" and "00.00" and locked, and both writes re-enter this routine
					' through TextChanged.
					If CShort(txtLatitude_0.Text) = 90 Then
						txtLatitude_1.Text = "00"
						txtLatitude_2.Text = "00.00"
						txtLatitude_1.ReadOnly = True
						txtLatitude_2.ReadOnly = True
					Else 
						txtLatitude_1.ReadOnly = False
						txtLatitude_2.ReadOnly = False
					End If 
					
					
					If txtLatitude_1.Text <> "" Then
						
						intReturn = pintInput_Check(txtLatitude_1.Text, 0, 59, 0)
						
						Select Case intReturn
							Case 1
								typMsg = GetMessageString("ERR004")
							Case 2
								typMsg = GetMessageString("ERR005")
							Case 3
								typMsg = GetMessageString("ERR003", "0", "59")
						End Select
						
						If intReturn > 0 Then
							MsgBox(typMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
							txtLatitude_1.Text = ""
						Else 
							
							
							If txtLatitude_2.Text <> "" Then
								
								intReturn = pintInput_Check(txtLatitude_2.Text, 0, 59.99, 2)
								Select Case intReturn
									Case 1
										typMsg = GetMessageString("ERR004")
									Case 2
										' For the seconds field, code 2 reports the decimal-place
										' limit (2) through ERR006 instead of ERR005.
										typMsg = GetMessageString("ERR006", "N", 2) 
									Case 3
										typMsg = GetMessageString("ERR003", "0", "59.99")
								End Select
								
								If intReturn > 0 Then
									MsgBox(typMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
									txtLatitude_2.Text = ""
								Else 
									
									' The latitude string is the combo text followed by
									' degrees:minutes:seconds, for example "35:41:22.50" after the
									' combo text.
									ProstrLatitude_A = cmbLatitude_0.Text & txtLatitude_0.Text & ":" & txtLatitude_1.Text & ":" & txtLatitude_2.Text
									
									
									If txtLatitude_3.Text <> "" Then
										
										intReturn = pintInput_Check(txtLatitude_3.Text, 0, 90, 0)
										
										Select Case intReturn
											Case 1
												typMsg = GetMessageString("ERR004")
											Case 2
												typMsg = GetMessageString("ERR005")
											Case 3
												typMsg = GetMessageString("ERR003", "0", "90")
										End Select
										
										If intReturn > 0 Then
											MsgBox(typMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
											txtLatitude_3.Text = ""
										Else 
											
											If CShort(txtLatitude_3.Text) = 90 Then
												txtLatitude_4.Text = "00"
												txtLatitude_5.Text = "00.00"
												txtLatitude_4.ReadOnly = True
												txtLatitude_5.ReadOnly = True
											Else 
												txtLatitude_4.ReadOnly = False
												txtLatitude_5.ReadOnly = False
											End If 
											
											
											If txtLatitude_4.Text <> "" Then
												
												intReturn = pintInput_Check(txtLatitude_4.Text, 0, 59, 0)
												
												Select Case intReturn
													Case 1
														typMsg = GetMessageString("ERR004")
													Case 2
														typMsg = GetMessageString("ERR005")
													Case 3
														typMsg = GetMessageString("ERR003", "0", "59")
												End Select
												
												If intReturn > 0 Then
													MsgBox(typMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
													txtLatitude_4.Text = ""
												Else 
													
													If txtLatitude_5.Text <> "" Then
														
														intReturn = pintInput_Check(txtLatitude_5.Text, 0, 59.99, 2)
														
														Select Case intReturn
															Case 1
																typMsg = GetMessageString("ERR004")
															Case 2
																typMsg = GetMessageString("ERR006", "N", 2)
															Case 3
																typMsg = GetMessageString("ERR003", "0", "59.99")
														End Select
														
														If intReturn > 0 Then
															MsgBox(typMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
															txtLatitude_5.Text = ""
														Else 
															
															ProstrLatitude_B = cmbLatitude_1.Text & txtLatitude_3.Text & ":" & txtLatitude_4.Text & ":" & txtLatitude_5.Text
														End If 
													End If 
												End If 
											End If 
										End If 
									End If 
								End If 
							End If 
						End If 
					End If 
				End If 
			End If 
			
			' The area refresh here mirrors the one in cmbLatitude_0_SelectedIndexChanged and runs
			' even when validation stopped early. In that case ProstrLatitude_A is "" and every
			' area option is disabled.
			If ProstrLatitude_A <> "" Then
				intFlag = pintLatitude_Aria(ProstrLatitude_A)
			Else 
				ProobjLatitude_Value = Nothing
				intFlag = 3
			End If 
			
			If intFlag = 0 Then
				optLatitude_0.Enabled = True
				optLatitude_0.Checked = True
			Else 
				optLatitude_0.Enabled = False
				optLatitude_0.Checked = False
			End If 
			
			If intFlag = 1 Then
				optLatitude_1.Enabled = True
				optLatitude_1.Checked = True
			Else 
				optLatitude_1.Enabled = False
				optLatitude_1.Checked = False
			End If 
			
			If intFlag = 2 Then
				optLatitude_2.Enabled = True
				optLatitude_2.Checked = True
			Else 
				optLatitude_2.Enabled = False
				optLatitude_2.Checked = False
			End If 
		End If 
	End Sub
	Private Sub txtLatitude_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_0.TextChanged
		Call txtLatitude_TextChanged()
	End Sub
	
	
	Private Sub txtLatitude_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_1.TextChanged
		Call txtLatitude_TextChanged()
	End Sub
	
	
	Private Sub txtLatitude_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_2.TextChanged
		Call txtLatitude_TextChanged()
	End Sub
	
	
	Private Sub txtLatitude_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_3.TextChanged
		Call txtLatitude_TextChanged()
	End Sub
	
	
	Private Sub txtLatitude_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_4.TextChanged
		Call txtLatitude_TextChanged()
	End Sub
	
	
	Private Sub txtLatitude_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_5.TextChanged
		Call txtLatitude_TextChanged()
	End Sub
	
	
	''' <summary>
	''' Shared Leave logic for the latitude boxes. It normalises both seconds boxes and then
	''' recomputes the path length.
	''' </summary>
	Private Sub txtLatitude_Leave()
		
		Dim dblLength As Double
		
		
		If IsInitialized = True Then
			
			' IsBlank is tested first so CDbl is never applied to a blank seconds value.
			If IsBlank(txtLatitude_2.Text) Then
				txtLatitude_2.Text = ""
			Else 
				If ProstrFormatType = "0" Then 
					' Pads to two integer digits and two decimals, for example 5.5 becomes
					' "05.50". The write fires TextChanged, which re-validates and rebuilds the
					' latitude strings before the length step below reads them.
					txtLatitude_2.Text = VB6.Format(CDbl(txtLatitude_2.Text), "##00" & GetDecimalMark & "00") 
				Else 
					txtLatitude_2.Text = VB6.Format(CDbl(txtLatitude_2.Text), "##00.00")
				End If 
			End If 
			
			If IsBlank(txtLatitude_5.Text) Then
				txtLatitude_5.Text = ""
			Else 
				If ProstrFormatType = "0" Then 
					txtLatitude_5.Text = VB6.Format(CDbl(txtLatitude_5.Text), "##00" & GetDecimalMark & "00")
				Else 
					txtLatitude_5.Text = VB6.Format(CDbl(txtLatitude_5.Text), "##00.00")
				End If 
			End If 
			
			' Clearing the length first fires txtLength_TextChanged, which also clears the
			' free-space loss. If a coordinate is missing, no stale length remains.
			txtLength.Text = ""
			
			If ProstrLongitude_A <> "" And ProstrLongitude_B <> "" And ProstrLatitude_A <> "" And ProstrLatitude_B <> "" Then
				dblLength = pdblPath_Length(ProstrLatitude_A, ProstrLatitude_B, ProstrLongitude_A, ProstrLongitude_B)
				If dblLength >= 0 Then
					If ProstrFormatType = "0" Then 
						txtLength.Text = VB6.Format(dblLength, "###" & GetDelimitationMark & "###0" & GetDecimalMark & "0")
					Else 
						txtLength.Text = VB6.Format(dblLength, "###,###0.00")
					End If 
				End If 
			End If 
		End If 
	End Sub
	
	Private Sub txtLatitude_0_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_0.Leave
		Call txtLatitude_Leave()
	End Sub
	Private Sub txtLatitude_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_1.Leave
		Call txtLatitude_Leave()
	End Sub
	Private Sub txtLatitude_2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_2.Leave
		Call txtLatitude_Leave()
	End Sub
	Private Sub txtLatitude_3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_3.Leave
		Call txtLatitude_Leave()
	End Sub
	Private Sub txtLatitude_4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_4.Leave
		Call txtLatitude_Leave()
	End Sub
	Private Sub txtLatitude_5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude_5.Leave
		Call txtLatitude_Leave()
	End Sub
	''' <summary>
	''' Sets the latitude values for an area option, but only while optLength_1 is checked. Index 0,
	''' 1 and 2 map to ProobjLatitude_Value 0, 3 and 7, and ProobjLatitude is set to 45 in every
	''' case.
	''' </summary>
	Private Sub optLatitude_CheckedChanged(ByVal Index As Short)
		
		
		If IsInitialized = True Then
			
			If optLength_1.Checked = True Then
				Select Case Index
					Case 0
						ProobjLatitude_Value = 0
					Case 1
						ProobjLatitude_Value = 3
					Case 2
						ProobjLatitude_Value = 7
				End Select
				ProobjLatitude = 45
			End If 
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
			
		End If 
	End Sub
	''' <summary>
	''' Each option's CheckedChanged event passes its fixed index to the shared routine, and the
	''' same pattern is used for the latitude, size, type and area option groups.
	''' </summary>
	Private Sub optLatitude_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLatitude_0.CheckedChanged
		Call optLatitude_CheckedChanged(0)
	End Sub
	Private Sub optLatitude_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLatitude_1.CheckedChanged
		Call optLatitude_CheckedChanged(1)
	End Sub
	Private Sub optLatitude_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLatitude_2.CheckedChanged
		Call optLatitude_CheckedChanged(2)
	End Sub
	
	''' <summary>
	''' Re-validates the path length on every change and drops the previous free-space loss, both
	''' the displayed text and ProdblSpace_Loss, before deciding whether to recompute it.
	''' </summary>
	Private Sub txtLength_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLength.TextChanged
		
		Dim typMsg As String
		Dim intReturn As Short
		
		
		If IsInitialized = True Then
			
			typMsg = String.Empty
			txtFreeSpaceLoss.Text = ""
			ProdblSpace_Loss = 0
			
			' The range is 0 to 99999.9 with 2 allowed decimals passed to the check, while the
			' ERR006 message below is given 1.
			intReturn = pintInput_Check(txtLength.Text, 0, 99999.9, 2)
			Select Case intReturn
				Case 1
					typMsg = GetMessageString("ERR004")
				Case 2
					typMsg = GetMessageString("ERR006", "N", 1) 
				Case 3
					typMsg = GetMessageString("ERR003", "0", "99999.9")
			End Select
			
			If intReturn > 0 Then
				MsgBox(typMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
				txtLength.Text = ""
			Else 
				' Free-space loss is filled only when an RF value is chosen, intReturn is nonzero
				' and the length is positive. It comes from dblFreeSpaceLoss_Get with the RF text
				' and the numeric length.
				If cmbRF.Text <> "" And intReturn <> 0 Then 
					If CDbl(txtLength.Text) > 0 Then txtFreeSpaceLoss.Text = dblFreeSpaceLoss_Get((cmbRF.Text), CDbl(txtLength.Text)).ToString()
				End If 
			End If 
		End If 
	End Sub
	
	''' <summary>
	''' Any size option change recomputes the terrain through pblnTerrain_Set(Me). Option 0 then
	''' clears txtFraction and greys it out, while options 1 and 2 re-enable it with the normal
	''' window colour.
	''' </summary>
	Private Sub optSize_CheckedChanged(ByVal Index As Short)
		If IsInitialized = True Then
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
			
			Call pblnTerrain_Set(Me)
			
			If Index = 0 Then
				txtFraction.Text = ""
				txtFraction.Enabled = False
				txtFraction.BackColor = System.Drawing.SystemColors.ActiveBorder
			Else 
				txtFraction.Enabled = True
				txtFraction.BackColor = System.Drawing.SystemColors.Window
			End If 
			
		End If 
	End Sub
	Private Sub optSize_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSize_0.CheckedChanged
		Call optSize_CheckedChanged(0)
	End Sub
	Private Sub optSize_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSize_1.CheckedChanged
		Call optSize_CheckedChanged(1)
	End Sub
	Private Sub optSize_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSize_2.CheckedChanged
		Call optSize_CheckedChanged(2)
	End Sub
	
	''' <summary>
	''' A terrain type change recomputes the terrain from the form before the change is flagged. The
	''' index is not used.
	''' </summary>
	Private Sub optType_CheckedChanged(ByVal Index As Short)
		If IsInitialized = True Then
			
			Call pblnTerrain_Set(Me)
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
		End If 
	End Sub
	Private Sub optType_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optType_0.CheckedChanged
		Call optType_CheckedChanged(0)
	End Sub
	Private Sub optType_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optType_1.CheckedChanged
		Call optType_CheckedChanged(1)
	End Sub
	Private Sub optType_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optType_2.CheckedChanged
		Call optType_CheckedChanged(2)
	End Sub
	
	''' <summary>
	''' Looks up C_Lon in ARIA_INFO for the chosen area option and stores it in
	''' ProobjLongitude_Value. If several rows match, the loop leaves the last row's value; if none
	''' match, the previous value is kept.
	''' </summary>
	Private Sub optAria_CheckedChanged(ByVal Index As Short)
		If IsInitialized = True Then
			
			Dim typSQL As String
			Dim objRecordset As DAO.Recordset
			Dim objQueryDef As DAO.QueryDef
			
			objRecordset = Nothing
			objQueryDef = Nothing
			
			Try 
				objQueryDef = ProobjDB.CreateQueryDef("")
				' Str gives a leading space for non-negative numbers, for example Str(1) is " 1",
				' so Trim makes the SQL end in "= 1".
				typSQL = "SELECT C_Lon FROM ARIA_INFO WHERE Longitude_Aria = " & Trim(Str(Index))
				objQueryDef.SQL = typSQL
				objRecordset = objQueryDef.OpenRecordset
				
				While Not objRecordset.EOF 
					ProobjLongitude_Value = objRecordset.Fields("C_Lon").Value
					objRecordset.MoveNext()
				End While 
				
				objRecordset.Close()
				objQueryDef.Close()
				
				objRecordset = Nothing
				objQueryDef = Nothing
				
				' The change is flagged only after a successful lookup. The error paths skip it.
				lblFlag.Text = "T"
				Call lblFlag_Change()
				
			Catch ex As OriginalException
				' Both catch blocks close whichever DAO objects were opened, show the message and
				' log it under this class and method name.
				Call ExecuteObjectClosing(objRecordset)
				Call ExecuteObjectClosing(objQueryDef)
				MsgBox(ex.Message, MsgBoxStyle.Critical, ProstrDialogTitleSystemError)
				Call WriteErrLog(fstrMyClassName, "optAria_CheckedChanged", ex.Message, ex)
			Catch ex As Exception
				Call ExecuteObjectClosing(objRecordset)
				Call ExecuteObjectClosing(objQueryDef)
				MsgBox(ex.Message, MsgBoxStyle.Critical, ProstrDialogTitleSystemError)
				Call WriteErrLog(fstrMyClassName, "optAria_CheckedChanged", ex.Message, ex)
			End Try 
		End If 
	End Sub
	Private Sub optAria_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAria_0.CheckedChanged
		Call optAria_CheckedChanged(0)
	End Sub
	Private Sub optAria_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAria_1.CheckedChanged
		Call optAria_CheckedChanged(1)
	End Sub
	Private Sub optAria_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAria_2.CheckedChanged
		Call optAria_CheckedChanged(2)
	End Sub
	''' <summary>
	''' Rejects project names containing a double quote, a single quote or a comma by clearing the
	''' whole field. Clearing re-enters this handler with an empty name, which passes all three
	''' checks.
	''' </summary>
	Private Sub txtProjectName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProjectName.TextChanged
		
		Dim typMsg As String
		
		
		If IsInitialized = True Then
			
			typMsg = GetMessageString("ERR011")
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
			
			If InStr(txtProjectName.Text, """") <> 0 Then 
				MsgBox(typMsg, MsgBoxStyle.OkOnly, ProstrDialogTitleInputError)
				txtProjectName.Text = ""
			End If 
			If InStr(txtProjectName.Text, "'") <> 0 Then 
				MsgBox(typMsg, MsgBoxStyle.OkOnly, ProstrDialogTitleInputError)
				txtProjectName.Text = ""
			End If 
			If InStr(txtProjectName.Text, ",") <> 0 Then 
				MsgBox(typMsg, MsgBoxStyle.OkOnly, ProstrDialogTitleInputError)
				txtProjectName.Text = ""
			End If 
			
		End If 
	End Sub
End Class
