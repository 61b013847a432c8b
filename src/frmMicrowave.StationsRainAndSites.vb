' Handles input events for the station, rain, site and transmit parts of the microwave form. Every
' path checks IsInitialized before acting. Each changed box is validated, mostly through
' Common.pintInput_Check; a rejected value gets a message box and the box is emptied, while
' accepted edits write "T" to lblFlag and call lblFlag_Change. Per-control handlers forward a
' fixed index to one shared Sub for each group of boxes. Combo selections copy table values into
' text boxes, whose own TextChanged handlers then validate them and recompute the shared signal
' level and XPD values.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Public Class frmMicrowave
	Inherits FormBase
	
	''' <summary>
	''' Rejects station names that contain a double quote, single quote or comma by showing ERR011
	''' and clearing the box. Index 0 checks txtStation_0 and 1 checks txtStation_1; any other value
	''' only sets the flag. Nothing happens unless IsInitialized is True.
	''' </summary>
	Private Sub txtStation_TextChanged(ByVal Index As Short)
		
		' Until IsInitialized is True, text changes pass unchecked and lblFlag is left alone.
		If Me.IsInitialized = True Then
			
			' エラーメッセージ退避
			Dim strMsg As String
			strMsg = MessageCommon.GetMessageString("ERR011")
			' The flag is set before any check, so even text that is about to be rejected marks
			' the form as changed.
			lblFlag.Text = "T"
			lblFlag_Change()
			If Index = 0 Then
				
				' The three checks run in turn on the current text. Once one clears the box, this
				' handler runs again on the empty string and the later checks also see it empty,
				' so at most one message appears per edit.
				If InStr(txtStation_0.Text, """") <> 0 Then
					MsgBox(strMsg, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleInputError)
					' "
					txtStation_0.Text = ""
				End If
				
				If InStr(txtStation_0.Text, "'") <> 0 Then
					MsgBox(strMsg, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleInputError)
					' '
					txtStation_0.Text = ""
				End If
				
				If InStr(txtStation_0.Text, ",") <> 0 Then
					MsgBox(strMsg, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleInputError)
					' ,
					txtStation_0.Text = ""
				End If
				
			ElseIf Index = 1 Then 
				
				If InStr(txtStation_1.Text, """") <> 0 Then
					MsgBox(strMsg, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleInputError)
					' "
					txtStation_1.Text = ""
				End If
				
				If InStr(txtStation_1.Text, "'") <> 0 Then
					MsgBox(strMsg, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleInputError)
					' '
					txtStation_1.Text = ""
				End If
				
				If InStr(txtStation_1.Text, ",") <> 0 Then
					MsgBox(strMsg, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleInputError)
					' ,
					txtStation_1.Text = ""
				End If
				
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Both wrappers map a control to the index the shared station check expects.
	''' </summary>
	Private Sub txtStation_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStation_0.TextChanged
		txtStation_TextChanged(0)
	End Sub
	
	Private Sub txtStation_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStation_1.TextChanged
		txtStation_TextChanged(1)
	End Sub
	
	Private Sub txtValues_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValues.TextChanged
		
		' 半径
		
		If Me.IsInitialized = True Then
			
			Dim strMsg As String = String.Empty
			Dim intFunction_Retn As Short
			' The arguments are the text, the lower bound, the upper bound and a digit count; the
			' count is 0 here, the same count used for the whole-number site boxes.
			intFunction_Retn = Common.pintInput_Check(Me.txtValues.Text, 1, 9999, 0)
			
			Select Case intFunction_Retn
				Case 1 'イ゛カ゛ワカタ゛
					strMsg = MessageCommon.GetMessageString("ERR004")
				Case 2 'スウチシテイオカシマチカ゛ツカ゛ウ
					strMsg = MessageCommon.GetMessageString("ERR005")
				Case 3 ' ヨウイチカ゛チカ゛ウ
					strMsg = MessageCommon.GetMessageString("ERR003", "1", "9999")
			End Select
			
			' Any nonzero code rejects the entry. The method leaves before lblFlag is set, so a
			' rejected value does not mark the form as changed. Emptying the box raises this
			' handler again with an empty string.
			If intFunction_Retn > 0 Then
				MsgBox(strMsg, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleInputError)
				Me.txtValues.Text = ""
				Exit Sub
			End If
			
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
		End If
		
	End Sub
	
	Private Sub txtFraction_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFraction.TextChanged
		
		' 分離数
		
		If Me.IsInitialized = True Then
			
			Dim strMsg As String = String.Empty
			Dim intFunction_Retn As Short
			' The range 0 to 1 goes with a digit count of 2, the same 2 that ERR006 reports and
			' the two decimals shown in the ERR003 range text.
			intFunction_Retn = Common.pintInput_Check(Me.txtFraction.Text, 0, 1, 2)
			
			Select Case intFunction_Retn
				Case 1 'イ゛カ゛ワカタ゛
					strMsg = MessageCommon.GetMessageString("ERR004")
				Case 2 'スウチシテイオカシマチカ゛ツカ゛ウ
					strMsg = MessageCommon.GetMessageString("ERR006", "N", CStr(2))
				Case 3 ' ヨウイチカ゛チカ゛ウ
					strMsg = MessageCommon.GetMessageString("ERR003", "0.00", "1.00")
			End Select
			
			If intFunction_Retn > 0 Then
				MsgBox(strMsg, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleInputError)
				Me.txtFraction.Text = ""
				' Unlike txtValues, focus returns to this box after it is cleared.
				Me.txtFraction.Focus()
				Exit Sub
			End If
			
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
		End If
		
	End Sub
	
	''' <summary>
	''' Choosing this option unlocks cmbZone and makes txtIntensity read-only, so intensity then
	''' comes only through cmbZone_SelectedIndexChanged. CheckedChanged also fires when the button
	''' is unchecked, and this handler does not test Checked.
	''' </summary>
	Private Sub optRainZone_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRainZone_0.CheckedChanged
		
		If Me.IsInitialized = True Then
			
			' ラジオボタ゛ンカ゛クリックサレタトキ
			Me.txtIntensity.Text = ""
			
			' 回う゛値(GLB_valRain)を有効に
			Me.cmbZone.Enabled = True
			Me.cmbZone.BackColor = System.Drawing.SystemColors.Window
			Me.txtIntensity.ReadOnly = True
			Me.txtIntensity.TabStop = False
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
		End If
		
	End Sub
	
	Private Sub optRainZone_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRainZone_1.CheckedChanged
		
		If Me.IsInitialized = True Then
			
			' ラシ゛オホ゛タンカ゛クリックサレタトキ
			Me.txtIntensity.Text = ""
			' Clearing the selection raises cmbZone_SelectedIndexChanged before the combo is
			' disabled.
			Me.cmbZone.SelectedIndex = -1
			
			' 回う゛値(GLB_valRain)を無効に
			Me.cmbZone.Enabled = False
			Me.cmbZone.BackColor = System.Drawing.SystemColors.ActiveBorder
			' txtIntensity becomes editable, so the user types the value and
			' txtIntensity_TextChanged checks it against 1 to 999.
			Me.txtIntensity.ReadOnly = False
			Me.txtIntensity.TabStop = True
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
		End If
		
	End Sub
	
	
	Private Sub cmbZone_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbZone.SelectedIndexChanged
		
		If Me.IsInitialized = True Then
			
			If Me.cmbZone.Text = "" Then
				
				' 処理なし
				
			Else
				
				' The combo position doubles as the index into W_valRain, so the items must stay
				' in the same order as that array. Str puts a leading space before a positive
				' number, which Trim removes: 12 becomes " 12", then "12". The write raises
				' txtIntensity_TextChanged, so table values pass the same range check as typed
				' ones.
				Me.txtIntensity.Text = Trim(Str(W_valRain(Me.cmbZone.SelectedIndex)))
				
			End If
			
		End If
		
	End Sub
	
	Private Sub txtIntensity_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtIntensity.TextChanged
		
		' 回う゛強度
		
		If Me.IsInitialized = True Then
			
			Dim strMsg As String = String.Empty
			Dim intFunction_Retn As Short
			' Whole numbers from 1 to 999. Values copied in from W_valRain by the zone combo go
			' through this check too.
			intFunction_Retn = Common.pintInput_Check(Me.txtIntensity.Text, 1, 999, 0)
			
			Select Case intFunction_Retn
				Case 1 'イ゛カ゛ワカタ゛
					strMsg = MessageCommon.GetMessageString("ERR004")
				Case 2 'スウチシテイオカシマチカ゛ツカ゛ウ
					strMsg = MessageCommon.GetMessageString("ERR005")
				Case 3 ' ヨウイチカ゛チカ゛ウ
					strMsg = MessageCommon.GetMessageString("ERR003", "1", "999")
			End Select
			
			If intFunction_Retn > 0 Then
				
				MsgBox(strMsg, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleInputError)
				Me.txtIntensity.Text = ""
				Me.txtIntensity.Focus()
				Exit Sub
				
			End If
			
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
		End If
		
	End Sub
	
	''' <summary>
	''' Validates one of the five Site-A boxes selected by Index, then refreshes the terrain profile
	''' and signal level. Only runs while IsInitialized is True.
	''' </summary>
	Private Sub txtSiteA_TextChanged(ByVal Index As Short)
		' Site-Aデ゛ータイカ゛ウ
		
		If Me.IsInitialized = True Then
			
			' intFunction_Retn starts at 0, so an Index outside 0 to 4 skips validation and the
			' terrain step and goes straight to the signal-level step.
			Dim intFunction_Retn As Short
			Dim strMsg As String = String.Empty
			
			' The flag is set before validation, so a rejected entry still marks the form as
			' changed.
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
			If Index = 0 Then ' 緯度(度)
				' Boxes 0 to 2 take whole numbers (0 to 9999, then 0 to 999 twice). Boxes 3 and 4
				' are filled by cmbSiteA_0 and cmbSiteA_1 and take one decimal up to 99.9.
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteA_0.Text, 0, 9999, 0)
			End If
			
			If Index = 1 Then ' 緯度(分)
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteA_1.Text, 0, 999, 0)
			End If
			
			If Index = 2 Then ' 緯度(秒)
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteA_2.Text, 0, 999, 0)
			End If
			
			If Index = 3 Then ' Ht
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteA_3.Text, 0, 99.9, 1)
			End If
			
			If Index = 4 Then ' Ht
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteA_4.Text, 0, 99.9, 1)
			End If
			
			' The message depends on both the code and the box. For code 2, the whole-number boxes
			' get ERR005 and boxes 3 and 4 get ERR006 with a digit count of 1. For code 3, ERR003
			' is filled with the bounds that box was checked against.
			Select Case intFunction_Retn
				Case 1 'イ゛カ゛ワカタ゛
					strMsg = MessageCommon.GetMessageString("ERR004")
				Case 2 'スウチシテイオカシマチカ゛ツカ゛ウ
					
					If Index = 0 Or Index = 1 Or Index = 2 Then
						strMsg = MessageCommon.GetMessageString("ERR005")
					End If
					
					If Index = 3 Or Index = 4 Then ' Ht
						strMsg = MessageCommon.GetMessageString("ERR006", "N", CStr(1))
					End If
					
				Case 3 ' ヨウイチカ゛チカ゛ウ
					
					If Index = 0 Then
						strMsg = MessageCommon.GetMessageString("ERR003", "0", "9999")
					End If
					
					If Index = 1 Or Index = 2 Then
						strMsg = MessageCommon.GetMessageString("ERR003", "0", "999")
					End If
					
					If Index = 3 Or Index = 4 Then
						strMsg = MessageCommon.GetMessageString("ERR003", "0", "99.9")
					End If
					
			End Select
			
			' Only the failing box is cleared and focused. Exit Sub keeps the terrain and
			' signal-level steps from running on bad input.
			If intFunction_Retn > 0 Then
				
				MsgBox(strMsg, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleInputError)
				
				If Index = 0 Then
					Me.txtSiteA_0.Text = ""
					Me.txtSiteA_0.Focus()
				End If
				
				If Index = 1 Then
					Me.txtSiteA_1.Text = ""
					Me.txtSiteA_1.Focus()
				End If
				
				If Index = 2 Then
					Me.txtSiteA_2.Text = ""
					Me.txtSiteA_2.Focus()
				End If
				
				If Index = 3 Then
					Me.txtSiteA_3.Text = ""
					Me.txtSiteA_3.Focus()
				End If
				
				If Index = 4 Then
					Me.txtSiteA_4.Text = ""
					Me.txtSiteA_4.Focus()
				End If
				
				Exit Sub
				
			Else
				' Only boxes 0 and 1 rebuild the terrain profile through pblnTerrain_Set, which
				' receives the whole form; box 2 and the height boxes do not.
				If Index = 0 Or Index = 1 Then
					
					' 機能 : 地形連続プロファイルを設定(緯度経度が変更する時)
					
					Call ZenteviaCommon.pblnTerrain_Set(Me)
					
				End If
				
				' 信号レヘ゛ルノ試算
				
				If Me.txtSiteA_3.Text <> "" And Me.txtSiteB_3.Text <> "" And Me.txtTX.Text <> "" And Me.txtFreeSpaceLoss.Text <> "" And Me.txtSpan_Att.Text <> "" And Me.txtTX.Text <> "-" Then
					
					' 送信レヘ゛ル=局A送信Ht+局B送信Ht+送信電力-(自由空間損失+回線減衰量)
					ZenteviaCommon.ProdblSignal_Level = CDbl(Me.txtSiteA_3.Text) + CDbl(Me.txtSiteB_3.Text) + CDbl(Me.txtTX.Text) - (ZenteviaCommon.ProdblSpace_Loss + CDbl(Me.txtSpan_Att.Text))
					
					' The level computed above is txtSiteA_3 plus txtSiteB_3 plus txtTX, minus
					' ProdblSpace_Loss and txtSpan_Att: 38.0 + 38.0 + 20 - (140.5 + 10) = -54.5.
					' The guard needs each box it reads to be non-empty and txtTX not a lone "-",
					' because CDbl throws on either. txtFreeSpaceLoss is only tested for text; the
					' loss itself comes from ProdblSpace_Loss. Format type "0" builds the pattern
					' around Common.GetDecimalMark; otherwise "#0.0" gives "-54.5".
					If ZenteviaCommon.ProstrFormatType = "0" Then
						Me.txtSignal_Level.Text = VB6.Format(ZenteviaCommon.ProdblSignal_Level, "#0" & Common.GetDecimalMark() & "0")
					Else
						Me.txtSignal_Level.Text = VB6.Format(ZenteviaCommon.ProdblSignal_Level, "#0.0")
					End If
					
				Else
					
					' When any input is missing, the displayed level is cleared and the shared
					' value is reset to 0, so it never holds a result from older inputs.
					Me.txtSignal_Level.Text = ""
					ZenteviaCommon.ProdblSignal_Level = 0
					
				End If
				
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Each wrapper forwards its box's position to txtSiteA_TextChanged.
	''' </summary>
	Private Sub txtSiteA_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteA_0.TextChanged
		Call txtSiteA_TextChanged(0)
	End Sub
	
	Private Sub txtSiteA_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteA_1.TextChanged
		Call txtSiteA_TextChanged(1)
	End Sub
	
	Private Sub txtSiteA_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteA_2.TextChanged
		Call txtSiteA_TextChanged(2)
	End Sub
	
	Private Sub txtSiteA_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteA_3.TextChanged
		Call txtSiteA_TextChanged(3)
	End Sub
	
	Private Sub txtSiteA_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteA_4.TextChanged
		Call txtSiteA_TextChanged(4)
	End Sub
	
	''' <summary>
	''' Mirrors txtSiteA_TextChanged for the Site-B boxes, with the same ranges, messages and
	''' formula. Because the formula reads both sites' height boxes, an edit on either side
	''' recomputes the same shared ProdblSignal_Level.
	''' </summary>
	Private Sub txtSiteB_TextChanged(ByVal Index As Short)
		
		If Me.IsInitialized = True Then
			
			Dim intFunction_Retn As Short
			Dim strMsg As String = String.Empty
			
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
			If Index = 0 Then ' 緯度(度)
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteB_0.Text, 0, 9999, 0)
			End If
			
			If Index = 1 Then ' 緯度(分)
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteB_1.Text, 0, 999, 0)
			End If
			
			If Index = 2 Then ' 緯度(秒)
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteB_2.Text, 0, 999, 0)
			End If
			
			If Index = 3 Then ' Ht
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteB_3.Text, 0, 99.9, 1)
			End If
			
			If Index = 4 Then ' Ht
				intFunction_Retn = Common.pintInput_Check(Me.txtSiteB_4.Text, 0, 99.9, 1)
			End If
			
			Select Case intFunction_Retn
				Case 1 'イ゛カ゛ワカタ゛
					strMsg = MessageCommon.GetMessageString("ERR004")
				Case 2 'スウチシテイオカシマチカ゛ツカ゛ウ
					
					If Index = 0 Or Index = 1 Or Index = 2 Then
						strMsg = MessageCommon.GetMessageString("ERR005")
					End If
					
					If Index = 3 Or Index = 4 Then ' Ht
						strMsg = MessageCommon.GetMessageString("ERR006", "N", CStr(1))
					End If
					
				Case 3 ' ヨウイチカ゛チカ゛ウ
					
					If Index = 0 Then
						strMsg = MessageCommon.GetMessageString("ERR003", "0", "9999")
					End If
					
					If Index = 1 Or Index = 2 Then
						strMsg = MessageCommon.GetMessageString("ERR003", "0", "999")
					End If
					
					If Index = 3 Or Index = 4 Then
						strMsg = MessageCommon.GetMessageString("ERR003", "0", "99.9")
					End If
					
			End Select
			
			If intFunction_Retn > 0 Then
				
				MsgBox(strMsg, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleInputError)
				
				If Index = 0 Then
					Me.txtSiteB_0.Text = ""
					Me.txtSiteB_0.Focus()
				End If
				
				If Index = 1 Then
					Me.txtSiteB_1.Text = ""
					Me.txtSiteB_1.Focus()
				End If
				
				If Index = 2 Then
					Me.txtSiteB_2.Text = ""
					Me.txtSiteB_2.Focus()
				End If
				
				If Index = 3 Then
					Me.txtSiteB_3.Text = ""
					Me.txtSiteB_3.Focus()
				End If
				
				If Index = 4 Then
					Me.txtSiteB_4.Text = ""
					Me.txtSiteB_4.Focus()
				End If
				
				Exit Sub
				
			Else
				
				' Boxes 0 and 1 of Site B also rebuild the terrain profile.
				If Index = 0 Or Index = 1 Then
					
					' 機能 : 地形連続プロファイルを設定(緯度経度が変更する時)
					
					Call ZenteviaCommon.pblnTerrain_Set(Me)
					
				End If
				
				' 信号レヘ゛ルノ試算
				
				If Me.txtSiteA_3.Text <> "" And Me.txtSiteB_3.Text <> "" And Me.txtTX.Text <> "" And Me.txtFreeSpaceLoss.Text <> "" And Me.txtSpan_Att.Text <> "" And Me.txtTX.Text <> "-" Then
					
					' 送信レヘ゛ル=局A送信Ht+局B送信Ht+送信電力-(自由空間損失+回線減衰量)
					ZenteviaCommon.ProdblSignal_Level = CDbl(Me.txtSiteA_3.Text) + CDbl(Me.txtSiteB_3.Text) + CDbl(Me.txtTX.Text) - (ZenteviaCommon.ProdblSpace_Loss + CDbl(Me.txtSpan_Att.Text))
					
					' Same formatting rule as Site A, so txtSignal_Level has one format whichever
					' site changed.
					If ZenteviaCommon.ProstrFormatType = "0" Then
						Me.txtSignal_Level.Text = VB6.Format(ZenteviaCommon.ProdblSignal_Level, "#0" & Common.GetDecimalMark() & "0")
					Else
						Me.txtSignal_Level.Text = VB6.Format(ZenteviaCommon.ProdblSignal_Level, "#0.0")
					End If
					
				Else
					
					Me.txtSignal_Level.Text = ""
					ZenteviaCommon.ProdblSignal_Level = 0
					
				End If
				
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Maps each Site-B box to its index.
	''' </summary>
	Private Sub txtSiteB_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteB_0.TextChanged
		Call txtSiteB_TextChanged(0)
	End Sub
	
	Private Sub txtSiteB_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteB_1.TextChanged
		Call txtSiteB_TextChanged(1)
	End Sub
	
	Private Sub txtSiteB_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteB_2.TextChanged
		Call txtSiteB_TextChanged(2)
	End Sub
	
	Private Sub txtSiteB_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteB_3.TextChanged
		Call txtSiteB_TextChanged(3)
	End Sub
	
	Private Sub txtSiteB_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSiteB_4.TextChanged
		Call txtSiteB_TextChanged(4)
	End Sub
	
	Private Sub cmbSiteA_0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSiteA_0.SelectedIndexChanged
		
		Dim intIndex As Short
		
		If Me.IsInitialized = True Then
			
			' 処理モート゛カ゛「テ゛ータイカ゛ウ」の時は実行しない
			
			' コンホ゛ホ゛ックスSite-A 未設定サレシテイル場合
			If Me.cmbSiteA_0.Text = "" Then
				Exit Sub
			End If
			
			' The selected position indexes W_valGain, W_valCrossPol and W_valCrossPol_N, so all
			' three arrays must line up with the combo items.
			intIndex = CShort(Me.cmbSiteA_0.SelectedIndex)
			
			' Writing the gain raises txtSiteA_TextChanged(3), which validates it and recomputes
			' the signal level. "#,##0.0" keeps one decimal, so 38.46 becomes "38.5".
			txtSiteA_3.Text = VB6.Format(W_valGain(intIndex), "#,##0.0")
			
			' A blank table entry becomes an empty string, so the shared XPD fields never keep a
			' value from an earlier selection.
			If Common.IsBlank(W_valCrossPol(intIndex)) = False Then
				ZenteviaCommon.ProobjHigh_XPD = W_valCrossPol(intIndex)
			Else
				ZenteviaCommon.ProobjHigh_XPD = ""
			End If
			
			LogCommon.WriteLog(3, fstrMyClassName, "cmbSiteA_0_SelectedIndexChanged", "GLB_High_XPD : " & ZenteviaCommon.ProobjHigh_XPD)
			
			If Common.IsBlank(W_valCrossPol_N(intIndex)) = False Then
				ZenteviaCommon.ProobjNomal_XPD = W_valCrossPol_N(intIndex)
			Else
				ZenteviaCommon.ProobjNomal_XPD = ""
			End If
			
			LogCommon.WriteLog(3, fstrMyClassName, "cmbSiteA_0_SelectedIndexChanged", "GLB_Nomal_XPD : " & ZenteviaCommon.ProobjNomal_XPD)
			
			' The cross-polarization option decides which XPD value is shown and copied into
			' ProobjCross_Pol. If neither option is checked, ProobjCross_Pol keeps its previous
			' value.
			If Me.optCrossPol_0.Checked = True Then
				Me.txtCrossPol.Text = ZenteviaCommon.ProobjHigh_XPD.ToString()
				ZenteviaCommon.ProobjCross_Pol = ZenteviaCommon.ProobjHigh_XPD
			ElseIf Me.optCrossPol_1.Checked = True Then 
				Me.txtCrossPol.Text = ZenteviaCommon.ProobjNomal_XPD.ToString()
				ZenteviaCommon.ProobjCross_Pol = ZenteviaCommon.ProobjNomal_XPD
			End If
			
			If Common.IsBlank(ZenteviaCommon.ProobjCross_Pol) = False Then
				' XPDo is ProobjCross_Pol plus 5, capped at 40: 30 gives 35, 35 gives 40 and 38
				' gives 40. The comparisons are late-bound on Object values under Option Strict
				' Off. A blank ProobjCross_Pol leaves XPDo unchanged.
				If ZenteviaCommon.ProobjCross_Pol > 35 Then
					ZenteviaCommon.ProobjXPDo = 40
				ElseIf ZenteviaCommon.ProobjCross_Pol <= 35 Then 
					ZenteviaCommon.ProobjXPDo = ZenteviaCommon.ProobjCross_Pol + 5
				End If
			End If
			
		End If
		
	End Sub
	
	Private Sub cmbSiteA_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSiteA_1.SelectedIndexChanged
		
		Dim intIndex As Short
		
		If Me.IsInitialized = True Then
			
			' 処理モート゛カ゛「テ゛ータイカ゛ウ」の時は実行しない
			
			' コンホ゛ホ゛ックスSite-A 未設定サレシテイル場合
			If Me.cmbSiteA_1.Text = "" Then
				Exit Sub
			End If
			
			' Works as cmbSiteA_0 does, but writes the gain into txtSiteA_4. It also overwrites
			' the shared XPD values, so whichever Site-A combo changed last decides them.
			intIndex = CShort(Me.cmbSiteA_1.SelectedIndex)
			
			txtSiteA_4.Text = VB6.Format(W_valGain(intIndex), "#,##0.0")
			
			If Common.IsBlank(W_valCrossPol(intIndex)) = False Then
				ZenteviaCommon.ProobjHigh_XPD = W_valCrossPol(intIndex)
			Else
				ZenteviaCommon.ProobjHigh_XPD = ""
			End If
			
			LogCommon.WriteLog(3, fstrMyClassName, "cmbSiteA_1_SelectedIndexChanged", "GLB_High_XPD : " & ZenteviaCommon.ProobjHigh_XPD)
			
			If Common.IsBlank(W_valCrossPol_N(intIndex)) = False Then
				ZenteviaCommon.ProobjNomal_XPD = W_valCrossPol_N(intIndex)
			Else
				ZenteviaCommon.ProobjNomal_XPD = ""
			End If
			
			LogCommon.WriteLog(3, fstrMyClassName, "cmbSiteA_1_SelectedIndexChanged", "GLB_Nomal_XPD : " & ZenteviaCommon.ProobjNomal_XPD)
			
			If Me.optCrossPol_0.Checked = True Then
				Me.txtCrossPol.Text = ZenteviaCommon.ProobjHigh_XPD.ToString()
				ZenteviaCommon.ProobjCross_Pol = ZenteviaCommon.ProobjHigh_XPD
			ElseIf Me.optCrossPol_1.Checked = True Then 
				Me.txtCrossPol.Text = ZenteviaCommon.ProobjNomal_XPD.ToString()
				ZenteviaCommon.ProobjCross_Pol = ZenteviaCommon.ProobjNomal_XPD
			End If
			
			If Common.IsBlank(ZenteviaCommon.ProobjCross_Pol) = False Then
				If ZenteviaCommon.ProobjCross_Pol > 35 Then
					ZenteviaCommon.ProobjXPDo = 40
				ElseIf ZenteviaCommon.ProobjCross_Pol <= 35 Then 
					ZenteviaCommon.ProobjXPDo = ZenteviaCommon.ProobjCross_Pol + 5
				End If
			End If
			
		End If
		
	End Sub
	
	Private Sub cmbSiteB_0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSiteB_0.SelectedIndexChanged
		
		Dim intIndex As Short
		
		If Me.IsInitialized = True Then
			
			' 処理モート゛カ゛「テ゛ータイカ゛ウ」の時は実行しない
			
			' コンホ゛ホ゛ックスSite-B 未設定サレシテイル場合
			If Me.cmbSiteB_0.Text = "" Then
				Exit Sub
			End If
			
			intIndex = CShort(Me.cmbSiteB_0.SelectedIndex)
			
			' Site-B combos only copy the gain from W_valGain, the same array the Site-A combos
			' use, and leave the XPD values alone. The write triggers txtSiteB_TextChanged(3).
			txtSiteB_3.Text = VB6.Format(W_valGain(intIndex), "#,##0.0")
			
		End If
		
	End Sub
	
	Private Sub cmbSiteB_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSiteB_1.SelectedIndexChanged
		
		Dim intIndex As Short
		
		If Me.IsInitialized = True Then
			
			' 処理モート゛カ゛「テ゛ータイカ゛ウ」の時は実行しない
			
			' コンホ゛ホ゛ックスSite-B 未設定サレシテイル場合
			If Me.cmbSiteB_1.Text = "" Then
				Exit Sub
			End If
			
			intIndex = CShort(Me.cmbSiteB_1.SelectedIndex)
			
			' The write triggers txtSiteB_TextChanged(4), which validates the gain and recomputes
			' the signal level.
			txtSiteB_4.Text = VB6.Format(W_valGain(intIndex), "#,##0.0")
			
		End If
		
	End Sub
	
	Private Sub optPolarization_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPolarization_0.CheckedChanged
		
		' 処理モート゛カ゛「テ゛ータイカ゛ウ」の時は実行しない
		
		If Me.IsInitialized = True Then
			
			' ProintPolarization becomes 1 here and 2 in optPolarization_1. Neither handler tests
			' Checked, and CheckedChanged fires on both buttons when the choice switches, so the
			' stored value is set by whichever handler runs last.
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
			' 偏波(垂直)
			ZenteviaCommon.ProintPolarization = 1
			
		End If
		
	End Sub
	
	Private Sub optPolarization_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPolarization_1.CheckedChanged
		
		' 処理モート゛カ゛「テ゛ータイカ゛ウ」の時は実行しない
		
		If Me.IsInitialized = True Then
			
			Me.lblFlag.Text = "T"
			
			Call lblFlag_Change()
			
			' 偏波(水平)
			ZenteviaCommon.ProintPolarization = 2
			
		End If
		
	End Sub
	
	Private Sub optTX_CheckedChanged(ByVal Index As Short)
		
		If Me.IsInitialized = True Then
			
			' Index picks the entry in W_valTX_Power; a blank entry takes the Else branch.
			If Common.IsBlank(W_valTX_Power(Index)) = False Then
				Me.txtTX.Text = W_valTX_Power(Index).ToString()
				' Only for the two series keys tested here does txtRX follow the TX choice. TX
				' option 0 reads W_valRX_Threshold entry 0 or 1 and option 1 reads entry 2 or 3,
				' chosen by optRX_0 or optRX_1; for example optTX_1 with optRX_1 uses entry 3.
				' Option 2, or a blank threshold, empties txtRX.
				If CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Or CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
					If Me.optRX_0.Checked = True And Index = 0 And (Common.IsBlank(W_valRX_Threshold(0)) = False) Then
						Me.txtRX.Text = W_valRX_Threshold(0).ToString()
					ElseIf Me.optRX_1.Checked = True And Index = 0 And (Common.IsBlank(W_valRX_Threshold(1)) = False) Then 
						Me.txtRX.Text = W_valRX_Threshold(1).ToString()
					ElseIf Me.optRX_0.Checked = True And Index = 1 And (Common.IsBlank(W_valRX_Threshold(2)) = False) Then 
						Me.txtRX.Text = W_valRX_Threshold(2).ToString()
					ElseIf Me.optRX_1.Checked = True And Index = 1 And (Common.IsBlank(W_valRX_Threshold(3)) = False) Then 
						Me.txtRX.Text = W_valRX_Threshold(3).ToString()
					Else
						Me.txtRX.Text = ""
					End If
				End If
			Else
				Me.txtTX.Text = ""
				' Checking optTX_0 raises its CheckedChanged, so this method reruns with Index 0.
				' If optTX_0 is already checked, no event fires and txtTX simply stays empty.
				Me.optTX_0.Checked = True
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' The three wrappers pass each option's position into optTX_CheckedChanged.
	''' </summary>
	Private Sub optTX_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTX_0.CheckedChanged
		Call optTX_CheckedChanged(0)
	End Sub
	
	Private Sub optTX_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTX_1.CheckedChanged
		Call optTX_CheckedChanged(1)
	End Sub
	
	Private Sub optTX_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTX_2.CheckedChanged
		Call optTX_CheckedChanged(2)
	End Sub
	
End Class
