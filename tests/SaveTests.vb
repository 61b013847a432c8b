Imports System.IO

''' <summary>Data Save, Update a Path and the moves between paths of a saved project.</summary>
Public Class SaveTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    ''' <summary>A new project file, as the first save makes it: a copy of the base database.</summary>
    Public Shared Function NewProjectFile() As String
        ' Setup runs first so that the application path and the base database name are ready.
        TestSetup.Start()
        ' A GUID name keeps each test's file apart; .NPC is the extension that a save appends.
        Dim strFile As String = Path.Combine(Common.GetAppPath(), "PROJECT DATA", Guid.NewGuid().ToString("N") & ".NPC")
        Directory.CreateDirectory(Path.GetDirectoryName(strFile))
        ' The copy holds the base database's tables, so a project can be written to it directly.
        File.Copy(Path.Combine(Common.GetAppPath(), ZenteviaCommon.ProstrBaseDatabaseFile), strFile)
        Return strFile
    End Function

    ''' <summary>
    ''' The query runs on its own connection, one string is returned per row taken from the first
    ''' field, and the database is closed before returning.
    ''' </summary>
    Public Shared Function Rows(ByVal strFile As String, ByVal strSql As String) As List(Of String)
        Dim objDB As DAO.Database = ZenteviaCommon.ProobjWS.OpenDatabase(strFile)
        ' A forward-only recordset is enough because the rows are read once, in order.
        Dim objRS As DAO.Recordset = objDB.OpenRecordset(strSql, DAO.RecordsetTypeEnum.dbOpenForwardOnly)
        Dim result As New List(Of String)
        Do While Not objRS.EOF
            result.Add(objRS.Fields(0).Value.ToString())
            objRS.MoveNext()
        Loop
        objDB.Close()
        Return result
    End Function

    <Fact>
    Public Sub SaveTwoStationPairs_ThenUpdateThePathShown()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        Dim strFile As String = Path.Combine(Common.GetAppPath(), "PROJECT DATA", Guid.NewGuid().ToString("N"))
        frm.txtProjectName.Text = "Coast"
        frm.txtStation_0.Text = "ALPHA" : frm.txtStation_1.Text = "BRAVO"
        Pick(frm.cmbSeries, "iZENTEVIA")
        ' With no project file yet, the save is confirmed first and then asks for the file name.
        Using answers As New MessageBoxAnswers(DialogResult.Yes, strFile)
            frm.cmdButton_3.PerformClick()
            Assert.Contains("ALPHA", answers.Texts(0))
        End Using
        ' The save appends .NPC to the chosen name and makes that the project file.
        Assert.Equal(strFile & ".NPC", ZenteviaCommon.ProstrProjectFile)
        frm.txtStation_0.Text = "CHARLIE" : frm.txtStation_1.Text = "DELTA"
        Using answers As New MessageBoxAnswers(DialogResult.Yes)
            frm.cmdButton_3.PerformClick()
        End Using
        ' The second pair becomes path 2 of the same file.
        Assert.Equal("2", frm.lblPathNo.Text)
        frm.txtStation_1.Text = "ECHO"
        Using answers As New MessageBoxAnswers(DialogResult.Yes)
            ' cmdButton_2 updates the path shown, here path 2, instead of adding a third.
            frm.cmdButton_2.PerformClick()
        End Using
        Assert.Equal({"ALPHA-BRAVO", "CHARLIE-ECHO"}, Rows(ZenteviaCommon.ProstrProjectFile, "SELECT StationA & '-' & StationB FROM T_PATH ORDER BY Path_No"))
        Assert.Equal({"Coast"}, Rows(ZenteviaCommon.ProstrProjectFile, "SELECT Project_Name FROM T_PROJECT"))
        Assert.Equal(2, frm.cmbPath.Items.Count)
    End Sub
    ''' <summary>A first save, by Data Save or on Close, that cannot copy the base database keeps the data for a second try.</summary>
    <Fact>
    Public Sub FirstSaveWithoutTheBaseDatabase_KeepsTheDataForASecondTry()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        Dim objWelcome As frmWelcome = frm.ProobjWelcomeForm
        Dim strBase As String = Path.Combine(Common.GetAppPath(), ZenteviaCommon.ProstrBaseDatabaseFile)
        Dim strFile As String = Path.Combine(Common.GetAppPath(), "PROJECT DATA", Guid.NewGuid().ToString("N"))
        frm.txtProjectName.Text = "Coast"
        frm.txtStation_0.Text = "ALPHA" : frm.txtStation_1.Text = "BRAVO"
        Pick(frm.cmbSeries, "iZENTEVIA")
        ' With the base database moved away, the first save cannot create the project file.
        File.Move(strBase, strBase & ".away")
        Try
            ' Each attempt, first Data Save and then Close, takes Yes, the file name and OK for
            ' its error.
            Using answers As New MessageBoxAnswers(DialogResult.Yes, strFile, DialogResult.OK, DialogResult.Yes, strFile, DialogResult.OK)
                frm.cmdButton_3.PerformClick()
                frm.cmdButton_9.PerformClick()
                ' Four texts are the two confirmations and the two errors; the file-name answers
                ' add none.
                Assert.Equal(4, answers.Texts.Count)
            End Using
        Finally
            ' The base database is restored even if an assertion fails, so later tests can still
            ' copy it.
            File.Move(strBase & ".away", strBase)
        End Try
        ' Both failures leave the window open and no project file set, so nothing typed is lost.
        Assert.True(frm.Visible)
        Assert.Equal("", ZenteviaCommon.ProstrProjectFile)
        Using answers As New MessageBoxAnswers(DialogResult.Yes, strFile)
            ' The second Close succeeds now that the base exists, then returns to Welcome.
            frm.cmdButton_9.PerformClick()
        End Using
        Assert.True(objWelcome.Visible)
        Assert.Equal({"ALPHA-BRAVO"}, Rows(strFile & ".NPC", "SELECT StationA & '-' & StationB FROM T_PATH"))
    End Sub

    <Fact>
    Public Sub SaveOfAStationPairAlreadySaved_AsksToOverwriteThatPath()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectTests.ProjectWithThreePaths())
        ' A new path is given the pair of path 2 and another series.
        frm.cmdButton_1.PerformClick()
        frm.txtStation_0.Text = "CHARLIE" : frm.txtStation_1.Text = "DELTA"
        Pick(frm.cmbSeries, "eZENTEVIA")
        Using answers As New MessageBoxAnswers(DialogResult.Yes)
            frm.cmdButton_3.PerformClick()
            ' The prompt names the existing path, and Yes overwrites it.
            Assert.Contains("No. 2", answers.Texts(0))
        End Using
        ' Only the Series value of path 2 changes, from 7 to 8, and no fourth path is added.
        Assert.Equal({"7", "8", "7"}, Rows(ZenteviaCommon.ProstrProjectFile, "SELECT Series FROM T_PATH ORDER BY Path_No"))
    End Sub

    <Fact>
    Public Sub UpdateToTheStationPairOfAnotherPath_IsRefused()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectTests.ProjectWithThreePaths())
        ' The pair of path 3 is typed over path 1.
        frm.txtStation_0.Text = "ECHO" : frm.txtStation_1.Text = "FOXTROT"
        Using answers As New MessageBoxAnswers(DialogResult.OK)
            frm.cmdButton_2.PerformClick()
            ' The refusal names path 3, and OK only dismisses it.
            Assert.Contains("No. 3", answers.Texts(0))
        End Using
        ' All three paths keep their stations.
        Assert.Equal({"ALPHA", "CHARLIE", "ECHO"}, Rows(ZenteviaCommon.ProstrProjectFile, "SELECT StationA FROM T_PATH ORDER BY Path_No"))
    End Sub
End Class
