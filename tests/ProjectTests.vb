''' <summary>Opening a saved project from the Welcome window, moving between its paths, removing one, closing.</summary>
Public Class ProjectTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    ''' <summary>A project with the paths ALPHA-BRAVO, CHARLIE-DELTA and ECHO-FOXTROT, saved through the main window.</summary>
    Public Shared Function ProjectWithThreePaths() As String
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        ' Setting a project file before the first save skips the file-name prompt that a save with
        ' no file raises, so a single Yes answers each save.
        ZenteviaCommon.ProstrProjectFile = SaveTests.NewProjectFile()
        frm.txtProjectName.Text = "Three"
        For Each pair As String() In {New String() {"ALPHA", "BRAVO"}, New String() {"CHARLIE", "DELTA"}, New String() {"ECHO", "FOXTROT"}}
            frm.txtStation_0.Text = pair(0) : frm.txtStation_1.Text = pair(1)
            Pick(frm.cmbSeries, "iZENTEVIA")
            Using answers As New MessageBoxAnswers(DialogResult.Yes)
                frm.cmdButton_3.PerformClick()
            End Using
        Next
        ' The file name is read before the windows close and is returned so that tests can reopen
        ' the project.
        Dim strFile As String = ZenteviaCommon.ProstrProjectFile
        TestSetup.CloseWindows()
        Return strFile
    End Function

    <Fact>
    Public Sub OpenProject_MovesBetweenPaths()
        Dim strFile As String = ProjectWithThreePaths()
        Dim frm As frmMicrowave = OpenMainWindow(strFile)
        ' An opened project shows path 1 and the project name, and it lists all three paths.
        Assert.Equal("1", frm.lblPathNo.Text)
        Assert.Equal("ALPHA", frm.txtStation_0.Text)
        Assert.Equal("Three", frm.txtProjectName.Text)
        Assert.Equal(3, frm.cmbPath.Items.Count)
        ' cmdButton_5 steps to the next path, and choosing index 2 in cmbPath jumps to path 3.
        frm.cmdButton_5.PerformClick()
        Assert.Equal("CHARLIE", frm.txtStation_0.Text)
        frm.cmbPath.SelectedIndex = 2
        Assert.Equal("ECHO", frm.txtStation_0.Text)
        ' cmdButton_4 steps back from path 3 to path 2.
        frm.cmdButton_4.PerformClick()
        Assert.Equal("2", frm.lblPathNo.Text)
        ' cmdButton_1 starts a new path, which has no number yet.
        frm.cmdButton_1.PerformClick()
        Assert.Equal("NEW", frm.lblPathNo.Text)
    End Sub

    <Fact>
    Public Sub OpenAfterAFileThatFailed_OpensTheProject()
        Dim strFile As String = ProjectWithThreePaths()
        Dim strBroken As String = SaveTests.NewProjectFile()
        IO.File.WriteAllText(strBroken, "not a project")
        Dim objWelcome As New frmWelcome
        objWelcome.Show()
        ' rdoFile1 selects opening from a file, so btnOK asks for a file name.
        objWelcome.rdoFile1.Checked = True
        ' The answers are taken in order: the broken file, OK for its error, then the real project
        ' on the second try.
        Using answers As New MessageBoxAnswers(strBroken, DialogResult.OK, strFile)
            objWelcome.btnOK.PerformClick()
            Assert.Equal({MessageCommon.GetMessageString("ERR002")}, answers.Texts)
            ' The failed attempt must not stop a second open from working.
            objWelcome.btnOK.PerformClick()
        End Using
        Assert.Equal("ALPHA", Application.OpenForms.OfType(Of frmMicrowave).Single().txtStation_0.Text)
    End Sub

    <Fact>
    Public Sub PathSavedWithNoPathLengthOption_Opens()
        Dim strFile As String = ProjectWithThreePaths()
        ' The Coordinates value of path 2 is cleared, as it would be for a path saved without a
        ' path length option.
        TestSetup.ExecuteSql(strFile, "UPDATE T_PATH SET Coordinates = NULL WHERE Path_No = 2")
        Dim frm As frmMicrowave = OpenMainWindow(strFile)
        Using answers As New MessageBoxAnswers()
            ' Moving to that path raises no message.
            frm.cmdButton_5.PerformClick()
            Assert.Empty(answers.Texts)
        End Using
        Assert.Equal("iZENTEVIA", frm.cmbSeries.Text)
        ' The path still loads its series and leaves both length options unchecked.
        Assert.False(frm.optLength_0.Checked OrElse frm.optLength_1.Checked)
    End Sub

    <Fact>
    Public Sub MoveWithUnsavedChanges_AsksToSaveFirst()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectWithThreePaths())
        frm.txtStation_1.Text = "ZULU"
        ' Both prompts of the move are answered Yes, so the edit is saved before path 2 is shown.
        Using answers As New MessageBoxAnswers(DialogResult.Yes, DialogResult.Yes)
            frm.cmdButton_5.PerformClick()
            Assert.Contains("next record", String.Join(" ", answers.Texts))
        End Using
        Assert.Equal("CHARLIE", frm.txtStation_0.Text)
        ' Path 1 was stored with the edited station B.
        Assert.Contains("ALPHA-ZULU", SaveTests.Rows(ZenteviaCommon.ProstrProjectFile, "SELECT StationA & '-' & StationB FROM T_PATH"))
    End Sub

    <Fact>
    Public Sub OlderProjectFile_GetsTotalAnnual3()
        Dim strFile As String = SaveTests.NewProjectFile()
        ' Dropping both columns makes a file in the form of an older project.
        ExecuteSql(strFile, "ALTER TABLE T_PATH DROP COLUMN TOTAL_Annual_3; ALTER TABLE W_PRINT3 DROP COLUMN ""3_TOTAL_Annual_3""")
        OpenMainWindow(strFile)
        ' The query reads TOTAL_Annual_3 back, so opening must have restored the column; the
        ' result is empty because a new file holds no paths.
        Assert.Empty(SaveTests.Rows(strFile, "SELECT TOTAL_Annual_3 FROM T_PATH"))
    End Sub

    <Fact>
    Public Sub RemovePath_AfterConfirmation()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectWithThreePaths())
        ' The removal acts on the path shown, here path 2.
        frm.cmdButton_5.PerformClick()
        Using answers As New MessageBoxAnswers(DialogResult.Yes)
            frm.cmdButton_6.PerformClick()
        End Using
        ' Paths 1 and 3 remain in their order, and the path list shrinks to match.
        Assert.Equal({"ALPHA", "ECHO"}, SaveTests.Rows(ZenteviaCommon.ProstrProjectFile, "SELECT StationA FROM T_PATH ORDER BY Path_No"))
        Assert.Equal(2, frm.cmbPath.Items.Count)
    End Sub

    <Fact>
    Public Sub RemoveOfAPathWhoseStationsChanged_IsRefused()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectWithThreePaths())
        ' Station B differs from what is stored, so removal is refused.
        frm.txtStation_1.Text = "ZULU"
        Using answers As New MessageBoxAnswers(DialogResult.OK)
            frm.cmdButton_6.PerformClick()
            ' The message names the pair as it is on screen, ZULU, together with the path number.
            Assert.EndsWith(vbCrLf & "SiteA : ALPHA" & vbCrLf & "SiteB : ZULU" & vbCrLf & "Path No : 1", answers.Texts(0))
        End Using
        ' No row is deleted.
        Assert.Equal(3, SaveTests.Rows(ZenteviaCommon.ProstrProjectFile, "SELECT StationA FROM T_PATH").Count)
    End Sub

    <Fact>
    Public Sub CloseWithUnsavedChanges_AsksThenReturnsToWelcome()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectWithThreePaths())
        frm.txtStation_1.Text = "ZULU"
        Dim objWelcome As frmWelcome = frm.ProobjWelcomeForm
        ' Answering No to the single prompt closes without saving.
        Using answers As New MessageBoxAnswers(DialogResult.No)
            frm.cmdButton_9.PerformClick()
            Assert.Single(answers.Texts)
        End Using
        ' The main window is gone or hidden, and the Welcome window is shown again.
        Assert.True(frm.IsDisposed OrElse Not frm.Visible)
        Assert.True(objWelcome.Visible)
        ' The stored path keeps BRAVO, not the unsaved ZULU.
        Assert.Contains("ALPHA-BRAVO", SaveTests.Rows(ZenteviaCommon.ProstrProjectFile, "SELECT StationA & '-' & StationB FROM T_PATH"))
    End Sub
End Class
