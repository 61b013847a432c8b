Imports System.Reflection

''' <summary>
''' Starts the program's shared state as ZenteviaCommon.Main does, without showing a window: the
''' settings, then the master database through the workspace, as frmWelcome_Load opens it.
''' </summary>
Public Module TestSetup
    Private fblnStarted As Boolean

    Public Sub Start()
        If fblnStarted Then Return
        GetType(ZenteviaCommon).GetMethod("SystemSetting", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
        Dim objEngine As DAO.DBEngine = GetType(ZenteviaCommon).GetField("DAODBEngine_definst", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        ZenteviaCommon.ProobjWS = objEngine.Workspaces.Item(0)
        ZenteviaCommon.ProobjDB = ZenteviaCommon.ProobjWS.OpenDatabase(Common.GetAppPath() & "/" & ZenteviaCommon.ProstrMasterDatabaseFile)
        fblnStarted = True
    End Sub
End Module
