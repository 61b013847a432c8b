Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports DAO
Partial Public Class frmMicrowave
	Inherits FormBase
	
	'-------------------------------------------------------------------------------
	' MicroWave_UPDATE_MODE
	'
	' Parameters:
	'   ByRef WlblPathNo As Short
	'   ByRef WWHERE As String
	'   ByRef WORDER As String
	'-------------------------------------------------------------------------------
	Private Sub MicroWave_UPDATE_MODE(ByRef WlblPathNo As Short, ByRef WWHERE As String, ByRef WORDER As String)
		' Loads one T_PATH row into the form controls and module values. The query is "SELECT *
		' FROM T_PATH " followed by WWHERE, then the path number, then a space and WORDER. WWHERE
		' must therefore end where the number completes the condition. Only the first row returned
		' is used. With no row, MicroWave_NEW_Data_Set fills in the defaults instead. Other errors
		' restore the cursor and form, then are rethrown wrapped in OriginalException.
		Dim objDB As DAO.Database = Nothing
		Dim objRec As DAO.Recordset = Nothing
		
		Try
			' The form stays disabled with the changed cursor for the whole load, so the user
			' cannot edit fields while they are being filled.
			ChangeMouseCursor(True)
			Me.Enabled = False
			
			'T_PROJECT
			objDB = ProobjWS.OpenDatabase(ProstrProjectFile, , , )
			' Only the first T_PROJECT row is read. With an empty table, the project name box
			' keeps its current text.
			objRec = objDB.OpenRecordset("SELECT * FROM T_PROJECT", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
			
			If (objRec.EOF = False) Then
				Me.txtProjectName.Text = Common.NullChange(objRec.Fields("Project_Name").Value)
			End If
			
			' クローズ 
			objRec.Close()
			objRec = Nothing
			
			objDB.Close()
			' オブジェクトの作成
			objDB = ProobjWS.OpenDatabase(ProstrProjectFile, , , )
			
			' recordset オブジェクトの作成 
			objRec = objDB.OpenRecordset("SELECT * FROM T_PATH " & WWHERE & CStr(WlblPathNo) & " " & WORDER, DAO.RecordsetTypeEnum.dbOpenForwardOnly)
			
			' MDB にデータがない場合
			If (objRec.EOF = True) Then
				'--- PATH_NO が 0 の場合、新規データとする 
				Call MicroWave_NEW_Data_Set()
				Exit Sub
			End If
			
			' PATH_NO のNULL値を””に置換えた文字列を表示ラベルに表示 
			If Common.IsBlank(objRec.Fields("Path_No").Value) Then
				'UPGRADE_WARNING: オブジェクト lblPathNo.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.lblPathNo.Text = ""
			Else
				' PATH_NO の書式指定，区切り記号を正しく表示
				If (ProstrFormatType = "0") Then
					' Format type "0" builds the grouping pattern from the user's delimiter mark.
					' Every other type uses the fixed "#,###" pattern, so 12345 shows as 12,345
					' where the culture groups with commas. Because the pattern has only "#"
					' digits, a Path_No of 0 shows as an empty label. A value that is not numeric
					' makes CDec throw.
					Me.lblPathNo.Text = Format(CDec(objRec.Fields("Path_No").Value), "#" & Common.GetDelimitationMark() & "###")
				Else
					Me.lblPathNo.Text = Format(CDec(objRec.Fields("Path_No").Value), "#,###")
				End If
			End If
			
			Me.cmbPath.Text = Common.NullChange(objRec.Fields("Station_Name").Value)
			
			'項目１(site name) 
			Me.txtStation_0.Text = Common.NullChange(objRec.Fields("StationA").Value)
			'項目２(site name(à)) 
			Me.txtStation_1.Text = Common.NullChange(objRec.Fields("StationB").Value)
			
			' Selections are reset before the data sources are detached, so no index from the
			' previously shown path carries into the Text assignments below.
			Me.cmbRF.SelectedIndex = -1
			Me.cmbCapacity.SelectedIndex = -1
			Me.cmbModulation.SelectedIndex = -1
            Me.cmbRF.DataSource = Nothing
            Me.cmbCapacity.DataSource = Nothing
            Me.cmbModulation.DataSource = Nothing

			Me.cmbSiteA_0.Items.Clear()
			Me.cmbSiteB_0.Items.Clear()
			
			Me.cmbSiteA_1.Items.Clear()
			Me.cmbSiteB_1.Items.Clear()
            ' These module values are zeroed so that nothing computed for the previously loaded
            ' path carries over to this one.
            ProdblSpace_Loss = 0
			ProdblSignal_Level = 0
			ProdblFlat_Margin = 0
			
			Me.cmbSeries.TabStop = True
			
			If Common.IsBlank(objRec.Fields("Series").Value) Then
				ProstrSeries_Index = ""
				' A blank Series clears the stored index but does not touch the combo's current
				' selection. The blocks that enable options by series key then act on whatever
				' series is still selected.
				Me.fintCmbSeriesIndex = -1
			Else
				Dim i As Integer
				Dim intSeriesIndex As Integer
				Dim objItem As Object
				
				' intSeriesIndex holds the matched list index, or -1 when no key matches.
				intSeriesIndex = -1
				
				For i = 0 To Me.cmbSeries.Items.Count - 1
					objItem = Me.cmbSeries.Items.Item(i)
					If TypeOf objItem Is System.Collections.DictionaryEntry Then
						' Matching compares text, not numbers, so a stored Series of 3 matches a
						' key whose text is "3" but not "03". Only DictionaryEntry items take
						' part, and any other item type is skipped. The first match wins.
						If CType(objItem, System.Collections.DictionaryEntry).Key.ToString() = objRec.Fields("Series").Value.ToString() Then
							intSeriesIndex = i
							Exit For
						End If
					End If
				Next 
                ' The form field is set before SetSeriesList runs, and the combo selection only
                ' after it. Any code that reads fintCmbSeriesIndex during that call therefore
                ' already sees this path's series. Keep the three steps in this order.
                fintCmbSeriesIndex = intSeriesIndex
                Call SetSeriesList()
                Me.cmbSeries.SelectedIndex = intSeriesIndex
				' ProstrSeries_Index holds the list index as text. It is "-1" when no key matched,
				' but an empty string when Series was blank.
				ProstrSeries_Index = intSeriesIndex.ToString()
			End If
			
			If Common.IsBlank(objRec.Fields("Freq_Band").Value) Then
				Me.cmbRF.SelectedIndex = -1
				Me.fintCmbRF = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbRF.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbRF.Text = Common.NullChange(objRec.Fields("Freq_Band").Value)
				' Assigning Text selects the list item with matching text, so SelectedIndex read
				' back here is -1 when the stored band is not in the current list. Capacity and
				' modulation below follow the same rule.
				Me.fintCmbRF = Me.cmbRF.SelectedIndex
			End If
			
			If Common.IsBlank(objRec.Fields("Capacity").Value) Then
				Me.cmbCapacity.SelectedIndex = -1
				Me.fintCmbCapacity = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbCapacity.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbCapacity.Text = Common.NullChange(objRec.Fields("Capacity").Value)
				Me.fintCmbCapacity = Me.cmbCapacity.SelectedIndex
			End If
			
			If Common.IsBlank(objRec.Fields("Modulation").Value) Then
				Me.cmbModulation.SelectedIndex = -1
				Me.fintCmbModulation = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbModulation.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbModulation.Text = Common.NullChange(objRec.Fields("Modulation").Value)
				Me.fintCmbModulation = Me.cmbModulation.SelectedIndex
			End If
			
			If Common.IsBlank(objRec.Fields("Operation_Mode").Value) Then
				' Operation mode has no tracked index field, unlike band, capacity and modulation,
				' so only the combo itself reflects the stored value.
				Me.cmbMode.SelectedIndex = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbMode.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbMode.Text = Common.NullChange(objRec.Fields("Operation_Mode").Value)
			End If
			
			'緯度経度クリア 
			'--- 2004.08.03 add start ---
			Me.txtLongitude_0.Text = ""
			Me.txtLongitude_1.Text = ""
			Me.txtLongitude_2.Text = ""
			Me.txtLongitude_3.Text = ""
			Me.txtLongitude_4.Text = ""
			Me.txtLongitude_5.Text = ""
			Me.txtLatitude_0.Text = ""
			Me.txtLatitude_1.Text = ""
			Me.txtLatitude_2.Text = ""
			Me.txtLatitude_3.Text = ""
            'UPGRADE_WARNING: オブジェクト Me.txtLatitude_4.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtLatitude_4.Text = ""
            'UPGRADE_WARNING: オブジェクト Me.txtLatitude_5.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtLatitude_5.Text = ""
            '--- 2004.08.03 add end ---
			ProstrLongitude_A = ""
			' The module coordinate strings are cleared here, and this method does not refill
			' them.
			ProstrLongitude_B = ""
			ProstrLatitude_A = ""
			ProstrLatitude_B = ""
			
			'緯度経度が入力されていない場合でもこれ以降の処理が正常に行われる様にする 
            Me.optLength_0.Checked = False
            Me.optLength_1.Checked = False

            ' A blank Coordinates, which the save writes when neither option is checked, and values
            ' other than 0 and 1 leave both options unchecked because of the reset just above.
            If Common.IsBlank(objRec.Fields("Coordinates").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("Coordinates").Value.ToString())
                    Case 0
                        Me.optLength_0.Checked = True
                    Case 1
                        Me.optLength_1.Checked = True
                End Select
            End If

			If Common.IsBlank(objRec.Fields("Longitude_Direction_A").Value) Then
				' A blank direction falls back to the first list entry rather than to no
				' selection, so a direction is shown even when none was saved. All four direction
				' combos follow this rule.
				Me.cmbLongitude_0.SelectedIndex = 0
			Else
				'UPGRADE_WARNING: オブジェクト cmbLongitude_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbLongitude_0.Text = Common.NullChange(objRec.Fields("Longitude_Direction_A").Value)
			End If
			Me.txtLongitude_0.Text = Common.NullChange(objRec.Fields("Longitude_Degree_A").Value)
			Me.txtLongitude_1.Text = Common.NullChange(objRec.Fields("Longitude_A_M").Value)
			Me.txtLongitude_2.Text = Common.NullChange(objRec.Fields("Longitude_A_S").Value)
			If Common.IsBlank(objRec.Fields("Latitude_Direction_A").Value) Then
				Me.cmbLatitude_0.SelectedIndex = 0
			Else
				'UPGRADE_WARNING: オブジェクト cmbLatitude_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbLatitude_0.Text = Common.NullChange(objRec.Fields("Latitude_Direction_A").Value)
			End If
			Me.txtLatitude_0.Text = Common.NullChange(objRec.Fields("Latitude_Degree_A").Value)
			Me.txtLatitude_1.Text = Common.NullChange(objRec.Fields("Latitude_A_M").Value)
			Me.txtLatitude_2.Text = Common.NullChange(objRec.Fields("Latitude_A_S").Value)
			
			If Common.IsBlank(objRec.Fields("Longitude_Direction_B").Value) Then
				Me.cmbLongitude_1.SelectedIndex = 0
			Else
				'UPGRADE_WARNING: オブジェクト cmbLongitude_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbLongitude_1.Text = Common.NullChange(objRec.Fields("Longitude_Direction_B").Value)
			End If
			Me.txtLongitude_3.Text = Common.NullChange(objRec.Fields("Longitude_Degree_B").Value)
			Me.txtLongitude_4.Text = Common.NullChange(objRec.Fields("Longitude_B_M").Value)
			Me.txtLongitude_5.Text = Common.NullChange(objRec.Fields("Longitude_B_S").Value)
			
			If Common.IsBlank(objRec.Fields("Latitude_Direction_B").Value) Then
				Me.cmbLatitude_1.SelectedIndex = 0
			Else
				'UPGRADE_WARNING: オブジェクト cmbLatitude_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbLatitude_1.Text = Common.NullChange(objRec.Fields("Latitude_Direction_B").Value)
			End If
			Me.txtLatitude_3.Text = Common.NullChange(objRec.Fields("Latitude_Degree_B").Value)
			Me.txtLatitude_4.Text = Common.NullChange(objRec.Fields("Latitude_B_M").Value)
			Me.txtLatitude_5.Text = Common.NullChange(objRec.Fields("Latitude_B_S").Value)
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Path_Length).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Path_Length").Value) Then
				'UPGRADE_WARNING: オブジェクト txtLength.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtLength.Text = ""
            Else
				'Path_Lengthの書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Path_Length).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtLength.Text = Format(Common.NullToNumber(objRec.Fields("Path_Length").Value, 0), "###" & Common.GetDelimitationMark() & "###0" & Common.GetDecimalMark() & "0")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Path_Length).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtLength.Text = Format(Common.NullToNumber(objRec.Fields("Path_Length").Value, 0), "###,###0.00")
                End If
			End If
			
			'緯度地域クリア 
			Me.optLatitude_0.Checked = False
			Me.optLatitude_1.Checked = False
			Me.optLatitude_2.Checked = False
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Latitude_Aria).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Latitude_Aria").Value) = False Then
                ' All three options are cleared just above, so a blank value or one outside 0 to 2
                ' leaves none checked. The water size, terrain type and climate groups below
                ' follow the same rule.
                Select Case Integer.Parse(objRec.Fields("Latitude_Aria").Value.ToString())
					Case 0
						Me.optLatitude_0.Checked = True
					Case 1
						Me.optLatitude_1.Checked = True
					Case 2
						Me.optLatitude_2.Checked = True
				End Select
			End If
			
			'Sizeクリア 
			Me.optSize_0.Checked = False
			Me.optSize_1.Checked = False
			Me.optSize_2.Checked = False
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Water_Size).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Water_Size").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("Water_Size").Value.ToString())
					Case 0
						Me.optSize_0.Checked = True
					Case 1
						Me.optSize_1.Checked = True
					Case 2
						Me.optSize_2.Checked = True
				End Select
			End If
			
			'地形クリア 
			Me.optType_0.Checked = False
			Me.optType_1.Checked = False
			Me.optType_2.Checked = False
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Terrain_Type).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Terrain_Type").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("Terrain_Type").Value.ToString())
					Case 0
						Me.optType_0.Checked = True
					Case 1
						Me.optType_1.Checked = True
					Case 2
						Me.optType_2.Checked = True
				End Select
			End If
			
			'気候係数クリア 
			Me.optAria_0.Checked = False
			Me.optAria_1.Checked = False
			Me.optAria_2.Checked = False
			
			' The first option of the group is given a tab stop even when the loaded value checks
			' none. The transmit-power and receive-threshold groups do the same.
			Me.optAria_0.TabStop = True
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Longitude_Aria).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Longitude_Aria").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("Longitude_Aria").Value.ToString())
					Case 0
						Me.optAria_0.Checked = True
					Case 1
						Me.optAria_1.Checked = True
					Case 2
						Me.optAria_2.Checked = True
				End Select
			End If
			
			'UPGRADE_WARNING: オブジェクト txtValues.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtValues.Text = Common.NullChange(objRec.Fields("Climatic_variables").Value)
            'UPGRADE_WARNING: オブジェクト txtFraction.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtFraction.Text = Common.NullChange(objRec.Fields("file_Fraction").Value)
			
			'降雨地域クリア 
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_opt).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Rain_opt").Value) = False Then
                ' Unlike the groups above, the rain options are not reset first. A blank Rain_opt,
                ' or a value other than 0 or 1, leaves whichever option was checked before. Cross
                ' polarisation and polarization below behave the same way.
                Select Case Integer.Parse(objRec.Fields("Rain_opt").Value.ToString())
					Case 0
						Me.optRainZone_0.Checked = True
						Me.optRainZone_1.Checked = False
					Case 1
						Me.optRainZone_1.Checked = True
						Me.optRainZone_0.Checked = False
				End Select
			End If
			
			If Common.IsBlank(objRec.Fields("Rain_Zone").Value) Then
				Me.cmbZone.SelectedIndex = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbZone.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbZone.Text = Common.NullChange(objRec.Fields("Rain_Zone").Value)
			End If
			
			'UPGRADE_WARNING: オブジェクト txtIntensity.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtIntensity.Text = Common.NullChange(objRec.Fields("Rain_Intensity").Value)
			
			'項目１(Elevation(Macine C'T)a) 
            'UPGRADE_WARNING: オブジェクト txtSiteA_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteA_0.Text = Common.NullChange(objRec.Fields("Elevation_A").Value)
            'UPGRADE_WARNING: オブジェクト txtSiteA_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteA_1.Text = Common.NullChange(objRec.Fields("Main_Height_A").Value)
            'UPGRADE_WARNING: オブジェクト txtSiteA_2.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteA_2.Text = Common.NullChange(objRec.Fields("SD_Height_A").Value)
			
			If Common.IsBlank(objRec.Fields("Main_Diameter_A").Value) Then
				Me.cmbSiteA_0.SelectedIndex = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbSiteA_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbSiteA_0.Text = Common.NullChange(objRec.Fields("Main_Diameter_A").Value)
			End If
            'UPGRADE_WARNING: オブジェクト txtSiteA_3.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteA_3.Text = Common.NullChange(objRec.Fields("Main_Gain_A").Value)
			
			If Common.IsBlank(objRec.Fields("SD_Diameter_A").Value) Then
				Me.cmbSiteA_1.SelectedIndex = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbSiteA_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbSiteA_1.Text = Common.NullChange(objRec.Fields("SD_Diameter_A").Value)
			End If
            'UPGRADE_WARNING: オブジェクト txtSiteA_4.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteA_4.Text = Common.NullChange(objRec.Fields("SD_Gain_A").Value)
			
			'項目２(site nameà) 
            'UPGRADE_WARNING: オブジェクト txtSiteB_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteB_0.Text = Common.NullChange(objRec.Fields("Elevation_B").Value)
            'UPGRADE_WARNING: オブジェクト txtSiteB_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteB_1.Text = Common.NullChange(objRec.Fields("Main_Height_B").Value)
            'UPGRADE_WARNING: オブジェクト txtSiteB_2.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteB_2.Text = Common.NullChange(objRec.Fields("SD_Height_B").Value)
			
			If Common.IsBlank(objRec.Fields("Main_Diameter_B").Value) Then
				Me.cmbSiteB_0.SelectedIndex = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbSiteB_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbSiteB_0.Text = Common.NullChange(objRec.Fields("Main_Diameter_B").Value)
			End If
            'UPGRADE_WARNING: オブジェクト txtSiteB_3.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteB_3.Text = Common.NullChange(objRec.Fields("Main_Gain_B").Value)
			
			If Common.IsBlank(objRec.Fields("SD_Diameter_B").Value) Then
				Me.cmbSiteB_1.SelectedIndex = -1
			Else
				'UPGRADE_WARNING: オブジェクト cmbSiteB_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
				Me.cmbSiteB_1.Text = Common.NullChange(objRec.Fields("SD_Diameter_B").Value)
			End If
            'UPGRADE_WARNING: オブジェクト txtSiteB_4.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSiteB_4.Text = Common.NullChange(objRec.Fields("SD_Gain_B").Value)
			
			'クロスポーラーXPIC
            'UPGRADE_WARNING: オブジェクト objRec.Fields(CROSS_POL_OPT).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("CROSS_POL_OPT").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("CROSS_POL_OPT").Value.ToString())
					Case 0
						Me.optCrossPol_0.Checked = True
						Me.optCrossPol_1.Checked = False
					Case 1
						Me.optCrossPol_0.Checked = False
						Me.optCrossPol_1.Checked = True
				End Select
			End If
            'UPGRADE_WARNING: オブジェクト txtCrossPol.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtCrossPol.Text = Common.NullChange(objRec.Fields("CROSS_POL").Value)
			
			' The second cross-polarisation option is re-enabled on every load, whatever the
			' series.
			Me.optCrossPol_1.Enabled = True
			
			' optCrossPol_0 is disabled for series keys 0 and 8. For keys 6 and 7 it is enabled
			' only when the capacity text is one of the five CCDP entries. For any other key, or
			' with no series selected, its Enabled state is left unchanged. This runs after the
			' capacity text has been loaded, so the decision follows the stored capacity.
			If Me.cmbSeries.SelectedIndex <> -1 Then
				If CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
					Me.optCrossPol_0.Enabled = False
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then 
					' The capacity test uses plain string equality, so any other spelling or
					' spacing of a CCDP entry disables the option.
					If Me.cmbCapacity.Text = "7MHz CCDP" Or Me.cmbCapacity.Text = "14MHz CCDP" Or Me.cmbCapacity.Text = "28MHz CCDP" Or Me.cmbCapacity.Text = "40MHz CCDP" Or Me.cmbCapacity.Text = "56MHz CCDP" Then 
						Me.optCrossPol_0.Enabled = True
					Else 
						Me.optCrossPol_0.Enabled = False
					End If 
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then 
					If Me.cmbCapacity.Text = "7MHz CCDP" Or Me.cmbCapacity.Text = "14MHz CCDP" Or Me.cmbCapacity.Text = "28MHz CCDP" Or Me.cmbCapacity.Text = "40MHz CCDP" Or Me.cmbCapacity.Text = "56MHz CCDP" Then 
						Me.optCrossPol_0.Enabled = True
					Else 
						Me.optCrossPol_0.Enabled = False
					End If 
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then 
					Me.optCrossPol_0.Enabled = False
				End If 
			End If 
            'UPGRADE_WARNING: オブジェクト txtXPIC.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtXPIC.Text = Common.NullChange(objRec.Fields("IMF").Value)
			
			'または、優先的に使用する偏波を表す値を取得 
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Polarization).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Polarization").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("Polarization").Value.ToString())
					Case 0
						Me.optPolarization_0.Checked = True
						Me.optPolarization_1.Checked = False
					Case 1
						Me.optPolarization_1.Checked = True
						Me.optPolarization_0.Checked = False
				End Select
			End If
			
			'Tx Powクリア 
			Me.optTX_0.Checked = False
			Me.optTX_1.Checked = False
			Me.optTX_2.Checked = False
			Me.optTX_0.TabStop = True
            'UPGRADE_WARNING: オブジェクト objRec.Fields(TX_Power_opt).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("TX_Power_opt").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("TX_Power_opt").Value.ToString())
					Case 0
						Me.optTX_0.Checked = True
					Case 1
						Me.optTX_1.Checked = True
					Case 2
						Me.optTX_2.Checked = True
				End Select
			End If
			
			' As in the cross-polarisation block above, nothing is changed when no series is
			' selected, for instance because the stored Series matched no list key. When a series
			' is selected, keys 0 and 8 to 11 enable only the first transmit-power option. Keys 2
			' and 4 enable the first two, and keys 1, 3, 5 to 7, 12 and 13 enable all three. Any
			' other key leaves every Enabled state as it was, and the checked state loaded above
			' is not changed by disabling.
			If Me.cmbSeries.SelectedIndex <> -1 Then
				If CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = False
					Me.optTX_2.Enabled = False
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = True
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = False
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = True
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = False
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = True
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = True
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = True
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = False
					Me.optTX_2.Enabled = False
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = False
					Me.optTX_2.Enabled = False
                ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
                    Me.optTX_0.Enabled = True
                    Me.optTX_1.Enabled = False
                    Me.optTX_2.Enabled = False
                ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
                    Me.optTX_0.Enabled = True
                    Me.optTX_1.Enabled = False
                    Me.optTX_2.Enabled = False
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = True
				ElseIf CInt(Me.cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then 
					Me.optTX_0.Enabled = True
					Me.optTX_1.Enabled = True
					Me.optTX_2.Enabled = True
				End If 
			End If
			
            'UPGRADE_WARNING: オブジェクト txtTX.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtTX.Text = Common.NullChange(objRec.Fields("TX_Power").Value)
			
			'RX_Thクリア 
			Me.optRX_0.Checked = False
			Me.optRX_1.Checked = False
			Me.optRX_0.TabStop = True
            'UPGRADE_WARNING: オブジェクト objRec.Fields(UnitSign_RX).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("UnitSign_RX").Value) = False Then
                Select Case Integer.Parse(objRec.Fields("UnitSign_RX").Value.ToString())
					Case 0
						Me.optRX_0.Checked = True
					Case 1
						Me.optRX_1.Checked = True
				End Select
			End If
			
            'UPGRADE_WARNING: オブジェクト txtRX.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtRX.Text = Common.NullChange(objRec.Fields("RX_Threshold").Value)
            'UPGRADE_WARNING: オブジェクト txtSystemGain.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSystemGain.Text = Common.NullChange(objRec.Fields("Sytem_Gain").Value)
            'UPGRADE_WARNING: オブジェクト txtSpan_Att.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSpan_Att.Text = Common.NullChange(objRec.Fields("Addtional_Loss").Value)
            'UPGRADE_WARNING: オブジェクト txtFreeSpaceLoss.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtFreeSpaceLoss.Text = Common.NullChange(objRec.Fields("Free_Space_Loss").Value)
            'UPGRADE_WARNING: オブジェクト txtSignal_Level.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtSignal_Level.Text = Common.NullChange(objRec.Fields("Receive_Signal_Loss").Value)
            'UPGRADE_WARNING: オブジェクト txtMargin.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            Me.txtMargin.Text = Common.NullChange(objRec.Fields("Flat_Fade_Margin").Value)
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Worst_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Mult_ITU_Worst_1").Value) Then
				'UPGRADE_WARNING: オブジェクト txtOutage_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtOutage_0.Text = ""
            Else
				'Mult_ITU_Worst_1（不稼働確率　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Worst_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_0.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Worst_1").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0" & Common.GetDecimalMark() & "00000000")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Worst_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_0.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Worst_1").Value, 0), "###,###,###0.00000000")
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Mult_ITU_Annual_1").Value) Then
				'UPGRADE_WARNING: オブジェクト txtOutage_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtOutage_1.Text = ""
            Else
				'Mult_ITU_Annual_1（不稼働確率　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_1.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Annual_1").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0" & Common.GetDecimalMark() & "00000000")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_1.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Annual_1").Value, 0), "###,###,###0.00000000")
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Worst_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Rain_ITU_Worst_1").Value) Then
				'UPGRADE_WARNING: オブジェクト txtOutage_2.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtOutage_2.Text = ""
            Else
				'Rain_ITU_Worst_1（不稼働確率　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Worst_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_2.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Worst_1").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0" & Common.GetDecimalMark() & "00000000")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Worst_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_2.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Worst_1").Value, 0), "###,###,###0.00000000")
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Rain_ITU_Annual_1").Value) Then
				'UPGRADE_WARNING: オブジェクト txtOutage_3.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtOutage_3.Text = ""
            Else
				'Rain_ITU_Annual_1（不稼働確率　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_3.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Annual_1").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0" & Common.GetDecimalMark() & "00000000")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_3.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Annual_1").Value, 0), "###,###,###0.00000000")
                End If
			End If
			
			'不稼働の確率表示用ﾌｨｰﾙﾄﾞ(拡張子 0)に値を保存（2002/04/08 追加） 
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Worst_1).Value に格納されているオブジェクトの既定のプロパティが取得されました。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            ProobjOutage_Probability = objRec.Fields("Mult_ITU_Worst_1").Value
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Annual_1).Value に格納されているオブジェクトの既定のプロパティが取得されました。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            ProobjAnnual_Probability = objRec.Fields("Mult_ITU_Annual_1").Value
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Worst_1).Value に格納されているオブジェクトの既定のプロパティが取得されました。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            ProobjRain_Worst_Month = objRec.Fields("Rain_ITU_Worst_1").Value
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Annual_1).Value に格納されているオブジェクトの既定のプロパティが取得されました。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            ProobjRain_Annual = objRec.Fields("Rain_ITU_Annual_1").Value
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Worst_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Mult_ITU_Worst_2").Value) Then
				'UPGRADE_WARNING: オブジェクト txtSec_0.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtSec_0.Text = ""
            Else
				'Mult_ITU_Worst_2（不稼働秒数　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Worst_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_0.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Worst_2").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Worst_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_0.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Worst_2").Value, 0), "###,###,###0")
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Mult_ITU_Annual_2").Value) Then
				'UPGRADE_WARNING: オブジェクト txtSec_1.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtSec_1.Text = ""
            Else
				'Mult_ITU_Annual_2（不稼働秒数　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_1.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Annual_2").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Mult_ITU_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_1.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Mult_ITU_Annual_2").Value, 0), "###,###,###0")
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Worst_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Rain_ITU_Worst_2").Value) Then
				'UPGRADE_WARNING: オブジェクト txtSec_2.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtSec_2.Text = ""
            Else
				'Rain_ITU_Worst_2（不稼働秒数　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Worst_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_2.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Worst_2").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Worst_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_2.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Worst_2").Value, 0), "###,###,###0")
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("Rain_ITU_Annual_2").Value) Then
				'UPGRADE_WARNING: オブジェクト txtSec_3.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtSec_3.Text = ""
            Else
				'Rain_ITU_Annual_2（不稼働秒数　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_3.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Annual_2").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(Rain_ITU_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_3.Text = VB6.Format(Common.NullToNumber(objRec.Fields("Rain_ITU_Annual_2").Value, 0), "###,###,###0")
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("TOTAL_Annual_1").Value) Then
				'UPGRADE_WARNING: オブジェクト txtOutage_4.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtOutage_4.Text = ""
            Else
				'TOTAL_Annual_1（不稼働秒数　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_4.Text = VB6.Format(Common.NullToNumber(objRec.Fields("TOTAL_Annual_1").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0" & Common.GetDecimalMark() & "00000000")
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_4R.Text = VB6.Format(Common.NullToNumber((1 - CDbl(objRec.Fields("TOTAL_Annual_1").Value)) * 100, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0" & Common.GetDecimalMark() & "00000000")
                    ' CountNine runs only when TOTAL_Annual_1 is present, and only after
                    ' txtOutage_4 and txtOutage_4R have been filled for this path. txtOutage_4R
                    ' shows (1 - TOTAL_Annual_1) × 100, so a stored 0.0001 displays as
                    ' 99.99000000. The probability figures use eight decimals, so 0.000123456789
                    ' displays as 0.00012346.
                    CountNine()
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_4.Text = VB6.Format(Common.NullToNumber(objRec.Fields("TOTAL_Annual_1").Value, 0), "###,###,###0.00000000")
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_1).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtOutage_4R.Text = VB6.Format(Common.NullToNumber((1 - CDbl(objRec.Fields("TOTAL_Annual_1").Value)) * 100, 0), "###,###,###0.00000000")
                    ' Same order as the other format branch: both boxes are filled before
                    ' CountNine is called.
                    Call CountNine()
                End If
			End If
			
            'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
            If Common.IsBlank(objRec.Fields("TOTAL_Annual_2").Value) Then
				'UPGRADE_WARNING: オブジェクト txtSec_4.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtSec_4.Text = ""
            Else
				'TOTAL_Annual_2（不稼働秒数　年）の書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_4.Text = VB6.Format(Common.NullToNumber(objRec.Fields("TOTAL_Annual_2").Value, 0), "###" & Common.GetDelimitationMark() & "###" & Common.GetDelimitationMark() & "###0")
                Else
                    'UPGRADE_WARNING: オブジェクト objRec.Fields(TOTAL_Annual_2).Value の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtSec_4.Text = VB6.Format(Common.NullToNumber(objRec.Fields("TOTAL_Annual_2").Value, 0), "###,###,###0")
                End If
			End If
			
			'--- 2004.08.05 add start ---
            If Common.IsBlank(Me.txtLongitude_2.Text) Then
				'UPGRADE_WARNING: オブジェクト txtLongitude_2.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtLongitude_2.Text = ""
            Else
				'緯度経度の書式を設定　２つ目のテキストボックス 
				'表示する書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト txtLongitude_2.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtLongitude_2.Text = VB6.Format(Common.NullToNumber(txtLongitude_2.Text, 0), "##00" & Common.GetDecimalMark() & "00")
                Else
                    ' These values are reformatted from the text already loaded from the database,
                    ' with at least two integer digits and exactly two decimals. For example, 5.5
                    ' shows as 05.50 and 123.456 as 123.46. Format type "0" uses the user's
                    ' decimal mark instead of the point. All four boxes reformatted here follow
                    ' this rule, and a blank box stays empty.
                    Me.txtLongitude_2.Text = VB6.Format(Common.NullToNumber(Me.txtLongitude_2.Text, 0), "##00.00")
                End If
			End If
            If Common.IsBlank(Me.txtLongitude_5.Text) Then
				'UPGRADE_WARNING: オブジェクト txtLongitude_5.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtLongitude_5.Text = ""
            Else
				'緯度経度の書式を設定　２つ目のテキストボックス 
				'表示する書式を設定 
				If (ProstrFormatType = "0") Then
                    'UPGRADE_WARNING: オブジェクト txtLongitude_5.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                    Me.txtLongitude_5.Text = VB6.Format(Common.NullToNumber(txtLongitude_5.Text, 0), "##00" & Common.GetDecimalMark() & "00")
                Else
                    Me.txtLongitude_5.Text = VB6.Format(Common.NullToNumber(Me.txtLongitude_5.Text, 0), "##00.00")
                End If
			End If
            If Common.IsBlank(Me.txtLatitude_2.Text) Then
				'UPGRADE_WARNING: オブジェクト txtLatitude_2.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtLatitude_2.Text = ""
            Else
				'表示する書式を設定 
				If (ProstrFormatType = "0") Then
                    Me.txtLatitude_2.Text = VB6.Format(Common.NullToNumber(Me.txtLatitude_2.Text, 0), "##00" & Common.GetDecimalMark() & "00")
                Else
                    Me.txtLatitude_2.Text = VB6.Format(Common.NullToNumber(Me.txtLatitude_2.Text, 0), "##00.00")
                End If
			End If
            If Common.IsBlank(Me.txtLatitude_5.Text) Then
				'UPGRADE_WARNING: オブジェクト txtLatitude_5.Text の既定のプロパティに Null を代入できません。 詳しくは、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"' をクリックしてください。
                Me.txtLatitude_5.Text = ""
            Else
				'２つ目のテキストボックス 
				'表示する書式を設定 
				If (ProstrFormatType = "0") Then
                    Me.txtLatitude_5.Text = VB6.Format(Common.NullToNumber(Me.txtLatitude_5.Text, 0), "##00" & Common.GetDecimalMark() & "00")
                Else
                    Me.txtLatitude_5.Text = VB6.Format(Common.NullToNumber(Me.txtLatitude_5.Text, 0), "##00.00")
                End If
			End If
			'--- 2004.08.05 add end ---
			' クローズ 
			objRec.Close()
			' Both objects are closed here, before the remaining interface updates, so nothing
			' after this point may read objRec.
			objDB.Close()
			
            ' The latitude options are only ever enabled here, and only when optLength_1 is
            ' checked. Otherwise their Enabled state is left as it was.
            If Me.optLength_1.Checked = True Then
                Me.optLatitude_0.Enabled = True
                Me.optLatitude_1.Enabled = True
                Me.optLatitude_2.Enabled = True
            End If

            'NearEndEHがある場合使用不稼働期間を１２点とする
            Call cmbCapacity_Leave(cmbCapacity, New System.EventArgs())

            ' Cursor and form are restored only after cmbCapacity_Leave has run. If that call
            ' throws, the Catch restores them instead.
            ChangeMouseCursor(False)
            Me.Enabled = True
			
			objRec = Nothing
			objDB = Nothing
			
		Catch excep As System.Exception
			' On failure the recordset and database are handed to ExecuteObjectClosing first, then
			' the cursor and form are restored, so the screen does not stay disabled after an
			' error.
			Common.ExecuteObjectClosing(objRec)
			Common.ExecuteObjectClosing(objDB)
			ChangeMouseCursor(False)
			Me.Enabled = True
			' The original message is kept, and the caught exception becomes the inner exception.
			Throw New OriginalException(excep.Message, excep)
		End Try
		
	End Sub


End Class
