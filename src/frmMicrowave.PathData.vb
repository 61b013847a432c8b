' Fills and resets the microwave path screen from two DAO sources: the shared database in
' ZenteviaCommon.ProobjDB supplies the series and rain-zone lookups, and the project file, opened
' on each call, supplies the project name and path list. MicroWave_Init_Data_Set loads the project
' name and station names into cmbPath. It then either falls back to MicroWave_NEW_Data_Set when no
' path exists or hands over to MicroWave_UPDATE_MODE. MicroWave_NEW_Data_Set blanks every input,
' resets the shared values in ZenteviaCommon and reloads the series list. Both raise W_AUTOFLAG
' while they work, then set lblFlag to "N" and then "F", calling lblFlag_Change after each.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Imports DAO

Imports BrineDor.GlobalDeclarations
Imports BrineDor.GlobalBrineDor
Imports CrystalDecisions


Partial Public Class frmMicrowave
	Inherits FormBase

    '----------Modify Start 2010/08/06-------------------
    '----------Modify End 2010/08/06-------------------

    '--------Add Start 2010/06/04 Welcome Form-------------------
    Public Property ProobjWelcomeForm() As frmWelcome
        Set(value As frmWelcome)
            ' Stores the welcome form reference in the fobjWelcomeForm field with no checks.
            fobjWelcomeForm = value
        End Set
        Get
            Return fobjWelcomeForm
        End Get
    End Property
    '--------Add End 2010/06/04 Welcome Form---------------------

    '----Modify Start 2010/8/10 F7ショートカット対応---
    '初期化中かどうかのフラグ
    Public Property ProIsInitialized() As Boolean
        Set(value As Boolean)
            ' Reads and writes the IsInitialized field directly.
            IsInitialized = value
        End Set
        Get
            Return IsInitialized
        End Get
    End Property
    '----Modify End 2010/8/10 F7ショートカット対応-----

    ''' <summary>
    ''' txtXPIC初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtXPIC_Setting()

        ' The match is exact text, so only these five CCDP capacities enable XPIC; for example
        ' "28MHz CCDP" enables it, while "28MHz" or an empty selection disables and greys it.
        If cmbCapacity.Text = "7MHz CCDP" Or _
            cmbCapacity.Text = "14MHz CCDP" Or _
            cmbCapacity.Text = "28MHz CCDP" Or _
            cmbCapacity.Text = "40MHz CCDP" Or _
            cmbCapacity.Text = "56MHz CCDP" Then

            txtXPIC.Enabled = True
            txtXPIC.BackColor = System.Drawing.SystemColors.Window

        Else
            txtXPIC.Enabled = False
            txtXPIC.BackColor = System.Drawing.SystemColors.ActiveBorder

        End If

    End Sub


    ''' <summary>
    ''' Read Series data separate from cmbSeries_Change() event
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSeriesList()
        ' Clearing first lets repeated calls rebuild the list without duplicate entries.
        cmbSeries.Items.Clear()
        Dim ilist As System.Collections.IList
        Dim SeriesCD As String
        Dim SeriesName As String


        ' The query runs against the shared database, not the project file opened by
        ' MicroWave_Init_Data_Set.
        Dim objSelectQuery As DAO.QueryDef = _
           ZenteviaCommon.ProobjDB.CreateQueryDef("")
        With objSelectQuery
            .SQL = "SELECT SERIES_CD,SERIES_NAME FROM MST_SERIES " & _
                    "ORDER BY SERIES_CD ASC "
        End With
        Dim objSelectQuerySet As DAO.Recordset = objSelectQuery.OpenRecordset

        ilist = New ArrayList
        ilist.Clear()
        'cmbSeriesSetting
        cmbSeries.ValueMember = "Key"
        cmbSeries.DisplayMember = "Value"

        ' Rows arrive ordered by SERIES_CD, so the item index follows code order.
        Do While objSelectQuerySet.EOF = False
            SeriesCD = objSelectQuerySet.Fields("SERIES_CD").Value.ToString()
            SeriesName = objSelectQuerySet.Fields("SERIES_NAME").Value.ToString()

            cmbSeries.Items.Add(New System.Collections.DictionaryEntry(SeriesCD, SeriesName))
            objSelectQuerySet.MoveNext()
        Loop

        ' The list starts with no selection, and fintCmbSeriesIndex is set to the same -1 so the
        ' stored index matches the combo.
        cmbSeries.SelectedIndex = -1
        fintCmbSeriesIndex = -1

        ' The recordset is closed before the query that produced it.
        Call Common.ExecuteObjectClosing(objSelectQuerySet)
        Call Common.ExecuteObjectClosing(objSelectQuery)
    End Sub

    ''' <summary>
    ''' Appends one cmbZone item and one W_valRain entry per RAIN_INFO row, so W_valRain(i) holds
    ''' the intensity of zone item i as long as cmbZone is empty beforehand; cmbZone is not cleared
    ''' here.
    ''' </summary>
    Private Function blnRain_Zone_Set() As Boolean

        Dim W_cnt As Short
        Dim W_SQL As String

        Dim objRecSet As DAO.Recordset = Nothing
        Dim objSQLStatement As DAO.QueryDef = Nothing

        Try

            objSQLStatement = ZenteviaCommon.ProobjDB.CreateQueryDef("")

            W_SQL = "SELECT Rain_Zone,Rain_Intensity FROM RAIN_INFO"
            objSQLStatement.SQL = W_SQL
            objSQLStatement.ReturnsRecords = True
            objRecSet = objSQLStatement.OpenRecordset

            Do While objRecSet.EOF = False
                ' W_cnt starts at 0 and the array grows by one slot per row, keeping earlier
                ' values; after three rows W_valRain holds indices 0 to 2.
                ReDim Preserve W_valRain(W_cnt)
                W_valRain(W_cnt) = objRecSet.Fields("Rain_Intensity").Value
                cmbZone.Items.Add(objRecSet.Fields("Rain_Zone").Value)
                W_cnt += 1
                objRecSet.MoveNext()
            Loop

            Call Common.ExecuteObjectClosing(objRecSet)
            Call Common.ExecuteObjectClosing(objSQLStatement)

            Exit Function

        Catch excpt As OriginalException
            Call Common.ExecuteObjectClosing(objRecSet)
            Call Common.ExecuteObjectClosing(objSQLStatement)
            Throw excpt

        Catch excpt As Exception
            Call Common.ExecuteObjectClosing(objRecSet)
            Call Common.ExecuteObjectClosing(objSQLStatement)
            Throw New OriginalException(excpt.Message, excpt)

        End Try

    End Function

    ' ポイント端局名表示データセット
    '  MicroWave_Init_Data_Set =====================================================
    Private Sub MicroWave_Init_Data_Set(ByRef WlblPathNo As Short, ByRef WWHERE As String, ByRef WORDER As String)
        ' Both objects start as Nothing so the handlers can pass them to ExecuteObjectClosing
        ' whichever step failed.
        Dim objDB As DAO.Database = Nothing
        Dim objRecSet As DAO.Recordset = Nothing

        Try

            ' The project file is opened on each call and closed on every exit path below.
            objDB = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)

            W_AUTOFLAG = True  ' 同一パステストスとクボード破棄後に使用
            ' The name is cleared first, so an empty T_PROJECT leaves the box blank instead of
            ' showing the previous project.
            txtProjectName.Text = ""
            objRecSet = objDB.OpenRecordset("SELECT Project_Name FROM T_PROJECT", DAO.RecordsetTypeEnum.dbOpenForwardOnly)

            If objRecSet.EOF = False Then
                ' 入力値がTextBoxのものには、nullがあれば、nullの時に""を返すNullChange関数を使い、""から再セット
                txtProjectName.Text = Common.NullChange(objRecSet.Fields("Project_Name").Value)
            End If

            cmbPath.Items.Clear()
            ' The first recordset is closed before the variable is reused, since the new
            ' assignment would drop the only reference to it.
            Call Common.ExecuteObjectClosing(objRecSet)
            objRecSet = objDB.OpenRecordset("SELECT PATH_NO,Station_Name FROM T_PATH ORDER BY Path_No", DAO.RecordsetTypeEnum.dbOpenForwardOnly)
            '  2006.04.11  追加

            If objRecSet.EOF = True Then
                ' With no paths the screen switches to the NEW layout, which runs its own flag
                ' sequence; this branch closes its objects and leaves before the update steps
                ' below.
                Call MicroWave_NEW_Data_Set()
                Call Common.ExecuteObjectClosing(objRecSet)
                Call Common.ExecuteObjectClosing(objDB)
                Exit Sub
            End If

            Do While objRecSet.EOF = False 'EOF確認

                ' Blank station names still add an empty item, so item i in cmbPath stays the i-th
                ' row in PATH_NO order.
                If Common.IsBlank(objRecSet.Fields("Station_Name").Value) Then
                    cmbPath.Items.Add("")
                Else
                    cmbPath.Items.Add(objRecSet.Fields("Station_Name").Value)
                End If
                objRecSet.MoveNext()
            Loop

            ' The path number, WHERE and ORDER arguments pass through ByRef, so any change made by
            ' MicroWave_UPDATE_MODE reaches the caller.
            Call MicroWave_UPDATE_MODE(WlblPathNo, WWHERE, WORDER)

            ' The automatic flag is dropped before the two lblFlag_Change calls, so they run as
            ' normal changes rather than during loading.
            W_AUTOFLAG = False
            lblFlag.Text = "N"
            Call lblFlag_Change()
            lblFlag.Text = "F"
            Call lblFlag_Change()


            '----v1.12 Modify başla
            Call Common.ExecuteObjectClosing(objRecSet)
            Call Common.ExecuteObjectClosing(objDB)
            '----v1.12 Modify son


        Catch excpt As OriginalException
            ' Closes both objects before rethrowing, mirroring the success path.
            Call Common.ExecuteObjectClosing(objRecSet)
            Call Common.ExecuteObjectClosing(objDB)
            Throw excpt

        Catch excpt As Exception
            Call Common.ExecuteObjectClosing(objRecSet)
            Call Common.ExecuteObjectClosing(objDB)
            Throw New OriginalException(excpt.Message, excpt)

        End Try

    End Sub

    ''' <summary>
    ''' Resets the form to a blank "NEW" path; MicroWave_Init_Data_Set calls it when T_PATH has no
    ''' rows.
    ''' </summary>
    Sub MicroWave_NEW_Data_Set()
        Try
            W_AUTOFLAG = True

            '----Add Start 2010/4/7 Path.No=NEW フォーム編集対応---
            Call txtXPIC_Setting()
            '----Add End --------------------------------------------

            ChangeMouseCursor(True)
            ' The form is disabled while it is reset and enabled again at the end or in the
            ' general error handler.
            Me.Enabled = False

            lblPathNo.Text = "NEW" 'Displays Path.No text title.
            cmbPath.SelectedIndex = -1

            'Add Start 2008/09/09
            'Clear RF,Capacity,And Modulation ComboBox.
            txtStation_0.Text = "" 'Empty the Station Name textbox
            txtStation_1.Text = "" 'Empty the Far End Station name textbox

            ' Setting the DataSource to Nothing empties the bound RF, capacity and modulation
            ' lists instead of only deselecting them.
            cmbRF.DataSource = Nothing
            cmbCapacity.DataSource = Nothing
            cmbModulation.DataSource = Nothing

            'Add End 2008/09/09


            'Cmb Site = Clear;
            cmbSiteA_0.Items.Clear()
            cmbSiteB_0.Items.Clear()
            cmbSiteA_1.Items.Clear()
            cmbSiteB_1.Items.Clear()

            'Name="cmbSeries";
            Call SetSeriesList()

            fintCmbSeriesIndex = -1
            ZenteviaCommon.ProstrSeries_Index = ""
            cmbRF.SelectedIndex = -1
            cmbCapacity.SelectedIndex = -1
            cmbModulation.SelectedIndex = -1
            cmbMode.SelectedIndex = -1
            ' The stored indices are set to -1 to match the cleared combos.
            fintCmbRF = -1
            fintCmbCapacity = -1
            fintCmbModulation = -1

            ' Shared coordinates and link results are reset so other code reading ZenteviaCommon
            ' does not see values from the previous path.
            ZenteviaCommon.ProstrLongitude_A = ""
            ZenteviaCommon.ProstrLongitude_B = ""
            ZenteviaCommon.ProstrLatitude_A = ""
            ZenteviaCommon.ProstrLatitude_B = ""
            ZenteviaCommon.ProdblSpace_Loss = 0
            ZenteviaCommon.ProdblSignal_Level = 0
            ZenteviaCommon.ProdblFlat_Margin = 0

            optLength_0.Checked = True
            optLength_1.Checked = False
            ' The direction combos go to their first item, not to no selection, unlike the other
            ' combos.
            cmbLongitude_0.SelectedIndex = 0
            txtLongitude_0.Text = ""
            txtLongitude_1.Text = ""
            txtLongitude_2.Text = ""
            cmbLatitude_0.SelectedIndex = 0
            txtLatitude_0.Text = ""
            txtLatitude_1.Text = ""
            txtLatitude_2.Text = ""

            cmbLongitude_1.SelectedIndex = 0
            txtLongitude_3.Text = ""
            txtLongitude_4.Text = ""
            txtLongitude_5.Text = ""
            cmbLatitude_1.SelectedIndex = 0
            txtLatitude_3.Text = ""
            txtLatitude_4.Text = ""
            txtLatitude_5.Text = ""
            txtLength.Text = ""
            optSize_0.Checked = True
            optSize_1.Checked = False
            optSize_2.Checked = False

            optType_0.Checked = True
            optType_1.Checked = False
            optType_2.Checked = False
            optAria_0.Checked = False
            optAria_1.Checked = False
            optAria_2.Checked = False
            txtValues.Text = ""
            txtFraction.Text = ""

            ' The first rain-zone option is the default, with no zone selected and no intensity.
            optRainZone_0.Checked = True 'rdoRain_Zone_0=True
            optRainZone_1.Checked = False 'rdoRain_Zone_1=False
            cmbZone.SelectedIndex = -1 'cmbZone=None
            txtIntensity.Text = ""

            txtSiteA_0.Text = ""
            txtSiteA_1.Text = ""
            txtSiteA_2.Text = ""
            cmbSiteA_0.SelectedIndex = -1

            txtSiteA_3.Text = ""
            cmbSiteA_1.SelectedIndex = -1
            txtSiteA_4.Text = ""

            txtSiteB_0.Text = ""
            txtSiteB_1.Text = ""
            txtSiteB_2.Text = ""
            cmbSiteB_0.SelectedIndex = -1

            txtSiteB_3.Text = ""
            cmbSiteB_1.SelectedIndex = -1
            txtSiteB_4.Text = ""
            optCrossPol_0.Checked = False
            ' Cross-polarisation defaults to the second option, with its value box empty.
            optCrossPol_1.Checked = True 'rdoCrossPol_Yes=True
            txtCrossPol.Text = ""

            ZenteviaCommon.ProobjHigh_XPD = ""
            ZenteviaCommon.ProobjNomal_XPD = ""


            optPolarization_0.Checked = True
            optPolarization_1.Checked = False
            ' DBNull, rather than 0, marks these levels as having no value yet.
            ' They are cleared before the TX and RX options, whose handlers read them.
            W_valTX_Power(0) = System.DBNull.Value
            W_valTX_Power(1) = System.DBNull.Value
            W_valRX_Threshold(0) = System.DBNull.Value
            W_valRX_Threshold(1) = System.DBNull.Value
            W_valRX_Threshold(2) = System.DBNull.Value
            W_valRX_Threshold(3) = System.DBNull.Value
            optTX_0.Checked = False
            optTX_0.TabStop = True
            optTX_1.Checked = False
            optTX_1.Enabled = True
            optTX_2.Checked = False
            optTX_2.Enabled = True
            txtTX.Text = ""
            optRX_0.Checked = False
            txtRX.Text = ""
            optRX_0.TabStop = True
            optRX_1.Checked = False
            txtSystemGain.Text = ""
            txtSpan_Att.Text = ""
            txtFreeSpaceLoss.Text = ""
            txtSignal_Level.Text = ""
            txtMargin.Text = ""

            txtOutage_0.Text = ""
            txtOutage_1.Text = ""
            txtOutage_2.Text = ""
            txtOutage_3.Text = ""
            txtSec_0.Text = ""
            txtSec_1.Text = ""
            txtSec_2.Text = ""
            txtSec_3.Text = ""
            txtOutage_4.Text = ""
            txtOutage_4R.Text = ""
            txtSec_4.Text = ""
            lblHead_Nine.Text = ""
            txtXPIC.Text = ""
            ' Proobjxpic is copied from the just-cleared box, so the shared value becomes an empty
            ' string.
            ZenteviaCommon.Proobjxpic = txtXPIC.Text
            ' As in MicroWave_Init_Data_Set, the automatic flag drops before lblFlag is set to "N"
            ' and then "F", each followed by lblFlag_Change.
            W_AUTOFLAG = False
            lblFlag.Text = "N"
            lblFlag_Change()

            lblFlag.Text = "F"
            lblFlag_Change()

            ChangeMouseCursor(False)
            Me.Enabled = True

            'Refresh Form
            Me.Refresh()
        Catch excpt As OriginalException
            Throw excpt

        Catch excpt As Exception
            ' A general error restores the cursor and re-enables the form before it is wrapped in
            ' an OriginalException.
            ChangeMouseCursor(False)
            Me.Enabled = True

            Throw New OriginalException(excpt.Message, excpt)
        End Try

    End Sub

End Class
