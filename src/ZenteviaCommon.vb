' Loads the application's settings, holds the calculation state shared by its forms, computes
' outage figures for a path between two stations, and saves that path to a project database. Main
' allows only one running copy and calls SystemSetting to read every setting from the INI file
' before it shows the welcome form; the message loop then runs until ApplicationExitProc closes
' the shared DAO database and workspace. The coordinate helpers, dblFreeSpaceLoss_Get and
' pblnTerrain_Set fill shared fields that pblnResult_Set reads, so they must run before it.
' GLB_Data_Save chooses the path number and hands the writing to GLB_Record_Creation and
' GLB_Project_INS.
Option Explicit On

Imports BrineDor.Common
Imports BrineDor.LogCommon
Imports BrineDor.MessageCommon

''' <summary>
''' Every member is Shared and the constructor is private, so the class is never instantiated. Each
''' field is process-wide state that any form using these properties shares, and the calculation
''' methods pass most of their results to one another through these fields rather than through
''' return values.
''' </summary>
Public Class ZenteviaCommon
    Inherits Object
    ''' <summary>
    ''' Passed to LogCommon as the class label of every start, end and step log line that this class
    ''' writes.
    ''' </summary>
    Private Shared ReadOnly fstrMyClassName As String = "ZenteviaCommon"
    '↑ログに出力するクラス名(コマンドプロンプト表示用)
    Private Shared ReadOnly fstrInitialFilePath As String = "SystemData\BrineDor.ini"
    'INIファイル保存パス

    '-----------------------------------
    '*共通定数 *
    '-----------------------------------
    '===================================
    'パラメータINIファイル用定数
    '===================================
    'システム
    Public Shared ReadOnly Property ProstrMasterDatabaseFile() As String
        Get
            ' Like the other read-only settings below, this returns Nothing until SystemSetting
            ' has run from Main. After that it holds the INI value, or the built-in fallback when
            ' the key is missing, after SpecialCharacterStringReplace has been applied.
            Return fstrMasterDatabaseFile
        End Get
    End Property

    Public Shared ReadOnly Property ProstrSystemName() As String
        Get
            Return fstrSystemName
        End Get
    End Property

    Public Shared ReadOnly Property ProstrSystemVersion() As String
        Get
            Return fstrSystemVersion
        End Get
    End Property

    Public Shared ReadOnly Property ProstrCopyrightPath() As String
        Get
            Return fstrCopyrightPath
        End Get
    End Property

    Public Shared ReadOnly Property ProstrReportDatabaseFile() As String
        Get
            Return fstrReportDatabaseFile
        End Get
    End Property

    Public Shared ReadOnly Property ProstrBaseDatabaseFile() As String
        Get
            Return fstrBaseDatabaseFile
        End Get
    End Property

    ''' <summary>
    ''' The only setting in this group with a setter. GLB_Data_Save compares it with "" (which
    ''' Nothing also equals in VB), and an empty value makes it ask for a new file and copy the base
    ''' database there. After that copy it holds the chosen path, which GLB_Record_Creation and
    ''' GLB_Project_INS open through the shared workspace.
    ''' </summary>
    Public Shared Property ProstrProjectFile() As String
        Get
            Return fstrProjectFile
        End Get
        Set(ByVal Value As String)
            fstrProjectFile = Value
        End Set
    End Property

    ''' <summary>
    ''' A folder name, not a full path. GLB_Data_Save appends it to GetAppPath() to get the starting
    ''' folder of the save dialog.
    ''' </summary>
    Public Shared ReadOnly Property ProstrProjectDir() As String
        Get
            Return fstrProjectDir
        End Get
    End Property

    ''' <summary>
    ''' The extension of project files. GLB_Data_Save uses it to build the dialog filter and appends
    ''' it to a chosen name that lacks it.
    ''' </summary>
    Public Shared ReadOnly Property ProstrDataFileExtension() As String
        Get
            Return fstrDataFileExtension
        End Get
    End Property

    Public Shared ReadOnly Property ProstrExportFileExtension() As String
        Get
            Return fstrExportFileExtension
        End Get
    End Property

    ''' <summary>
    ''' The separator used to join GetAppPath() with the names above. GLB_Data_Save inserts it only
    ''' when the application path does not already end with it.
    ''' </summary>
    Public Shared ReadOnly Property ProstrPathSign() As String
        Get
            Return fstrPathSign
        End Get
    End Property

    'ダイアログ
    Public Shared ReadOnly Property ProstrDialogTitleSystemError() As String
        Get
            ' These titles come from the DIALOG section. Only the confirmation and save-error
            ' titles are used here, as captions of the message boxes in GLB_Data_Save.
            Return fstrDialogTitleSystemError
        End Get
    End Property

    Public Shared ReadOnly Property ProstrDialogTitleInputError() As String
        Get
            Return fstrDialogTitleInputError
        End Get
    End Property

    Public Shared ReadOnly Property ProstrDialogTitleSaveError() As String
        Get
            Return fstrDialogTitleSaveError
        End Get
    End Property

    Public Shared ReadOnly Property ProstrDialogTitleConfirmation() As String
        Get
            Return fstrDialogTitleConfirmation
        End Get
    End Property

    Public Shared ReadOnly Property ProstrDialogTitleCompletion() As String
        Get
            Return fstrDialogTitleCompletion
        End Get
    End Property


    Public Shared ReadOnly Property ProstrDialogTitleOpen() As String
        Get
            Return fstrDialogTitleOpen
        End Get
    End Property

    Public Shared ReadOnly Property ProstrDialogTitleSaveAs() As String
        Get
            Return fstrDialogTitleSaveAs
        End Get
    End Property

    'データを格納するINIファイルのパス
    Public Shared ReadOnly Property ProstrInitialFilePath() As String
        Get
            ' The fixed relative path of the INI file that every other setting is read from. It is
            ' the only setting with no key of its own, so it can only be changed in code.
            Return fstrInitialFilePath
        End Get
    End Property

    'MAP_PATH
    Public Shared ReadOnly Property ProstrClimaticVariablesMapPath1() As String
        Get
            ' The map image paths come from the MAP_PATH section. This class only loads them;
            ' their fallbacks carry the same &...; tokens as the other path settings.
            Return fstrClimaticVariablesMapPath1
        End Get
    End Property

    'MAP_PATH
    Public Shared ReadOnly Property ProstrClimaticVariablesMapPath2() As String
        Get
            Return fstrClimaticVariablesMapPath2
        End Get
    End Property

    'MAP_PATH
    Public Shared ReadOnly Property ProstrClimaticVariablesMapPath3() As String
        Get
            Return fstrClimaticVariablesMapPath3
        End Get
    End Property

    'MAP_PATH
    Public Shared ReadOnly Property ProstrClimaticVariablesMapPath4() As String
        Get
            Return fstrClimaticVariablesMapPath4
        End Get
    End Property


    Public Shared ReadOnly Property ProstrRainZoneMapPath1() As String
        Get
            Return fstrRainZoneMapPath1
        End Get
    End Property

    Public Shared ReadOnly Property ProstrLogoFilePath1() As String
        Get
            Return fstrLogoFilePath1
        End Get
    End Property

    Public Shared ReadOnly Property ProstrLogoFilePath2() As String
        Get
            Return fstrLogoFilePath2
        End Get
    End Property

    Public Shared ReadOnly Property ProstrIconFilePath1() As String
        Get
            Return fstrIconFilePath1
        End Get
    End Property

    Public Shared ReadOnly Property ProstrFormatType() As String
        Get
            ' Selects number formatting everywhere in this class: "0" builds the patterns from
            ' GetDecimalMark and GetDelimitationMark, and any other value, including the fallback
            ' "1", uses fixed comma-and-period patterns.
            Return fstrFormatType
        End Get
    End Property

    'グローバル変数
    Public Shared Property PrpobjLatitudeValue() As Object
        Get
            ' Set by pintLatitude_Aria to 0, a whole number from 0 to 6, or 7, and subtracted
            ' inside the terrain exponents of pblnResult_Set. A blank value makes pblnResult_Set
            ' stop before it calculates anything.
            Return fobjLatitudeValue
        End Get
        Set(ByVal Value As Object)
            fobjLatitudeValue = Value
        End Set
    End Property

    Public Shared Property ProobjLatitude() As Object
        Get
            ' The unsigned decimal latitude from the last pintLatitude_Aria call. pblnResult_Set
            ' uses it in the GRC term and to choose between the two annual-conversion formulas.
            Return fobjLatitude
        End Get
        Set(ByVal Value As Object)
            fobjLatitude = Value
        End Set
    End Property

    ''' <summary>
    ''' The workspace that the save methods use to open the project file. GLB_Data_Save,
    ''' GLB_Record_Creation and GLB_Project_INS read the field directly, so it has to be assigned
    ''' before any save.
    ''' </summary>
    Public Shared Property ProobjWS() As DAO.Workspace
        Get
            Return fobjWS
        End Get
        Set(ByVal Value As DAO.Workspace)
            fobjWS = Value
        End Set
    End Property

    ''' <summary>
    ''' The open database queried for the SUMMARY, TERRAIN, SYSTEM and POLARIZATION tables. Each
    ''' lookup method creates a temporary QueryDef on it. ApplicationExitProc closes it at exit.
    ''' </summary>
    Public Shared Property ProobjDB() As DAO.Database
        Get
            Return fobjDB
        End Get
        Set(ByVal Value As DAO.Database)
            fobjDB = Value
        End Set
    End Property

    Public Shared Property ProdblCenter_Freq() As Double
        Get
            ' Written only by dblFreeSpaceLoss_Get, as the stored value divided by 1000, and read
            ' by pblnResult_Set in several power terms. The free-space loss must therefore be
            ' computed for the current band before results are calculated, or the results use an
            ' old or zero frequency.
            Return fdblCenter_Freq
        End Get
        Set(ByVal Value As Double)
            fdblCenter_Freq = Value
        End Set
    End Property

    Public Shared Property ProdblSpace_Loss() As Double
        Get
            ' The unrounded loss from the last dblFreeSpaceLoss_Get call; only the method's return
            ' value is rounded.
            Return fdblSpace_Loss
        End Get
        Set(ByVal Value As Double)
            fdblSpace_Loss = Value
        End Set
    End Property

    Public Shared Property ProobjTerrain_Value() As Object
        Get
            ' The factor that pblnTerrain_Set takes from the TERRAIN table. It is reset to Nothing
            ' at the start of every call, so a rejected input leaves it blank and pblnResult_Set
            ' then stops without results.
            Return fobjTerrain_Value
        End Get
        Set(ByVal Value As Object)
            fobjTerrain_Value = Value
        End Set
    End Property

    Public Shared Property ProobjLatitude_Value() As Object
        Get
            Return fobjLatitudeValue
        End Get
        Set(ByVal Value As Object)
            fobjLatitudeValue = Value
        End Set
    End Property

    Public Shared Property ProobjLongitude_Value() As Object
        Get
            ' The longitude term that is subtracted, together with the latitude term, inside the
            ' GRB and GRG exponents. This class only reads it, and pblnResult_Set ends early when
            ' it is blank.
            Return fobjLongitude_Value
        End Get
        Set(ByVal Value As Object)
            fobjLongitude_Value = Value
        End Set
    End Property

    Public Shared Property ProobjAntenna_sizeA() As Object
        Get
            ' Written by pblnTerrain_Set as the sum of the two site A inputs that
            ' GLB_Record_Creation saves as Elevation_A and Main_Height_A. The difference between
            ' the A and B sums, divided by the path length, gives the GRH term.
            Return fobjAntenna_sizeA
        End Get
        Set(ByVal Value As Object)
            fobjAntenna_sizeA = Value
        End Set
    End Property

    Public Shared Property ProobjAntenna_sizeB() As Object
        Get
            Return fobjAntenna_sizeB
        End Get
        Set(ByVal Value As Object)
            fobjAntenna_sizeB = Value
        End Set
    End Property

    Public Shared Property ProobjOutage_Probability() As Object
        Get
            ' The multipath outage for the worst month. pblnResult_Set clears it to Nothing at the
            ' start and sets it only after every input check passes. GLB_Record_Creation stores it
            ' only when the matching result box is not empty.
            Return fobjOutage_Probability
        End Get
        Set(ByVal Value As Object)
            fobjOutage_Probability = Value
        End Set
    End Property

    Public Shared Property ProobjAnnual_Probability() As Object
        Get
            ' Derived from the outage above by the annual conversion step of pblnResult_Set; the
            ' saved totals also depend on it.
            Return fobjAnnual_Probability
        End Get
        Set(ByVal Value As Object)
            fobjAnnual_Probability = Value
        End Set
    End Property

    Public Shared Property ProobjRain_Worst_Month() As Object
        Get
            ' The rain values are set only when a rain intensity was entered; otherwise they stay
            ' Nothing and their result boxes stay blank.
            Return fobjRain_Worst_Month
        End Get
        Set(ByVal Value As Object)
            fobjRain_Worst_Month = Value
        End Set
    End Property

    Public Shared Property ProobjRain_Annual() As Object
        Get
            Return fobjRain_Annual
        End Get
        Set(ByVal Value As Object)
            fobjRain_Annual = Value
        End Set
    End Property

    Public Shared Property ProobjPxp() As Object
        Get
            ' The cross-polar term of the multipath outage, computed only when the selected SYSTEM
            ' row has a TX_CCDP value, and then added to the outage.
            Return fobjPxp
        End Get
        Set(ByVal Value As Object)
            fobjPxp = Value
        End Set
    End Property

    ''' <summary>
    ''' The cross-polar term of the rain result: 10 to the clamped X8, so it always lies between
    ''' 1e-5 and 1 once it has been set.
    ''' </summary>
    Public Shared Property ProobjPxpr() As Object
        Get
            Return fobjPxpr
        End Get
        Set(ByVal Value As Object)
            fobjPxpr = Value
        End Set
    End Property

    Public Shared Property ProobjCross_Pol() As Object
        Get
            ' Only checked and logged here. When the system row has TX_CCDP, a blank value ends
            ' pblnResult_Set before any calculation.
            Return fobjCross_Pol
        End Get
        Set(ByVal Value As Object)
            fobjCross_Pol = Value
        End Set
    End Property

    Public Shared Property ProdblFlat_Margin() As Double
        Get
            ' The fade margin used by every outage formula. GRI is scaled by 10^(-margin/10), so a
            ' margin of 30 makes it 1000 times smaller. The form's margin text box is checked only
            ' for being non-empty; the calculation reads this field.
            Return fdblFlat_Margin
        End Get
        Set(ByVal Value As Double)
            fdblFlat_Margin = Value
        End Set
    End Property

    Public Shared Property ProobjXPDo() As Object
        Get
            ' The starting value of X56 in the cross-polar branch. pblnResult_Set logs its
            ' ToString before that branch in every mode, so it must not be Nothing by then.
            Return fobjXPDo
        End Get
        Set(ByVal Value As Object)
            fobjXPDo = Value
        End Set
    End Property

    Public Shared Property Proobjxpic() As Object
        Get
            ' Added into both cross-polar margins; a DBNull counts as 0 in the multipath branch.
            ' The seconds result boxes are filled unless this holds an empty string.
            Return fobjxpic
        End Get
        Set(ByVal Value As Object)
            fobjxpic = Value
        End Set
    End Property

    Public Shared Property ProdblTime_Delay() As Double
        Get
            ' The divisor of both halves of the GRM term. It starts at 6.3 from its field
            ' initialiser unless a caller changes it.
            Return fdblTime_Delay
        End Get
        Set(ByVal Value As Double)
            fdblTime_Delay = Value
        End Set
    End Property

    Public Shared Property ProstrSeries_Index() As String
        Get
            ' dblFreeSpaceLoss_Get compares this numerically with 3, so it must hold numeric text
            ' whenever that method runs. The value 3 adds 15 loss units per unit of path length.
            Return fstrSeries_Index
        End Get
        Set(ByVal Value As String)
            fstrSeries_Index = Value
        End Set
    End Property

    Public Shared Property ProstrLongitude_A() As String
        Get
            Return fstrLongitude_A
        End Get
        Set(ByVal Value As String)
            fstrLongitude_A = Value
        End Set
    End Property

    Public Shared Property ProstrLongitude_B() As String
        Get
            Return fstrLongitude_B
        End Get
        Set(ByVal Value As String)
            fstrLongitude_B = Value
        End Set
    End Property

    Public Shared Property ProstrLatitude_A() As String
        Get
            Return fstrLatitude_A
        End Get
        Set(ByVal Value As String)
            fstrLatitude_A = Value
        End Set
    End Property

    Public Shared Property ProstrLatitude_B() As String
        Get
            Return fstrLatitude_B
        End Get
        Set(ByVal Value As String)
            fstrLatitude_B = Value
        End Set
    End Property

    Public Shared Property ProdblSignal_Level() As Double
        Get
            Return fdblSignal_Level
        End Get
        Set(ByVal Value As Double)
            fdblSignal_Level = Value
        End Set
    End Property

    Public Shared Property ProobjHigh_XPD() As Object
        Get
            Return fobjHigh_XPD
        End Get
        Set(ByVal Value As Object)
            fobjHigh_XPD = Value
        End Set
    End Property

    Public Shared Property ProobjNomal_XPD() As Object
        Get
            Return fobjNomal_XPD
        End Get
        Set(ByVal Value As Object)
            fobjNomal_XPD = Value
        End Set
    End Property

    Public Shared Property ProstrRet() As String
        Get
            ' The last path returned by the save dialog, with the data extension appended when it
            ' was missing. A blank value means the dialog returned nothing, and the save ends.
            Return fstrRet
        End Get
        Set(ByVal Value As String)
            fstrRet = Value
        End Set
    End Property

    Public Shared Property ProstrProject_Work() As String
        Get
            Return fstrProject_Work
        End Get
        Set(ByVal Value As String)
            fstrProject_Work = Value
        End Set
    End Property

    Public Shared Property ProintPolarization() As Short
        Get
            Return fintPolarization
        End Get
        Set(ByVal Value As Short)
            fintPolarization = Value
        End Set
    End Property

#Region "日本語訳"
    '=====================================================
    '                共通変数
    '=====================================================
    Private Shared fstrSystemName As String
    Private Shared fstrSystemVersion As String
    Private Shared fstrCopyrightPath As String 'コピーライトファイル名
    Private Shared fstrMasterDatabaseFile As String 'マスターDBファイル名
    Private Shared fstrReportDatabaseFile As String 'レポートDBファイル名
    Private Shared fstrBaseDatabaseFile As String 'ベースDBファイル名
    Private Shared fstrProjectFile As String 'プロジェクト(Zentevia Data)ファイル名
    Private Shared fstrProjectDir As String 'プロジェクトデータフォルダ名
    Private Shared fstrDataFileExtension As String 'データファイルの拡張子
    Private Shared fstrExportFileExtension As String 'エクスポートファイルの拡張子
    Private Shared fstrPathSign As String 'パスの区切り文字
    'ダイアログタイトル
    Private Shared fstrDialogTitleSystemError As String 'ダイアログタイトル用_システムエラー
    Private Shared fstrDialogTitleInputError As String 'ダイアログタイトル用_入力エラー
    Private Shared fstrDialogTitleSaveError As String 'ダイアログタイトル用_データ保存エラー
    Private Shared fstrDialogTitleConfirmation As String 'ダイアログタイトル用_確認
    Private Shared fstrDialogTitleCompletion As String 'ダイアログタイトル用_完了
    Private Shared fstrDialogTitleOpen As String
    Private Shared fstrDialogTitleSaveAs As String

    Private Shared fstrClimaticVariablesMapPath1 As String
    Private Shared fstrClimaticVariablesMapPath2 As String
    Private Shared fstrClimaticVariablesMapPath3 As String
    Private Shared fstrClimaticVariablesMapPath4 As String
    Private Shared fstrRainZoneMapPath1 As String
    Private Shared fstrLogoFilePath1 As String
    Private Shared fstrLogoFilePath2 As String
    Private Shared fstrIconFilePath1 As String
    Private Shared fstrFormatType As String
    '=====================================================
    '                グローバル変数
    '=====================================================
    Private Shared fobjLatitudeValue As Object 'Latitudeのポイントテーブル
    Private Shared fobjLatitude As Object 'Latitude
    Private Shared fobjWS As DAO.Workspace
    Private Shared fobjDB As DAO.Database
    Private Shared fdblCenter_Freq As Double 'Center_Freg
    Private Shared fdblSpace_Loss As Double
    Private Shared fobjTerrain_Value As Object
    Private Shared fobjLatitude_Value As Object
    Private Shared fobjLongitude_Value As Object
    Private Shared fobjAntenna_sizeA As Object
    Private Shared fobjAntenna_sizeB As Object
    Private Shared fobjOutage_Probability As Object
    Private Shared fobjAnnual_Probability As Object
    Private Shared fobjRain_Worst_Month As Object
    Private Shared fobjRain_Annual As Object
    Private Shared fobjPxp As Object
    Private Shared fobjPxpr As Object
    Private Shared fobjCross_Pol As Object
    Private Shared fdblFlat_Margin As Double
    Private Shared fobjXPDo As Object
    Private Shared fobjxpic As Object
    Private Shared fstrRet As String 'コモンダイアログボックス用
    Private Shared fstrSeries_Index As String
    Private Shared fstrLongitude_A As String
    Private Shared fstrLongitude_B As String
    Private Shared fstrLatitude_A As String
    Private Shared fstrLatitude_B As String
    Private Shared fdblSignal_Level As Double 'Receive Signal Level
    Private Shared fobjHigh_XPD As Object
    Private Shared fobjNomal_XPD As Object
    Private Shared fstrProject_Work As String
    Private Shared fintPolarization As Short
    ''' <summary>
    ''' Created when the class is first used. It is Friend, so other code in the same assembly can
    ''' reach the engine.
    ''' </summary>
    Friend Shared DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngineClass
    ''' <summary>
    ''' The only calculation field whose starting value is not the type default.
    ''' </summary>
    Private Shared fdblTime_Delay As Double = 6.3
#End Region

    Private Sub New()
    End Sub

    <STAThread()>
    Public Shared Sub Main()
        ' GetProcessesByName also counts this process, so more than one match means another
        ' process with the same name is already running. End then stops at once, before any
        ' logging or settings are loaded.
        If Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName).Length > 1 Then
            MessageBox.Show("Application is already running")
            End
        End If

        LogCommon.WriteStartProcLog(fstrMyClassName, "Main")

        ' Settings are loaded before the first form exists, so forms can read titles, paths and
        ' the format type from the properties as soon as they open.
        SystemSetting()

        Dim frm As New frmWelcome
        frm.Show()
        ' Run without a form keeps the message loop alive after the welcome form closes; only
        ' Application.Exit, called from ApplicationExitProc, ends the loop.
        Application.Run()
    End Sub

    Public Shared Sub ApplicationExitProc()
        ' The database is closed before the workspace, and the end log is written before
        ' Application.Exit stops the loop.
        ExecuteObjectClosing(ProobjDB)
        ExecuteObjectClosing(ProobjWS)

        LogCommon.WriteEndProcLog(fstrMyClassName, "ApplicationExitProc")
        Application.Exit()
    End Sub

    Private Shared Sub SystemSetting()
        ' Each value is fetched by section and key with the fallback written here, and the text is
        ' then passed through SpecialCharacterStringReplace. The &ZenteviaDir; and &Yen; tokens in
        ' the fallbacks, or in the file, are therefore handled by that helper and not in this
        ' method. Calling the method again re-reads every value.
        LogCommon.WriteStartMethodLog(fstrMyClassName, "SystemSetting")

        'システム
        fstrSystemName = SpecialCharacterStringReplace(GetIni("SYSTEM", "NAME", "CALTETIX BrineDor", fstrInitialFilePath))
        fstrSystemVersion = SpecialCharacterStringReplace(GetIni("SYSTEM", "VERSION", "0.0.0", fstrInitialFilePath))
        fstrCopyrightPath = SpecialCharacterStringReplace(GetIni("SYSTEM", "COPYRIGHT_PATH", "&ZenteviaDir;&Yen;SystemData&Yen;Copyright2007.bmp", fstrInitialFilePath))
        ' The database names are stored without a folder. GLB_Data_Save joins the base database
        ' name to the application path before copying that file.
        fstrMasterDatabaseFile = SpecialCharacterStringReplace(GetIni("SYSTEM", "MASTERDB", "ZENTEVIAMAS.NPM", fstrInitialFilePath))
        fstrReportDatabaseFile = SpecialCharacterStringReplace(GetIni("SYSTEM", "REPORTDB", "ZENTEVIA_Work.NPM", fstrInitialFilePath))
        fstrBaseDatabaseFile = SpecialCharacterStringReplace(GetIni("SYSTEM", "BASEDB", "ZenteviaPath.NPM", fstrInitialFilePath))
        fstrProjectDir = SpecialCharacterStringReplace(GetIni("SYSTEM", "PROJECTDIR", "PROJECT DATA", fstrInitialFilePath))
        fstrDataFileExtension = SpecialCharacterStringReplace(GetIni("SYSTEM", "DATA_EXTENSION", ".NPC", fstrInitialFilePath))
        fstrExportFileExtension = SpecialCharacterStringReplace(GetIni("SYSTEM", "EXPORT_EXTENSION", ".csv", fstrInitialFilePath))
        ' PATH_SIGN goes through the same replacement, so the separator itself can be written as a
        ' token in the file.
        fstrPathSign = SpecialCharacterStringReplace(GetIni("SYSTEM", "PATH_SIGN", "&Yen;", fstrInitialFilePath))
        'ダイアログ
        fstrDialogTitleSystemError = SpecialCharacterStringReplace(GetIni("DIALOG", "TITLE001", "System error", fstrInitialFilePath))
        fstrDialogTitleInputError = SpecialCharacterStringReplace(GetIni("DIALOG", "TITLE002", "Input error", fstrInitialFilePath))
        fstrDialogTitleSaveError = SpecialCharacterStringReplace(GetIni("DIALOG", "TITLE003", "Save error", fstrInitialFilePath))
        fstrDialogTitleConfirmation = SpecialCharacterStringReplace(GetIni("DIALOG", "TITLE004", "Confirmation", fstrInitialFilePath))
        fstrDialogTitleCompletion = SpecialCharacterStringReplace(GetIni("DIALOG", "TITLE005", "Completion", fstrInitialFilePath))
        fstrDialogTitleOpen = SpecialCharacterStringReplace(GetIni("DIALOG", "TITLE901", "Open", fstrInitialFilePath))
        fstrDialogTitleSaveAs = SpecialCharacterStringReplace(GetIni("DIALOG", "TITLE902", "Save As", fstrInitialFilePath))
        'MAP_PATH
        fstrClimaticVariablesMapPath1 = SpecialCharacterStringReplace(GetIni("MAP_PATH", "CLIMATIC_VARIABLES1", "&ZenteviaDir;&Yen;SystemData&Yen;ITU_R P_453 Fig_02.bmp", fstrInitialFilePath))
        fstrClimaticVariablesMapPath2 = SpecialCharacterStringReplace(GetIni("MAP_PATH", "CLIMATIC_VARIABLES2", "&ZenteviaDir;&Yen;SystemData&Yen;ITU_R P_453 Fig_05.bmp", fstrInitialFilePath))
        fstrClimaticVariablesMapPath3 = SpecialCharacterStringReplace(GetIni("MAP_PATH", "CLIMATIC_VARIABLES3", "&ZenteviaDir;&Yen;SystemData&Yen;ITU_R P_453 Fig_08.bmp", fstrInitialFilePath))
        fstrClimaticVariablesMapPath4 = SpecialCharacterStringReplace(GetIni("MAP_PATH", "CLIMATIC_VARIABLES4", "&ZenteviaDir;&Yen;SystemData&Yen;ITU_R P_453 Fig_11.bmp", fstrInitialFilePath))
        fstrRainZoneMapPath1 = SpecialCharacterStringReplace(GetIni("MAP_PATH", "RAIN_ZONE1", "&ZenteviaDir;&Yen;SystemData&Yen;RAIN_ZONE_MAP.bmp", fstrInitialFilePath))
        fstrLogoFilePath1 = SpecialCharacterStringReplace(GetIni("SYSTEM", "LOGO1_FILE_PATH", "&ZenteviaDir;&Yen;SystemData&Yen;logo1.bmp", fstrInitialFilePath))
        fstrLogoFilePath2 = SpecialCharacterStringReplace(GetIni("SYSTEM", "LOGO2_FILE_PATH", "&ZenteviaDir;&Yen;SystemData&Yen;logo2.bmp", fstrInitialFilePath))
        fstrIconFilePath1 = SpecialCharacterStringReplace(GetIni("SYSTEM", "ICON1_FILE_PATH", "&ZenteviaDir;&Yen;SystemData&Yen;BrineDor.ico", fstrInitialFilePath))
        ' FORMAT_TYPE stays text and is always compared with "0", so any other value, blank
        ' included, selects the fixed comma-and-period patterns.
        fstrFormatType = SpecialCharacterStringReplace(GetIni("SYSTEM", "FORMAT_TYPE", "1", fstrInitialFilePath))

        LogCommon.WriteEndMethodLog(fstrMyClassName, "SystemSetting")
    End Sub

    ''' <summary>
    ''' Converts a longitude such as "E139:45:30" to signed decimal degrees and returns an area
    ''' index. The first character is the hemisphere and is dropped before the split. The rest must
    ''' split on colons into at least three numbers. Too few parts, non-numeric parts or an empty
    ''' string throw, and the error is rethrown as OriginalException.
    ''' </summary>
    Public Shared Function pintLogitude_Aria(ByRef prmstrLongitude As String) As Short
        '*************************************************************************************************
        '* 関　数　名   : pintLogitude_Aria
        '* 機能・目的   : 経度計算
        '* 備　考       :
        '* 戻り　値     : 
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Dim strMyMethodName As String = "pintLogitude_Aria"
        '↑自クラス名＋"."＋自メソッド名
        Dim dblLogitudeTotal As Double

        Dim strWork() As String

        Try
            strWork = Split(CStr(Right(prmstrLongitude, Len(prmstrLongitude) - 1)), ":")

            ' Degrees plus minutes/60 plus seconds/3600: "E139:45:30" gives 139 + (45 + 30/60)/60
            ' = 139.758.
            dblLogitudeTotal = CDbl(strWork(0)) + (CDbl(strWork(1)) + CDbl(strWork(2)) / 60.0#) / 60.0#
            ' Only "E" keeps the positive sign; any other first letter makes the value negative,
            ' not only "W".
            If Left(prmstrLongitude, 1) = "E" Then
                dblLogitudeTotal = dblLogitudeTotal
            Else
                dblLogitudeTotal = dblLogitudeTotal * -1
            End If

            ' From -17 up to, but not including, 51 returns 0; from -173 up to -17 returns 1;
            ' anything else returns 2. So "E10:00:00" gives 0, "W20:00:00" gives -20 and returns
            ' 1, and "E139:45:30" gives 2.
            If dblLogitudeTotal < 51 And dblLogitudeTotal >= -17 Then
                Return 0
            ElseIf dblLogitudeTotal < -17 And dblLogitudeTotal >= -173 Then
                Return 1
            Else
                Return 2
            End If
        Catch ex As Exception
            ' エラー時処理
            Throw New OriginalException(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Parses a latitude string the same way, but ignores the hemisphere letter, so "S55:30:00" and
    ''' "N55:30:00" give the same result. Besides returning a zone index, it writes ProobjLatitude
    ''' and PrpobjLatitudeValue, which pblnResult_Set later reads.
    ''' </summary>
    Public Shared Function pintLatitude_Aria(ByRef prmstrLatitude As String) As Short
        '*************************************************************************************************
        '* 関　数　名   : pintLatitude_Aria
        '* 機能・目的   : 緯度計算
        '* 備　考       :
        '* 戻り　値     : 
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Dim strMyMethodName As String = "pintLatitude_Aria"
        '↑自クラス名＋"."＋自メソッド名
        Dim dblLatitude As Double

        Dim strWork() As String

        Try
            ' Cleared first, so when parsing fails no zone term from an earlier call is left
            ' behind.
            PrpobjLatitudeValue = Nothing

            strWork = Split(CStr(Right(prmstrLatitude, Len(prmstrLatitude) - 1)), ":")
            dblLatitude = CDbl(strWork(0)) + (CDbl(strWork(1)) + CDbl(strWork(2)) / 60.0#) / 60.0#

            ProobjLatitude = dblLatitude
            ' Up to 53 degrees gives term 0 and zone 0. Above 53 and below 60, the term is the
            ' whole degrees above 53, so 55.5 gives Int(2.5) = 2 and zone 1. From 60 upward the
            ' term is 7 and the zone is 2.
            If dblLatitude <= 53 Then
                PrpobjLatitudeValue = 0
                Return 0
            ElseIf dblLatitude > 53 And dblLatitude < 60 Then
                PrpobjLatitudeValue = Int(-53 + dblLatitude)
                Return 1
            Else
                PrpobjLatitudeValue = 7
                Return 2
            End If
        Catch ex As Exception
            ' エラー時処理
            Throw New OriginalException(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Computes the great-circle distance between two sites whose coordinates are given as
    ''' direction-prefixed degree:minute:second strings. Each coordinate becomes signed radians. The
    ''' cosine of the central angle comes from the dot product of the two position vectors, and that
    ''' angle times the radius constant gives the result, in the unit of the radius. Parse failures
    ''' are rethrown as OriginalException.
    ''' </summary>
    Public Shared Function pdblPath_Length(ByRef prmstrLatitudeA As String, ByRef prmstrLatitudeB As String, ByRef prmstrLongitudeA As String, ByRef prmstrLongitudeB As String) As Double
        '*************************************************************************************************
        '* 関　数　名   : pdblPath_Length
        '* 機能・目的   : Length計算
        '* 備　考       :
        '* 戻り　値     : 
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Dim strMyMethodName As String = "pdblPath_Length"
        '↑自クラス名＋"."＋自メソッド名
        Dim dblWork As Double
        ' A rounded value of pi; every degree-to-radian conversion in this method uses it rather
        ' than Math.PI.
        Dim dblWorkPai As Double = 3.141592654
        Dim dblRadiusOfEarth_A As Double
        Dim dblLongitude_A As Double
        Dim dblLongitude_B As Double
        Dim dblLatitude_A As Double
        Dim dblLatitude_B As Double
        Dim lngBearing_angle As Double
        Dim dblDistant As Double 'distance
        Dim dblPath_len As Double

        Dim strWork() As String


        Try
            dblRadiusOfEarth_A = 6378.136 'rad
            dblDistant = -1

            strWork = Split(CStr(Right(prmstrLatitudeA, Len(prmstrLatitudeA) - 1)), ":")

            dblWork = CDbl(strWork(0)) + (CDbl(strWork(1)) + CDbl(strWork(2)) / 60.0#) / 60.0#
            ' "N" gives a positive latitude; any other first letter is treated as the opposite
            ' hemisphere.
            dblLatitude_A = dblWorkPai / 180.0# * dblWork * CDbl(IIf((Left(prmstrLatitudeA, 1) = "N"), 1, -1))

            strWork = Split(CStr(Right(prmstrLatitudeB, Len(prmstrLatitudeB) - 1)), ":")

            dblWork = CDbl(strWork(0)) + (CDbl(strWork(1)) + CDbl(strWork(2)) / 60.0#) / 60.0#
            dblLatitude_B = dblWorkPai / 180.0# * dblWork * CDbl(IIf(Left(prmstrLatitudeB, 1) = "N", 1, -1))

            strWork = Split(CStr(Right(prmstrLongitudeA, Len(prmstrLongitudeA) - 1)), ":")

            dblWork = CDbl(strWork(0)) + (CDbl(strWork(1)) + CDbl(strWork(2)) / 60.0#) / 60.0#
            ' West counts as positive for both longitudes. The formula below depends only on the
            ' difference between the two longitudes, so flipping the sign of both leaves the
            ' distance unchanged.
            dblLongitude_A = dblWorkPai / 180.0# * dblWork * CDbl(IIf(Left(prmstrLongitudeA, 1) = "W", 1, -1))

            strWork = Split(CStr(Right(prmstrLongitudeB, Len(prmstrLongitudeB) - 1)), ":")

            dblWork = CDbl(strWork(0)) + (CDbl(strWork(1)) + CDbl(strWork(2)) / 60.0#) / 60.0#
            dblLongitude_B = dblWorkPai / 180.0# * dblWork * CDbl(IIf(Left(prmstrLongitudeB, 1) = "W", 1, -1))

            ' This simplifies to cos(latA)cos(latB)cos(lonA - lonB) + sin(latA)sin(latB), the
            ' cosine of the central angle between the two sites.
            lngBearing_angle = Math.Cos(dblLatitude_A) * Math.Cos(dblLongitude_A) * Math.Cos(dblLatitude_B) * Math.Cos(dblLongitude_B) _
                        + Math.Cos(dblLatitude_A) * Math.Sin(dblLongitude_A) * Math.Cos(dblLatitude_B) * Math.Sin(dblLongitude_B) _
                        + Math.Sin(dblLatitude_A) * Math.Sin(dblLatitude_B)

            ' Exactly 1 and -1 are handled separately because the arccosine expression divides by
            ' sqrt(1 - x^2), which is zero there. Identical points give 0, and antipodal points
            ' give pi times the radius.
            Select Case lngBearing_angle
                Case 1
                    lngBearing_angle = 0
                Case -1
                    lngBearing_angle = dblWorkPai
                Case Else
                    ' atan(-x / sqrt(1 - x^2)) + 2*atan(1) equals arccos(x). For example, x = 0
                    ' gives pi/2, which is a quarter of the circumference once multiplied by the
                    ' radius.
                    lngBearing_angle = Math.Atan(-1 * lngBearing_angle / Math.Sqrt(-1 * lngBearing_angle * lngBearing_angle + 1)) + 2 * Math.Atan(1)
            End Select

            ' One degree of central angle, 0.017453 rad, times 6378.136 gives about 111.3 in the
            ' radius's unit.
            lngBearing_angle = dblRadiusOfEarth_A * lngBearing_angle
            dblDistant = lngBearing_angle
            dblPath_len = dblDistant

            Return dblPath_len

        Catch ex As Exception
            ' エラー時処理
            Throw New OriginalException(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Looks up the centre frequency of the band in SUMMARY, stores it in ProdblCenter_Freq,
    ''' computes a loss for the given path length and returns it rounded to one decimal.
    ''' pblnResult_Set reuses the stored frequency, so this method must have run for the current
    ''' band before results are calculated.
    ''' </summary>
    Public Shared Function dblFreeSpaceLoss_Get(ByRef prmstrFreq_Band As String, ByRef prmdblPath_Length As Double) As Double
        '*************************************************************************************************
        '* 関　数　名   : dblFreeSpaceLoss_Get
        '* 機能・目的   : FreeSpaceLoss計算
        '* 備　考       :
        '* 戻り　値     : 
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Dim strMyMethodName As String = "dblFreeSpaceLoss_Get"
        '↑自クラス名＋"."＋自メソッド名
        Dim strSQL As String
        Dim objRS As DAO.Recordset = Nothing 'レコードセット
        Dim objQD As DAO.QueryDef = Nothing 'QueryDef
        Dim objCenter_Freq As Object

        Dim dblWork As Double
        Dim dblResult As Double

        objCenter_Freq = Nothing '初期化

        Try
            'テーブルをオープン
            objQD = ProobjDB.CreateQueryDef("")
            'QueryDef作成

            'SUMMARYテーブルの検索
            strSQL = "SELECT Center_Freq FROM SUMMARY"
            ' Single quotes are doubled, so an apostrophe in the band text cannot end the SQL
            ' string literal early.
            strSQL = strSQL & " WHERE Freq_Band = '" & Replace(prmstrFreq_Band, "'", "''") & "'"
            objQD.SQL = strSQL
            objQD.ReturnsRecords = True
            objRS = objQD.OpenRecordset() 'レコードセットの作成

            ' When several rows match, the last one read wins. When none match, objCenter_Freq
            ' stays Nothing, which CDbl converts to 0.
            Do While Not objRS.EOF
                objCenter_Freq = objRS.Fields("Center_Freq").Value
                objRS.MoveNext() 'レコードセットを次に進める
            Loop

            'テーブルを閉じる
            objRS.Close()
            objQD.Close()

            'レコードセットを破棄
            objRS = Nothing
            objQD = Nothing

            ' The stored value is divided by 1000 here, and the first loss term multiplies it
            ' back: 20*log10(stored value * length) + 32.4. For a stored 18000 and a length of 10
            ' this is 20*log10(180000) + 32.4 = 105.1 + 32.4 = 137.5 before the other terms. Those
            ' terms grow linearly with length and roughly with frequency squared. Their
            ' denominators are smallest near 57, 22.3, 183.3 and 328.3, so the added loss rises
            ' sharply near those frequency values.
            ProdblCenter_Freq = CDbl(objCenter_Freq) / 1000

            'Get Freespace Loss
            dblWork = 20 * Math.Log(ProdblCenter_Freq * 1000 * prmdblPath_Length) / Math.Log(10) + 32.4 _
                + (0.00719 + 6.06 / ((ProdblCenter_Freq ^ 2) + 0.227) + 4.81 / ((ProdblCenter_Freq - 57) ^ 2 + 1.5)) _
                    * ProdblCenter_Freq ^ 2 * 0.001 * prmdblPath_Length _
                + (0.067 + 3 / ((ProdblCenter_Freq - 22.3) ^ 2 + 7.3) + 9 / ((ProdblCenter_Freq - 183.3) ^ 2 + 6) + 4.3 / ((ProdblCenter_Freq - 328.3) ^ 2 + 10)) _
                    * ProdblCenter_Freq ^ 2 * 7.5 * 0.0001 * prmdblPath_Length

            ' Series index 3 adds 15 per unit of path length. Non-numeric index text makes CDbl
            ' throw, and the error reaches the caller wrapped as OriginalException.
            If CDbl(fstrSeries_Index) = 3 Then
                dblWork = dblWork + 15 * prmdblPath_Length
            End If


            ' The unrounded loss is kept in the shared field; only the returned copy is rounded.
            ProdblSpace_Loss = dblWork

            ' Format rounds to one decimal, so 137.46 becomes "137.5", and CDbl reads it back.
            ' With format type "0" the pattern uses GetDecimalMark, so the text is formatted and
            ' parsed under that mark.
            If ProstrFormatType = "0" Then
                dblResult = CDbl(Format(dblWork, "#0" & GetDecimalMark() & "0"))
            Else
                dblResult = CDbl(Format(dblWork, "#0.0"))
            End If
            Return dblResult

        Catch ex As Exception
            ' エラー時処理
            If Not objRS Is Nothing Then
                objRS.Close()
                'レコードセットを破棄
                objRS = Nothing
            End If

            If Not objQD Is Nothing Then
                objQD.Close()
                'QueryDefを破棄
                objQD = Nothing
            End If

            Throw New OriginalException(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Chooses the terrain factor for the selected terrain type and water size and stores it in
    ''' ProobjTerrain_Value, together with both site sums in ProobjAntenna_sizeA and
    ''' ProobjAntenna_sizeB. A missing site input or an unchecked option group jumps to
    ''' error_handle, which ends the method with the factor still Nothing and shows no message.
    ''' </summary>
    Public Shared Sub pblnTerrain_Set(ByVal prmobjForm As frmMicrowave)
        '*************************************************************************************************
        '* 関　数　名   : pblnTerrain_Set
        '* 機能・目的   : Terrain Get
        '* 備　考       :
        '* 戻り　値     : 
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Dim strMyMethodName As String = "pblnTerrain_Set"
        '↑自クラス名＋"."＋自メソッド名
        Dim blnRtn As Boolean 'メソッド実行結果
        Dim objRS As DAO.Recordset = Nothing 'レコードセット
        Dim objQD As DAO.QueryDef = Nothing 'QueryDef
        Dim strEx_SQL As String = String.Empty

        Try
            ' Cleared before any check, so a factor from earlier input never survives a rejected
            ' call.
            ProobjTerrain_Value = Nothing

            '未入力が1つでもあればメソッドを抜ける
            If prmobjForm.txtSiteA_0.Text = "" Or prmobjForm.txtSiteA_1.Text = "" Then GoTo error_handle
            ' Both site A boxes and both site B boxes must be non-empty, because they are the
            ' values summed into the antenna sizes below.
            If prmobjForm.txtSiteB_0.Text = "" Or prmobjForm.txtSiteB_1.Text = "" Then GoTo error_handle

            ' At least one terrain-type option and then at least one water-size option must be
            ' checked; otherwise the method leaves through error_handle.
            blnRtn = False
            If prmobjForm.optType_0.Checked = True Or prmobjForm.optType_1.Checked = True Or prmobjForm.optType_2.Checked = True Then
                blnRtn = True
            End If

            If blnRtn = False Then GoTo error_handle

            blnRtn = False
            If prmobjForm.optSize_0.Checked = True Or prmobjForm.optSize_1.Checked = True Or prmobjForm.optSize_2.Checked = True Then
                blnRtn = True
            End If

            If blnRtn = False Then GoTo error_handle

            'テーブルをオープン
            objQD = ProobjDB.CreateQueryDef("")
            'QueryDef作成

                'Terrain GET
                If prmobjForm.optType_0.Checked = True Then
                    '0:Plains
                    strEx_SQL = "SELECT Plains FROM TERRAIN"
                ElseIf prmobjForm.optType_1.Checked = True Then
                    '1:Hills
                    strEx_SQL = "SELECT Hills FROM TERRAIN"
                ElseIf prmobjForm.optType_2.Checked = True Then
                    '2:Mountains
                    strEx_SQL = "SELECT Mountains FROM TERRAIN"
                End If

            ' Each site's two boxes are converted and added. Non-numeric text makes CDbl throw,
            ' and the error is rethrown after the QueryDef is closed.
            ProobjAntenna_sizeA = CDbl(prmobjForm.txtSiteA_0.Text) + CDbl(prmobjForm.txtSiteA_1.Text)
            ProobjAntenna_sizeB = CDbl(prmobjForm.txtSiteB_0.Text) + CDbl(prmobjForm.txtSiteB_1.Text)

            ' For the smallest water size, the smaller of the two sums chooses the row. A = 750
            ' and B = 500 give 500, which is over 400 but not over 700, so 'Medium' is used. When
            ' the smaller sum is 0 or below, no WHERE clause is added and every row of the column
            ' is read. Medium and large water sizes ignore the sums and filter on Water_size.
            If prmobjForm.optSize_0.Checked = True Then
                '0:The water body size is smaller than the size of the antenna.
                'Calculate antenna size 
                If CDbl(IIf((CDbl(ProobjAntenna_sizeA) > CDbl(ProobjAntenna_sizeB)), CDbl(ProobjAntenna_sizeB), CDbl(ProobjAntenna_sizeA))) > 700 Then
                    strEx_SQL = strEx_SQL & " WHERE Antenna_size = 'High'"
                ElseIf CDbl(IIf((CDbl(ProobjAntenna_sizeA) > CDbl(ProobjAntenna_sizeB)), ProobjAntenna_sizeB, ProobjAntenna_sizeA)) > 400 Then
                    strEx_SQL = strEx_SQL & " WHERE Antenna_size = 'Medium'"
                ElseIf CDbl(IIf((CDbl(ProobjAntenna_sizeA) > CDbl(ProobjAntenna_sizeB)), ProobjAntenna_sizeB, ProobjAntenna_sizeA)) > 0 Then
                    strEx_SQL = strEx_SQL & " WHERE Antenna_size = 'Low'"
                End If
            ElseIf prmobjForm.optSize_1.Checked = True Then
                '1:Medium
                strEx_SQL = strEx_SQL & " WHERE Water_size = 'Medium'"
            ElseIf prmobjForm.optSize_2.Checked = True Then
                '2:Large
                strEx_SQL = strEx_SQL & " WHERE Water_size = 'Large'"
            End If

            ' The QueryDef was created before the sums were converted, so a failed conversion
            ' above still leaves it open for the catch block to close.
            objQD.SQL = strEx_SQL
            objQD.ReturnsRecords = True
            objRS = objQD.OpenRecordset() 'レコードセットの作成

            ' Takes the first column of each returned row, so when several rows match only the
            ' last value counts; an empty result leaves the factor Nothing.
            Do While Not objRS.EOF
                ProobjTerrain_Value = objRS.Fields(0).Value
                objRS.MoveNext() 'レコードセットを次に進める
            Loop

            'テーブルを閉じる
            objRS.Close()
            objQD.Close()

            'レコードセットを破棄
            objRS = Nothing
            objQD = Nothing

            Return

        Catch ex As Exception
            ' エラー時処理
            If Not objRS Is Nothing Then
                objRS.Close()
                'レコードセットを破棄
                objRS = Nothing
            End If

            If Not objQD Is Nothing Then
                objQD.Close()
                'QueryDefを破棄
                objQD = Nothing
            End If

            Throw New OriginalException(ex.Message, ex)
        End Try
' Reached only by the input-check jumps: the normal path returns before this label and exceptions
' are rethrown.
error_handle:
    End Sub

    ''' <summary>
    ''' Computes multipath and rain outage probabilities for the path on the form and writes them,
    ''' with their equivalents in seconds, into the result boxes. The numbered steps are: clear
    ''' results, check inputs, read the SYSTEM and POLARIZATION rows, calculate the worst month,
    ''' convert to annual, add rain, then format. A failed check logs its reason and exits with the
    ''' boxes blank. Earlier calls to pblnTerrain_Set, pintLatitude_Aria and dblFreeSpaceLoss_Get
    ''' must have filled the shared inputs.
    ''' </summary>
    Public Shared Sub pblnResult_Set(ByVal prmobjForm As frmMicrowave)
        '*************************************************************************************************
        '* 関　数　名   : pblnResult_Set
        '* 機能・目的   : 計算結果表示
        '* 備　考       :
        '* 戻り　値     : 
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Dim strMyMethodName As String = "pblnResult_Set"
        '↑自クラス名＋"."＋自メソッド名
        Dim blnCCDP As Boolean
        Dim strStep As String = "0.0"
        Dim dblTerrain_GRB As Double
        Dim dblTerrain_GRC As Double
        Dim dblTerrain_GRD As Double
        Dim dblTerrain_GRE As Double
        Dim dblTerrain_GRF As Double
        Dim dblTerrain_GRG As Double
        Dim dblTerrain_GRH As Double
        Dim dblTerrain_GRI As Double
        Dim dblTerrain_GRJ As Double
        Dim dblTerrain_GRK As Double
        Dim dblTerrain_GRL As Double
        Dim dblTerrain_GRM As Double
        Dim dblTerrain_GRN As Double
        Dim dblTerrain_GRO As Double
        Dim dblTerrain_GRP As Double
        Dim dblTerrain_GRQ As Double
        Dim dblTerrain_GRR As Double
        Dim dblX8 As Double
        Dim dblX11 As Double
        Dim dblX15 As Double
        Dim dblX22 As Double
        Dim dblX23 As Double
        Dim dblX29 As Double
        Dim dblX34 As Double
        Dim dblX39 As Double
        Dim dblX40 As Double
        Dim dblX41 As Double
        Dim dblX42 As Double
        Dim dblX45 As Double
        Dim dblX46 As Double
        Dim dblX47 As Double
        Dim dblX48 As Double
        Dim dblX49 As Double
        Dim dblX51 As Double
        Dim dblX52 As Double
        Dim dblX53 As Double
        Dim dblX55 As Double
        Dim dblX56 As Double
        Dim dblX57 As Double
        Dim dblX60 As Double
        Dim dblXPD As Double
        Dim dblXPIC As Double
        Dim dblOutage_time As Double
        Dim objC_N As Object = Nothing
        Dim objTX_CCDP As Object = Nothing
        Dim dblMPND As Double
        Dim dblMPNW As Double
        Dim dblSeparation As Double
        Dim strSQL As String
        Dim objRS As DAO.Recordset = Nothing 'レコードセット
        Dim objQD As DAO.QueryDef = Nothing 'QueryDef
        ' First holds the k and a values read from POLARIZATION, then is reused as scratch space
        ' for the gain and height differences in the 1+1 HS(SD) branch.
        Dim varInten() As Object = New Object(1) {} '温度から密度を検索した際代入される値群(0:k 1:a)
        Dim dblInten As Double

        Dim dblN_MPND As Double
        Dim dblN_MPNW As Double

        ' 開始ログ出力
        LogCommon.WriteStartMethodLog(fstrMyClassName, strMyMethodName)

        Try
            ' strStep is set before each stage and appears only in the step logs; the catch block
            ' does not log it.
            strStep = "1.0"
            LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Result Clear] Start")

            ' Results from a previous run are cleared first, so an early exit never leaves old
            ' figures on screen. It also clears them from the shared fields that
            ' GLB_Record_Creation saves.
            blnCCDP = False
            ProobjOutage_Probability = Nothing
            ProobjAnnual_Probability = Nothing
            ProobjRain_Worst_Month = Nothing
            ProobjRain_Annual = Nothing
            ProobjPxp = Nothing
            ProobjPxpr = Nothing

            prmobjForm.txtOutage_0.Text = ""
            prmobjForm.txtSec_0.Text = ""
            prmobjForm.txtOutage_1.Text = ""
            prmobjForm.txtSec_1.Text = ""
            prmobjForm.txtOutage_2.Text = ""
            prmobjForm.txtSec_2.Text = ""
            prmobjForm.txtOutage_3.Text = ""
            prmobjForm.txtSec_3.Text = ""
            prmobjForm.txtOutage_4.Text = ""
            prmobjForm.txtSec_4.Text = ""
            prmobjForm.txtOutage_4R.Text = ""
            prmobjForm.lblHead_Nine.Text = ""
            strStep = "2.0"
            LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Input Check] Start")

            'ProobjOutage_Probabilityの算出に使用する値群チェック
            If IsBlank(ProobjTerrain_Value) Then
                LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "ProobjTerrain_Value Is Blank")
                LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                Exit Sub
            End If

            If IsBlank(PrpobjLatitudeValue) Then
                LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "ProobjLatitude_Value Is Blank")
                LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                Exit Sub
            End If

            If IsBlank(ProobjLongitude_Value) Then
                LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "ProobjLongitude_Value Is Blank")
                LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                Exit Sub
            End If

            With prmobjForm
                ' The climatic value is raised to 1.5 in GRB and GRG, and the path length is used
                ' both as a divisor and as a base of powers, so neither may be blank.
                If .txtValues.Text = "" Then
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".txtValues.Text = Blank")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If
                ' The fraction is required only when the smallest water size is not selected,
                ' because only the medium and large sizes use GRE and GRF.
                If .optSize_0.Checked = False And .txtFraction.Text = "" Then
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".txtFraction.Text = Blank")
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".optSize_0.Checked = False")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If
                If .txtLength.Text = "" Then
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".txtLength.Text = Blank")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If
                ' The margin box is checked only for presence; the calculation itself reads
                ' ProdblFlat_Margin.
                If .txtMargin.Text = "" Then
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".txtMargin.Text = Blank")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If
                If .cmbMode.Text = "" Then
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".cmbMode.Text = Blank")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If
                '1+1 HS(SD)の場合
                If .cmbMode.Text = "1+1 HS(SD)" Then
                    ' 1+1 HS(SD) also needs both SD heights and both SD gains, which feed the
                    ' diversity terms of that branch.
                    If .txtSiteA_2.Text = "" Or .txtSiteB_2.Text = "" Then
                        LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".txtSiteA_2.Text = Blank" & " Or txtSiteB_2.Text = Blank")
                        LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                        Exit Sub
                    End If

                    If .txtSiteA_4.Text = "" Or .txtSiteB_4.Text = "" Then
                        LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".txtSiteA_4.Text = Blank" & " Or txtSiteB_4.Text = Blank")
                        LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                        Exit Sub
                    End If
                End If
            End With

            ' ProobjCross_Pol must be set by this point in every mode, because its ToString is
            ' logged before any mode is chosen.
            LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "ProobjCross_Pol:::" & ProobjCross_Pol.ToString)

            strStep = "3.0"
            LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Execute SQL] Start")

            'テーブルをオープン
            objQD = ProobjDB.CreateQueryDef("")
            'QueryDef作成

            strSQL = "SELECT * FROM SYSTEM"
            ' The series, band, capacity and modulation texts select the SYSTEM row, each quoted
            ' with doubled apostrophes. The capacity text is matched against the BandWidth column.
            strSQL = strSQL & " WHERE Series = '" & Replace(prmobjForm.cmbSeries.Text, "'", "''") & "' AND "
            strSQL = strSQL & "[Freq_Band] = '" & Replace(prmobjForm.cmbRF.Text, "'", "''") & "' AND "
            strSQL = strSQL & "[BandWidth] = '" & Replace(prmobjForm.cmbCapacity.Text, "'", "''") & "' AND "
            strSQL = strSQL & "[Modulation] = '" & Replace(prmobjForm.cmbModulation.Text, "'", "''") & "'"
            objQD.SQL = strSQL
            objRS = objQD.OpenRecordset() 'レコードセットの作成

            strStep = "3.1"
            ' Each matching row overwrites the locals, so only the last row counts. With no match,
            ' the numeric locals stay 0 and the object values stay Nothing. MPNW, N_MPNW and
            ' Separation are divided by 1000 as they are read.
            Do While Not objRS.EOF
                dblX11 = objRS.Fields("Freq_Sort1").Value
                objTX_CCDP = objRS.Fields("TX_CCDP").Value
                dblMPND = objRS.Fields("MPND").Value
                dblN_MPND = objRS.Fields("N_MPND").Value
                dblMPNW = CDbl(objRS.Fields("MPNW").Value) / 1000
                dblN_MPNW = CDbl(objRS.Fields("N_MPNW").Value) / 1000
                dblSeparation = CDbl(objRS.Fields("Separation").Value) / 1000
                objC_N = objRS.Fields("C/N").Value
                objRS.MoveNext() 'レコードセットを次に進める
            Loop

            'テーブルを閉じる
            objRS.Close()

            'TX_CCDP Cross Pol
            If Not IsBlank(objTX_CCDP) Then
                ' A non-blank TX_CCDP switches on the cross-polar terms. Those terms need both the
                ' cross-pol input and the row's C/N, so a missing one closes the QueryDef and ends
                ' the method.
                blnCCDP = True
                If IsBlank(ProobjCross_Pol) Or IsBlank(objC_N) Then
                    objQD.Close()
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "dblTX_CCDP Is Not Blank")
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "fobjCross_Pol Is Blank" & " Or dblC_N Is Blank")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If
            End If

            strStep = "3.2"

            'Intensity
            If prmobjForm.txtIntensity.Text <> "" Then

                ' With a rain intensity entered, the polarization option picks the vertical or
                ' horizontal k and a columns for the band. No checked option ends the method. With
                ' no intensity, the QueryDef is simply closed and every rain output stays blank.
                If prmobjForm.optPolarization_0.Checked = True Then
                    strSQL = "SELECT K_VPOL,A_VPOL FROM POLARIZATION"
                ElseIf prmobjForm.optPolarization_1.Checked = True Then
                    strSQL = "SELECT K_HPOL,A_HPOL FROM POLARIZATION"
                Else
                    objQD.Close()
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, prmobjForm.Name & ".optPolarization Is No Checked")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If

                strSQL = strSQL & " WHERE Freq_Band = '" & Replace(prmobjForm.cmbRF.Text, "'", "''") & "'"
                objQD.SQL = strSQL
                objRS = objQD.OpenRecordset() 'レコードセットの作成

                Do While Not objRS.EOF
                    varInten(0) = objRS.Fields(0).Value
                    varInten(1) = objRS.Fields(1).Value
                    objRS.MoveNext() 'レコードセットを次に進める
                Loop

                ExecuteQueryDefClosing(objQD, objRS)
                ' The rain attenuation is k * R^a: k = 0.1, a = 1.0 and R = 42 give 4.2. With no
                ' matching row, k converts to 0 and so does the result.
                dblInten = CDbl(varInten(0)) * Math.Pow(CDbl(prmobjForm.txtIntensity.Text), CDbl(varInten(1)))
            Else
                objQD.Close()
            End If


            strStep = "4.0"
            LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Calculation Proc] Start")

            ' GRB = 5e-7 * 10^(-0.1 * (terrain - latitude term - longitude term)) * climatic
            ' value^1.5. The box text is converted implicitly for the power, so non-numeric text
            ' throws here.
            dblTerrain_GRB = 0.000000500 * 10 ^ (-0.1 * (CDbl(ProobjTerrain_Value) - CDbl(PrpobjLatitudeValue) - CDbl(ProobjLongitude_Value))) * prmobjForm.txtValues.Text ^ 1.5
            ' GRC depends only on the terrain factor and the unsigned latitude: 2.3e-4 *
            ' 10^(-0.1*terrain - 0.011*latitude).
            dblTerrain_GRC = 0.00022999999999999998 * 10 ^ (-0.1 * CDbl(ProobjTerrain_Value) - 0.011 * CDbl(ProobjLatitude))
            ' 10^(0.5*(log B + log C)) is the geometric mean sqrt(B*C), so B = 1e-4 and C = 1e-2
            ' give D = 1e-3.
            dblTerrain_GRD = 10 ^ (0.5 * (System.Math.Log(dblTerrain_GRB) / System.Math.Log(10) + System.Math.Log(dblTerrain_GRC) / System.Math.Log(10)))
            If prmobjForm.txtFraction.Text <> "" Then
                ' E and F interpolate on a log scale with the fraction f: E = B^(1-f) * D^f and F
                ' = B^(1-f) * C^f. With f = 0.5 and the numbers above, E = sqrt(1e-4 * 1e-3) =
                ' 3.16e-4. f = 0 returns B.
                dblTerrain_GRE = 10 ^ ((1 - CType(prmobjForm.txtFraction.Text, Double)) * System.Math.Log(dblTerrain_GRB) / System.Math.Log(10) + CType(prmobjForm.txtFraction.Text, Double) * System.Math.Log(dblTerrain_GRD) / System.Math.Log(10))
                dblTerrain_GRF = 10 ^ ((1 - CType(prmobjForm.txtFraction.Text, Double)) * System.Math.Log(dblTerrain_GRB) / System.Math.Log(10) + CType(prmobjForm.txtFraction.Text, Double) * System.Math.Log(dblTerrain_GRC) / System.Math.Log(10))
            End If

            ' Water size selects GRG. The smallest size recomputes the GRB expression. Medium
            ' takes B when D < B and E otherwise. Large takes B when C < B and F otherwise.
            If prmobjForm.optSize_0.Checked = True Then
                dblTerrain_GRG = 0.000000500 * (10 ^ (-0.1 * (CDbl(ProobjTerrain_Value) - CDbl(PrpobjLatitudeValue) - CDbl(ProobjLongitude_Value)))) * prmobjForm.txtValues.Text ^ 1.5
                '1: prmobjForm.optSize_1.Checked
            ElseIf prmobjForm.optSize_1.Checked = True Then
                dblTerrain_GRG = IIf((dblTerrain_GRD < dblTerrain_GRB), dblTerrain_GRB, dblTerrain_GRE)
                '2: prmobjForm.optSize_2.Checked
            ElseIf prmobjForm.optSize_2.Checked = True Then
                dblTerrain_GRG = IIf((dblTerrain_GRC < dblTerrain_GRB), dblTerrain_GRB, dblTerrain_GRF)
            End If

            ' Both branches give the absolute difference of the two site sums divided by the path
            ' length, so 750 and 500 over a length of 25 give 10.
            If CDbl(ProobjAntenna_sizeA) >= CDbl(ProobjAntenna_sizeB) Then
                dblTerrain_GRH = Math.Abs(CDbl(ProobjAntenna_sizeA) - CDbl(ProobjAntenna_sizeB)) / CDbl(prmobjForm.txtLength.Text)
            Else
                dblTerrain_GRH = Math.Abs(CDbl(ProobjAntenna_sizeB) - CDbl(ProobjAntenna_sizeA)) / CDbl(prmobjForm.txtLength.Text)
            End If

            ' GRI = GRG * length^3.6 * frequency^0.89 * (1 + GRH)^-1.4 * 10^(-margin/10). This is
            ' the base multipath value that the later outage formulas divide by 100, and the log
            ' below labels it X8.
            dblTerrain_GRI = dblTerrain_GRG * prmobjForm.txtLength.Text ^ 3.6 * ProdblCenter_Freq ^ 0.89 _
                                      * (1 + dblTerrain_GRH) ^ (-1.4) * 10 ^ (-ProdblFlat_Margin / 10)

            LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "ProobjXPDo:::" & ProobjXPDo.ToString)
            LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "X8:::" & dblTerrain_GRI)

            If blnCCDP Then
                ' Cross-polar multipath: X41 = GRI/100 and X42 = 1 - exp(-0.2 * X41^0.75). X55 =
                ' -10*log10(0.7*X42/X41) is added to XPDo; then the C/N is subtracted and XPIC
                ' added to give X57. Pxp = X41 * 10^(-X57/10), so X57 = 20 gives X41/100.
                dblX41 = dblTerrain_GRI / 100
                dblX42 = 1 - Math.Exp(-0.2 * dblX41 ^ 0.75)
                dblX56 = ProobjXPDo
                dblX53 = dblX42
                dblX51 = 0.7
                dblX55 = -10 * System.Math.Log(dblX51 * dblX53 / dblX41) / System.Math.Log(10)
                dblX52 = dblX56 + dblX55

                ' A DBNull XPIC counts as 0. A Nothing value is not DBNull and goes to the
                ' assignment, where it also converts to 0.
                If Not IsDBNull(Proobjxpic) Then
                    dblXPIC = Proobjxpic
                Else
                    dblXPIC = 0
                End If

                dblX57 = dblX52 - CDbl(objC_N) + dblXPIC
                ProobjPxp = dblX41 * 10 ^ (-dblX57 / 10)
            End If

            ' GRJ is GRI without the margin factor, divided by 100: GRI * 10^(margin/10) / 100.
            ' GRK = 1 - exp(-0.2 * GRJ^0.75) lies between 0 and 1 for any positive GRJ.
            dblTerrain_GRJ = dblTerrain_GRG * prmobjForm.txtLength.Text ^ 3.6 * ProdblCenter_Freq ^ 0.89 * (1 + dblTerrain_GRH) ^ (-1.4) / 100
            dblTerrain_GRK = 1 - Math.Exp((-0.2) * (dblTerrain_GRJ ^ 0.75))
            ' GRL = 0.7 * (length/50)^1.3, which gives 0.7 at a length of 50 and about 0.284 at
            ' 25.
            dblTerrain_GRL = 0.7 * (prmobjForm.txtLength.Text / 50) ^ 1.3
            ' GRM = 2.15 * GRK * GRL^2 / time delay * (MPNW * 10^(-MPND/20) + N_MPNW *
            ' 10^(-N_MPND/20)). The two SYSTEM pairs contribute equally, and a larger time delay
            ' lowers the result.
            dblTerrain_GRM = 2.15 * (dblTerrain_GRK) _
                * (dblMPNW * 10 ^ (-dblMPND / 20) * (dblTerrain_GRL) ^ 2 / ProdblTime_Delay _
                + dblN_MPNW * (10 ^ (-dblN_MPND / 20)) * (dblTerrain_GRL) ^ 2 / ProdblTime_Delay)

            '1+1 TwinPath
            If prmobjForm.cmbMode.Text = "1+1 TwinPath" Then
                strStep = "4.1"
                LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Calculation Proc] Start")

                ' GRN = 80/(f*length) * (separation/f) * 10^(margin/10), and GRO = 1 -
                ' GRN*(GRI/100)/GRK. The GRO, GRP and GRQ variables are overwritten later by the
                ' annual and rain steps, so after this branch they no longer hold these values.
                dblTerrain_GRN = 80 / (ProdblCenter_Freq * prmobjForm.txtLength.Text) * (dblSeparation / ProdblCenter_Freq) * 10 ^ (ProdblFlat_Margin / 10)
                dblTerrain_GRO = 1 - dblTerrain_GRN * (dblTerrain_GRI / 100) / dblTerrain_GRK

                ' Piecewise curves map GRO to GRP and then GRP to GRQ. The breakpoints 0.26,
                ' 0.9628 and 0.5 choose the curve, and at or below 0.5 GRQ is fixed at 0.8238. GRO
                ' = 0.5 gives GRP = 1 - 0.6921 * 0.5^1.034, about 0.662.
                If dblTerrain_GRO > 0.26 Then
                    dblTerrain_GRP = (1 - 0.6921 * (1 - dblTerrain_GRO) ^ 1.034)
                Else
                    dblTerrain_GRP = (1 - 0.9746 * (1 - dblTerrain_GRO) ^ 2.17)
                End If

                If dblTerrain_GRP > 0.9628 Then
                    dblTerrain_GRQ = 1 - 0.3957 * (1 - dblTerrain_GRP) ^ 0.5136
                ElseIf dblTerrain_GRP > 0.5 Then
                    dblTerrain_GRQ = 1 - 0.195 * (1 - dblTerrain_GRP) ^ (0.109 - 0.13 * Math.Log(1 - dblTerrain_GRP) / System.Math.Log(10))
                Else
                    dblTerrain_GRQ = 0.8238
                End If

                ' GRR = GRM^2 / (GRK * (1 - GRQ)). The outage combines a = GRR and b =
                ' (GRI/100)/GRN as (a^0.75 + b^0.75)^1.33; a = b = 1e-4 gives about 2.57e-4.
                dblTerrain_GRR = dblTerrain_GRM ^ 2 / (dblTerrain_GRK * (1 - dblTerrain_GRQ))

                ProobjOutage_Probability = (dblTerrain_GRR ^ 0.75 + (dblTerrain_GRI / 100 / dblTerrain_GRN) ^ 0.75) ^ 1.33

                '1+1 HS(SD)
            ElseIf prmobjForm.cmbMode.Text = "1+1 HS(SD)" Then
                strStep = "4.2"
                LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Calculation Proc] Start")

                ' Gain difference at each site: the positive difference when both gains are
                ' filled, otherwise the absolute value of the one that is filled. The SD gains
                ' were checked earlier, so a blank main gain falls back to the SD gain alone. X40
                ' keeps the larger of the two site values.
                If prmobjForm.txtSiteA_3.Text <> "" And prmobjForm.txtSiteA_4.Text <> "" Then
                    If CDbl(prmobjForm.txtSiteA_3.Text) > CDbl(prmobjForm.txtSiteA_4.Text) Then
                        varInten(0) = Math.Abs(CDbl(prmobjForm.txtSiteA_3.Text) - CDbl(prmobjForm.txtSiteA_4.Text))
                    Else
                        varInten(0) = Math.Abs(CDbl(prmobjForm.txtSiteA_4.Text) - CDbl(prmobjForm.txtSiteA_3.Text))
                    End If
                ElseIf prmobjForm.txtSiteA_3.Text <> "" And prmobjForm.txtSiteA_4.Text = "" Then
                    varInten(0) = Math.Abs(CDbl(prmobjForm.txtSiteA_3.Text))
                Else
                    varInten(0) = Math.Abs(CDbl(prmobjForm.txtSiteA_4.Text))
                End If

                If prmobjForm.txtSiteB_3.Text <> "" And prmobjForm.txtSiteB_4.Text <> "" Then
                    If CDbl(prmobjForm.txtSiteB_3.Text) > CDbl(prmobjForm.txtSiteB_4.Text) Then
                        varInten(1) = Math.Abs(CDbl(prmobjForm.txtSiteB_3.Text) - CDbl(prmobjForm.txtSiteB_4.Text))
                    Else
                        varInten(1) = Math.Abs(CDbl(prmobjForm.txtSiteB_4.Text) - CDbl(prmobjForm.txtSiteB_3.Text))
                    End If
                ElseIf prmobjForm.txtSiteB_3.Text <> "" And prmobjForm.txtSiteB_4.Text = "" Then
                    varInten(1) = Math.Abs(CDbl(prmobjForm.txtSiteB_3.Text))
                Else
                    varInten(1) = Math.Abs(CDbl(prmobjForm.txtSiteB_4.Text))
                End If

                dblX40 = IIf((CDbl(varInten(0)) > CDbl(varInten(1))), varInten(0), varInten(1))

                ' The height difference at each site is found the same way but without Math.Abs,
                ' so a single height given alone keeps its sign.
                If prmobjForm.txtSiteA_1.Text <> "" And prmobjForm.txtSiteA_2.Text <> "" Then
                    If CDbl(prmobjForm.txtSiteA_1.Text) > CDbl(prmobjForm.txtSiteA_2.Text) Then
                        varInten(0) = CDbl(prmobjForm.txtSiteA_1.Text) - CDbl(prmobjForm.txtSiteA_2.Text)
                    Else
                        varInten(0) = CDbl(prmobjForm.txtSiteA_2.Text) - CDbl(prmobjForm.txtSiteA_1.Text)
                    End If
                ElseIf prmobjForm.txtSiteA_1.Text <> "" And prmobjForm.txtSiteA_2.Text = "" Then
                    varInten(0) = CDbl(prmobjForm.txtSiteA_1.Text)
                Else
                    varInten(0) = CDbl(prmobjForm.txtSiteA_2.Text)
                End If

                If prmobjForm.txtSiteB_1.Text <> "" And prmobjForm.txtSiteB_2.Text <> "" Then
                    If CDbl(prmobjForm.txtSiteB_1.Text) > CDbl(prmobjForm.txtSiteB_2.Text) Then
                        varInten(1) = CDbl(prmobjForm.txtSiteB_1.Text) - CDbl(prmobjForm.txtSiteB_2.Text)
                    Else
                        varInten(1) = CDbl(prmobjForm.txtSiteB_2.Text) - CDbl(prmobjForm.txtSiteB_1.Text)
                    End If
                ElseIf prmobjForm.txtSiteB_1.Text <> "" And prmobjForm.txtSiteB_2.Text = "" Then
                    varInten(1) = CDbl(prmobjForm.txtSiteB_1.Text)
                Else
                    varInten(1) = CDbl(prmobjForm.txtSiteB_2.Text)
                End If

                ' Zero or negative spacing at either site ends the method here, after the clearing
                ' step, so every result box stays blank.
                If CDbl(varInten(0)) = 0 Or CDbl(varInten(1)) = 0 Then Exit Sub
                If CDbl(varInten(0)) < 0 Or CDbl(varInten(1)) < 0 Then Exit Sub

                ' X39 = 1 - exp(-0.000334 * s^0.87 * f^-0.12 * length^0.48 * GRJ^-1.04), where s
                ' is the smaller spacing of the two sites. X46 then scales it by 10^((margin -
                ' X40)/10), so a gain difference equal to the margin leaves X39 unchanged.
                dblX39 = 1 - Math.Exp((-0.000334) * (System.Math.Abs(CDbl(IIf((CDbl(varInten(0)) > CDbl(varInten(1))), CDbl(varInten(1)), CDbl(varInten(0)))))) ^ 0.87 * ProdblCenter_Freq ^ (-0.12) * CDbl(prmobjForm.txtLength.Text) ^ 0.48 * (dblTerrain_GRJ) ^ (-1.04))
                dblX46 = dblX39 * 10 ^ ((ProdblFlat_Margin - dblX40) / 10)

                ' X47 and X48 take the roles of (GRI/100)/GRN and GRO in the twin-path branch, and
                ' the same piecewise curves follow.
                dblX47 = dblTerrain_GRI / 100 / dblX46
                dblX48 = 1 - dblX46 * (dblTerrain_GRI / 100) / dblTerrain_GRK

                If dblX48 > 0.26 Then
                    dblX49 = 1 - 0.6921 * ((1 - dblX48) ^ 1.034)
                Else
                    dblX49 = 1 - 0.9746 * ((1 - dblX48) ^ 2.17)
                End If

                If dblX49 > 0.9628 Then
                    dblX60 = 1 - 0.3957 * ((1 - dblX49) ^ 0.5136)
                Else
                    If dblX49 > 0.5 Then
                        dblX60 = 1 - 0.195 * ((1 - dblX49) ^ (0.109 - 0.13 * Math.Log(1 - dblX49) / System.Math.Log(10)))
                    Else
                        dblX60 = 0.8238
                    End If
                End If

                ' Combined as in twin path: X45 comes from GRM, GRK and X60, and the outage is
                ' (X45^0.75 + X47^0.75)^1.33.
                dblX45 = dblTerrain_GRM ^ 2 / (dblTerrain_GRK * (1 - dblX60))

                ProobjOutage_Probability = (dblX45 ^ 0.75 + dblX47 ^ 0.75) ^ 1.33
            Else
                strStep = "4.3"
                LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Calculation Proc] Start")

                ' Other modes simply add the base value GRI/100 and the GRM term.
                ProobjOutage_Probability = (dblTerrain_GRI / 100 + (dblTerrain_GRM))
            End If
            LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "ProobjOutage_Probability:::" & ProobjOutage_Probability.ToString)
            LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "ProobjPxp:::" & ProobjPxp)


            ' With the cross-polar terms on, a missing Pxp clears the outage and ends the method
            ' before any annual or rain value exists; otherwise Pxp is added.
            If blnCCDP Then
                If IsBlank(ProobjPxp) Then
                    ProobjOutage_Probability = Nothing
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "CCDP" & " And ProobjPxp Is Blank")
                    LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                    Exit Sub
                End If

                ProobjOutage_Probability = ProobjOutage_Probability + ProobjPxp
            End If

            strStep = "5.0"
            LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Multipath- ITU Annual Calculation] Start")

            ' CInt rounds the latitude to the nearest whole number, with halves going to the even
            ' number, so 45.4 uses the lower formula and 45.6 the upper. The two formulas differ
            ' only in the sign before |cos(2*latitude)|^0.7 inside the logarithm. Both also
            ' subtract 2.7*log10(length) and add 1.7*log10(1 + GRH).
            If CInt(ProobjLatitude) > 45 Then
                dblTerrain_GRO = 10.5 - 5.6 * Math.Log(1.1 - Math.Abs(Math.Cos(2.0# * CDbl(ProobjLatitude) * 3.141592654 / 180.0#)) ^ 0.7) / System.Math.Log(10) - 2.7 * (System.Math.Log(CDbl(prmobjForm.txtLength.Text)) / System.Math.Log(10)) + 1.7 * (System.Math.Log(1 + dblTerrain_GRH) / System.Math.Log(10))
            Else
                dblTerrain_GRO = 10.5 - 5.6 * Math.Log(1.1 + Math.Abs(Math.Cos(2.0# * CDbl(ProobjLatitude) * 3.141592654 / 180.0#)) ^ 0.7) / System.Math.Log(10) - 2.7 * (System.Math.Log(CDbl(prmobjForm.txtLength.Text)) / System.Math.Log(10)) + 1.7 * (System.Math.Log(1 + dblTerrain_GRH) / System.Math.Log(10))
            End If

            ' Both branches use the same expression, so the mode does not change the conversion:
            ' annual = worst month * 10^(-min(GRO, 10.7919)/10), and the *100 and /100 cancel. GRO
            ' = 5 gives a factor of about 0.316; GRO = 12 is capped at 10.7919 and gives about
            ' 0.0833.
            If prmobjForm.cmbMode.Text = "1+1 TwinPath" Or prmobjForm.cmbMode.Text = "1+1 HS(SD)" Then
                ProobjAnnual_Probability = ProobjOutage_Probability * 100 * 10 ^ (-IIf(dblTerrain_GRO > 10.7919, 10.7919, dblTerrain_GRO) / 10) / 100
            Else
                ProobjAnnual_Probability = ProobjOutage_Probability * 100 * 10 ^ (-IIf(dblTerrain_GRO > 10.7919, 10.7919, dblTerrain_GRO) / 10) / 100
            End If

            strStep = "6.0"
            LogCommon.WriteStepLog(fstrMyClassName, strMyMethodName, strStep & " [Rainfall- ITU Worst Month , Annual Calculation] Start")

            If prmobjForm.txtIntensity.Text <> "" Then
                ' GRP is 35*exp(-0.015R) below R = 100 and the value at R = 100 from there on, so
                ' R = 50 gives 16.5 and R = 150 gives 7.81. GRQ = attenuation * length / (1 +
                ' length/GRP), so a length of 20 with R = 50 gives attenuation * 9.05.
                dblTerrain_GRP = IIf((CDbl(prmobjForm.txtIntensity.Text) < 100), 35 * Math.Exp((-0.015) * CDbl(prmobjForm.txtIntensity.Text)), 35 * Math.Exp(-1.5))
                dblTerrain_GRQ = dblInten * prmobjForm.txtLength.Text * (1 / (1 + prmobjForm.txtLength.Text / dblTerrain_GRP))
                LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "X28:::" & dblTerrain_GRQ)
                LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "Freq_Sort1(RF Freguency):::" & dblX11)
                ' Cross-polar rain term: X23 = 15 + 30*log10(X11), where X11 is the Freq_Sort1
                ' value from SYSTEM. X15 = 12.8*X11^0.19 from 6 to 20 and 22.6 above 20 up to 38.
                ' X29 = 10^((X23 - C/N + XPIC)/X15), and XPD = 23.6*log10(X29/0.12*GRQ), capped at
                ' 40.
                If blnCCDP = True Then
                    dblX22 = 15
                    dblX23 = dblX22 + 30 * Math.Log(dblX11) / System.Math.Log(10)
                    If (6 <= dblX11 And dblX11 <= 20) Then
                        dblX15 = 12.8 * dblX11 ^ 0.19
                    ElseIf (20 < dblX11 And dblX11 <= 38) Then
                        dblX15 = 22.6
                    End If
                    dblX29 = 10 ^ ((dblX23 - CDbl(objC_N) + dblXPIC) / dblX15)
                    If (23.6 * (Math.Log(dblX29 / 0.12 * dblTerrain_GRQ) / Math.Log(10)) <= 40) Then
                        dblXPD = 23.6 * (Math.Log(dblX29 / 0.12 * dblTerrain_GRQ) / Math.Log(10))
                    Else
                        dblXPD = 40
                    End If
                    ' X8 = (-12.7 + sqrt(161.23 - 4*XPD))/2 is clamped to the range -5 to 0. XPD =
                    ' 40 gives (-12.7 + 1.109)/2 = -5.80, which is clamped to -5, so Pxpr = 1e-5.
                    dblX8 = (-12.7 + ((161.23 - 4 * dblXPD) ^ 0.5)) / 2
                    If dblX8 < -5 Then
                        dblX8 = -5
                    ElseIf ((dblX8 >= -5 And dblX8 <= 0)) Then
                        dblX8 = dblX8
                    ElseIf dblX8 > 0 Then
                        dblX8 = 0
                    End If
                    ProobjPxpr = 10 ^ dblX8

                End If
                ' X34 = 0.298116 - 0.172*log10(margin/0.12/GRQ). When X34 is positive, the time is
                ' 10^((-0.546 + sqrt(X34))/0.086); a margin equal to 0.12*GRQ gives X34 =
                ' 0.298116, sqrt = 0.546, and a time of exactly 1. Otherwise the fixed constant is
                ' used, so no square root of a negative number is taken.
                dblX34 = 0.29811600000000005 - 0.172 * Math.Log(ProdblFlat_Margin / 0.12 / dblTerrain_GRQ) / Math.Log(10)
                If dblX34 > 0 Then
                    dblOutage_time = 10 ^ ((-0.546 + (dblX34 ^ 0.5)) / 2 / 0.043)
                Else
                    dblOutage_time = 4.4788115623459856E-07
                End If
                If blnCCDP = True Then
                    LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "dblOutage_time:::" & dblOutage_time)
                    ' With the cross-polar terms on, a blank Pxpr clears the worst-month value and
                    ' ends the method before anything is displayed.
                    If (IsBlank(ProobjPxpr)) Then
                        ProobjRain_Worst_Month = Nothing
                        LogCommon.WriteLog(3, fstrMyClassName, strMyMethodName, "CCDP Is True And fobjPxpr Is Blank")
                        LogCommon.WriteEndMethodLog(fstrMyClassName, strMyMethodName)
                        Exit Sub
                    End If
                    ' 1 - (1 - x/100) reduces to x/100, where x = (time/0.3)^(1/1.15); a time of
                    ' 0.3 gives 0.01.
                    ProobjRain_Worst_Month = (1 - (1 - (dblOutage_time / 0.3) ^ 0.8695652173913044 / 100))
                    ProobjRain_Worst_Month = ProobjRain_Worst_Month + ProobjPxpr
                Else
                    ProobjRain_Worst_Month = (1 - (1 - (dblOutage_time / 0.3) ^ 0.8695652173913044 / 100))
                End If

                ' Written the same way, the rain annual value is time/100, so a time of 1 gives
                ' 0.01.
                ProobjRain_Annual = (1 - (1 - dblOutage_time / 100))

            End If


            '#################################
            '# End: Rainfall , ITU Annual  #
            '################################

            If ProstrFormatType = "0" Then
                ' Format type "0" builds the thousands-grouped, eight-decimal pattern from
                ' GetDelimitationMark and GetDecimalMark; other types use commas and a period.
                ' Each value first passes through NullToNumber with 0 as the fallback.
                prmobjForm.txtOutage_0.Text = Format(NullToNumber(ProobjOutage_Probability, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "00000000")
                prmobjForm.txtOutage_1.Text = Format(NullToNumber(ProobjAnnual_Probability, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "00000000")
            Else
                prmobjForm.txtOutage_0.Text = Format(NullToNumber(ProobjOutage_Probability, 0), "###,###,###0.00000000")
                prmobjForm.txtOutage_1.Text = Format(NullToNumber(ProobjAnnual_Probability, 0), "###,###,###0.00000000")
            End If

            If prmobjForm.txtIntensity.Text <> "" Then
                If ProstrFormatType = "0" Then
                    prmobjForm.txtOutage_2.Text = Format(NullToNumber(ProobjRain_Worst_Month, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "00000000")
                    prmobjForm.txtOutage_3.Text = Format(NullToNumber(ProobjRain_Annual, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "00000000")
                Else
                    prmobjForm.txtOutage_2.Text = Format(NullToNumber(ProobjRain_Worst_Month, 0), "###,###,###0.00000000")
                    prmobjForm.txtOutage_3.Text = Format(NullToNumber(ProobjRain_Annual, 0), "###,###,###0.00000000")
                End If
            End If

            '番組品質基準
            If ProstrFormatType = "0" Then
                ' The total adds the rain annual value only when it is not blank. Only the non-"0"
                ' branch fills txtOutage_4R with (1 - total) * 100, so a total of 1e-4 shows
                ' 99.99000000. CountNine on the form runs in both branches.
                prmobjForm.txtOutage_4.Text = Format(NullToNumber(CDbl(ProobjAnnual_Probability) + CDbl(IIf(IsBlank(ProobjRain_Annual), 0, ProobjRain_Annual)), 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "00000000")
                prmobjForm.CountNine()
            Else
                prmobjForm.txtOutage_4.Text = Format(NullToNumber(CDbl(ProobjAnnual_Probability) + CDbl(IIf(IsBlank(ProobjRain_Annual), 0, ProobjRain_Annual)), 0), "###,###,###0.00000000")
                prmobjForm.txtOutage_4R.Text = Format((1 - NullToNumber(ProobjAnnual_Probability + IIf(IsBlank(ProobjRain_Annual), 0, ProobjRain_Annual), 0)) * 100, "###,###,###0.00000000")
                prmobjForm.CountNine()
            End If

            'SEC
            If Not String.Empty.Equals(Proobjxpic) Then
                'SEC
                If ProstrFormatType = "0" Then
                    ' Seconds assume a 30-day month: the probability times 2,592,000, and times
                    ' 31,104,000 for twelve such months, so 1e-5 shows 26 seconds per month. This
                    ' block and the two below run unless Proobjxpic holds an empty string.
                    prmobjForm.txtSec_0.Text = Format(NullToNumber(ProobjOutage_Probability * 3600D * 24 * 30, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0")
                    prmobjForm.txtSec_1.Text = Format(NullToNumber(ProobjAnnual_Probability * 3600D * 24 * 30 * 12, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0")
                Else
                    prmobjForm.txtSec_0.Text = Format(NullToNumber(ProobjOutage_Probability * 3600D * 24 * 30, 0), "###,###,###0")
                    prmobjForm.txtSec_1.Text = Format(NullToNumber(ProobjAnnual_Probability * 3600D * 24 * 30 * 12, 0), "###,###,###0")
                End If

            End If

            If prmobjForm.txtIntensity.Text <> "" Then
                If Not String.Empty.Equals(Proobjxpic) Then
                    'SEC
                    If ProstrFormatType = "0" Then
                        ' Rain seconds appear only when an intensity was entered, using the same
                        ' month and year lengths.
                        prmobjForm.txtSec_2.Text = Format(NullToNumber(ProobjRain_Worst_Month * 3600D * 24 * 30, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0")
                        prmobjForm.txtSec_3.Text = Format(NullToNumber(ProobjRain_Annual * 3600D * 24 * 30 * 12, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0")
                    Else
                        prmobjForm.txtSec_2.Text = Format(NullToNumber(ProobjRain_Worst_Month * 3600D * 24 * 30, 0), "###,###,###0")
                        prmobjForm.txtSec_3.Text = Format(NullToNumber(ProobjRain_Annual * 3600D * 24 * 30 * 12, 0), "###,###,###0")
                    End If

                End If
            End If

            '番組品質基準
            If Not String.Empty.Equals(Proobjxpic) Then
                'SEC
                If ProstrFormatType = "0" Then
                    ' Total seconds per year combine the annual multipath and rain values, the
                    ' rain value counting as 0 when blank.
                    prmobjForm.txtSec_4.Text = Format(NullToNumber((ProobjAnnual_Probability + IIf(IsBlank(ProobjRain_Annual), 0, ProobjRain_Annual)) * 3600D * 24 * 30 * 12, 0), "###" & GetDelimitationMark() & "###" & GetDelimitationMark() & "###0")
                Else
                    prmobjForm.txtSec_4.Text = Format(NullToNumber((ProobjAnnual_Probability + IIf(IsBlank(ProobjRain_Annual), 0, ProobjRain_Annual)) * 3600D * 24 * 30 * 12, 0), "###,###,###0")
                End If

            End If

            ' Every path that reaches here has already closed its recordsets and the QueryDef, so
            ' leaving skips the catch block's cleanup.
            Exit Sub
        Catch ex As Exception
            ' エラー時処理
            ExecuteQueryDefClosing(objQD, objRS)

            Throw New OriginalException(ex.Message, ex)

        End Try
    End Sub

    ''' <summary>
    ''' Saves the form's path into the project file. It returns 1 when a record was written, 0 when
    ''' the user answered No to a save-before-moving prompt, and -1 for a cancel, a refusal or a
    ''' conflict. intMode 0 finds the record by station pair, and intMode 1 first rejects a station
    ''' pair already used by another path number. intMove 0 is a plain save; other
    ''' ePreservationBasis values name the navigation in the prompt.
    ''' </summary>
    Public Shared Function GLB_Data_Save(ByVal objForm As frmMicrowave, ByRef intMode As Short, ByRef intMove As Short) As Short

        '*************************************************************************************************
        '*　関　数　名　：GLB_Data_Save
        '*　機能・目的　：データ保存実施
        '*　備　考　　：
        '*           ：1.00			作成
        '*　機能説明　：
        '* 2004.01.06  追加修正(No33)
        '*　備　考　　：
        '*************************************************************************************************

        Dim strMyMethodName As String = "GLB_Data_Save"
        Dim objDB As DAO.Database = Nothing         'データベースオブジェクト
        Dim objQD As DAO.QueryDef = Nothing         'QueryDef
        Dim objRS As DAO.Recordset = Nothing         'レコードセット
        Dim strSQL As String = String.Empty
        Dim strMsg As String = String.Empty
        Dim lngResponse As Integer
        Dim intResponse As Short
        Dim lngPathNo As Integer
        Dim strDirectory As String
        Dim blnNEWRecord As Boolean
        Dim strCopyFile As String                       '複写するファイルフルパス
        Dim objCommonDialog As BrineDorCommonDialog
        Dim strFilter As String                     'フィルタ

        Dim strWhere As String
        ' Starts at -1, so every jump to the exit label that sets no other value reports that
        ' nothing was saved.
        GLB_Data_Save = -1

        Try
            With objForm
                ' With no project file yet, the method asks for confirmation, lets the user pick a
                ' file, copies the base database to it and writes the first record there.
                If fstrProjectFile = "" Then

                    If intMove = 0 Then
                        strMsg = GetMessageString("CHK003", .txtStation_0.Text, .txtStation_1.Text)
                        lngResponse = MsgBox(strMsg, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), fstrDialogTitleConfirmation)
                        '確認ダイアログ 「いいえ」が選択されたら処理終了
                        If lngResponse = MsgBoxResult.No Then
                            GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                        End If
                    Else
                        strMsg = GetMessageString("CHK004", .txtStation_0.Text, .txtStation_1.Text)
                        Select Case intMove
                            Case ePreservationBasis.LaterRecords
                                strMsg = strMsg & GetMessageString("CHK005", "next record")
                            Case ePreservationBasis.PreviousRecord
                                strMsg = strMsg & GetMessageString("CHK005", "previous record")
                            Case ePreservationBasis.NewPath
                                strMsg = strMsg & GetMessageString("CHK005", "new path")
                            Case ePreservationBasis.SelectingPath
                                strMsg = strMsg & GetMessageString("CHK005", "selected path")
                        End Select

                        ' AbortRetryIgnore (2) plus OkCancel (1) equal the YesNoCancel value (3),
                        ' so this prompt shows Yes, No and Cancel. Yes continues to the save, No
                        ' calls the form's MicroWave_NEW_Data_Set and returns -1, and Cancel saves
                        ' nothing.
                        intResponse = MsgBox(strMsg, CType(MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, MsgBoxStyle), fstrDialogTitleConfirmation)
                        '確認ダイアログ 「キャンセル」が選択されたら処理終了(キャンセル)
                        If intResponse = MsgBoxResult.Cancel Then
                            GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                            '確認ダイアログ 「いいえ」が選択されたら処理終了(中止)

                        ElseIf intResponse = MsgBoxResult.No Then
                            objForm.MicroWave_NEW_Data_Set()
                            GLB_Data_Save = -1

                            GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                        End If
                    End If

SAVEDEFAULTDIRECTORYCREATE:
                    '新規保存場所取得
                    '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊i
                    objCommonDialog = New BrineDorCommonDialog(False)

                    strFilter = "Zentevia File(*" & fstrDataFileExtension & ")|*" & fstrDataFileExtension

                    ' The starting folder is the application path plus the project folder name,
                    ' with the separator inserted only when the path does not already end in it.
                    strDirectory = IIf(Right(GetAppPath(), 1) = fstrPathSign, GetAppPath() & fstrProjectDir, GetAppPath() & fstrPathSign & fstrProjectDir).ToString

                    objCommonDialog.ProstrExtensionFilter = strFilter
                    objCommonDialog.ProstrInitialDirectory = strDirectory
                    objCommonDialog.ProstrInitialFile = objForm.txtProjectName.Text


                    fstrRet = objCommonDialog.FileSaveDlg()

                    ' A blank dialog result ends the save with -1. A name without the data
                    ' extension gets it appended, so "Path1" becomes "Path1.NPC" with the fallback
                    ' extension.
                    If (IsBlank(fstrRet)) Then GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                    If (Right(fstrRet, Len(fstrDataFileExtension)) <> fstrDataFileExtension) Then fstrRet = fstrRet & fstrDataFileExtension
                    '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊


                    strCopyFile = IIf(Right(GetAppPath(), 1) = fstrPathSign, GetAppPath() & fstrBaseDatabaseFile, GetAppPath() & fstrPathSign & fstrBaseDatabaseFile).ToString

                    'ベースデータベースファイルコピー
                    FileCopy(strCopyFile, fstrRet)
                    fstrProjectFile = fstrRet

                    '新規ベースプロジェクトを作成
                    lngPathNo = 0
                    blnNEWRecord = True
                    objRS = Nothing : objQD = Nothing : objDB = Nothing

                    ' Path number 0 with a new record makes GLB_Record_Creation store Path_No 1.
                    GLB_Record_Creation(objForm, lngPathNo, blnNEWRecord)
                    'レコード作成
                    'レコード登録
                    If GLB_Project_INS(objForm) = False Then GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                    GLB_Data_Save = 1

                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                End If

                ' intMode 0 only builds the station-pair query here; the query runs after the
                ' intMode block.
                If intMode = 0 Then
                    '新規モード
                    strSQL = "SELECT * FROM T_PATH"
                    strWhere = " WHERE StationA = '" & Replace(.txtStation_0.Text, "'", "''") & "' AND"
                    strWhere = strWhere & " StationB = '" & Replace(.txtStation_1.Text, "'", "''") & "'"
                    strSQL = strSQL & strWhere

                ElseIf intMode = 1 Then

                    '=======================================================
                    '最大Path_No + 1&を割りすでに使用されているか否か
                    '=======================================================
                    objDB = fobjWS.OpenDatabase(fstrProjectFile)
                    objQD = objDB.CreateQueryDef("")

                    strSQL = "SELECT * FROM T_PATH"
                    strWhere = " WHERE StationA = '" & Replace(.txtStation_0.Text, "'", "''") & "' AND"
                    strWhere = strWhere & " StationB = '" & Replace(.txtStation_1.Text, "'", "''") & "' AND"
                    ' The current path number is excluded, so any row found means another path
                    ' already uses this station pair. The user is shown that path's number and
                    ' nothing is saved.
                    strWhere = strWhere & " Path_No <> " & CStr(CInt(.lblPathNo.Text))
                    strSQL = strSQL & strWhere

                    objQD.SQL = strSQL
                    objRS = objQD.OpenRecordset()

                    If objRS.EOF = False Then
                        strMsg = GetMessageString("CHK009", .txtStation_0.Text, .txtStation_1.Text, Str(objRS.Fields("Path_No").Value))
                        MsgBox(strMsg, MsgBoxStyle.Critical, fstrDialogTitleSaveError)
                        objRS.Close()
                        objQD.Close()
                        objDB.Close()

                        'メモリークリア
                        objRS = Nothing : objQD = Nothing : objDB = Nothing

                        GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                    Else
                        objRS.Close()
                        objQD.Close()
                        objDB.Close()

                        ' With no conflict, the method asks whether to overwrite and then updates
                        ' the current path number in place.
                        strMsg = GetMessageString("CHK007")
                        intResponse = MsgBox(strMsg, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), fstrDialogTitleConfirmation)
                        '確認ダイアログ 「いいえ」が選択されたら処理終了
                        If intResponse = MsgBoxResult.No Then GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                        'メモリークリア
                        objRS = Nothing : objQD = Nothing : objDB = Nothing

                        lngPathNo = CInt(objForm.lblPathNo.Text)
                        blnNEWRecord = False

                        GLB_Record_Creation(objForm, lngPathNo, blnNEWRecord)
                        'レコード作成

                        If GLB_Project_INS(objForm) = False Then GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                        GLB_Data_Save = 1

                        GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                    End If

                End If

                objDB = fobjWS.OpenDatabase(fstrProjectFile)
                objQD = objDB.CreateQueryDef("")
                objQD.SQL = strSQL
                objRS = objQD.OpenRecordset()

                ' With no record for this station pair, the confirmations run first. The new
                ' record then gets the highest Path_No plus one, or 0 when the table is empty,
                ' which GLB_Record_Creation turns into 1.
                If objRS.EOF = True Then
                    'メモリークリア
                    objRS.Close()
                    objRS = Nothing
                    If intMove = 0 Then
                        strMsg = GetMessageString("CHK003", .txtStation_0.Text, .txtStation_1.Text)
                        lngResponse = MsgBox(strMsg, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), fstrDialogTitleConfirmation)
                        '確認ダイアログ 「いいえ」が選択されたら処理終了
                        If lngResponse = MsgBoxResult.No Then
                            ExecuteObjectClosing(objQD)
                            ExecuteObjectClosing(objDB)
                            GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                        End If
                    Else
                        strMsg = GetMessageString("CHK004", .txtStation_0.Text, .txtStation_1.Text)
                        Select Case intMove
                            Case ePreservationBasis.LaterRecords
                                strMsg = strMsg & GetMessageString("CHK005", "next record")
                            Case ePreservationBasis.PreviousRecord
                                strMsg = strMsg & GetMessageString("CHK005", "previous record")
                            Case ePreservationBasis.NewPath
                                strMsg = strMsg & GetMessageString("CHK005", "new path")
                            Case ePreservationBasis.SelectingPath
                                strMsg = strMsg & GetMessageString("CHK005", "selected path")
                        End Select

                        ' The same Yes/No/Cancel prompt as above, but here No returns 0 instead of
                        ' starting new data.
                        intResponse = MsgBox(strMsg, CType(MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, MsgBoxStyle), fstrDialogTitleConfirmation)
                        '確認ダイアログ 「キャンセル」が選択されたら処理終了(キャンセル)
                        If intResponse = MsgBoxResult.Cancel Then
                            ExecuteObjectClosing(objQD)
                            ExecuteObjectClosing(objDB)
                            GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                        ElseIf intResponse = MsgBoxResult.No Then
                            '確認ダイアログ 「いいえ」が選択されたら処理終了(中止)
                            GLB_Data_Save = 0
                            ExecuteObjectClosing(objQD)
                            ExecuteObjectClosing(objDB)
                            GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                        End If
                    End If

                    '最大Path_No
                    strSQL = "SELECT MAX(Path_No) FROM T_PATH"
                    objQD.SQL = strSQL
                    objRS = objQD.OpenRecordset()


                    If IsBlank(objRS.Fields(0).Value) Then
                        lngPathNo = 0
                    Else
                        lngPathNo = CInt(objRS.Fields(0).Value) + 1
                    End If


                    objRS.Close()
                    objQD.Close()
                    objDB.Close()

                    'メモリークリア
                    objRS = Nothing : objQD = Nothing : objDB = Nothing

                    blnNEWRecord = True

                    GLB_Record_Creation(objForm, lngPathNo, blnNEWRecord)
                    'レコード作成

                    If GLB_Project_INS(objForm) = False Then GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                    GLB_Data_Save = 1

                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                Else
                    ' A record already exists. For a plain save the user confirms overwriting it:
                    ' CHK007 when it is the path shown on the form, CHK006 with the stored number
                    ' otherwise. No closes everything and returns -1.
                    If intMove = 0 Then
                        If IsNumeric(.lblPathNo.Text) = True Then
                            If CInt(objRS.Fields("Path_No").Value) = CInt(.lblPathNo.Text) Then
                                strMsg = GetMessageString("CHK007")
                                intResponse = MsgBox(strMsg, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), fstrDialogTitleConfirmation)
                                '確認ダイアログ 「いいえ」が選択されたら処理終了
                                If intResponse = MsgBoxResult.No Then
                                    ExecuteObjectClosing(objRS)
                                    ExecuteObjectClosing(objQD)
                                    ExecuteObjectClosing(objDB)

                                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                                End If
                            Else
                                strMsg = GetMessageString("CHK006", .txtStation_0.Text, .txtStation_1.Text, Str(objRS.Fields("Path_No").Value))
                                intResponse = MsgBox(strMsg, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), fstrDialogTitleConfirmation)
                                '確認ダイアログ 「いいえ」が選択されたら処理終了
                                If intResponse = MsgBoxResult.No Then
                                    ExecuteObjectClosing(objRS)
                                    ExecuteObjectClosing(objQD)
                                    ExecuteObjectClosing(objDB)

                                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                                End If
                            End If
                        Else
                            strMsg = GetMessageString("CHK006", .txtStation_0.Text, .txtStation_1.Text, Str(objRS.Fields("Path_No").Value))
                            intResponse = MsgBox(strMsg, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), fstrDialogTitleConfirmation)
                            '確認ダイアログ 「いいえ」が選択されたら処理終了
                            If intResponse = MsgBoxResult.No Then
                                ExecuteObjectClosing(objRS)
                                ExecuteObjectClosing(objQD)
                                ExecuteObjectClosing(objDB)

                                GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                            End If
                        End If


                    Else

                        ' Saves triggered by navigation offer Yes, No and Cancel: Cancel returns
                        ' -1, No returns 0, and Yes overwrites the record.
                        If IsNumeric(.lblPathNo.Text) = True Then
                            If CShort(objRS.Fields("Path_No").Value) = CShort(.lblPathNo.Text) Then
                                Select Case intMove
                                    Case ePreservationBasis.LaterRecords
                                        '下位
                                        strMsg = GetMessageString("CHK008")
                                        strMsg = strMsg & GetMessageString("CHK005", "next record")
                                    Case ePreservationBasis.PreviousRecord
                                        'PreviousRecord
                                        strMsg = GetMessageString("CHK008")
                                        strMsg = strMsg & GetMessageString("CHK005", "previous record")
                                    Case ePreservationBasis.NewPath
                                        'NewPath
                                        strMsg = GetMessageString("CHK008")
                                        strMsg = strMsg & GetMessageString("CHK005", "new path")
                                    Case ePreservationBasis.SelectingPath
                                        'SelectingPath
                                        strMsg = GetMessageString("CHK008")
                                        strMsg = strMsg & GetMessageString("CHK005", "selected path")
                                End Select

                                intResponse = MsgBox(strMsg, CType(MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, MsgBoxStyle), fstrDialogTitleConfirmation)
                                '確認ダイアログ 「キャンセル」が選択されたら処理終了(キャンセル)
                                If intResponse = MsgBoxResult.Cancel Then
                                    ExecuteObjectClosing(objRS)
                                    ExecuteObjectClosing(objQD)
                                    ExecuteObjectClosing(objDB)
                                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                                    '確認ダイアログ 「いいえ」が選択されたら処理終了(中止)
                                ElseIf intResponse = MsgBoxResult.No Then
                                    GLB_Data_Save = 0
                                    ExecuteObjectClosing(objRS)
                                    ExecuteObjectClosing(objQD)
                                    ExecuteObjectClosing(objDB)
                                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                                End If
                            Else
                                strMsg = GetMessageString("CHK006", .txtStation_0.Text, .txtStation_1.Text, Str(objRS.Fields("Path_No").Value))
                                Select Case intMove
                                    Case ePreservationBasis.LaterRecords
                                        '下位
                                        strMsg = strMsg & GetMessageString("CHK005", "next record")
                                    Case ePreservationBasis.PreviousRecord
                                        'PreviousRecord
                                        strMsg = strMsg & GetMessageString("CHK005", "previous record")
                                    Case ePreservationBasis.NewPath
                                        'NewPath
                                        strMsg = strMsg & GetMessageString("CHK005", "new path")
                                    Case ePreservationBasis.SelectingPath
                                        'SelectingPath
                                        strMsg = strMsg & GetMessageString("CHK005", "selected path")
                                End Select

                                intResponse = MsgBox(strMsg, CType(MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, MsgBoxStyle), fstrDialogTitleConfirmation)
                                '確認ダイアログ 「キャンセル」が選択されたら処理終了(キャンセル)
                                If intResponse = MsgBoxResult.Cancel Then
                                    ExecuteObjectClosing(objRS)
                                    ExecuteObjectClosing(objQD)
                                    ExecuteObjectClosing(objDB)

                                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                                    '確認ダイアログ 「いいえ」が選択されたら処理終了(中止)
                                ElseIf intResponse = MsgBoxResult.No Then
                                    GLB_Data_Save = 0
                                    ExecuteObjectClosing(objRS)
                                    ExecuteObjectClosing(objQD)
                                    ExecuteObjectClosing(objDB)
                                    GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                                End If
                            End If
                        Else
                            strMsg = GetMessageString("CHK006", .txtStation_0.Text, .txtStation_1.Text, Str(objRS.Fields("Path_No").Value))
                            Select Case intMove
                                Case ePreservationBasis.LaterRecords
                                    '下位
                                    strMsg = strMsg & GetMessageString("CHK005", "next record")
                                Case ePreservationBasis.PreviousRecord
                                    'PreviousRecord
                                    strMsg = strMsg & GetMessageString("CHK005", "previous record")
                                Case ePreservationBasis.NewPath
                                    'NewPath
                                    strMsg = strMsg & GetMessageString("CHK005", "new path")
                                Case ePreservationBasis.SelectingPath
                                    'SelectingPath
                                    strMsg = strMsg & GetMessageString("CHK005", "selected path")
                            End Select

                            intResponse = MsgBox(strMsg, CType(MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, MsgBoxStyle), fstrDialogTitleConfirmation)
                            '確認ダイアログ 「キャンセル」が選択されたら処理終了(キャンセル)
                            If intResponse = MsgBoxResult.Cancel Then
                                ExecuteObjectClosing(objRS)
                                ExecuteObjectClosing(objQD)
                                ExecuteObjectClosing(objDB)

                                GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                                '確認ダイアログ 「いいえ」が選択されたら処理終了(中止)
                            ElseIf intResponse = MsgBoxResult.No Then
                                GLB_Data_Save = 0
                                ExecuteObjectClosing(objRS)
                                ExecuteObjectClosing(objQD)
                                ExecuteObjectClosing(objDB)
                                GoTo SAVEDEFAULTDIRECTORYCREATE_Exit
                            End If
                        End If

                    End If

                    ' The record overwritten is the first matching row's Path_No, which may differ
                    ' from the number shown on the form.
                    lngPathNo = CInt(objRS.Fields("Path_No").Value)

                    objRS.Close()
                    objQD.Close()
                    objDB.Close()

                    'メモリークリア
                    objRS = Nothing : objQD = Nothing : objDB = Nothing

                End If


                blnNEWRecord = False


                ' The shared tail for overwriting an existing record, reached only from intMode 0
                ' when a matching row was found.
                GLB_Record_Creation(objForm, lngPathNo, blnNEWRecord)
                'レコード作成

                If GLB_Project_INS(objForm) = False Then GoTo SAVEDEFAULTDIRECTORYCREATE_Exit

                GLB_Data_Save = 1

' Every early exit inside the With block jumps here, keeping whatever return value had been set.
SAVEDEFAULTDIRECTORYCREATE_Exit:

                GoTo Exit_PROCESSING

            End With

        Catch ex As OriginalException
            ' An OriginalException from the called methods passes through; any other exception
            ' first closes the local database objects and is then wrapped.
            Throw ex

        Catch ex As Exception
            ' エラー時処理
            ExecuteDatabaseClosing(objDB, objQD, objRS)

            Throw New OriginalException(ex.Message, ex)

        End Try

Exit_PROCESSING:

    End Function

    ''' <summary>
    ''' Writes the form's inputs and the shared results into one T_PATH row of the project file. It
    ''' adds a row when blnNEWRecord is True and otherwise edits the row numbered lngPathNo, and
    ''' returns True. The form is disabled under a wait cursor while it works and is re-enabled
    ''' after success or failure. Errors are wrapped and rethrown rather than returned as False.
    ''' </summary>
    Public Shared Function GLB_Record_Creation(ByVal objForm As frmMicrowave, ByRef lngPathNo As Integer, ByRef blnNEWRecord As Boolean) As Boolean
        '*************************************************************************************************
        '*	関　数　名　:	GLB_Record_Creation
        '*	機能・目的　:	レコードの作成
        '*	True  : 正常終了
        '*	False : エラー終了
        '*	機能説明　  :
        '* 2004.01.05  追加修正(No40)
        '*	機能説明　  :
        '* 2004.01.07  追加修正(No43)
        '*	備　考　　  :20040207
        '*************************************************************************************************

        Dim strMyMethodName As String = "GLB_Record_Creation"
        Dim objDB As DAO.Database = Nothing         'データベースオブジェクト
        Dim objQD As DAO.QueryDef = Nothing         'QueryDef
        Dim objRS As DAO.Recordset = Nothing         'レコードセット
        Dim strSQL As String

        Cursor.Current = Cursors.WaitCursor

        objForm.Enabled = False

        Try
            objDB = fobjWS.OpenDatabase(fstrProjectFile)
            'データベースオープン
            objQD = objDB.CreateQueryDef("")
            'QueryDef作成

            If blnNEWRecord = True Then
                ' For a new record, the query only supplies an updatable recordset for AddNew: a
                ' positive number opens all rows, and 0 or below opens the rows with Path_No 0.
                ' The new row gets lngPathNo, or 1 when that is 0 or below.
                If lngPathNo > 0 Then
                    strSQL = "SELECT * FROM T_PATH"
                Else
                    strSQL = "SELECT * FROM T_PATH WHERE Path_No = 0"
                End If
                objQD.SQL = strSQL
                objRS = objQD.OpenRecordset()
                objRS.AddNew()
                objRS.Fields("Path_No").Value = IIf(lngPathNo > 0, lngPathNo, 1)
            Else
                ' Editing needs an existing row with this number; Edit on an empty recordset
                ' throws, and the error is rethrown wrapped.
                strSQL = "SELECT * FROM T_PATH WHERE Path_No = " & Trim(Str(lngPathNo))
                objQD.SQL = strSQL
                objRS = objQD.OpenRecordset()

                objRS.Edit()
            End If

            With objForm
                objRS.Fields("StationA").Value = .txtStation_0.Text
                objRS.Fields("StationB").Value = .txtStation_1.Text

                ' Station_Name is fixed width: the path number right-aligned in 4 characters, two
                ' spaces, station A padded or cut to 20 characters, " - ", then station B
                ' likewise. Path 7 with "ALPHA" and "BETA" gives "   7  ALPHA", 15 spaces, " -
                ' BETA" and 16 spaces.
                objRS.Fields("Station_Name").Value = Right(Space(4) & Trim(Str(objRS.Fields("Path_No").Value)), 4) _
                                                     & Space(2) _
                                                     & Left(.txtStation_0.Text & Space(20), 20) _
                                                     & Space(1) & "-" & Space(1) _
                                                     & Left(.txtStation_1.Text & Space(20), 20)
                ' Series stores the Key of the selected item rather than the displayed text.
                objRS.Fields("Series").Value = .cmbSeries.SelectedItem.Key

                ' Empty text becomes DBNull, so blank inputs are stored as nulls; anything else is
                ' stored as the text typed.
                objRS.Fields("Freq_Band").Value = IIf(.cmbRF.Text = "", DBNull.Value, .cmbRF.Text)
                objRS.Fields("Capacity").Value = IIf(.cmbCapacity.Text = "", DBNull.Value, .cmbCapacity.Text)
                objRS.Fields("Modulation").Value = IIf(.cmbModulation.Text = "", DBNull.Value, .cmbModulation.Text)
                objRS.Fields("Operation_Mode").Value = IIf(.cmbMode.Text = "", DBNull.Value, .cmbMode.Text)

                ' Option groups are stored as the index of the checked button (0, 1 or 2), the
                ' first checked one in order winning, or DBNull when none is checked.
                objRS.Fields("Coordinates").Value = IIf(.optLength_0.Checked = True, 0, IIf(.optLength_1.Checked = True, 1, DBNull.Value))
                objRS.Fields("Longitude_Direction_A").Value = IIf(.cmbLongitude_0.Text = "", DBNull.Value, .cmbLongitude_0.Text)
                objRS.Fields("Longitude_Degree_A").Value = IIf(.txtLongitude_0.Text = "", DBNull.Value, .txtLongitude_0.Text)
                objRS.Fields("Longitude_A_M").Value = IIf(.txtLongitude_1.Text = "", DBNull.Value, .txtLongitude_1.Text)
                objRS.Fields("Longitude_A_S").Value = IIf(.txtLongitude_2.Text = "", DBNull.Value, .txtLongitude_2.Text)
                objRS.Fields("Latitude_Direction_A").Value = IIf(.cmbLatitude_0.Text = "", DBNull.Value, .cmbLatitude_0.Text)
                objRS.Fields("Latitude_Degree_A").Value = IIf(.txtLatitude_0.Text = "", DBNull.Value, .txtLatitude_0.Text)
                objRS.Fields("Latitude_A_M").Value = IIf(.txtLatitude_1.Text = "", DBNull.Value, .txtLatitude_1.Text)
                objRS.Fields("Latitude_A_S").Value = IIf(.txtLatitude_2.Text = "", DBNull.Value, .txtLatitude_2.Text)

                objRS.Fields("Longitude_Direction_B").Value = IIf(.cmbLongitude_1.Text = "", DBNull.Value, .cmbLongitude_1.Text)
                objRS.Fields("Longitude_Degree_B").Value = IIf(.txtLongitude_3.Text = "", DBNull.Value, .txtLongitude_3.Text)
                objRS.Fields("Longitude_B_M").Value = IIf(.txtLongitude_4.Text = "", DBNull.Value, .txtLongitude_4.Text)
                objRS.Fields("Longitude_B_S").Value = IIf(.txtLongitude_5.Text = "", DBNull.Value, .txtLongitude_5.Text)


                objRS.Fields("Latitude_Direction_B").Value = IIf(.cmbLatitude_1.Text = "", DBNull.Value, .cmbLatitude_1.Text)
                objRS.Fields("Latitude_Degree_B").Value = IIf(.txtLatitude_3.Text = "", DBNull.Value, .txtLatitude_3.Text)
                objRS.Fields("Latitude_B_M").Value = IIf(.txtLatitude_4.Text = "", DBNull.Value, .txtLatitude_4.Text)
                objRS.Fields("Latitude_B_S").Value = IIf(.txtLatitude_5.Text = "", DBNull.Value, .txtLatitude_5.Text)

                objRS.Fields("Latitude_Aria").Value = IIf(.optLatitude_0.Checked = True, 0, IIf(.optLatitude_1.Checked = True, 1, IIf(.optLatitude_2.Checked = True, 2, DBNull.Value)))

                If .txtLength.Text <> "" Then
                    ' The path length is the only input converted to a number before it is stored.
                    objRS.Fields("Path_Length").Value = CDbl(.txtLength.Text)
                Else
                    objRS.Fields("Path_Length").Value = DBNull.Value
                End If

                objRS.Fields("Water_Size").Value = IIf(.optSize_0.Checked = True, 0, IIf(.optSize_1.Checked = True, 1, IIf(.optSize_2.Checked = True, 2, DBNull.Value)))

                objRS.Fields("Terrain_Type").Value = IIf(.optType_0.Checked = True, 0, IIf(.optType_1.Checked = True, 1, IIf(.optType_2.Checked = True, 2, DBNull.Value)))
                objRS.Fields("Longitude_Aria").Value = IIf(.optAria_0.Checked = True, 0, IIf(.optAria_1.Checked = True, 1, IIf(.optAria_2.Checked = True, 2, DBNull.Value)))

                objRS.Fields("Climatic_variables").Value = IIf(.txtValues.Text = "", DBNull.Value, .txtValues.Text)
                objRS.Fields("file_Fraction").Value = IIf(.txtFraction.Text = "", DBNull.Value, .txtFraction.Text)

                objRS.Fields("Rain_opt").Value = IIf(.optRainZone_0.Checked = True, 0, IIf(.optRainZone_1.Checked = True, 1, DBNull.Value))
                objRS.Fields("Rain_Zone").Value = IIf(.cmbZone.Text = "", DBNull.Value, .cmbZone.Text)
                objRS.Fields("Rain_Intensity").Value = IIf(.txtIntensity.Text = "", DBNull.Value, .txtIntensity.Text)

                objRS.Fields("Elevation_A").Value = IIf(.txtSiteA_0.Text = "", DBNull.Value, .txtSiteA_0.Text)
                objRS.Fields("Main_Height_A").Value = IIf(.txtSiteA_1.Text = "", DBNull.Value, .txtSiteA_1.Text)
                objRS.Fields("SD_Height_A").Value = IIf(.txtSiteA_2.Text = "", DBNull.Value, .txtSiteA_2.Text)
                objRS.Fields("Main_Diameter_A").Value = IIf(.cmbSiteA_0.Text = "", DBNull.Value, .cmbSiteA_0.Text)
                objRS.Fields("SD_Diameter_A").Value = IIf(.cmbSiteA_1.Text = "", DBNull.Value, .cmbSiteA_1.Text)
                objRS.Fields("Main_Gain_A").Value = IIf(.txtSiteA_3.Text = "", DBNull.Value, .txtSiteA_3.Text)
                objRS.Fields("SD_Gain_A").Value = IIf(.txtSiteA_4.Text = "", DBNull.Value, .txtSiteA_4.Text)

                objRS.Fields("Elevation_B").Value = IIf(.txtSiteB_0.Text = "", DBNull.Value, .txtSiteB_0.Text)
                objRS.Fields("Main_Height_B").Value = IIf(.txtSiteB_1.Text = "", DBNull.Value, .txtSiteB_1.Text)
                objRS.Fields("SD_Height_B").Value = IIf(.txtSiteB_2.Text = "", DBNull.Value, .txtSiteB_2.Text)
                objRS.Fields("Main_Diameter_B").Value = IIf(.cmbSiteB_0.Text = "", DBNull.Value, .cmbSiteB_0.Text)
                objRS.Fields("SD_Diameter_B").Value = IIf(.cmbSiteB_1.Text = "", DBNull.Value, .cmbSiteB_1.Text)
                objRS.Fields("Main_Gain_B").Value = IIf(.txtSiteB_3.Text = "", DBNull.Value, .txtSiteB_3.Text)
                objRS.Fields("SD_Gain_B").Value = IIf(.txtSiteB_4.Text = "", DBNull.Value, .txtSiteB_4.Text)

                objRS.Fields("Polarization").Value = IIf(.optPolarization_0.Checked = True, 0, IIf(.optPolarization_1.Checked = True, 1, DBNull.Value))
                objRS.Fields("CROSS_POL_OPT").Value = IIf(.optCrossPol_0.Checked = True, 0, IIf(.optCrossPol_1.Checked = True, 1, DBNull.Value))
                objRS.Fields("CROSS_POL").Value = IIf(.txtCrossPol.Text = "", DBNull.Value, .txtCrossPol.Text)
                objRS.Fields("IMF").Value = IIf(.txtXPIC.Text = "", DBNull.Value, .txtXPIC.Text)


                objRS.Fields("TX_Power_opt").Value = IIf(.optTX_0.Checked = True, 0, IIf(.optTX_1.Checked = True, 1, IIf(.optTX_2.Checked = True, 2, DBNull.Value)))
                objRS.Fields("TX_Power").Value = IIf(.txtTX.Text = "", DBNull.Value, .txtTX.Text)

                objRS.Fields("UnitSign_RX").Value = IIf(.optRX_0.Checked = True, 0, IIf(.optRX_1.Checked = True, 1, DBNull.Value))
                objRS.Fields("RX_Threshold").Value = IIf(.txtRX.Text = "", DBNull.Value, .txtRX.Text)
                objRS.Fields("Sytem_Gain").Value = IIf(.txtSystemGain.Text = "", DBNull.Value, .txtSystemGain.Text)
                objRS.Fields("Addtional_Loss").Value = IIf(.txtSpan_Att.Text = "", DBNull.Value, .txtSpan_Att.Text)
                objRS.Fields("Free_Space_Loss").Value = IIf(.txtFreeSpaceLoss.Text = "", DBNull.Value, .txtFreeSpaceLoss.Text)
                objRS.Fields("Receive_Signal_Loss").Value = IIf(.txtSignal_Level.Text = "", DBNull.Value, .txtSignal_Level.Text)
                objRS.Fields("Flat_Fade_Margin").Value = IIf(.txtMargin.Text = "", DBNull.Value, .txtMargin.Text)


                ' A result field stores the unformatted shared value when its box shows something,
                ' while the seconds fields store the formatted text from the form; a blank box
                ' stores DBNull.
                If .txtOutage_0.Text <> "" Then
                    objRS.Fields("Mult_ITU_Worst_1").Value = ProobjOutage_Probability
                Else
                    objRS.Fields("Mult_ITU_Worst_1").Value = DBNull.Value
                End If
                If .txtSec_0.Text <> "" Then
                    objRS.Fields("Mult_ITU_Worst_2").Value = .txtSec_0.Text
                Else
                    objRS.Fields("Mult_ITU_Worst_2").Value = DBNull.Value
                End If
                If .txtOutage_1.Text <> "" Then
                    objRS.Fields("Mult_ITU_Annual_1").Value = ProobjAnnual_Probability
                Else
                    objRS.Fields("Mult_ITU_Annual_1").Value = DBNull.Value
                End If
                If .txtSec_1.Text <> "" Then
                    objRS.Fields("Mult_ITU_Annual_2").Value = .txtSec_1.Text
                Else
                    objRS.Fields("Mult_ITU_Annual_2").Value = DBNull.Value
                End If

                If .txtOutage_2.Text <> "" Then
                    objRS.Fields("Rain_ITU_Worst_1").Value = ProobjRain_Worst_Month
                Else
                    objRS.Fields("Rain_ITU_Worst_1").Value = DBNull.Value
                End If
                If .txtSec_2.Text <> "" Then
                    objRS.Fields("Rain_ITU_Worst_2").Value = .txtSec_2.Text
                Else
                    objRS.Fields("Rain_ITU_Worst_2").Value = DBNull.Value
                End If
                If .txtOutage_3.Text <> "" Then
                    objRS.Fields("Rain_ITU_Annual_1").Value = ProobjRain_Annual
                Else
                    objRS.Fields("Rain_ITU_Annual_1").Value = DBNull.Value
                End If
                If .txtSec_3.Text <> "" Then
                    objRS.Fields("Rain_ITU_Annual_2").Value = .txtSec_3.Text
                Else
                    objRS.Fields("Rain_ITU_Annual_2").Value = DBNull.Value
                End If

                '番組品質基準
                If .txtOutage_4.Text <> "" Then
                    ' The rain annual value is added only when it is not DBNull; a Nothing value
                    ' converts to 0 through CDbl.
                    If IsDBNull(ProobjRain_Annual) Then
                        objRS.Fields("TOTAL_Annual_1").Value = CDbl(ProobjAnnual_Probability)
                    Else
                        objRS.Fields("TOTAL_Annual_1").Value = CDbl(ProobjAnnual_Probability) + CDbl(ProobjRain_Annual)
                    End If
                Else
                    objRS.Fields("TOTAL_Annual_1").Value = DBNull.Value
                End If

                If .txtOutage_4R.Text <> "" Then
                    If IsDBNull(ProobjRain_Annual) Then
                        ' TOTAL_Annual_3 is the same total expressed as a percentage of
                        ' availability, so a total of 2e-4 gives 99.98.
                        objRS.Fields("TOTAL_Annual_3").Value = (1 - CDbl(ProobjAnnual_Probability)) * 100
                    Else
                        objRS.Fields("TOTAL_Annual_3").Value = (1 - (CDbl(ProobjAnnual_Probability) + CDbl(ProobjRain_Annual))) * 100
                    End If
                Else
                    objRS.Fields("TOTAL_Annual_3").Value = DBNull.Value
                End If


                If .txtSec_4.Text <> "" Then
                    objRS.Fields("TOTAL_Annual_2").Value = .txtSec_4.Text
                Else
                    objRS.Fields("TOTAL_Annual_2").Value = DBNull.Value
                End If


                ' The label shows the stored number before Update runs, so a newly added record's
                ' number appears on the form.
                If ProstrFormatType = "0" Then
                    .lblPathNo.Text = Format(objRS.Fields("Path_No").Value, "#" & GetDelimitationMark() & "###")
                Else
                    .lblPathNo.Text = Format(objRS.Fields("Path_No").Value, "#,###")
                End If

                ' Update commits the AddNew or Edit. The cursor and form are restored only after
                ' it, or in the catch block if it fails.
                objRS.Update(1, False)

                Cursor.Current = Cursors.Default

                .Enabled = True
            End With

            ExecuteDatabaseClosing(objDB, objQD, objRS)

            GLB_Record_Creation = True

        Catch ex As Exception
            ExecuteDatabaseClosing(objDB, objQD, objRS)

            Cursor.Current = Cursors.Default

            objForm.Enabled = True
            Throw New OriginalException(ex.Message, ex)

        End Try

    End Function

    ''' <summary>
    ''' Keeps the project name in T_PROJECT: it edits the first row, or adds a row when the table is
    ''' empty, and writes only Project_Name. It returns True after the update. Errors restore the
    ''' cursor and form and are rethrown wrapped, so False is never returned.
    ''' </summary>
    Public Shared Function GLB_Project_INS(ByVal objForm As frmMicrowave) As Boolean

        '*************************************************************************************************
        '*	関　数　名　:	GLB_Project_INS
        '*	機能・目的　:	プロジェクトコントロールテーブルの登録、更新(ベースDB)
        '*	True  : 正常終了
        '*	False : エラー終了
        '*	機能説明　  :
        '*************************************************************************************************

        Dim strMyMethodName As String = "GLB_Project_INS"
        Dim objDB As DAO.Database = Nothing         'データベースオブジェクト
        Dim objQD As DAO.QueryDef = Nothing         'QueryDef
        Dim objRS As DAO.Recordset = Nothing         'レコードセット

        GLB_Project_INS = False

        Try
            'データベースオープン
            objDB = fobjWS.OpenDatabase(fstrProjectFile)
            objQD = objDB.CreateQueryDef("")
            objQD.SQL = "SELECT * FROM T_PROJECT"
            objRS = objQD.OpenRecordset()
            If objRS.EOF = True Then
                objRS.AddNew()
            Else
                objRS.Edit()
            End If
            objRS.Fields("Project_Name").Value = IIf(objForm.txtProjectName.Text = "", DBNull.Value, objForm.txtProjectName.Text)
            objRS.Update(1, False)

            ExecuteDatabaseClosing(objDB, objQD, objRS)

            GLB_Project_INS = True

        Catch ex As Exception
            ' エラー時処理
            ExecuteDatabaseClosing(objDB, objQD, objRS)

            Cursor.Current = Cursors.Default

            objForm.Enabled = True
            Throw New OriginalException(ex.Message, ex)

        End Try
    End Function

#Region "Access関連処理"
    ''' <summary>
    ''' Closes the recordset and then the QueryDef through late binding. Returns True, or False as
    ''' soon as either call throws, including for a Nothing argument; anything after the failing
    ''' call stays open. Setting the ByVal parameters to Nothing clears only local copies, not the
    ''' caller's variables.
    ''' </summary>
    Public Shared Function ExecuteQueryDefClosing(ByVal prmobjTargetQueryDef As Object, _
                                                    ByVal prmobjTargetRecordset As Object) As Boolean
        '*************************************************************************************************
        '* 関　数　名   : ExecuteQueryDefClosing
        '* 機能・目的   : Access Query Defのクロージングを行う
        '* 戻り　値     : True　 - 正常終了
        '* 　　　       : False - 異常終了
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Try

            prmobjTargetRecordset.Close()
            prmobjTargetQueryDef.Close()

            prmobjTargetRecordset = Nothing
            prmobjTargetQueryDef = Nothing

            Return True

        Catch ex As Exception
            Return False

        End Try
    End Function

    Public Shared Function ExecuteDatabaseClosing(ByVal prmobjTargetDatabase As Object, _
                                                    ByVal prmobjTargetQueryDef As Object, _
                                                    ByVal prmobjTargetRecordset As Object) As Boolean
        '*************************************************************************************************
        '* 関　数　名   : ExecuteDatabaseClosing
        '* 機能・目的   : Access Databaseのクロージングを行う
        '* 戻り　値     : True　 - 正常終了
        '* 　　　       : False - 異常終了
        '* 機能説明     : 
        '* 備　考       : 
        '*************************************************************************************************
        Try

            ' The result of the inner call is ignored, so the database is closed even when the
            ' recordset or QueryDef could not be. A Nothing database makes this method return
            ' False.
            Call ExecuteQueryDefClosing(prmobjTargetQueryDef, prmobjTargetRecordset)

            prmobjTargetDatabase.Close()
            prmobjTargetDatabase = Nothing

            Return True

        Catch ex As Exception
            Return False

        End Try
    End Function
#End Region

End Class
