' Keeps the link-level boxes in step as the user edits them. Each event handler does nothing until
' IsInitialized is True. Otherwise it validates its own input, sets lblFlag to "T", calls
' lblFlag_Change, and recomputes the boxes that depend on it. Values cascade through the events:
' TX, span attenuation or free-space loss yield a signal level, and writing txtSignal_Level fires
' its own handler, which derives the flat margin; txtMargin's handler then blanks a negative
' result. The receive radio buttons load a stored threshold into txtRX, which starts the same
' chain. blnDiameter_Set refills the antenna diameter lists and the gain and cross-polarisation
' arrays that share their indexes.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmMicrowave
	Inherits FormBase
	
	''' <summary>
	''' Index is 0 or 1 and selects a W_valRX_Threshold slot; Index + 2 (slot 2 or 3) is the
	''' alternate threshold. Writing txtRX.Text here fires txtRX_TextChanged, which revalidates the
	''' value and recomputes system gain and margin.
	''' </summary>
	Private Sub optRX_CheckedChanged(ByVal Index As Short)
		
		'        S 2008/07/03 ***********************************************
		If IsInitialized = False Then Exit Sub
		'        M 2008/07/03 ***********************************************
		
		If Not IsBlank(W_valRX_Threshold(Index)) Then
			
			' With TX option 1 checked, two series read the alternate slot even when the primary
			' slot has a value. For example, Index 1 shows slot 3, or an empty box if slot 3 is
			' blank.
			If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx And optTX_1.Checked = True Then 'ZENTEVIA Mx HSB 
				If Not IsBlank(W_valRX_Threshold(Index + 2)) Then
					txtRX.Text = W_valRX_Threshold(Index + 2).ToString()
				Else
					txtRX.Text = ""
				End If
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT And optTX_1.Checked = True Then 'ZENTEVIA NEO Compact HSB 
				If Not IsBlank(W_valRX_Threshold(Index + 2)) Then
					txtRX.Text = W_valRX_Threshold(Index + 2).ToString()
				Else
					txtRX.Text = ""
				End If
			Else
				' All other series and TX choices show the primary slot as it is.
				txtRX.Text = W_valRX_Threshold(Index).ToString
			End If
		Else
			
			' With the primary slot blank, only those two series with TX option 1 can still show a
			' value, taken from the alternate slot; every other case clears txtRX.
			If Not IsBlank(W_valRX_Threshold(Index + 2)) Then
				If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx And optTX_1.Checked = True Then 'ZENTEVIA Mx HSB 
					txtRX.Text = W_valRX_Threshold(Index + 2).ToString()
				ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT And optTX_1.Checked = True Then 'ZENTEVIA NEO Compact HSB 
					txtRX.Text = W_valRX_Threshold(Index + 2).ToString()
				Else
					txtRX.Text = ""
				End If
			Else
				txtRX.Text = ""
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Both radio buttons share optRX_CheckedChanged, passing their own index. The handler runs on
	''' every CheckedChanged, whether the button became checked or unchecked.
	''' </summary>
	Private Sub optRX_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRX_0.CheckedChanged
		optRX_CheckedChanged(0)
	End Sub
	
	Private Sub optRX_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRX_1.CheckedChanged
		optRX_CheckedChanged(1)
	End Sub
	
	Private Sub txtTX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTX.TextChanged
		
		Dim strMsg As String = String.Empty
		
		'        S 2008/07/03 ***********************************************
		If IsInitialized = False Then Exit Sub
		'        M 2008/07/03 ***********************************************
		
		Dim intRC As Short
		' TX must lie between -20 and 99.9. Return codes 1, 2 and 3 each map to their own message
		' below, and code 3 carries the range bounds.
		intRC = pintInput_Check(txtTX.Text, -20, 99.9, 1)
		Select Case intRC
			Case 1
				strMsg = GetMessageString("ERR004")
			Case 2
				strMsg = GetMessageString("ERR006", "N", 1)
			Case 3
				strMsg = GetMessageString("ERR003", "-20", "99.9")
		End Select
		
		' A lone "-" passes even when the check fails, so a negative value can be typed one
		' character at a time. It is then excluded from every calculation below.
		If intRC > 0 And txtTX.Text <> "-" Then
			MsgBox(strMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
			' Clearing the box re-enters this handler with an empty string, so the derived boxes
			' are then blanked through the normal path.
			txtTX.Text = "" 'クリア
			Exit Sub
		End If
		
		lblFlag.Text = "T"
		Call lblFlag_Change()
		
		' System gain adds the magnitudes of TX and RX. For example, TX 25 and RX -70 give 95.
		If txtTX.Text <> "" And txtTX.Text <> "N/A" And txtRX.Text <> "" And txtRX.Text <> "N/A" And txtTX.Text <> "-" Then
			txtSystemGain.Text = (Math.Abs(CDbl(txtTX.Text)) + Math.Abs(CDbl(txtRX.Text))).ToString
		Else
			txtSystemGain.Text = ""
		End If
		
		If txtSiteA_3.Text <> "" And txtSiteB_3.Text <> "" And txtTX.Text <> "" And txtFreeSpaceLoss.Text <> "" And txtSpan_Att.Text <> "" And txtTX.Text <> "-" Then
			' Signal level = site A value + site B value + TX - (free-space loss + span
			' attenuation). The loss comes from ProdblSpace_Loss; txtFreeSpaceLoss is only tested
			' for being non-empty. For example, 40 + 40 + 25 - (130 + 5) = -30.
			ProdblSignal_Level = CDbl(txtSiteA_3.Text) + CDbl(txtSiteB_3.Text) + CDbl(txtTX.Text) - (ProdblSpace_Loss + CDbl(txtSpan_Att.Text))
			If ProstrFormatType = "0" Then
				' Format type "0" builds the pattern around GetDecimalMark; other types use a
				' fixed "." pattern. Either way one decimal place is shown, as in -30.0.
				txtSignal_Level.Text = VB6.Format(ProdblSignal_Level, "#0" & GetDecimalMark & "0")
			Else
				txtSignal_Level.Text = VB6.Format(ProdblSignal_Level, "#0.0")
			End If
		Else
			' The stored level is reset along with the box, so later margin calculations do not
			' reuse a stale value.
			txtSignal_Level.Text = "" 'クリア
			ProdblSignal_Level = 0
		End If
		
	End Sub
	
	Private Sub txtRX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRX.TextChanged
		
		'        S 2008/07/03 ***********************************************
		If IsInitialized = False Then Exit Sub
		'        M 2008/07/03 ***********************************************
		
		Dim strMsg As String = String.Empty 'メッセージ
		
		'----入力項目チェック
		Dim intRC As Short '戻り値
		' While RX is only "-", no check, flag update or recalculation happens at all.
		If txtRX.Text <> "-" Then
			' RX must lie between -99.9 and 0, with the same three return codes as TX.
			intRC = pintInput_Check(txtRX.Text, -99.9, 0, 1)
			
			Select Case intRC
				Case 1
					strMsg = GetMessageString("ERR004")
				Case 2
					strMsg = GetMessageString("ERR006", "N", 1)
				Case 3
					strMsg = GetMessageString("ERR003", "-99.9", "0")
			End Select
			If intRC > 0 Then
				MsgBox(strMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
				txtRX.Text = "" 'クリア
				Exit Sub
			End If
			
			lblFlag.Text = "T"
			Call lblFlag_Change()
			
			If txtTX.Text <> "" And txtTX.Text <> "N/A" And txtRX.Text <> "" And txtRX.Text <> "N/A" And txtTX.Text <> "-" Then
				txtSystemGain.Text = (Math.Abs(CDbl(txtTX.Text)) + Math.Abs(CDbl(txtRX.Text))).ToString
			Else
				txtSystemGain.Text = ""
			End If
			
			If txtSignal_Level.Text <> "" And txtRX.Text <> "" Then
				
				' Flat margin = stored signal level - RX. For example, -30 - (-70) = 40. It uses
				' ProdblSignal_Level rather than reparsing txtSignal_Level.
				ProdblFlat_Margin = ProdblSignal_Level - CDbl(txtRX.Text)
				If ProstrFormatType = "0" Then
					txtMargin.Text = VB6.Format(ProdblFlat_Margin, "#0" & GetDecimalMark & "0")
				Else
					txtMargin.Text = VB6.Format(ProdblFlat_Margin, "#0.0")
				End If
			Else
				txtMargin.Text = "" 'クリア
				ProdblFlat_Margin = 0
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Unlike TX, this handler raises the change flag before validation, so even rejected input
	''' marks the form as changed.
	''' </summary>
	Private Sub txtSpan_Att_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpan_Att.TextChanged
		
		'        S 2008/07/03 ***********************************************
		If IsInitialized = False Then Exit Sub
		'        M 2008/07/03 ***********************************************
		
		Dim strMsg As String = String.Empty 'メッセージ
		
		lblFlag.Text = "T"
		Call lblFlag_Change()
		
		'----入力項目チェック
		Dim intRC As Short '戻り値
		' Span attenuation accepts 0 to 99.9, with no special case for "-".
		intRC = pintInput_Check(txtSpan_Att.Text, 0, 99.9, 1)
		Select Case intRC
			Case 1
				strMsg = GetMessageString("ERR004")
			Case 2
				strMsg = GetMessageString("ERR006", "N", 1)
			Case 3
				strMsg = GetMessageString("ERR003", "0", "99.9")
		End Select
		If intRC > 0 Then
			MsgBox(strMsg, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
			txtSpan_Att.Text = "" 'クリア
			Exit Sub
		End If
		
		' This is the same signal-level formula and formatting as in txtTX_TextChanged, so the
		' result matches whichever box changed last.
		If txtSiteA_3.Text <> "" And txtSiteB_3.Text <> "" And txtTX.Text <> "" And txtFreeSpaceLoss.Text <> "" And txtSpan_Att.Text <> "" And txtTX.Text <> "-" Then
			ProdblSignal_Level = CDbl(txtSiteA_3.Text) + CDbl(txtSiteB_3.Text) + CDbl(txtTX.Text) - (ProdblSpace_Loss + CDbl(txtSpan_Att.Text))
			If ProstrFormatType = "0" Then
				txtSignal_Level.Text = VB6.Format(ProdblSignal_Level, "#0" & GetDecimalMark & "0")
			Else
				txtSignal_Level.Text = VB6.Format(ProdblSignal_Level, "#0.0")
			End If
		Else
			txtSignal_Level.Text = "" 'クリア
			ProdblSignal_Level = 0
		End If
		
	End Sub
	
	''' <summary>
	''' There is no validation here; the handler only recomputes the signal level when all the
	''' required boxes are filled.
	''' </summary>
	Private Sub txtFreeSpaceLoss_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFreeSpaceLoss.TextChanged
		
		'        S 2008/07/03 ***********************************************
		If IsInitialized = False Then Exit Sub
		'        M 2008/07/03 ***********************************************
		
		lblFlag.Text = "T"
		Call lblFlag_Change()
		
		If txtSiteA_3.Text <> "" And txtSiteB_3.Text <> "" And txtTX.Text <> "" And txtFreeSpaceLoss.Text <> "" And txtSpan_Att.Text <> "" And txtTX.Text <> "-" Then
			ProdblSignal_Level = CDbl(txtSiteA_3.Text) + CDbl(txtSiteB_3.Text) + CDbl(txtTX.Text) - (ProdblSpace_Loss + CDbl(txtSpan_Att.Text))
			If ProstrFormatType = "0" Then
				txtSignal_Level.Text = VB6.Format(ProdblSignal_Level, "#0" & GetDecimalMark & "0")
			Else
				txtSignal_Level.Text = VB6.Format(ProdblSignal_Level, "#0.0")
			End If
		Else
			txtSignal_Level.Text = "" 'クリア
			ProdblSignal_Level = 0
		End If
	End Sub
	
	''' <summary>
	''' This runs whenever a signal level is written or cleared, so the margin follows every
	''' signal-level change made elsewhere in this file.
	''' </summary>
	Private Sub txtSignal_Level_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSignal_Level.TextChanged
		
		'        S 2008/07/03 ***********************************************
		If IsInitialized = False Then Exit Sub
		'        M 2008/07/03 ***********************************************
		
		lblFlag.Text = "T"
		Call lblFlag_Change()
		
		' An empty RX leaves no margin, and the stored margin is reset to 0.
		If txtSignal_Level.Text <> "" And txtRX.Text <> "" Then
			ProdblFlat_Margin = ProdblSignal_Level - CDbl(txtRX.Text)
			If ProstrFormatType = "0" Then
				txtMargin.Text = VB6.Format(ProdblFlat_Margin, "#0" & GetDecimalMark & "0")
			Else
				txtMargin.Text = VB6.Format(ProdblFlat_Margin, "#0.0")
			End If
		Else
			txtMargin.Text = "" 'クリア
			ProdblFlat_Margin = 0
		End If
	End Sub
	
	''' <summary>
	''' A negative margin is blanked. The cleared box re-enters this handler with "", which stops at
	''' the empty check.
	''' </summary>
	Private Sub txtMargin_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMargin.TextChanged
		
		'        S 2008/07/03 ***********************************************
		If IsInitialized = False Then Exit Sub
		'        M 2008/07/03 ***********************************************
		
		lblFlag.Text = "T"
		Call lblFlag_Change()
		
		If txtMargin.Text <> "" Then
			If CDbl(txtMargin.Text) < 0 Then
				txtMargin.Text = "" 'クリア
				ProdblFlat_Margin = 0
			End If
		End If
		
	End Sub
	
	
	''' <summary>
	''' Reloads the antenna diameter choices for the selected series and band. It keeps a previous
	''' selection when its diameter still exists, and returns False when it finishes.
	''' </summary>
	Private Function blnDiameter_Set() As Boolean
		
		Dim rs As DAO.Recordset = Nothing
		Dim qd As DAO.QueryDef = Nothing
		Dim strSQL As String  'SQL文
		Dim w_strSTR(3) As String
		Dim i As Short  'Variables
		
		Try
			'~~~~~通信機器種別コード
			qd = ProobjDB.CreateQueryDef("")
			' The WHERE clause is opened by the series branch below and closed by the band
			' condition, and rows are sorted by diameter.
			strSQL = "SELECT Diameter,Gain,Cross_Pol,Cross_Pol_N FROM ANTENNA"
			
			If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
				'ZENTEVIA
				strSQL = strSQL & " WHERE Series = 'ZENTEVIA' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then
				'ZENTEVIA+
				strSQL = strSQL & " WHERE Series = 'ZENTEVIA+' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then
				'ZENTEVIA Mx
				strSQL = strSQL & " WHERE Series = 'ZENTEVIA Mx' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then
				'ZENTEVIA NEO
				strSQL = strSQL & " WHERE Series = 'ZENTEVIA NEO' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
				'ZENTEVIA NEO Compact
				strSQL = strSQL & " WHERE Series = 'ZENTEVIA NEO Compact' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then
				'ZENTEVIA NEO HP
				strSQL = strSQL & " WHERE Series = 'ZENTEVIA NEO HP' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
				'ZENTEVIA NEO HP AMR
				strSQL = strSQL & " WHERE Series = 'ZENTEVIA NEO HP AMR' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
				'iZENTEVIA
				strSQL = strSQL & " WHERE Series = 'iZENTEVIA' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
				'eZENTEVIA
				strSQL = strSQL & " WHERE Series = 'eZENTEVIA' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then
				strSQL = strSQL & " WHERE Series = 'iZENTEVIA SX' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
				strSQL = strSQL & " WHERE Series = 'iZENTEVIA EX' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
				strSQL = strSQL & " WHERE Series = 'iZENTEVIA AX' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then
				'iZENTEVIA iX
				strSQL = strSQL & " WHERE Series = 'iZENTEVIA iX' AND "
			ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then
				strSQL = strSQL & " WHERE Series = 'iZENTEVIA VR' AND "
			End If
			'~~~~~Band
			strSQL = strSQL & "Freq_Band = [pFreqBand]"
			
			strSQL = strSQL & " ORDER BY  Diameter"
			
			qd.SQL = strSQL
			qd.Parameters("pFreqBand").Value = cmbRF.Text
			qd.ReturnsRecords = True
			rs = qd.OpenRecordset
			
			' The current texts are saved before the lists are cleared, so matching diameters can
			' be reselected afterwards.
			w_strSTR(0) = cmbSiteA_0.Text
			w_strSTR(1) = cmbSiteA_1.Text
			w_strSTR(2) = cmbSiteB_0.Text
			w_strSTR(3) = cmbSiteB_1.Text
			
			cmbSiteA_0.Items.Clear()
			cmbSiteA_1.Items.Clear()
			cmbSiteB_0.Items.Clear()
			cmbSiteB_1.Items.Clear()
			
			' Values derived from the old antenna choice are cleared, since they may not match the
			' new lists.
			txtSiteA_3.Text = "" 'クリア
			txtSiteB_3.Text = "" 'クリア
			txtSiteA_4.Text = "" 'クリア
			txtSiteB_4.Text = "" 'クリア
			txtCrossPol.Text = "" 'クリア
			ProobjHigh_XPD = "" '初期化
			ProobjNomal_XPD = "" '初期化
			
			' Row k fills slot k of W_valGain, W_valCrossPol and W_valCrossPol_N and becomes item
			' k of each diameter list. A list index can therefore look up its antenna data
			' directly. With no rows, the lists stay empty and the arrays are not resized.
			Do Until rs.EOF = True
				ReDim Preserve W_valGain(i)
				W_valGain(i) = rs.Fields("Gain").Value
				ReDim Preserve W_valCrossPol(i)
				W_valCrossPol(i) = rs.Fields("CROSS_POL").Value
				
				ReDim Preserve W_valCrossPol_N(i)
				W_valCrossPol_N(i) = rs.Fields("Cross_Pol_N").Value
				
				cmbSiteA_0.Items.Add(rs.Fields("Diameter").Value)
				cmbSiteA_1.Items.Add(rs.Fields("Diameter").Value)
				
				cmbSiteB_0.Items.Add(rs.Fields("Diameter").Value)
				cmbSiteB_1.Items.Add(rs.Fields("Diameter").Value)
				
				' String.Equals matches only when the field value is a string equal to the saved
				' text. The later of two equal diameters would win.
				If w_strSTR(0).Equals(rs.Fields("Diameter").Value) Then
					cmbSiteA_0.SelectedIndex = cmbSiteA_0.Items.Count - 1
				End If
				If w_strSTR(1).Equals(rs.Fields("Diameter").Value) Then
					cmbSiteA_1.SelectedIndex = cmbSiteA_1.Items.Count - 1
				End If
				If w_strSTR(2).Equals(rs.Fields("Diameter").Value) Then
					cmbSiteB_0.SelectedIndex = cmbSiteB_0.Items.Count - 1
				End If
				If w_strSTR(3).Equals(rs.Fields("Diameter").Value) Then
					cmbSiteB_1.SelectedIndex = cmbSiteB_1.Items.Count - 1
				End If
				
				rs.MoveNext()
				i = i + 1
				
			Loop 
			
			' Both DAO objects are closed on success here, and in each Catch below before the
			' exception leaves.
			Common.ExecuteObjectClosing(rs)
			Common.ExecuteObjectClosing(qd)
			
			blnDiameter_Set = False
			
		Catch ex As OriginalException
			Call Common.ExecuteObjectClosing(rs)
			Call Common.ExecuteObjectClosing(qd)
			' OriginalException passes through unchanged; any other exception is wrapped in one
			' with its message, so callers see a single exception type.
			Throw ex
		Catch ex As Exception
			Call Common.ExecuteObjectClosing(rs)
			Call Common.ExecuteObjectClosing(qd)
			Throw New OriginalException(ex.Message, ex)
		End Try
		
	End Function
End Class
