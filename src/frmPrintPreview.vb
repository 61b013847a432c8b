' Builds a print-preview dialog that lets the user pick stored paths, plus the path being edited
' on the main form, and shows them in a Crystal Reports preview. On load it fills a list from the
' T_PATH table and adds a "*" entry for the unsaved path, sorting entries by path number when that
' number is numeric. The print button clears the W_PRINT1 to W_PRINT5 and REPORT_WK work tables
' and spreads the selected paths across the five tables. It copies stored rows with INSERT…SELECT
' and writes the on-screen path with Disp_Insert. It then reads each work table back into a typed
' DataSet and binds all five to the report's tables in order.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.VisualBasic.Compatibility

''' <summary>
''' Dialog form; every database step opens its own DAO connection, either the project file or the
''' work database, and closes it before returning.
''' </summary>
Public Class frmPrintPreview
	Inherits BrineDor.FormBase
	
	''' <summary>
	''' Stays False until InitializeComponent has finished, so control events raised while the
	''' designer code sets initial values are ignored.
	''' </summary>
	Private IsInitialized As Boolean = False
	''' <summary>
	''' Main editing form whose labels, text boxes, combo boxes and option buttons supply the
	''' current path number, station names and path parameters. It must be assigned through
	''' ProfrmMainForm before the dialog loads, because Load, the print button and Disp_Insert all
	''' read its controls.
	''' </summary>
	Private frmMainForm As frmMicrowave

	''' <summary>
	''' Class name passed to LogCommon so log lines can be traced to this form.
	''' </summary>
	Private Shared ReadOnly fstrMyClassName As String = "frmPrintPreview"

    '********************************
    'コンストラクタ
    '********************************
    Public Sub New()
        MyBase.New()

        ' Builds the controls; any CheckStateChanged raised here is skipped because IsInitialized
        ' is still False.
        Me.InitializeComponent()
        ' From now on user actions on the select-all box take effect.
        Me.IsInitialized = True
    End Sub

	''' <summary>
	''' Lets the caller hand in the main form before showing the dialog; the getter returns the same
	''' reference unchanged.
	''' </summary>
	Public Property ProfrmMainForm() As frmMicrowave
		Get
			Return frmMainForm
		End Get
		Set(ByVal Value As frmMicrowave)
			frmMainForm = Value
		End Set
	End Property
	
	''' <summary>
	''' Mirrors the select-all checkbox onto every list item: checked selects all paths, unchecked
	''' or indeterminate deselects all of them.
	''' </summary>
	Private Sub chkSelectAll_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSelectAll.CheckStateChanged
		
        ' Skips the loop while the designer code is still setting up controls.
        If Me.IsInitialized = True Then

            Dim bolFlag As Boolean
            Dim lngIndex As Integer
            ' Only the Checked state counts as true; Indeterminate is treated the same as
            ' Unchecked.
            If Me.chkSelectAll.CheckState = CheckState.Checked Then
                bolFlag = True
            Else
                bolFlag = False
            End If
            ' On an empty list Count - 1 is -1, so the loop body never runs.
            For lngIndex = 0 To Me.lstPath.Items.Count - 1
                Me.lstPath.SetSelected(lngIndex, bolFlag)
            Next lngIndex
        End If
	End Sub

	''' <summary>
	''' Centers the dialog and fills lstPath, then enables the print button only when the list has
	''' at least one entry. Any exception restores the cursor, shows the message and writes an error
	''' log entry; it is not rethrown, so the dialog still opens.
	''' </summary>
	Private Sub frmPrintPreview_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		Dim strSQL As String
		Dim rdo As DAO.Recordset
        Dim lngIndex As Integer
        Dim lngCount As Integer
        ' Buffer for list entries that must be sorted before display; used only when the main
        ' form's path number is numeric.
        Dim varItem() As Object
        Dim varWork As Object
        Dim db As DAO.Database
        Dim qdf As DAO.QueryDef

        Try

            ' 初期位置
            varItem = {}

            ' Centers the form on the primary screen; for example a 768-pixel-high screen and a
            ' 400-pixel-high form give Top = (768 - 400) / 2 = 184.
            Me.Top = ((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)
            Me.Left = ((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)

            '*** 1.00A 2003.09.16 ADD START ***
            If ZenteviaCommon.ProstrProjectFile <> "" Then
                ' The T_PATH lookup runs only when a project file is set; with no project file the
                ' list ends up holding at most the pending "*" entry.
                db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)
                ' An empty name gives a temporary QueryDef that is not saved in the database.
                qdf = db.CreateQueryDef("")

                If IsNumeric(Me.frmMainForm.lblPathNo.Text) Then
                    ' Excludes the row for the path currently shown on the main form, so it is not
                    ' listed twice next to its "*" entry built below.
                    strSQL = "SELECT Station_Name FROM T_PATH WHERE Path_No <> " & CInt(Me.frmMainForm.lblPathNo.Text)
                Else
                    ' Without a numeric path number there is nothing to exclude, so every stored
                    ' path is read.
                    strSQL = "SELECT Station_Name FROM T_PATH"
                End If
                qdf.SQL = strSQL
                qdf.ReturnsRecords = True
                rdo = qdf.OpenRecordset()

                ' Starts from an empty list so reopening the dialog does not duplicate entries.
                Me.lstPath.Items.Clear()
                ' The numeric case buffers entries for sorting; the non-numeric case adds them
                ' straight to the list in recordset order.
                If IsNumeric(Me.frmMainForm.lblPathNo.Text) Then

                    While rdo.EOF = False
                        ' Grows the array one slot per record; lngCount ends as the number of
                        ' stored entries, which is also the index the pending entry takes below.
                        ReDim Preserve varItem(lngCount)
                        ' The leading space keeps column 1 free for the "*" marker, so characters
                        ' 2 to 5 line up with the path-number field of the pending entry.
                        varItem(lngCount) = Space(1) & rdo.Fields("Station_Name").Value.ToString
                        rdo.MoveNext()
                        lngCount = lngCount + 1
                    End While
                Else
                    While rdo.EOF = False
                        Me.lstPath.Items.Add(Space(1) & rdo.Fields("Station_Name").Value.ToString)
                        rdo.MoveNext()
                    End While
                End If
                ' Closed in reverse order of opening: recordset, then QueryDef, then database.
                rdo.Close()
                qdf.Close()
                db.Close()
            End If

            ' 未確定分を表示
            If IsNumeric(Me.frmMainForm.lblPathNo.Text) = True Then
                ' The pending entry is added only when both station name boxes have text.
                If (Me.frmMainForm.txtStation_0.Text <> "") And (Me.frmMainForm.txtStation_1.Text <> "") Then
                    ReDim Preserve varItem(lngCount)
                    ' Layout is "*", the path number right-aligned in 4 characters, 2 spaces,
                    ' station A padded or cut to 20 characters, " - ", then station B padded or
                    ' cut to 20. For example path 7 with stations "North" and "South" starts "*
                    ' 7  North" followed by 15 spaces, so Mid(…, 2, 4) yields "   7".
                    varItem(lngCount) = "*" & Strings.Right(Space(4) & Trim(Str(CInt(Me.frmMainForm.lblPathNo.Text))), 4) & Space(2) & Strings.Left(Me.frmMainForm.txtStation_0.Text & Space(20), 20) & Space(1) & "-" & Space(1) & Strings.Left(Me.frmMainForm.txtStation_1.Text & Space(20), 20)
                End If

                ' Exchange sort over the buffer, ordered by the number in characters 2 to 5 of
                ' each entry. On an empty buffer UBound is -1 and neither loop runs; with one
                ' entry the outer loop runs zero times.
                For lngIndex = 0 To UBound(varItem) - 1
                    For lngCount = lngIndex + 1 To UBound(varItem)
                        ' Characters 2 to 5 hold the right-aligned path number in the "*" entry
                        ' and the first four characters of Station_Name in the stored entries.
                        ' CShort needs text that converts to a number in the Short range,
                        ' otherwise the exception goes to the Catch blocks.
                        If CShort(Trim(Mid(varItem(lngIndex).ToString, 2, 4))) > CShort(Trim(Mid(varItem(lngCount).ToString, 2, 4))) Then
                            varWork = varItem(lngIndex)
                            varItem(lngIndex) = varItem(lngCount)
                            varItem(lngCount) = varWork
                        End If
                    Next
                Next

                ' Copies the sorted buffer into the list in ascending path-number order.
                For lngIndex = 0 To UBound(varItem)
                    Me.lstPath.Items.Add(varItem(lngIndex))
                Next
            Else
                If Me.frmMainForm.txtStation_0.Text <> "" And Me.frmMainForm.txtStation_1.Text <> "" Then
                    ' Here the path number is not numeric, so it is right-aligned as raw text;
                    ' because this entry is added last, the print button finds it at index Count -
                    ' 1.
                    Me.lstPath.Items.Add("*" & Strings.Right(Space(4) & Me.frmMainForm.lblPathNo.Text, 4) & Space(2) & Strings.Left(Me.frmMainForm.txtStation_0.Text & Space(20), 20) & Space(1) & "-" & Space(1) & Strings.Left(Me.frmMainForm.txtStation_1.Text & Space(20), 20))
                End If
            End If
            '*** 1.00A 2003.09.16 ADD E N D ***

            Call ChangeMouseCursor(False)

            ' An empty list leaves nothing to print, so the print button is disabled; the print
            ' handler relies on this when it indexes Count - 1.
            If Me.lstPath.Items.Count = 0 Then
                Me.cmdButton_0.Enabled = False
            Else
                Me.cmdButton_0.Enabled = True
            End If
            '=== 20080901 === UPDATE S ===
        Catch ex As OriginalException
            ' Resets the cursor before the message box so the user is not left with the busy
            ' cursor.
            Call ChangeMouseCursor(False)
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            Call LogCommon.WriteErrLog(fstrMyClassName, "frmPrintPreview_Load", ex.Message, ex)
        Catch ex As Exception
            Call ChangeMouseCursor(False)
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            Call LogCommon.WriteErrLog(fstrMyClassName, "frmPrintPreview_Load", ex.Message, ex)
        End Try
        '=== 20080901 === UPDATE E -

    End Sub

	''' <summary>
	''' Closes the dialog without writing to any table.
	''' </summary>
	Private Sub cmdButton_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_1.Click
		
		Me.Close() 
		
	End Sub

    ' DataSet ClearExecute
    '  DataSet名
    Private Sub ClearDataSet(ByVal myDataSet As System.Data.DataSet)

        ' Logs each table's row count at level 3 before and after clearing, so the log shows how
        ' many rows each reload discarded.
        Dim myDataTable As DataTable
        For Each myDataTable In myDataSet.Tables
            Call LogCommon.WriteLog(3, fstrMyClassName, "ClearDataSet", "Before" & " : " & myDataTable.TableName & "Rows.Count = " & myDataTable.Rows.Count.ToString)
        Next
        ' DataSet.Clear removes every row from every table but keeps the table structure, so the
        ' typed row classes can still be filled afterwards.
        myDataSet.Clear()
        For Each myDataTable In myDataSet.Tables
            Call LogCommon.WriteLog(3, fstrMyClassName, "ClearDataSet", "After " & " : " & myDataTable.TableName & "Rows.Count = " & myDataTable.Rows.Count.ToString)
        Next
    End Sub

    ' SQL 文字列リテラル用に引用符をエスケープ
    Private Function EscapeSql(ByVal strValue As String) As String
        ' Doubles each single quote so the text stays inside one quoted SQL literal; for example
        ' A'B becomes A''B.
        Return Replace(strValue, "'", "''")
    End Function

    ' W_PRINT1 DataSet化処理
    Private Function TableToDataset_W_PRINT1(ByVal objDataset As W_PRINT1) As W_PRINT1

        ' Reloads the W_PRINT1 work table into the typed DataSet passed in and returns that same
        ' object. Columns named with the prefix "1_" map to row properties with the prefix "A_";
        ' ID is copied as is and every other value goes through Common.NullChange first.
        Dim db As DAO.Database
        Dim qdf As DAO.QueryDef
        Dim rdo As DAO.Recordset
        Dim strSQL As String
        Dim recW_PRINT1Row As W_PRINT1.eleW_PRINT1Row

        ' Reads every column and every row; there is no filter because the print button has
        ' already rebuilt the work table for the current selection.
        strSQL = String.Empty
        strSQL += "SELECT  * "
        strSQL += "FROM    W_PRINT1 "

        ' Uses the same database choice as the print button, so the rows it just wrote are the
        ' ones read back here.
        If ZenteviaCommon.ProstrProjectFile <> "" Then
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)  '*** 1.00A CHG プロジェクトワークスペースに対応 ***
        Else
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProject_Work)
        End If

        ' Clearing first means repeated previews never carry rows over from an earlier run.
        ClearDataSet(objDataset)
        qdf = db.CreateQueryDef("")
        qdf.SQL = strSQL
        ' With no rows the loop is skipped and the DataSet stays empty; the report table then has
        ' no data.
        rdo = qdf.OpenRecordset()
        While rdo.EOF = False
            ' NewRow only creates a detached row of the table's schema; it joins the table only at
            ' Rows.Add after EndEdit.
            recW_PRINT1Row = objDataset.eleW_PRINT1.NewRow
            recW_PRINT1Row.BeginEdit()
            ' ID is assigned without NullChange, so a NULL ID in the work table would fail this
            ' assignment.
            recW_PRINT1Row.ID = rdo.Fields("ID").Value
            ' Project_Name exists only in W_PRINT1; the print button sets it on every W_PRINT1
            ' row, not in the other four tables.
            recW_PRINT1Row.Project_Name = Common.NullChange(rdo.Fields("Project_Name").Value)
            ' Column names start with a digit, so they are read by string key and stored in
            ' properties whose prefix is the letter A.
            recW_PRINT1Row.A_Station_NameA = Common.NullChange(rdo.Fields("1_Station_NameA").Value)
            recW_PRINT1Row.A_Station_NameB = Common.NullChange(rdo.Fields("1_Station_NameB").Value)
            recW_PRINT1Row.A_Series = Common.NullChange(rdo.Fields("1_Series").Value)
            recW_PRINT1Row.A_RF_Frequency = Common.NullChange(rdo.Fields("1_RF_Frequency").Value)
            recW_PRINT1Row.A_Capacity = Common.NullChange(rdo.Fields("1_Capacity").Value)
            recW_PRINT1Row.A_Modulation = Common.NullChange(rdo.Fields("1_Modulation").Value)
            recW_PRINT1Row.A_Operation_Mode = Common.NullChange(rdo.Fields("1_Operation_Mode").Value)
            recW_PRINT1Row.A_Longitude_A = Common.NullChange(rdo.Fields("1_Longitude_A").Value)
            recW_PRINT1Row.A_Latitude_A = Common.NullChange(rdo.Fields("1_Latitude_A").Value)
            recW_PRINT1Row.A_Elevation_A = Common.NullChange(rdo.Fields("1_Elevation_A").Value)
            recW_PRINT1Row.A_Main_Height_A = Common.NullChange(rdo.Fields("1_Main_Height_A").Value)
            recW_PRINT1Row.A_SD_Height_A = Common.NullChange(rdo.Fields("1_SD_Height_A").Value)
            recW_PRINT1Row.A_Main_Diameter_A = Common.NullChange(rdo.Fields("1_Main_Diameter_A").Value)
            recW_PRINT1Row.A_SD_Diameter_A = Common.NullChange(rdo.Fields("1_SD_Diameter_A").Value)
            recW_PRINT1Row.A_Main_Gain_A = Common.NullChange(rdo.Fields("1_Main_Gain_A").Value)
            recW_PRINT1Row.A_SD_Gain_A = Common.NullChange(rdo.Fields("1_SD_Gain_A").Value)
            recW_PRINT1Row.A_Longitude_B = Common.NullChange(rdo.Fields("1_Longitude_B").Value)
            recW_PRINT1Row.A_Latitude_B = Common.NullChange(rdo.Fields("1_Latitude_B").Value)
            recW_PRINT1Row.A_Elevation_B = Common.NullChange(rdo.Fields("1_Elevation_B").Value)
            recW_PRINT1Row.A_Main_Height_B = Common.NullChange(rdo.Fields("1_Main_Height_B").Value)
            recW_PRINT1Row.A_SD_Height_B = Common.NullChange(rdo.Fields("1_SD_Height_B").Value)
            recW_PRINT1Row.A_Main_Diameter_B = Common.NullChange(rdo.Fields("1_Main_Diameter_B").Value)
            recW_PRINT1Row.A_SD_Diameter_B = Common.NullChange(rdo.Fields("1_SD_Diameter_B").Value)
            recW_PRINT1Row.A_Main_Gain_B = Common.NullChange(rdo.Fields("1_Main_Gain_B").Value)
            recW_PRINT1Row.A_SD_Gain_B = Common.NullChange(rdo.Fields("1_SD_Gain_B").Value)
            ' The remaining columns follow the same name pattern; a column added to the INSERT
            ' field list in the print button needs a matching line here, or it never reaches the
            ' report.
            recW_PRINT1Row.A_Path_Length = Common.NullChange(rdo.Fields("1_Path_Length").Value)
            recW_PRINT1Row.A_Latitude_Aria = Common.NullChange(rdo.Fields("1_Latitude_Aria").Value)
            recW_PRINT1Row.A_Water_Size = Common.NullChange(rdo.Fields("1_Water_Size").Value)
            recW_PRINT1Row.A_Terrain_Type = Common.NullChange(rdo.Fields("1_Terrain_Type").Value)
            recW_PRINT1Row.A_Longitude_Aria = Common.NullChange(rdo.Fields("1_Longitude_Aria").Value)
            recW_PRINT1Row.A_Climatic_variables = Common.NullChange(rdo.Fields("1_Climatic_variables").Value)
            recW_PRINT1Row.A_file_Fraction = Common.NullChange(rdo.Fields("1_file_Fraction").Value)
            recW_PRINT1Row.A_Rain_Zone = Common.NullChange(rdo.Fields("1_Rain_Zone").Value)
            recW_PRINT1Row.A_Rain_Intensity = Common.NullChange(rdo.Fields("1_Rain_Intensity").Value)
            recW_PRINT1Row.A_Polarization = Common.NullChange(rdo.Fields("1_Polarization").Value)
            recW_PRINT1Row.A_TX_Power = Common.NullChange(rdo.Fields("1_TX_Power").Value)
            recW_PRINT1Row.A_UnitSign_RX = Common.NullChange(rdo.Fields("1_UnitSign_RX").Value)
            recW_PRINT1Row.A_RX_Threshold = Common.NullChange(rdo.Fields("1_RX_Threshold").Value)
            recW_PRINT1Row.A_Sytem_Gain = Common.NullChange(rdo.Fields("1_Sytem_Gain").Value)
            recW_PRINT1Row.A_Addtional_Loss = Common.NullChange(rdo.Fields("1_Addtional_Loss").Value)
            recW_PRINT1Row.A_Free_Space_Loss = Common.NullChange(rdo.Fields("1_Free_Space_Loss").Value)
            recW_PRINT1Row.A_Receive_Signal_Loss = Common.NullChange(rdo.Fields("1_Receive_Signal_Loss").Value)
            recW_PRINT1Row.A_Flat_Fade_Margin = Common.NullChange(rdo.Fields("1_Flat_Fade_Margin").Value)
            recW_PRINT1Row.A_Mult_ITU_Worst_1 = Common.NullChange(rdo.Fields("1_Mult_ITU_Worst_1").Value)
            recW_PRINT1Row.A_Mult_ITU_Worst_2 = Common.NullChange(rdo.Fields("1_Mult_ITU_Worst_2").Value)
            recW_PRINT1Row.A_Mult_ITU_Annual_1 = Common.NullChange(rdo.Fields("1_Mult_ITU_Annual_1").Value)
            recW_PRINT1Row.A_Mult_ITU_Annual_2 = Common.NullChange(rdo.Fields("1_Mult_ITU_Annual_2").Value)
            recW_PRINT1Row.A_Rain_ITU_Worst_1 = Common.NullChange(rdo.Fields("1_Rain_ITU_Worst_1").Value)
            recW_PRINT1Row.A_Rain_ITU_Worst_2 = Common.NullChange(rdo.Fields("1_Rain_ITU_Worst_2").Value)
            recW_PRINT1Row.A_Rain_ITU_Annual_1 = Common.NullChange(rdo.Fields("1_Rain_ITU_Annual_1").Value)
            recW_PRINT1Row.A_Rain_ITU_Annual_2 = Common.NullChange(rdo.Fields("1_Rain_ITU_Annual_2").Value)
            recW_PRINT1Row.A_TOTAL_Annual_1 = Common.NullChange(rdo.Fields("1_TOTAL_Annual_1").Value)
            recW_PRINT1Row.A_TOTAL_Annual_2 = Common.NullChange(rdo.Fields("1_TOTAL_Annual_2").Value)
            recW_PRINT1Row.A_TOTAL_Annual_3 = Common.NullChange(rdo.Fields("1_TOTAL_Annual_3").Value)
            recW_PRINT1Row.A_CROSS_POL = Common.NullChange(rdo.Fields("1_CROSS_POL").Value)
            recW_PRINT1Row.A_CROSS_POL_OPT = Common.NullChange(rdo.Fields("1_CROSS_POL_OPT").Value)
            recW_PRINT1Row.A_IMF = Common.NullChange(rdo.Fields("1_IMF").Value)
            ' EndEdit commits the buffered values before the row is added.
            recW_PRINT1Row.EndEdit()
            objDataset.eleW_PRINT1.Rows.Add(recW_PRINT1Row)
            rdo.MoveNext()
        End While
        ' Released in reverse order of opening; an exception in the loop skips these calls and
        ' reaches the caller's Catch blocks.
        Call Common.ExecuteObjectClosing(rdo)
        Call Common.ExecuteObjectClosing(qdf)
        Call Common.ExecuteObjectClosing(db)

        ' Returns the same DataSet instance that was passed in, now filled.
        Return objDataset

    End Function

    ' W_PRINT2 DataSet化処理
    Private Function TableToDataset_W_PRINT2(ByVal objDataset As W_PRINT2) As W_PRINT2

        ' Same routine as the W_PRINT1 reader, for the W_PRINT2 table: columns with the prefix
        ' "2_" map to properties with the prefix "B_". It has no Project_Name column.
        Dim db As DAO.Database
        Dim qdf As DAO.QueryDef
        Dim rdo As DAO.Recordset
        Dim strSQL As String
        Dim recW_PRINT2Row As W_PRINT2.eleW_PRINT2Row

        strSQL = String.Empty
        strSQL += "SELECT  * "
        strSQL += "FROM    W_PRINT2 "

        If ZenteviaCommon.ProstrProjectFile <> "" Then
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)  '*** 1.00A CHG プロジェクトワークスペースに対応 ***
        Else
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProject_Work)
        End If

        ' Empties the DataSet before the reload so only the current selection is shown.
        ClearDataSet(objDataset)
        qdf = db.CreateQueryDef("")
        qdf.SQL = strSQL
        rdo = qdf.OpenRecordset()
        While rdo.EOF = False
            recW_PRINT2Row = objDataset.eleW_PRINT2.NewRow
            recW_PRINT2Row.BeginEdit()
            recW_PRINT2Row.ID = rdo.Fields("ID").Value
            ' Each "2_" column is copied through Common.NullChange in the same order as the
            ' W_PRINT1 reader.
            recW_PRINT2Row.B_Station_NameA = Common.NullChange(rdo.Fields("2_Station_NameA").Value)
            recW_PRINT2Row.B_Station_NameB = Common.NullChange(rdo.Fields("2_Station_NameB").Value)
            recW_PRINT2Row.B_Series = Common.NullChange(rdo.Fields("2_Series").Value)
            recW_PRINT2Row.B_RF_Frequency = Common.NullChange(rdo.Fields("2_RF_Frequency").Value)
            recW_PRINT2Row.B_Capacity = Common.NullChange(rdo.Fields("2_Capacity").Value)
            recW_PRINT2Row.B_Modulation = Common.NullChange(rdo.Fields("2_Modulation").Value)
            recW_PRINT2Row.B_Operation_Mode = Common.NullChange(rdo.Fields("2_Operation_Mode").Value)
            recW_PRINT2Row.B_Longitude_A = Common.NullChange(rdo.Fields("2_Longitude_A").Value)
            recW_PRINT2Row.B_Latitude_A = Common.NullChange(rdo.Fields("2_Latitude_A").Value)
            recW_PRINT2Row.B_Elevation_A = Common.NullChange(rdo.Fields("2_Elevation_A").Value)
            recW_PRINT2Row.B_Main_Height_A = Common.NullChange(rdo.Fields("2_Main_Height_A").Value)
            recW_PRINT2Row.B_SD_Height_A = Common.NullChange(rdo.Fields("2_SD_Height_A").Value)
            recW_PRINT2Row.B_Main_Diameter_A = Common.NullChange(rdo.Fields("2_Main_Diameter_A").Value)
            recW_PRINT2Row.B_SD_Diameter_A = Common.NullChange(rdo.Fields("2_SD_Diameter_A").Value)
            recW_PRINT2Row.B_Main_Gain_A = Common.NullChange(rdo.Fields("2_Main_Gain_A").Value)
            recW_PRINT2Row.B_SD_Gain_A = Common.NullChange(rdo.Fields("2_SD_Gain_A").Value)
            recW_PRINT2Row.B_Longitude_B = Common.NullChange(rdo.Fields("2_Longitude_B").Value)
            recW_PRINT2Row.B_Latitude_B = Common.NullChange(rdo.Fields("2_Latitude_B").Value)
            recW_PRINT2Row.B_Elevation_B = Common.NullChange(rdo.Fields("2_Elevation_B").Value)
            recW_PRINT2Row.B_Main_Height_B = Common.NullChange(rdo.Fields("2_Main_Height_B").Value)
            recW_PRINT2Row.B_SD_Height_B = Common.NullChange(rdo.Fields("2_SD_Height_B").Value)
            recW_PRINT2Row.B_Main_Diameter_B = Common.NullChange(rdo.Fields("2_Main_Diameter_B").Value)
            recW_PRINT2Row.B_SD_Diameter_B = Common.NullChange(rdo.Fields("2_SD_Diameter_B").Value)
            recW_PRINT2Row.B_Main_Gain_B = Common.NullChange(rdo.Fields("2_Main_Gain_B").Value)
            recW_PRINT2Row.B_SD_Gain_B = Common.NullChange(rdo.Fields("2_SD_Gain_B").Value)
            recW_PRINT2Row.B_Path_Length = Common.NullChange(rdo.Fields("2_Path_Length").Value)
            recW_PRINT2Row.B_Latitude_Aria = Common.NullChange(rdo.Fields("2_Latitude_Aria").Value)
            recW_PRINT2Row.B_Water_Size = Common.NullChange(rdo.Fields("2_Water_Size").Value)
            recW_PRINT2Row.B_Terrain_Type = Common.NullChange(rdo.Fields("2_Terrain_Type").Value)
            recW_PRINT2Row.B_Longitude_Aria = Common.NullChange(rdo.Fields("2_Longitude_Aria").Value)
            recW_PRINT2Row.B_Climatic_variables = Common.NullChange(rdo.Fields("2_Climatic_variables").Value)
            recW_PRINT2Row.B_file_Fraction = Common.NullChange(rdo.Fields("2_file_Fraction").Value)
            recW_PRINT2Row.B_Rain_Zone = Common.NullChange(rdo.Fields("2_Rain_Zone").Value)
            recW_PRINT2Row.B_Rain_Intensity = Common.NullChange(rdo.Fields("2_Rain_Intensity").Value)
            recW_PRINT2Row.B_Polarization = Common.NullChange(rdo.Fields("2_Polarization").Value)
            recW_PRINT2Row.B_TX_Power = Common.NullChange(rdo.Fields("2_TX_Power").Value)
            recW_PRINT2Row.B_UnitSign_RX = Common.NullChange(rdo.Fields("2_UnitSign_RX").Value)
            recW_PRINT2Row.B_RX_Threshold = Common.NullChange(rdo.Fields("2_RX_Threshold").Value)
            recW_PRINT2Row.B_Sytem_Gain = Common.NullChange(rdo.Fields("2_Sytem_Gain").Value)
            recW_PRINT2Row.B_Addtional_Loss = Common.NullChange(rdo.Fields("2_Addtional_Loss").Value)
            recW_PRINT2Row.B_Free_Space_Loss = Common.NullChange(rdo.Fields("2_Free_Space_Loss").Value)
            recW_PRINT2Row.B_Receive_Signal_Loss = Common.NullChange(rdo.Fields("2_Receive_Signal_Loss").Value)
            recW_PRINT2Row.B_Flat_Fade_Margin = Common.NullChange(rdo.Fields("2_Flat_Fade_Margin").Value)
            recW_PRINT2Row.B_Mult_ITU_Worst_1 = Common.NullChange(rdo.Fields("2_Mult_ITU_Worst_1").Value)
            recW_PRINT2Row.B_Mult_ITU_Worst_2 = Common.NullChange(rdo.Fields("2_Mult_ITU_Worst_2").Value)
            recW_PRINT2Row.B_Mult_ITU_Annual_1 = Common.NullChange(rdo.Fields("2_Mult_ITU_Annual_1").Value)
            recW_PRINT2Row.B_Mult_ITU_Annual_2 = Common.NullChange(rdo.Fields("2_Mult_ITU_Annual_2").Value)
            recW_PRINT2Row.B_Rain_ITU_Worst_1 = Common.NullChange(rdo.Fields("2_Rain_ITU_Worst_1").Value)
            recW_PRINT2Row.B_Rain_ITU_Worst_2 = Common.NullChange(rdo.Fields("2_Rain_ITU_Worst_2").Value)
            recW_PRINT2Row.B_Rain_ITU_Annual_1 = Common.NullChange(rdo.Fields("2_Rain_ITU_Annual_1").Value)
            recW_PRINT2Row.B_Rain_ITU_Annual_2 = Common.NullChange(rdo.Fields("2_Rain_ITU_Annual_2").Value)
            recW_PRINT2Row.B_TOTAL_Annual_1 = Common.NullChange(rdo.Fields("2_TOTAL_Annual_1").Value)
            recW_PRINT2Row.B_TOTAL_Annual_2 = Common.NullChange(rdo.Fields("2_TOTAL_Annual_2").Value)
            recW_PRINT2Row.B_TOTAL_Annual_3 = Common.NullChange(rdo.Fields("2_TOTAL_Annual_3").Value)
            recW_PRINT2Row.B_CROSS_POL = Common.NullChange(rdo.Fields("2_CROSS_POL").Value)
            recW_PRINT2Row.B_CROSS_POL_OPT = Common.NullChange(rdo.Fields("2_CROSS_POL_OPT").Value)
            recW_PRINT2Row.B_IMF = Common.NullChange(rdo.Fields("2_IMF").Value)
            recW_PRINT2Row.EndEdit()
            ' The row is added only after all columns are set and EndEdit has run.
            objDataset.eleW_PRINT2.Rows.Add(recW_PRINT2Row)
            rdo.MoveNext()
        End While
        ' Closes in reverse order of opening, as in the other readers.
        Call Common.ExecuteObjectClosing(rdo)
        Call Common.ExecuteObjectClosing(qdf)
        Call Common.ExecuteObjectClosing(db)

        Return objDataset

    End Function

    ' W_PRINT3 DataSet化処理
    Private Function TableToDataset_W_PRINT3(ByVal objDataset As W_PRINT3) As W_PRINT3

        ' Same routine for the W_PRINT3 table: columns with the prefix "3_" map to properties with
        ' the prefix "C_".
        Dim db As DAO.Database
        Dim qdf As DAO.QueryDef
        Dim rdo As DAO.Recordset
        Dim strSQL As String
        Dim recW_PRINT3Row As W_PRINT3.eleW_PRINT3Row

        strSQL = String.Empty
        strSQL += "SELECT  * "
        strSQL += "FROM    W_PRINT3 "

        If ZenteviaCommon.ProstrProjectFile <> "" Then
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)  '*** 1.00A CHG プロジェクトワークスペースに対応 ***
        Else
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProject_Work)
        End If

        ' Clearing first keeps earlier preview rows out of this load.
        ClearDataSet(objDataset)
        qdf = db.CreateQueryDef("")
        qdf.SQL = strSQL
        rdo = qdf.OpenRecordset()
        While rdo.EOF = False
            recW_PRINT3Row = objDataset.eleW_PRINT3.NewRow
            recW_PRINT3Row.BeginEdit()
            recW_PRINT3Row.ID = rdo.Fields("ID").Value
            ' Field reads follow the same order and NullChange handling as the other four readers.
            recW_PRINT3Row.C_Station_NameA = Common.NullChange(rdo.Fields("3_Station_NameA").Value)
            recW_PRINT3Row.C_Station_NameB = Common.NullChange(rdo.Fields("3_Station_NameB").Value)
            recW_PRINT3Row.C_Series = Common.NullChange(rdo.Fields("3_Series").Value)
            recW_PRINT3Row.C_RF_Frequency = Common.NullChange(rdo.Fields("3_RF_Frequency").Value)
            recW_PRINT3Row.C_Capacity = Common.NullChange(rdo.Fields("3_Capacity").Value)
            recW_PRINT3Row.C_Modulation = Common.NullChange(rdo.Fields("3_Modulation").Value)
            recW_PRINT3Row.C_Operation_Mode = Common.NullChange(rdo.Fields("3_Operation_Mode").Value)
            recW_PRINT3Row.C_Longitude_A = Common.NullChange(rdo.Fields("3_Longitude_A").Value)
            recW_PRINT3Row.C_Latitude_A = Common.NullChange(rdo.Fields("3_Latitude_A").Value)
            recW_PRINT3Row.C_Elevation_A = Common.NullChange(rdo.Fields("3_Elevation_A").Value)
            recW_PRINT3Row.C_Main_Height_A = Common.NullChange(rdo.Fields("3_Main_Height_A").Value)
            recW_PRINT3Row.C_SD_Height_A = Common.NullChange(rdo.Fields("3_SD_Height_A").Value)
            recW_PRINT3Row.C_Main_Diameter_A = Common.NullChange(rdo.Fields("3_Main_Diameter_A").Value)
            recW_PRINT3Row.C_SD_Diameter_A = Common.NullChange(rdo.Fields("3_SD_Diameter_A").Value)
            recW_PRINT3Row.C_Main_Gain_A = Common.NullChange(rdo.Fields("3_Main_Gain_A").Value)
            recW_PRINT3Row.C_SD_Gain_A = Common.NullChange(rdo.Fields("3_SD_Gain_A").Value)
            recW_PRINT3Row.C_Longitude_B = Common.NullChange(rdo.Fields("3_Longitude_B").Value)
            recW_PRINT3Row.C_Latitude_B = Common.NullChange(rdo.Fields("3_Latitude_B").Value)
            recW_PRINT3Row.C_Elevation_B = Common.NullChange(rdo.Fields("3_Elevation_B").Value)
            recW_PRINT3Row.C_Main_Height_B = Common.NullChange(rdo.Fields("3_Main_Height_B").Value)
            recW_PRINT3Row.C_SD_Height_B = Common.NullChange(rdo.Fields("3_SD_Height_B").Value)
            recW_PRINT3Row.C_Main_Diameter_B = Common.NullChange(rdo.Fields("3_Main_Diameter_B").Value)
            recW_PRINT3Row.C_SD_Diameter_B = Common.NullChange(rdo.Fields("3_SD_Diameter_B").Value)
            recW_PRINT3Row.C_Main_Gain_B = Common.NullChange(rdo.Fields("3_Main_Gain_B").Value)
            recW_PRINT3Row.C_SD_Gain_B = Common.NullChange(rdo.Fields("3_SD_Gain_B").Value)
            recW_PRINT3Row.C_Path_Length = Common.NullChange(rdo.Fields("3_Path_Length").Value)
            recW_PRINT3Row.C_Latitude_Aria = Common.NullChange(rdo.Fields("3_Latitude_Aria").Value)
            recW_PRINT3Row.C_Water_Size = Common.NullChange(rdo.Fields("3_Water_Size").Value)
            recW_PRINT3Row.C_Terrain_Type = Common.NullChange(rdo.Fields("3_Terrain_Type").Value)
            recW_PRINT3Row.C_Longitude_Aria = Common.NullChange(rdo.Fields("3_Longitude_Aria").Value)
            recW_PRINT3Row.C_Climatic_variables = Common.NullChange(rdo.Fields("3_Climatic_variables").Value)
            recW_PRINT3Row.C_file_Fraction = Common.NullChange(rdo.Fields("3_file_Fraction").Value)
            recW_PRINT3Row.C_Rain_Zone = Common.NullChange(rdo.Fields("3_Rain_Zone").Value)
            recW_PRINT3Row.C_Rain_Intensity = Common.NullChange(rdo.Fields("3_Rain_Intensity").Value)
            recW_PRINT3Row.C_Polarization = Common.NullChange(rdo.Fields("3_Polarization").Value)
            recW_PRINT3Row.C_TX_Power = Common.NullChange(rdo.Fields("3_TX_Power").Value)
            recW_PRINT3Row.C_UnitSign_RX = Common.NullChange(rdo.Fields("3_UnitSign_RX").Value)
            recW_PRINT3Row.C_RX_Threshold = Common.NullChange(rdo.Fields("3_RX_Threshold").Value)
            recW_PRINT3Row.C_Sytem_Gain = Common.NullChange(rdo.Fields("3_Sytem_Gain").Value)
            recW_PRINT3Row.C_Addtional_Loss = Common.NullChange(rdo.Fields("3_Addtional_Loss").Value)
            recW_PRINT3Row.C_Free_Space_Loss = Common.NullChange(rdo.Fields("3_Free_Space_Loss").Value)
            recW_PRINT3Row.C_Receive_Signal_Loss = Common.NullChange(rdo.Fields("3_Receive_Signal_Loss").Value)
            recW_PRINT3Row.C_Flat_Fade_Margin = Common.NullChange(rdo.Fields("3_Flat_Fade_Margin").Value)
            recW_PRINT3Row.C_Mult_ITU_Worst_1 = Common.NullChange(rdo.Fields("3_Mult_ITU_Worst_1").Value)
            recW_PRINT3Row.C_Mult_ITU_Worst_2 = Common.NullChange(rdo.Fields("3_Mult_ITU_Worst_2").Value)
            recW_PRINT3Row.C_Mult_ITU_Annual_1 = Common.NullChange(rdo.Fields("3_Mult_ITU_Annual_1").Value)
            recW_PRINT3Row.C_Mult_ITU_Annual_2 = Common.NullChange(rdo.Fields("3_Mult_ITU_Annual_2").Value)
            recW_PRINT3Row.C_Rain_ITU_Worst_1 = Common.NullChange(rdo.Fields("3_Rain_ITU_Worst_1").Value)
            recW_PRINT3Row.C_Rain_ITU_Worst_2 = Common.NullChange(rdo.Fields("3_Rain_ITU_Worst_2").Value)
            recW_PRINT3Row.C_Rain_ITU_Annual_1 = Common.NullChange(rdo.Fields("3_Rain_ITU_Annual_1").Value)
            recW_PRINT3Row.C_Rain_ITU_Annual_2 = Common.NullChange(rdo.Fields("3_Rain_ITU_Annual_2").Value)
            recW_PRINT3Row.C_TOTAL_Annual_1 = Common.NullChange(rdo.Fields("3_TOTAL_Annual_1").Value)
            recW_PRINT3Row.C_TOTAL_Annual_2 = Common.NullChange(rdo.Fields("3_TOTAL_Annual_2").Value)
            recW_PRINT3Row.C_TOTAL_Annual_3 = Common.NullChange(rdo.Fields("3_TOTAL_Annual_3").Value)
            recW_PRINT3Row.C_CROSS_POL = Common.NullChange(rdo.Fields("3_CROSS_POL").Value)
            recW_PRINT3Row.C_CROSS_POL_OPT = Common.NullChange(rdo.Fields("3_CROSS_POL_OPT").Value)
            recW_PRINT3Row.C_IMF = Common.NullChange(rdo.Fields("3_IMF").Value)
            recW_PRINT3Row.EndEdit()
            objDataset.eleW_PRINT3.Rows.Add(recW_PRINT3Row)
            rdo.MoveNext()
        End While
        ' Recordset, QueryDef and database are released in that order.
        Call Common.ExecuteObjectClosing(rdo)
        Call Common.ExecuteObjectClosing(qdf)
        Call Common.ExecuteObjectClosing(db)

        Return objDataset

    End Function

    ' W_PRINT4 DataSet化処理
    Private Function TableToDataset_W_PRINT4(ByVal objDataset As W_PRINT4) As W_PRINT4

        ' Same routine for the W_PRINT4 table: columns with the prefix "4_" map to properties with
        ' the prefix "D_".
        Dim db As DAO.Database
        Dim qdf As DAO.QueryDef
        Dim rdo As DAO.Recordset
        Dim strSQL As String
        Dim recW_PRINT4Row As W_PRINT4.eleW_PRINT4Row

        strSQL = String.Empty
        strSQL += "SELECT  * "
        strSQL += "FROM    W_PRINT4 "

        If ZenteviaCommon.ProstrProjectFile <> "" Then
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)  '*** 1.00A CHG プロジェクトワークスペースに対応 ***
        Else
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProject_Work)
        End If

        ' Clearing first keeps earlier preview rows out of this load.
        ClearDataSet(objDataset)
        qdf = db.CreateQueryDef("")
        qdf.SQL = strSQL
        rdo = qdf.OpenRecordset()
        While rdo.EOF = False
            recW_PRINT4Row = objDataset.eleW_PRINT4.NewRow
            recW_PRINT4Row.BeginEdit()
            recW_PRINT4Row.ID = rdo.Fields("ID").Value
            ' Field reads follow the same order and NullChange handling as the other readers.
            recW_PRINT4Row.D_Station_NameA = Common.NullChange(rdo.Fields("4_Station_NameA").Value)
            recW_PRINT4Row.D_Station_NameB = Common.NullChange(rdo.Fields("4_Station_NameB").Value)
            recW_PRINT4Row.D_Series = Common.NullChange(rdo.Fields("4_Series").Value)
            recW_PRINT4Row.D_RF_Frequency = Common.NullChange(rdo.Fields("4_RF_Frequency").Value)
            recW_PRINT4Row.D_Capacity = Common.NullChange(rdo.Fields("4_Capacity").Value)
            recW_PRINT4Row.D_Modulation = Common.NullChange(rdo.Fields("4_Modulation").Value)
            recW_PRINT4Row.D_Operation_Mode = Common.NullChange(rdo.Fields("4_Operation_Mode").Value)
            recW_PRINT4Row.D_Longitude_A = Common.NullChange(rdo.Fields("4_Longitude_A").Value)
            recW_PRINT4Row.D_Latitude_A = Common.NullChange(rdo.Fields("4_Latitude_A").Value)
            recW_PRINT4Row.D_Elevation_A = Common.NullChange(rdo.Fields("4_Elevation_A").Value)
            recW_PRINT4Row.D_Main_Height_A = Common.NullChange(rdo.Fields("4_Main_Height_A").Value)
            recW_PRINT4Row.D_SD_Height_A = Common.NullChange(rdo.Fields("4_SD_Height_A").Value)
            recW_PRINT4Row.D_Main_Diameter_A = Common.NullChange(rdo.Fields("4_Main_Diameter_A").Value)
            recW_PRINT4Row.D_SD_Diameter_A = Common.NullChange(rdo.Fields("4_SD_Diameter_A").Value)
            recW_PRINT4Row.D_Main_Gain_A = Common.NullChange(rdo.Fields("4_Main_Gain_A").Value)
            recW_PRINT4Row.D_SD_Gain_A = Common.NullChange(rdo.Fields("4_SD_Gain_A").Value)
            recW_PRINT4Row.D_Longitude_B = Common.NullChange(rdo.Fields("4_Longitude_B").Value)
            recW_PRINT4Row.D_Latitude_B = Common.NullChange(rdo.Fields("4_Latitude_B").Value)
            recW_PRINT4Row.D_Elevation_B = Common.NullChange(rdo.Fields("4_Elevation_B").Value)
            recW_PRINT4Row.D_Main_Height_B = Common.NullChange(rdo.Fields("4_Main_Height_B").Value)
            recW_PRINT4Row.D_SD_Height_B = Common.NullChange(rdo.Fields("4_SD_Height_B").Value)
            recW_PRINT4Row.D_Main_Diameter_B = Common.NullChange(rdo.Fields("4_Main_Diameter_B").Value)
            recW_PRINT4Row.D_SD_Diameter_B = Common.NullChange(rdo.Fields("4_SD_Diameter_B").Value)
            recW_PRINT4Row.D_Main_Gain_B = Common.NullChange(rdo.Fields("4_Main_Gain_B").Value)
            recW_PRINT4Row.D_SD_Gain_B = Common.NullChange(rdo.Fields("4_SD_Gain_B").Value)
            recW_PRINT4Row.D_Path_Length = Common.NullChange(rdo.Fields("4_Path_Length").Value)
            recW_PRINT4Row.D_Latitude_Aria = Common.NullChange(rdo.Fields("4_Latitude_Aria").Value)
            recW_PRINT4Row.D_Water_Size = Common.NullChange(rdo.Fields("4_Water_Size").Value)
            recW_PRINT4Row.D_Terrain_Type = Common.NullChange(rdo.Fields("4_Terrain_Type").Value)
            recW_PRINT4Row.D_Longitude_Aria = Common.NullChange(rdo.Fields("4_Longitude_Aria").Value)
            recW_PRINT4Row.D_Climatic_variables = Common.NullChange(rdo.Fields("4_Climatic_variables").Value)
            recW_PRINT4Row.D_file_Fraction = Common.NullChange(rdo.Fields("4_file_Fraction").Value)
            recW_PRINT4Row.D_Rain_Zone = Common.NullChange(rdo.Fields("4_Rain_Zone").Value)
            recW_PRINT4Row.D_Rain_Intensity = Common.NullChange(rdo.Fields("4_Rain_Intensity").Value)
            recW_PRINT4Row.D_Polarization = Common.NullChange(rdo.Fields("4_Polarization").Value)
            recW_PRINT4Row.D_TX_Power = Common.NullChange(rdo.Fields("4_TX_Power").Value)
            recW_PRINT4Row.D_UnitSign_RX = Common.NullChange(rdo.Fields("4_UnitSign_RX").Value)
            recW_PRINT4Row.D_RX_Threshold = Common.NullChange(rdo.Fields("4_RX_Threshold").Value)
            recW_PRINT4Row.D_Sytem_Gain = Common.NullChange(rdo.Fields("4_Sytem_Gain").Value)
            recW_PRINT4Row.D_Addtional_Loss = Common.NullChange(rdo.Fields("4_Addtional_Loss").Value)
            recW_PRINT4Row.D_Free_Space_Loss = Common.NullChange(rdo.Fields("4_Free_Space_Loss").Value)
            recW_PRINT4Row.D_Receive_Signal_Loss = Common.NullChange(rdo.Fields("4_Receive_Signal_Loss").Value)
            recW_PRINT4Row.D_Flat_Fade_Margin = Common.NullChange(rdo.Fields("4_Flat_Fade_Margin").Value)
            recW_PRINT4Row.D_Mult_ITU_Worst_1 = Common.NullChange(rdo.Fields("4_Mult_ITU_Worst_1").Value)
            recW_PRINT4Row.D_Mult_ITU_Worst_2 = Common.NullChange(rdo.Fields("4_Mult_ITU_Worst_2").Value)
            recW_PRINT4Row.D_Mult_ITU_Annual_1 = Common.NullChange(rdo.Fields("4_Mult_ITU_Annual_1").Value)
            recW_PRINT4Row.D_Mult_ITU_Annual_2 = Common.NullChange(rdo.Fields("4_Mult_ITU_Annual_2").Value)
            recW_PRINT4Row.D_Rain_ITU_Worst_1 = Common.NullChange(rdo.Fields("4_Rain_ITU_Worst_1").Value)
            recW_PRINT4Row.D_Rain_ITU_Worst_2 = Common.NullChange(rdo.Fields("4_Rain_ITU_Worst_2").Value)
            recW_PRINT4Row.D_Rain_ITU_Annual_1 = Common.NullChange(rdo.Fields("4_Rain_ITU_Annual_1").Value)
            recW_PRINT4Row.D_Rain_ITU_Annual_2 = Common.NullChange(rdo.Fields("4_Rain_ITU_Annual_2").Value)
            recW_PRINT4Row.D_TOTAL_Annual_1 = Common.NullChange(rdo.Fields("4_TOTAL_Annual_1").Value)
            recW_PRINT4Row.D_TOTAL_Annual_2 = Common.NullChange(rdo.Fields("4_TOTAL_Annual_2").Value)
            recW_PRINT4Row.D_TOTAL_Annual_3 = Common.NullChange(rdo.Fields("4_TOTAL_Annual_3").Value)
            recW_PRINT4Row.D_CROSS_POL = Common.NullChange(rdo.Fields("4_CROSS_POL").Value)
            recW_PRINT4Row.D_CROSS_POL_OPT = Common.NullChange(rdo.Fields("4_CROSS_POL_OPT").Value)
            recW_PRINT4Row.D_IMF = Common.NullChange(rdo.Fields("4_IMF").Value)
            recW_PRINT4Row.EndEdit()
            objDataset.eleW_PRINT4.Rows.Add(recW_PRINT4Row)
            rdo.MoveNext()
        End While
        ' Recordset, QueryDef and database are released in that order.
        Call Common.ExecuteObjectClosing(rdo)
        Call Common.ExecuteObjectClosing(qdf)
        Call Common.ExecuteObjectClosing(db)

        Return objDataset

    End Function

    ' W_PRINT5 DataSet化処理
    Private Function TableToDataset_W_PRINT5(ByVal objDataset As W_PRINT5) As W_PRINT5

        ' Same routine for the W_PRINT5 table: columns with the prefix "5_" map to properties with
        ' the prefix "E_".
        Dim db As DAO.Database
        Dim qdf As DAO.QueryDef
        Dim rdo As DAO.Recordset
        Dim strSQL As String
        Dim recW_PRINT5Row As W_PRINT5.eleW_PRINT5Row

        strSQL = String.Empty
        strSQL += "SELECT  * "
        strSQL += "FROM    W_PRINT5 "

        If ZenteviaCommon.ProstrProjectFile <> "" Then
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)  '*** 1.00A CHG プロジェクトワークスペースに対応 ***
        Else
            db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProject_Work)
        End If

        ' Clearing first keeps earlier preview rows out of this load.
        ClearDataSet(objDataset)
        qdf = db.CreateQueryDef("")
        qdf.SQL = strSQL
        rdo = qdf.OpenRecordset()
        While rdo.EOF = False
            recW_PRINT5Row = objDataset.eleW_PRINT5.NewRow
            recW_PRINT5Row.BeginEdit()
            recW_PRINT5Row.ID = rdo.Fields("ID").Value
            ' Field reads follow the same order and NullChange handling as the other readers.
            recW_PRINT5Row.E_Station_NameA = Common.NullChange(rdo.Fields("5_Station_NameA").Value)
            recW_PRINT5Row.E_Station_NameB = Common.NullChange(rdo.Fields("5_Station_NameB").Value)
            recW_PRINT5Row.E_Series = Common.NullChange(rdo.Fields("5_Series").Value)
            recW_PRINT5Row.E_RF_Frequency = Common.NullChange(rdo.Fields("5_RF_Frequency").Value)
            recW_PRINT5Row.E_Capacity = Common.NullChange(rdo.Fields("5_Capacity").Value)
            recW_PRINT5Row.E_Modulation = Common.NullChange(rdo.Fields("5_Modulation").Value)
            recW_PRINT5Row.E_Operation_Mode = Common.NullChange(rdo.Fields("5_Operation_Mode").Value)
            recW_PRINT5Row.E_Longitude_A = Common.NullChange(rdo.Fields("5_Longitude_A").Value)
            recW_PRINT5Row.E_Latitude_A = Common.NullChange(rdo.Fields("5_Latitude_A").Value)
            recW_PRINT5Row.E_Elevation_A = Common.NullChange(rdo.Fields("5_Elevation_A").Value)
            recW_PRINT5Row.E_Main_Height_A = Common.NullChange(rdo.Fields("5_Main_Height_A").Value)
            recW_PRINT5Row.E_SD_Height_A = Common.NullChange(rdo.Fields("5_SD_Height_A").Value)
            recW_PRINT5Row.E_Main_Diameter_A = Common.NullChange(rdo.Fields("5_Main_Diameter_A").Value)
            recW_PRINT5Row.E_SD_Diameter_A = Common.NullChange(rdo.Fields("5_SD_Diameter_A").Value)
            recW_PRINT5Row.E_Main_Gain_A = Common.NullChange(rdo.Fields("5_Main_Gain_A").Value)
            recW_PRINT5Row.E_SD_Gain_A = Common.NullChange(rdo.Fields("5_SD_Gain_A").Value)
            recW_PRINT5Row.E_Longitude_B = Common.NullChange(rdo.Fields("5_Longitude_B").Value)
            recW_PRINT5Row.E_Latitude_B = Common.NullChange(rdo.Fields("5_Latitude_B").Value)
            recW_PRINT5Row.E_Elevation_B = Common.NullChange(rdo.Fields("5_Elevation_B").Value)
            recW_PRINT5Row.E_Main_Height_B = Common.NullChange(rdo.Fields("5_Main_Height_B").Value)
            recW_PRINT5Row.E_SD_Height_B = Common.NullChange(rdo.Fields("5_SD_Height_B").Value)
            recW_PRINT5Row.E_Main_Diameter_B = Common.NullChange(rdo.Fields("5_Main_Diameter_B").Value)
            recW_PRINT5Row.E_SD_Diameter_B = Common.NullChange(rdo.Fields("5_SD_Diameter_B").Value)
            recW_PRINT5Row.E_Main_Gain_B = Common.NullChange(rdo.Fields("5_Main_Gain_B").Value)
            recW_PRINT5Row.E_SD_Gain_B = Common.NullChange(rdo.Fields("5_SD_Gain_B").Value)
            recW_PRINT5Row.E_Path_Length = Common.NullChange(rdo.Fields("5_Path_Length").Value)
            recW_PRINT5Row.E_Latitude_Aria = Common.NullChange(rdo.Fields("5_Latitude_Aria").Value)
            recW_PRINT5Row.E_Water_Size = Common.NullChange(rdo.Fields("5_Water_Size").Value)
            recW_PRINT5Row.E_Terrain_Type = Common.NullChange(rdo.Fields("5_Terrain_Type").Value)
            recW_PRINT5Row.E_Longitude_Aria = Common.NullChange(rdo.Fields("5_Longitude_Aria").Value)
            recW_PRINT5Row.E_Climatic_variables = Common.NullChange(rdo.Fields("5_Climatic_variables").Value)
            recW_PRINT5Row.E_file_Fraction = Common.NullChange(rdo.Fields("5_file_Fraction").Value)
            recW_PRINT5Row.E_Rain_Zone = Common.NullChange(rdo.Fields("5_Rain_Zone").Value)
            recW_PRINT5Row.E_Rain_Intensity = Common.NullChange(rdo.Fields("5_Rain_Intensity").Value)
            recW_PRINT5Row.E_Polarization = Common.NullChange(rdo.Fields("5_Polarization").Value)
            recW_PRINT5Row.E_TX_Power = Common.NullChange(rdo.Fields("5_TX_Power").Value)
            recW_PRINT5Row.E_UnitSign_RX = Common.NullChange(rdo.Fields("5_UnitSign_RX").Value)
            recW_PRINT5Row.E_RX_Threshold = Common.NullChange(rdo.Fields("5_RX_Threshold").Value)
            recW_PRINT5Row.E_Sytem_Gain = Common.NullChange(rdo.Fields("5_Sytem_Gain").Value)
            recW_PRINT5Row.E_Addtional_Loss = Common.NullChange(rdo.Fields("5_Addtional_Loss").Value)
            recW_PRINT5Row.E_Free_Space_Loss = Common.NullChange(rdo.Fields("5_Free_Space_Loss").Value)
            recW_PRINT5Row.E_Receive_Signal_Loss = Common.NullChange(rdo.Fields("5_Receive_Signal_Loss").Value)
            recW_PRINT5Row.E_Flat_Fade_Margin = Common.NullChange(rdo.Fields("5_Flat_Fade_Margin").Value)
            recW_PRINT5Row.E_Mult_ITU_Worst_1 = Common.NullChange(rdo.Fields("5_Mult_ITU_Worst_1").Value)
            recW_PRINT5Row.E_Mult_ITU_Worst_2 = Common.NullChange(rdo.Fields("5_Mult_ITU_Worst_2").Value)
            recW_PRINT5Row.E_Mult_ITU_Annual_1 = Common.NullChange(rdo.Fields("5_Mult_ITU_Annual_1").Value)
            recW_PRINT5Row.E_Mult_ITU_Annual_2 = Common.NullChange(rdo.Fields("5_Mult_ITU_Annual_2").Value)
            recW_PRINT5Row.E_Rain_ITU_Worst_1 = Common.NullChange(rdo.Fields("5_Rain_ITU_Worst_1").Value)
            recW_PRINT5Row.E_Rain_ITU_Worst_2 = Common.NullChange(rdo.Fields("5_Rain_ITU_Worst_2").Value)
            recW_PRINT5Row.E_Rain_ITU_Annual_1 = Common.NullChange(rdo.Fields("5_Rain_ITU_Annual_1").Value)
            recW_PRINT5Row.E_Rain_ITU_Annual_2 = Common.NullChange(rdo.Fields("5_Rain_ITU_Annual_2").Value)
            recW_PRINT5Row.E_TOTAL_Annual_1 = Common.NullChange(rdo.Fields("5_TOTAL_Annual_1").Value)
            recW_PRINT5Row.E_TOTAL_Annual_2 = Common.NullChange(rdo.Fields("5_TOTAL_Annual_2").Value)
            recW_PRINT5Row.E_TOTAL_Annual_3 = Common.NullChange(rdo.Fields("5_TOTAL_Annual_3").Value)
            recW_PRINT5Row.E_CROSS_POL = Common.NullChange(rdo.Fields("5_CROSS_POL").Value)
            recW_PRINT5Row.E_CROSS_POL_OPT = Common.NullChange(rdo.Fields("5_CROSS_POL_OPT").Value)
            recW_PRINT5Row.E_IMF = Common.NullChange(rdo.Fields("5_IMF").Value)
            recW_PRINT5Row.EndEdit()
            objDataset.eleW_PRINT5.Rows.Add(recW_PRINT5Row)
            rdo.MoveNext()
        End While
        Call Common.ExecuteObjectClosing(rdo)
        Call Common.ExecuteObjectClosing(qdf)
        Call Common.ExecuteObjectClosing(db)

        ' Returns the filled DataSet so the print button can bind it to the fifth report table.
        Return objDataset

    End Function

	''' <summary>
	''' Print button. It rebuilds the work tables for the selected list entries, writes the unsaved
	''' on-screen path with Disp_Insert, loads the five tables into DataSets, binds them to the
	''' report and opens the preview. If nothing was written it returns without a preview. Errors
	''' restore the form state, show a message and are logged, not rethrown.
	''' </summary>
	Private Sub cmdButton_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdButton_0.Click

        Dim mintI As Short
        Dim bolFlag As Boolean
        Dim intX As Short
        Dim intY As Short
        ' Work-table number (1 to 5) of the next selected entry; it counts up and wraps after 5.
        Dim intID As Short
        Dim intWork As Short
        Dim lngIndex As Integer

        '=== 20061016 === UPDATE S
        '0.90	保守運用対応（工事画面表示）-3
        Dim strLang As String = "1.0"   'V1.0L05 Add
        '=== 20061016 === UPDATE E -

        Dim strKey1 As String
        Dim strKey2 As String
        ' Report object; its first five database tables are bound below to W_PRINT1 through
        ' W_PRINT5 in that order.
        Dim cls As New paso

        Dim db As DAO.Database
        Dim qdf As DAO.QueryDef

        Dim resPreView As frmOutputPreview

        '***************************************************************
        Dim objW_PRINT1 As W_PRINT1
        Dim objW_PRINT2 As W_PRINT2
        Dim objW_PRINT3 As W_PRINT3
        Dim objW_PRINT4 As W_PRINT4
        Dim objW_PRINT5 As W_PRINT5

        '=== 20080901 === UPDATE S ===
        Dim strSQL As String
        Dim strFieldList As String
        Dim strSubSQL As String

        Try

            ' The busy cursor stays on until the report is bound or an error or early return
            ' resets it.
            Call ChangeMouseCursor(True)

            ' Chooses the project file when one is set, otherwise the work database, the same
            ' choice the DataSet readers make.
            If ZenteviaCommon.ProstrProjectFile <> "" Then
                db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)   '*** 1.00A CHG プロジェクトワークスペースに対応 ***
            Else
                db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProject_Work)
            End If

            ' One temporary QueryDef is reused for every statement by swapping its SQL text.
            qdf = db.CreateQueryDef("")

            ' dbFailOnError makes a failing statement raise an error that reaches the Catch blocks
            ' instead of being skipped silently.
            strSQL = "DELETE FROM W_PRINT1"
            qdf.SQL = strSQL
            qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

            strSQL = "DELETE FROM W_PRINT2"
            qdf.SQL = strSQL
            qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

            strSQL = "DELETE FROM W_PRINT3"
            qdf.SQL = strSQL
            qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

            strSQL = "DELETE FROM W_PRINT4"
            qdf.SQL = strSQL
            qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

            strSQL = "DELETE FROM W_PRINT5"
            qdf.SQL = strSQL
            qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

            ' REPORT_WK maps each selected path to its work table and row; clearing it stops
            ' earlier selections from joining into this run.
            strSQL = "DELETE FROM REPORT_WK"
            qdf.SQL = strSQL
            qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

            ' intY is the row ID inside a work table and starts at 1; bolFlag records whether any
            ' stored path was queued.
            intY = 1
            bolFlag = False

            ' Spreads the selected entries across the five tables in list order: the k-th selected
            ' entry gets TABLE_No ((k - 1) Mod 5) + 1 and ID ((k - 1) \ 5) + 1. For example the
            ' 6th selection lands in table 1, row 2.
            For lngIndex = 0 To Me.lstPath.Items.Count - 1
                If Me.lstPath.GetSelected(lngIndex) = True Then
                    ' Counts every selected entry, including the pending entry whose number is not
                    ' numeric, so that entry keeps its slot for Disp_Insert.
                    intID = intID + 1
                    ' Only entries with a numeric path number in characters 2 to 5 are queued in
                    ' REPORT_WK for copying from T_PATH.
                    If IsNumeric(Trim(Mid(Me.lstPath.Items(lngIndex), 2, 4))) Then


                        strSQL = "INSERT INTO REPORT_WK ( SELECT_PATH , TABLE_No , ID ) "
                        ' The VALUES list is path number, table number, row ID; for example the
                        ' third selection of path 12 gives VALUES(12,3,1).
                        strSubSQL = "VALUES(" & Trim(Mid(Me.lstPath.Items(lngIndex), 2, 4)) & "," & Trim(Str(intID)) & "," & Trim(Str(intY)) & ")"
                        qdf.SQL = strSQL & strSubSQL
                        qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

                        '*** 1.00A 2003.08.27 DELETE START ***
                        If Strings.Left(Me.lstPath.Items(lngIndex), 1) = "*" Then
                            ' Remembers the table and row of the pending entry so its copied row
                            ' can be replaced later with the values on the main form.
                            intX = intID
                            intWork = intY
                        End If
                        '*** 1.00A 2003.08.27 DELETE E N D ***

                        bolFlag = True
                    End If
                End If
                ' After the fifth table the counter wraps to 0 and the row ID moves on; the check
                ' runs for every list entry, but the counter only changes on selected ones.
                If intID = 5 Then
                    intY = intY + 1
                    intID = 0
                End If
            Next

            ' The copy from T_PATH is skipped when no stored path was queued.
            If bolFlag = True Then
                '*** 1.00A 2003.08.27 CHG START ***

                strFieldList = "ID,"
                ' "**" is a placeholder replaced later with the table number 1 to 5, so one list
                ' serves all five tables, for example 3_Station_NameA for W_PRINT3.
                strFieldList = strFieldList & "**_Station_NameA,"
                strFieldList = strFieldList & "**_Station_NameB,"
                strFieldList = strFieldList & "**_Series,"
                strFieldList = strFieldList & "**_RF_Frequency,"
                strFieldList = strFieldList & "**_Capacity,"
                strFieldList = strFieldList & "**_Modulation,"
                strFieldList = strFieldList & "**_Operation_Mode,"
                strFieldList = strFieldList & "**_Longitude_A,"
                strFieldList = strFieldList & "**_Latitude_A,"
                strFieldList = strFieldList & "**_Elevation_A,"
                strFieldList = strFieldList & "**_Main_Height_A,"
                strFieldList = strFieldList & "**_SD_Height_A,"
                strFieldList = strFieldList & "**_Main_Diameter_A,"
                strFieldList = strFieldList & "**_SD_Diameter_A,"
                strFieldList = strFieldList & "**_Main_Gain_A,"
                strFieldList = strFieldList & "**_SD_Gain_A,"
                ' The cross-polarization option, cross-polarization value and IMF columns come
                ' right after the site-A gain; the SELECT below and Disp_Insert must keep that
                ' same position.
                strFieldList = strFieldList & "**_CROSS_POL_OPT,"     '2008/09/29 Add
                strFieldList = strFieldList & "**_CROSS_POL,"         '2008/06/10 Add
                strFieldList = strFieldList & "**_IMF,"
                strFieldList = strFieldList & "**_Longitude_B,"
                strFieldList = strFieldList & "**_Latitude_B,"
                strFieldList = strFieldList & "**_Elevation_B,"
                strFieldList = strFieldList & "**_Main_Height_B,"
                strFieldList = strFieldList & "**_SD_Height_B,"
                strFieldList = strFieldList & "**_Main_Diameter_B,"
                strFieldList = strFieldList & "**_SD_Diameter_B,"
                strFieldList = strFieldList & "**_Main_Gain_B,"
                strFieldList = strFieldList & "**_SD_Gain_B,"
                strFieldList = strFieldList & "**_Path_Length,"
                strFieldList = strFieldList & "**_Latitude_Aria,"
                strFieldList = strFieldList & "**_Water_Size,"
                strFieldList = strFieldList & "**_Terrain_Type,"
                strFieldList = strFieldList & "**_Longitude_Aria,"
                strFieldList = strFieldList & "**_Climatic_variables,"
                strFieldList = strFieldList & "**_file_Fraction,"
                strFieldList = strFieldList & "**_Rain_Zone,"
                strFieldList = strFieldList & "**_Rain_Intensity,"
                strFieldList = strFieldList & "**_Polarization,"
                strFieldList = strFieldList & "**_TX_Power,"
                strFieldList = strFieldList & "**_UnitSign_RX,"
                strFieldList = strFieldList & "**_RX_Threshold,"
                strFieldList = strFieldList & "**_Sytem_Gain,"
                strFieldList = strFieldList & "**_Addtional_Loss,"
                strFieldList = strFieldList & "**_Free_Space_Loss,"
                strFieldList = strFieldList & "**_Receive_Signal_Loss,"
                strFieldList = strFieldList & "**_Flat_Fade_Margin,"
                strFieldList = strFieldList & "**_Mult_ITU_Worst_1,"
                strFieldList = strFieldList & "**_Mult_ITU_Worst_2,"
                strFieldList = strFieldList & "**_Mult_ITU_Annual_1,"
                strFieldList = strFieldList & "**_Mult_ITU_Annual_2,"
                strFieldList = strFieldList & "**_Rain_ITU_Worst_1,"
                strFieldList = strFieldList & "**_Rain_ITU_Worst_2,"
                strFieldList = strFieldList & "**_Rain_ITU_Annual_1,"
                strFieldList = strFieldList & "**_Rain_ITU_Annual_2,"
                strFieldList = strFieldList & "**_TOTAL_Annual_1,"
                strFieldList = strFieldList & "**_TOTAL_Annual_2,"
                strFieldList = strFieldList & "**_TOTAL_Annual_3"

                ' INSERT head with placeholders; the table name and column prefixes are filled in
                ' per table inside the loop below.
                strKey1 = "INSERT INTO W_PRINT** (" & strFieldList & ") "

                ' Column order of this SELECT must match the field list one to one, because
                ' INSERT…SELECT pairs columns by position, not by name.
                strSubSQL = "SELECT REPORT_WK.ID , "
                strSubSQL = strSubSQL & "T_PATH.StationA , "
                strSubSQL = strSubSQL & "T_PATH.StationB , "

                '2008/3/28 ADD START ==================
                strSubSQL = strSubSQL & "IIF(T_PATH.Series = 0 , 'ZENTEVIA' , " &
                    "IIF(T_PATH.Series = 1 , 'ZENTEVIA+' , " &
                    "IIF(T_PATH.Series = 2 , 'ZENTEVIA Mx' , " &
                    "IIF(T_PATH.Series = 3 , 'ZENTEVIA NEO' , " &
                    "IIF(T_PATH.Series = 4 , 'NEO/c' , " &
                    "IIF(T_PATH.Series = 5 , 'NEO HP' , " &
                    "IIF(T_PATH.Series = 6 , 'NEO AMR' , " &
                    "IIF(T_PATH.Series = 7 , 'iZENTEVIA' , " &
                    "IIF(T_PATH.Series = 8 , 'eZENTEVIA' , " &
                    "IIF(T_PATH.Series = 9 , 'iZENTEVIA SX' , " & _
                    "IIF(T_PATH.Series = 10 , 'iZENTEVIA EX', " &
                    "IIF(T_PATH.Series = 11 , 'iZENTEVIA AX', " &
                    "IIF(T_PATH.Series = 12 , 'iZENTEVIA iX',IIF(T_PATH.Series = 13 , 'iZENTEVIA VR', NULL " &
                    ")))))))))))))) AS VALUE1 ,"
                '2008/3/28 ADD E N D ==================

                strSubSQL = strSubSQL & "T_PATH.Freq_Band , "

                ' Copied as stored; only the columns below that need units or labels are
                ' transformed.
                strSubSQL = strSubSQL & "T_PATH.Capacity , "
                strSubSQL = strSubSQL & "T_PATH.Modulation , "
                strSubSQL = strSubSQL & "T_PATH.Operation_Mode , "
                ' A coordinate string is built only when degrees, minutes and seconds are all
                ' non-NULL; otherwise the column is NULL. For example degree 135, minutes 5,
                ' seconds 3.5 and direction E give "135 05 03.50 E".
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Longitude_Degree_A) , NULL , IIF( ISNULL(T_PATH.Longitude_A_M) , NULL , IIF( ISNULL(T_PATH.Longitude_A_S) , NULL , T_PATH.Longitude_Degree_A & ' ' & Format(T_PATH.Longitude_A_M, '##00') & ' ' & Format(T_PATH.Longitude_A_S, '##00.00') & ' ' & T_PATH.Longitude_Direction_A ) ) ) AS VALUE2 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Latitude_Degree_A) , NULL , IIF( ISNULL(T_PATH.Latitude_A_M) , NULL , IIF( ISNULL(T_PATH.Latitude_A_S) , NULL , T_PATH.Latitude_Degree_A & ' ' & Format(T_PATH.Latitude_A_M, '##00') & ' ' & Format(T_PATH.Latitude_A_S, '##00.00') & ' ' & T_PATH.Latitude_Direction_A ) ) ) AS VALUE3 , "
                ' Plain numeric columns get a unit suffix after a space, and NULL stays NULL, so
                ' the report shows a blank rather than a lone unit.
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Elevation_A) , NULL , T_PATH.Elevation_A & ' m' ) AS VALUE4 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Main_Height_A) , NULL , T_PATH.Main_Height_A & ' m' ) AS VALUE5 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.SD_Height_A) , NULL , T_PATH.SD_Height_A & ' m' ) AS VALUE6 , "
                ' Diameters are formatted with one decimal place inside the Format pattern, which
                ' also adds the unit.
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Main_Diameter_A) , NULL , Format(T_PATH.Main_Diameter_A, '##0.0 m')) AS VALUE7 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.SD_Diameter_A) , NULL , Format(T_PATH.SD_Diameter_A, '##0.0 m')) AS VALUE8 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Main_Gain_A) , NULL , T_PATH.Main_Gain_A & ' dBi' ) AS VALUE9 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.SD_Gain_A) , NULL , T_PATH.SD_Gain_A & ' dBi' ) AS VALUE10 , "
                '2008/09/29 Add
                strSubSQL = strSubSQL & "IIF(ISNULL(T_PATH.CROSS_POL),NULL,IIF( T_PATH.CROSS_POL_OPT = 0 , 'High' , IIF(T_PATH.CROSS_POL_OPT = 1, 'Normal',NULL))) AS VALUE50 , "
                ' VALUE50 to VALUE52 sit here, not in numeric order, so they line up with the
                ' cross-polarization and IMF positions in the field list. The option label above
                ' is NULL whenever the cross-polarization value is NULL.
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.CROSS_POL) , NULL , T_PATH.CROSS_POL) AS VALUE51 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.IMF) , NULL , T_PATH.IMF) AS VALUE52 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Longitude_Degree_B) , NULL , IIF( ISNULL(T_PATH.Longitude_B_M) , NULL , IIF( ISNULL(T_PATH.Longitude_B_S) , NULL , T_PATH.Longitude_Degree_B & ' ' & Format(T_PATH.Longitude_B_M, '##00') & ' ' & Format(T_PATH.Longitude_B_S, '##00.00') & ' ' & T_PATH.Longitude_Direction_B ) ) ) AS VALUE11 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Latitude_Degree_B) , NULL , IIF( ISNULL(T_PATH.Latitude_B_M) , NULL , IIF( ISNULL(T_PATH.Latitude_B_S) , NULL , T_PATH.Latitude_Degree_B & ' ' & Format(T_PATH.Latitude_B_M, '##00') & ' ' & Format(T_PATH.Latitude_B_S, '##00.00') & ' ' & T_PATH.Latitude_Direction_B ) ) ) AS VALUE12 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Elevation_B) , NULL , T_PATH.Elevation_B & ' m' ) AS VALUE13 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Main_Height_B) , NULL , T_PATH.Main_Height_B & ' m' ) AS VALUE14 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.SD_Height_B) , NULL , T_PATH.SD_Height_B & ' m' ) AS VALUE15 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Main_Diameter_B) , NULL , Format(T_PATH.Main_Diameter_B, '##0.0 m')) AS VALUE16 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.SD_Diameter_B) , NULL , Format(T_PATH.SD_Diameter_B, '##0.0 m')) AS VALUE17 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Main_Gain_B) , NULL , T_PATH.Main_Gain_B & ' dBi' ) AS VALUE18 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.SD_Gain_B) , NULL , T_PATH.SD_Gain_B & ' dBi' ) AS VALUE19 , "
                ' The path length is formatted with two decimal places and its unit suffix.
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Path_Length) , NULL , Format(T_PATH.Path_Length, '##0.00 km') ) AS VALUE20 , "

                '2008/3/28 ADD START ==================
                strSubSQL = strSubSQL & "IIF(T_PATH.Latitude_Aria = 0 , '<= 53 deg ' , " &
                    "IIF(T_PATH.Latitude_Aria = 1 , '53 deg - 60 deg ' , " &
                    "IIF(T_PATH.Latitude_Aria = 2 , '>= 60 deg ' , NULL ) ) ) AS VALUE21 ,"
                '2008/3/28 ADD E N D ==================

                strSubSQL = strSubSQL & "IIF(T_PATH.Water_Size = 0 , 'Inland Link' , IIF(T_PATH.Water_Size = 1 , 'Medium' , IIF(T_PATH.Water_Size = 2 , 'Large' , NULL ) ) ) AS VALUE22 ,"
                ' Code columns become labels; codes outside 0 to 2, and NULL, become NULL.
                strSubSQL = strSubSQL & "IIF(T_PATH.Terrain_Type = 0 , 'Plains' , IIF(T_PATH.Terrain_Type = 1 , 'Hills' , IIF(T_PATH.Terrain_Type = 2 , 'Mountains' , NULL ) ) ) AS VALUE23 ,"
                strSubSQL = strSubSQL & "IIF(T_PATH.Longitude_Aria = 0 , 'Europe/Africa' , IIF(T_PATH.Longitude_Aria = 1 , 'America' , IIF(T_PATH.Longitude_Aria = 2 , 'Other' , NULL ) ) ) AS VALUE24 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Climatic_variables) , NULL , T_PATH.Climatic_variables & ' %' ) AS VALUE25 , "
                ' file_Fraction and Rain_Zone are copied without formatting.
                strSubSQL = strSubSQL & "T_PATH.file_Fraction , "
                strSubSQL = strSubSQL & "T_PATH.Rain_Zone , "

                ' Unit suffixes follow the same pattern as the site columns.
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Rain_Intensity) , NULL , T_PATH.Rain_Intensity & ' mm/h' ) AS VALUE26 , "

                ' Any value other than 0, including NULL, is labelled Horizontal, because the IIF
                ' has no NULL branch.
                strSubSQL = strSubSQL & "IIF(T_PATH.Polarization = 0 , 'Vertical' , 'Horizontal' ) AS VALUE27 ,"
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.TX_Power) , NULL , T_PATH.TX_Power & ' dBm' ) AS VALUE28 , "
                ' Code 0 gives "(10-3)", code 1 gives "(10-6)" and anything else gives NULL.
                strSubSQL = strSubSQL & "IIF(T_PATH.UnitSign_RX = 0 , '(10-3)' , IIF(T_PATH.UnitSign_RX = 1 , '(10-6)' , NULL ) ) AS VALUE29 ,"
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.RX_Threshold) , NULL , T_PATH.RX_Threshold & ' dBm' ) AS VALUE30 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Sytem_Gain) , NULL , T_PATH.Sytem_Gain & ' dB' ) AS VALUE31 , "
                ' Additional loss is the only loss column shown with a fixed one-decimal format;
                ' the other dB columns use their stored value.
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Addtional_Loss) , NULL , Format(T_PATH.Addtional_Loss, '#0.0 dB')) AS VALUE32 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Free_Space_Loss) , NULL , T_PATH.Free_Space_Loss & ' dB' ) AS VALUE33 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Receive_Signal_Loss) , NULL , T_PATH.Receive_Signal_Loss & ' dBm' ) AS VALUE34 , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Flat_Fade_Margin) , NULL , T_PATH.Flat_Fade_Margin & ' dB' ) AS VALUE35 , "
                ' The "_1" outage columns use eight decimal places with thousands separators, and
                ' the "_2" columns are rounded to whole numbers with separators.
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Mult_ITU_Worst_1) , NULL , Format(T_PATH.Mult_ITU_Worst_1, '#,##0.00000000') ) AS VALUE36  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Mult_ITU_Worst_2) , NULL , Format(T_PATH.Mult_ITU_Worst_2, '#,##0') ) AS VALUE37  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Mult_ITU_Annual_1) , NULL , Format(T_PATH.Mult_ITU_Annual_1, '#,##0.00000000') ) AS VALUE38  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Mult_ITU_Annual_2) , NULL , Format(T_PATH.Mult_ITU_Annual_2, '#,##0') ) AS VALUE39  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Rain_ITU_Worst_1) , NULL , Format(T_PATH.Rain_ITU_Worst_1, '#,##0.00000000') ) AS VALUE40  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Rain_ITU_Worst_2) , NULL , Format(T_PATH.Rain_ITU_Worst_2, '#,##0') ) AS VALUE41  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Rain_ITU_Annual_1) , NULL , Format(T_PATH.Rain_ITU_Annual_1, '#,##0.00000000') ) AS VALUE42  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.Rain_ITU_Annual_2) , NULL , Format(T_PATH.Rain_ITU_Annual_2, '#,##0') ) AS VALUE43  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.TOTAL_Annual_1) , NULL , Format(T_PATH.TOTAL_Annual_1, '#,##0.00000000') ) AS VALUE44  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.TOTAL_Annual_2) , NULL , Format(T_PATH.TOTAL_Annual_2, '#,##0') ) AS VALUE45  , "
                strSubSQL = strSubSQL & "IIF( ISNULL(T_PATH.TOTAL_Annual_3) , NULL , Format(T_PATH.TOTAL_Annual_3, '#,##0.00000000') ) AS VALUE46"

                ' Joins each REPORT_WK slot to its T_PATH row; the "**" here becomes the table
                ' number and ORDER BY keeps the rows in selection order.
                strKey2 = " FROM REPORT_WK INNER JOIN T_PATH ON REPORT_WK.SELECT_PATH = T_PATH.Path_No " & _
                        "WHERE (((REPORT_WK.TABLE_No)=**)) ORDER BY REPORT_WK.ID"

                '*** 1.00A 2003.08.27 CHG E N D ***
                '=== 20080901 === UPDATE E -
                For mintI = 1 To 5
                    ' For example mintI = 2 gives "INSERT INTO W_PRINT2 (ID,2_Station_NameA,…)"
                    ' plus the shared SELECT plus "… WHERE (((REPORT_WK.TABLE_No)=2)) …".
                    strSQL = Replace(strKey1, "**", Trim(Str(mintI)))
                    strSQL = strSQL & strSubSQL
                    strSQL = strSQL & Replace(strKey2, "**", Trim(Str(mintI)))
                    qdf.SQL = strSQL
                    ' A table with no REPORT_WK slots receives no rows.
                    qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)
                Next
            End If

            'レポート出力
            If Me.frmMainForm.lblFlag.Text <> "F" Then
                ' A lblFlag of "F" skips writing the on-screen path. Otherwise intX > 0 means the
                ' pending entry had a numeric path number and its row was copied from T_PATH
                ' above.
                If intX > 0 Then
                    ' Removes that copied row so the values on the main form replace the stored
                    ' ones.
                    qdf.SQL = "DELETE * FROM W_PRINT" & Trim(Str(intX)) & " WHERE ID = " & Trim(Str(intWork))
                    qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

                    ' The parentheses pass copies of intX and intWork to the ByRef parameters, so
                    ' Disp_Insert cannot change them.
                    Call Disp_Insert((intX), (intWork))
                    bolFlag = True
                Else
                    ' A pending entry without a numeric number is always the last list item; the
                    ' button is disabled on an empty list, so Count - 1 is a valid index here.
                    If Not IsNumeric(Trim(Mid(Me.lstPath.Items(Me.lstPath.Items.Count - 1), 2, 4))) AndAlso Me.lstPath.GetSelected(Me.lstPath.Items.Count - 1) = True Then
                        ' The wrap check has already run for that last item: a non-zero intID is
                        ' still its table and intY its row.
                        If intID <> 0 Then
                            Call Disp_Insert((intID), (intY))
                        Else
                            ' A zero intID means the last item took table 5 and intY was already
                            ' advanced; for example five selections ending with the pending entry
                            ' give Disp_Insert(5, 1).
                            Call Disp_Insert((5), (intY - 1))
                        End If
                        bolFlag = True
                    End If
                End If
            End If

            ' The project name is written only to W_PRINT1, on every row there; an empty name box
            ' stores NULL.
            If bolFlag = True Then
                If Me.frmMainForm.txtProjectName.Text <> "" Then
                    ' The name is escaped so an apostrophe in it does not end the SQL literal
                    ' early.
                    strSQL = "UPDATE W_PRINT1 SET Project_Name = '" & EscapeSql(Me.frmMainForm.txtProjectName.Text) & "'"
                Else
                    strSQL = "UPDATE W_PRINT1 SET Project_Name = NULL"
                End If
                qdf.SQL = strSQL
                qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)
            End If

            ' The connection is closed before the DataSet readers, each of which opens its own.
            qdf.Close()
            db.Close()

            'UPGRADE_NOTE: オブジェクト qdf をオブジェクト変数に代入 (nothing) しています。 詳細については、次を参照してください。 metropole://DDE0B1C8-2841-47C5-AB94-07849068672F/71
            qdf = Nothing
            'UPGRADE_NOTE: オブジェクト db をオブジェクト変数に代入 (nothing) しています。 詳細については、次を参照してください。 metropole://DDE0B1C8-2841-47C5-AB94-07849068672F/71
            db = Nothing

            ' With nothing written there is nothing to preview, so the cursor and form state are
            ' restored and the handler ends.
            If bolFlag = False Then
                Call ChangeMouseCursor(False)
                Me.Enabled = True
                Return
            End If

            '=== 20080530 === UPDATE S - カーネル変更対応
            Dim strAppPath As String
            ''=== 20080530 === UPDATE S - カーネル変更対応

            strAppPath = Common.GetAppPath()
            ' Adds the path separator when GetAppPath lacks one; strAppPath is not read further in
            ' this handler.
            If Strings.Right(strAppPath, 1) <> ZenteviaCommon.ProstrPathSign Then
                strAppPath = strAppPath & ZenteviaCommon.ProstrPathSign
            End If

            'データセットの変更
            objW_PRINT1 = New W_PRINT1
            objW_PRINT2 = New W_PRINT2
            objW_PRINT3 = New W_PRINT3
            objW_PRINT4 = New W_PRINT4
            objW_PRINT5 = New W_PRINT5

            ' Each work table is read back in table order; a failure in any reader goes to the
            ' Catch blocks and no preview opens.
            objW_PRINT1 = TableToDataset_W_PRINT1(objW_PRINT1)
            objW_PRINT2 = TableToDataset_W_PRINT2(objW_PRINT2)
            objW_PRINT3 = TableToDataset_W_PRINT3(objW_PRINT3)
            objW_PRINT4 = TableToDataset_W_PRINT4(objW_PRINT4)
            objW_PRINT5 = TableToDataset_W_PRINT5(objW_PRINT5)

            ' Report table index 0 to 4 must line up with W_PRINT1 to W_PRINT5; changing this
            ' order would show the paths in the wrong report sections.
            cls.Database.Tables(0).SetDataSource(objW_PRINT1)
            cls.Database.Tables(1).SetDataSource(objW_PRINT2)
            cls.Database.Tables(2).SetDataSource(objW_PRINT3)
            cls.Database.Tables(3).SetDataSource(objW_PRINT4)
            cls.Database.Tables(4).SetDataSource(objW_PRINT5)

            Call ChangeMouseCursor(False)
            ' The dialog is usable again before the preview form opens.
            Me.Enabled = True

            '=== 20061016 === UPDATE S
            '0.90	保守運用対応（工事画面表示）-3
            strLang = "2.0"
            '=== 20061016 === UPDATE E -

            resPreView = New frmOutputPreview
            ' The preview window takes the bound report object as its source.
            resPreView.crPreview.ReportSource = cls
            resPreView.crPreview.Zoom(2)
            ' Show is modeless, so this handler returns while the preview stays open.
            resPreView.Show()

        Catch ex As OriginalException
            ' The cursor and form state are restored only if something left the form disabled; the
            ' message is shown and logged, not rethrown.
            If Me.Enabled = False Then
                Call ChangeMouseCursor(False)
                Me.Enabled = True
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            Call LogCommon.WriteErrLog(fstrMyClassName, "cmdButton_0_Click", ex.Message, ex)
        Catch ex As Exception
            ' Same restore, message and logging for any other exception type.
            If Me.Enabled = False Then
                Call ChangeMouseCursor(False)
                Me.Enabled = True
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            Call LogCommon.WriteErrLog(fstrMyClassName, "cmdButton_0_Click", ex.Message, ex)
            '=== 20080901 === UPDATE E -
        End Try
	End Sub


    ''' <summary>
    ''' Writes one row to table W_PRINT&lt;intI&gt; with ID intID, built from the main form's
    ''' current controls instead of T_PATH. Each field list position gets either a quoted value with
    ''' units or NULL. The function always returns Nothing and callers ignore it. Errors close the
    ''' connection and are rethrown as OriginalException.
    ''' </summary>
    Private Function Disp_Insert(ByRef intI As Short, ByRef intID As Short)

        Dim strFieldList As String
        Dim strKey1 As String
        Dim strKey2 As String
        Dim strSQL As String
        Dim db As DAO.Database = Nothing
        Dim qdf As DAO.QueryDef = Nothing

        ' The function has no declared return type and no other assignment to its result, so every
        ' call returns Nothing.
        Disp_Insert = Nothing

        Try
            ' Shows the busy cursor for the duration of the insert.
            Call ChangeMouseCursor(True)

            ' Same database choice as the print button, so the new row lands in the tables it is
            ' filling.
            If ZenteviaCommon.ProstrProjectFile <> "" Then
                db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)   '*** 1.00A CHG プロジェクトワークスペースに対応 ***
            Else
                db = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProject_Work)
            End If

            ' Temporary QueryDef for the single INSERT statement.
            qdf = db.CreateQueryDef("")

            '*** 1.00A 2003.08.27 CHG START ***
            strFieldList = "ID,"
            ' Same field list and "**" placeholder as the print button; the VALUES clause below
            ' must give exactly one value per field, in this order.
            strFieldList = strFieldList & "**_Station_NameA,"
            strFieldList = strFieldList & "**_Station_NameB,"
            strFieldList = strFieldList & "**_Series,"
            strFieldList = strFieldList & "**_RF_Frequency,"
            strFieldList = strFieldList & "**_Capacity,"
            strFieldList = strFieldList & "**_Modulation,"
            strFieldList = strFieldList & "**_Operation_Mode,"
            strFieldList = strFieldList & "**_Longitude_A,"
            strFieldList = strFieldList & "**_Latitude_A,"
            strFieldList = strFieldList & "**_Elevation_A,"
            strFieldList = strFieldList & "**_Main_Height_A,"
            strFieldList = strFieldList & "**_SD_Height_A,"
            strFieldList = strFieldList & "**_Main_Diameter_A,"
            strFieldList = strFieldList & "**_SD_Diameter_A,"
            strFieldList = strFieldList & "**_Main_Gain_A,"
            strFieldList = strFieldList & "**_SD_Gain_A,"
            ' Cross-polarization option, value and IMF follow the site-A gain here too, matching
            ' the VALUES order built below.
            strFieldList = strFieldList & "**_CROSS_POL_OPT,"     '2008/09/29 Add
            strFieldList = strFieldList & "**_CROSS_POL,"         '2008/06/10 Add
            strFieldList = strFieldList & "**_IMF,"
            strFieldList = strFieldList & "**_Longitude_B,"
            strFieldList = strFieldList & "**_Latitude_B,"
            strFieldList = strFieldList & "**_Elevation_B,"
            strFieldList = strFieldList & "**_Main_Height_B,"
            strFieldList = strFieldList & "**_SD_Height_B,"
            strFieldList = strFieldList & "**_Main_Diameter_B,"
            strFieldList = strFieldList & "**_SD_Diameter_B,"
            strFieldList = strFieldList & "**_Main_Gain_B,"
            strFieldList = strFieldList & "**_SD_Gain_B,"
            strFieldList = strFieldList & "**_Path_Length,"
            strFieldList = strFieldList & "**_Latitude_Aria,"
            strFieldList = strFieldList & "**_Water_Size,"
            strFieldList = strFieldList & "**_Terrain_Type,"
            strFieldList = strFieldList & "**_Longitude_Aria,"
            strFieldList = strFieldList & "**_Climatic_variables,"
            strFieldList = strFieldList & "**_file_Fraction,"
            strFieldList = strFieldList & "**_Rain_Zone,"
            strFieldList = strFieldList & "**_Rain_Intensity,"
            strFieldList = strFieldList & "**_Polarization,"
            strFieldList = strFieldList & "**_TX_Power,"
            strFieldList = strFieldList & "**_UnitSign_RX,"
            strFieldList = strFieldList & "**_RX_Threshold,"
            strFieldList = strFieldList & "**_Sytem_Gain,"
            strFieldList = strFieldList & "**_Addtional_Loss,"
            strFieldList = strFieldList & "**_Free_Space_Loss,"
            strFieldList = strFieldList & "**_Receive_Signal_Loss,"
            strFieldList = strFieldList & "**_Flat_Fade_Margin,"
            strFieldList = strFieldList & "**_Mult_ITU_Worst_1,"
            strFieldList = strFieldList & "**_Mult_ITU_Worst_2,"
            strFieldList = strFieldList & "**_Mult_ITU_Annual_1,"
            strFieldList = strFieldList & "**_Mult_ITU_Annual_2,"
            strFieldList = strFieldList & "**_Rain_ITU_Worst_1,"
            strFieldList = strFieldList & "**_Rain_ITU_Worst_2,"
            strFieldList = strFieldList & "**_Rain_ITU_Annual_1,"
            strFieldList = strFieldList & "**_Rain_ITU_Annual_2,"
            strFieldList = strFieldList & "**_TOTAL_Annual_1,"
            strFieldList = strFieldList & "**_TOTAL_Annual_2,"
            strFieldList = strFieldList & "**_TOTAL_Annual_3"

            ' The INSERT head ends with an open VALUES( and strKey2 supplies the values; the
            ' closing parenthesis is added at the end.
            strKey1 = "INSERT INTO W_PRINT** (" & strFieldList & ") " & "VALUES("
            ' The first value is the row ID, unquoted; for example intID = 2 starts the values
            ' with 2,'.
            strKey2 = Trim(Str(intID)) & ",'"
            With Me.frmMainForm
                ' Station names are always quoted and never NULL; empty boxes give '' strings.
                strKey2 = strKey2 & EscapeSql(.txtStation_0.Text) & "','"
                strKey2 = strKey2 & EscapeSql(.txtStation_1.Text) & "',"

                '2008/3/28 ADD START ==================
                If .cmbSeries.Text = "ZENTEVIA" Then
                    ' Combo text is mapped to the label stored in the work table; several longer
                    ' names are shortened, as in the SELECT used for stored paths.
                    strKey2 = strKey2 & "'ZENTEVIA',"
                ElseIf .cmbSeries.Text = "ZENTEVIA+" Then
                        strKey2 = strKey2 & "'ZENTEVIA+',"
                ElseIf .cmbSeries.Text = "ZENTEVIA Mx" Then
                    strKey2 = strKey2 & "'ZENTEVIA Mx',"
                ElseIf .cmbSeries.Text = "ZENTEVIA NEO" Then
                    strKey2 = strKey2 & "'ZENTEVIA NEO',"
                ElseIf .cmbSeries.Text = "ZENTEVIA NEO Compact" Then
                    strKey2 = strKey2 & "'NEO/c',"
                ElseIf .cmbSeries.Text = "ZENTEVIA NEO HP" Then
                    strKey2 = strKey2 & "'NEO HP',"
                ElseIf .cmbSeries.Text = "ZENTEVIA NEO HP AMR" Then
                    strKey2 = strKey2 & "'NEO AMR',"
                ElseIf .cmbSeries.Text = "iZENTEVIA" Then
                    strKey2 = strKey2 & "'iZENTEVIA',"
                ElseIf .cmbSeries.Text = "eZENTEVIA" Then
                    strKey2 = strKey2 & "'eZENTEVIA',"
                ElseIf .cmbSeries.Text = "iZENTEVIA SX" Then
                    strKey2 = strKey2 & "'iZENTEVIA SX',"
                ElseIf .cmbSeries.Text = "iZENTEVIA EX" Then
                    strKey2 = strKey2 & "'iZENTEVIA EX',"
                ElseIf .cmbSeries.Text = "iZENTEVIA AX" Then
                    strKey2 = strKey2 & "'iZENTEVIA AX',"
                ElseIf .cmbSeries.Text = "iZENTEVIA iX" Then
                    strKey2 = strKey2 & "'iZENTEVIA iX',"
                ElseIf .cmbSeries.Text = "iZENTEVIA VR" Then
                    strKey2 = strKey2 & "'iZENTEVIA VR',"
                Else
                    ' Unrecognised series text stores a single space instead of NULL.
                    strKey2 = strKey2 & "' ',"
                End If
                '2008/3/28 ADD E N D ==================

                If .cmbRF.Text <> "" Then
                    ' Combo text is stored quoted and escaped; an empty combo stores NULL.
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbRF.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .cmbCapacity.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbCapacity.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .cmbModulation.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbModulation.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .cmbMode.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbMode.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Degrees are required for the site-A longitude; without them the whole column is
                ' NULL.
                If .txtLongitude_0.Text <> "" Then
                    ' Each part is followed by a space, so the direction combo text is appended
                    ' after the last included part.
                    strSQL = "'" & EscapeSql(.txtLongitude_0.Text) & Space(1)
                    If .txtLongitude_1.Text <> "" Then
                        ' Minutes are padded to two digits, for example "5" becomes "05"; seconds
                        ' are added only when minutes are present.
                        strSQL = strSQL & EscapeSql(VB6.Format(.txtLongitude_1.Text, "##00")) & Space(1)
                        If .txtLongitude_2.Text <> "" Then
                            ' Seconds get two digits before and after the decimal point, for
                            ' example "3.5" becomes "03.50", giving "'135 05 03.50 E'".
                            strSQL = strSQL & EscapeSql(VB6.Format(.txtLongitude_2.Text, "##00.00")) & Space(1)
                        End If
                    End If
                    ' The direction is appended even when minutes or seconds are missing, for
                    ' example "'135 E'".
                    strKey2 = strKey2 & strSQL & EscapeSql(.cmbLongitude_0.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtLatitude_0.Text <> "" Then
                    strSQL = "'" & EscapeSql(.txtLatitude_0.Text) & Space(1)
                    If .txtLatitude_1.Text <> "" Then
                        strSQL = strSQL & EscapeSql(VB6.Format(.txtLatitude_1.Text, "##00")) & Space(1)
                        If .txtLatitude_2.Text <> "" Then
                            strSQL = strSQL & EscapeSql(VB6.Format(.txtLatitude_2.Text, "##00.00")) & Space(1)
                        End If
                    End If
                    strKey2 = strKey2 & strSQL & EscapeSql(.cmbLatitude_0.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Elevation, heights and diameters of site A get a " m" suffix inside the quotes,
                ' for example '120 m'.
                If .txtSiteA_0.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteA_0.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSiteA_1.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteA_1.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSiteA_2.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteA_2.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Diameter combos are stored as typed plus " m", without the fixed one-decimal
                ' format the stored-path SELECT applies.
                If .cmbSiteA_0.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbSiteA_0.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .cmbSiteA_1.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbSiteA_1.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Gains get a " dBi" suffix.
                If .txtSiteA_3.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteA_3.Text) & " dBi',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSiteA_4.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteA_4.Text) & " dBi',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If

                '2008/09/29 Add
                If .txtCrossPol.Text <> "" Then
                    ' The option label is written only when a cross-polarization value is entered;
                    ' with neither option checked it is NULL.
                    If .optCrossPol_0.Checked Then
                        strKey2 = strKey2 & "'" & "High',"
                    ElseIf .optCrossPol_1.Checked Then
                        strKey2 = strKey2 & "'" & "Normal',"
                    Else
                        strKey2 = strKey2 & "NULL,"
                    End If
                Else
                    strKey2 = strKey2 & "NULL,"
                End If

                If .txtCrossPol.Text <> "" Then
                    ' The cross-polarization value is stored with a trailing space inside the
                    ' quotes.
                    strKey2 = strKey2 & "'" & EscapeSql(.txtCrossPol.Text) & " ',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If

                ' The IMF column takes the XPIC box text, also with a trailing space.
                If .txtXPIC.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtXPIC.Text) & " ',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If

                ' Site B coordinates follow the same degree, minute, second and direction rules as
                ' site A.
                If .txtLongitude_3.Text <> "" Then
                    strSQL = "'" & EscapeSql(.txtLongitude_3.Text) & Space(1)
                    If .txtLongitude_4.Text <> "" Then
                        strSQL = strSQL & EscapeSql(VB6.Format(.txtLongitude_4.Text, "##00")) & Space(1)
                        If .txtLongitude_5.Text <> "" Then
                            strSQL = strSQL & EscapeSql(VB6.Format(.txtLongitude_5.Text, "##00.00")) & Space(1)
                        End If
                    End If
                    strKey2 = strKey2 & strSQL & EscapeSql(.cmbLongitude_1.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtLatitude_3.Text <> "" Then
                    strSQL = "'" & EscapeSql(.txtLatitude_3.Text) & Space(1)
                    If .txtLatitude_4.Text <> "" Then
                        strSQL = strSQL & EscapeSql(VB6.Format(.txtLatitude_4.Text, "##00")) & Space(1)
                        If .txtLatitude_5.Text <> "" Then
                            strSQL = strSQL & EscapeSql(VB6.Format(.txtLatitude_5.Text, "##00.00")) & Space(1)
                        End If
                    End If
                    strKey2 = strKey2 & strSQL & EscapeSql(.cmbLatitude_1.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Site B elevation, heights, diameters and gains take the same units as site A.
                If .txtSiteB_0.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteB_0.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSiteB_1.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteB_1.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSiteB_2.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteB_2.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .cmbSiteB_0.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbSiteB_0.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .cmbSiteB_1.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbSiteB_1.Text) & " m',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSiteB_3.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteB_3.Text) & " dBi',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSiteB_4.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSiteB_4.Text) & " dBi',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtLength.Text <> "" Then
                    ' Path length is formatted with the pattern "###,###0.0" and a " km" suffix.
                    strKey2 = strKey2 & "'" & EscapeSql(VB6.Format(.txtLength.Text, "###,###0.0")) & " km',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' The first checked option decides the label; with none checked the column is
                ' NULL.
                If .optLatitude_0.Checked = True Then
                    ' These latitude labels differ in wording from the ones the stored-path SELECT
                    ' produces.
                    strKey2 = strKey2 & "'<= 53',"
                ElseIf .optLatitude_1.Checked = True Then
                    strKey2 = strKey2 & "'< 53deg - < 60',"
                ElseIf .optLatitude_2.Checked = True Then
                    strKey2 = strKey2 & "'>= 60',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Water size, terrain type and region labels match the text the stored-path SELECT
                ' uses for codes 0 to 2.
                If .optSize_0.Checked = True Then
                    strKey2 = strKey2 & "'Inland Link',"
                ElseIf .optSize_1.Checked = True Then
                    strKey2 = strKey2 & "'Medium',"
                ElseIf .optSize_2.Checked = True Then
                    strKey2 = strKey2 & "'Large',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .optType_0.Checked = True Then
                    strKey2 = strKey2 & "'Plains',"
                ElseIf .optType_1.Checked = True Then
                    strKey2 = strKey2 & "'Hills',"
                ElseIf .optType_2.Checked = True Then
                    strKey2 = strKey2 & "'Mountains',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .optAria_0.Checked = True Then
                    strKey2 = strKey2 & "'Europe/Africa',"
                ElseIf .optAria_1.Checked = True Then
                    strKey2 = strKey2 & "'America',"
                ElseIf .optAria_2.Checked = True Then
                    strKey2 = strKey2 & "'Other',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Text values get unit suffixes like those in the SELECT: " %", " mm/h", " dBm", "
                ' dB".
                If .txtValues.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtValues.Text) & " %',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtFraction.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtFraction.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .cmbZone.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.cmbZone.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtIntensity.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtIntensity.Text) & " mm/h',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Unlike the stored-path SELECT, no checked option gives NULL here, not
                ' Horizontal.
                If .optPolarization_0.Checked = True Then
                    strKey2 = strKey2 & "'Vertical',"
                ElseIf .optPolarization_1.Checked = True Then
                    strKey2 = strKey2 & "'Horizontal',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtTX.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtTX.Text) & " dBm',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' The threshold unit label is chosen by option button rather than by a stored
                ' code.
                If .optRX_0.Checked = True Then
                    strKey2 = strKey2 & "'(10-3)',"
                ElseIf .optRX_1.Checked = True Then
                    strKey2 = strKey2 & "'(10-6)',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtRX.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtRX.Text) & " dBm',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSystemGain.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSystemGain.Text) & " dB',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Additional loss is formatted with one decimal place, for example "2" becomes
                ' "2.0 dB".
                If .txtSpan_Att.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(VB6.Format(.txtSpan_Att.Text, "#0.0")) & " dB',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtFreeSpaceLoss.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtFreeSpaceLoss.Text) & " dB',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSignal_Level.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSignal_Level.Text) & " dBm',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtMargin.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtMargin.Text) & " dB',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' Outage and seconds boxes alternate to fill the Mult, Rain and Total columns in
                ' field-list order; they are stored as typed, without the numeric formats the
                ' SELECT applies.
                If .txtOutage_0.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtOutage_0.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSec_0.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSec_0.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtOutage_1.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtOutage_1.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSec_1.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSec_1.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtOutage_2.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtOutage_2.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSec_2.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSec_2.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtOutage_3.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtOutage_3.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSec_3.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSec_3.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtOutage_4.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtOutage_4.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                If .txtSec_4.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtSec_4.Text) & "',"
                Else
                    strKey2 = strKey2 & "NULL,"
                End If
                ' The last value has no trailing comma, because the statement closes after it.
                If .txtOutage_4R.Text <> "" Then
                    strKey2 = strKey2 & "'" & EscapeSql(.txtOutage_4R.Text) & "'"
                Else

                    ' NULL without a comma for the same reason.
                    strKey2 = strKey2 & "NULL"
                End If
            End With
            '*** 1.00A 2003.08.27 CHG E N D ***
            strSQL = Replace(strKey1, "**", Trim(Str(intI))) & strKey2 & " )"

            qdf.SQL = strSQL
            ' Raises an error if the INSERT fails, for example when the number of values does not
            ' match the field list.
            qdf.Execute(DAO.RecordsetOptionEnum.dbFailOnError)

            ' Released in reverse order of opening.
            Call Common.ExecuteObjectClosing(qdf)
            Call Common.ExecuteObjectClosing(db)

            ' Clears the busy cursor and re-enables the form before returning to the print button.
            Call ChangeMouseCursor(False)
            Me.Enabled = True

            '=== 20080901 === UPDATE S ===
        Catch ex As OriginalException
            ' Restores the form state first, then closes the connection and rethrows the same
            ' exception to the caller.
            If Me.Enabled = False Then
                Call ChangeMouseCursor(False)
                Me.Enabled = True
            End If
            ' 2008/09/10 ADD START ==================================================================================
            Call Common.ExecuteObjectClosing(qdf)
            ' Closes the connection on failure too, since the normal closing calls were skipped.
            Call Common.ExecuteObjectClosing(db)
            ' 2008/09/10 ADD E N D ==================================================================================
            Throw ex
        Catch ex As Exception
            ' Other exceptions are wrapped in OriginalException after the same cleanup, so the
            ' caller's first Catch block handles them.
            If Me.Enabled = False Then
                Call ChangeMouseCursor(False)
                Me.Enabled = True
            End If
            ' 2008/09/10 ADD START ==================================================================================
            Call Common.ExecuteObjectClosing(qdf)
            ' The database object is closed here as well before the wrapped rethrow.
            Call Common.ExecuteObjectClosing(db)

            ' 2008/09/10 ADD E N D ==================================================================================
            Throw New OriginalException(ex.Message, ex)
            '=== 20080901 === UPDATE E -
        End Try

    End Function

End Class
