Imports System.IO

''' <summary>Data Export to CSV and the Report Preview of chosen paths.</summary>
Public Class ExportReportTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes each test class instance after its test, so every window a test opened is
    ''' closed before the next test starts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    ''' <summary>A window the main window opens with ShowDialog, shown here without blocking.</summary>
    Private Shared Function OpenFrom(Of T As {Form, New})(ByVal frm As frmMicrowave) As T
        Dim objForm As New T
        ' The opened form reads the main window through its ProfrmMainForm property, which is set
        ' by reflection here; without it the form would have no main window to take paths or data
        ' from.
        objForm.GetType().GetProperty("ProfrmMainForm").SetValue(objForm, frm)
        ' Show with the main window as owner keeps the form non-modal, so the test can work its
        ' controls directly instead of blocking as ShowDialog would.
        objForm.Show(frm)
        ' Pending window messages are processed before the caller inspects the form's controls.
        Application.DoEvents()
        Return objForm
    End Function

    <Fact>
    Public Sub DataExport_WritesTitleRowAndOneRowPerChosenPath()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectTests.ProjectWithThreePaths())
        Dim objExport As frmDataExport = OpenFrom(Of frmDataExport)(frm)
        Assert.Equal(3, objExport.lstPath.Items.Count)
        objExport.chkSelectAll.CheckState = CheckState.Checked
        ' The name carries no extension; the export adds ".csv", as the read below shows.
        Dim strFile As String = Path.Combine(Common.GetAppPath(), "PROJECT DATA", Guid.NewGuid().ToString("N"))
        ' The answers are taken in order: the file name for the save prompt, then OK for the
        ' message that follows.
        Using answers As New MessageBoxAnswers(strFile, DialogResult.OK)
            objExport.cmdButton_0.PerformClick()
            ' Exactly one message box appears, and its text is the INF001 message.
            Assert.Equal({MessageCommon.GetMessageString("INF001")}, answers.Texts)
        End Using
        Dim lines As String() = File.ReadAllLines(strFile & ".csv")
        ' Four lines are one title row plus one row for each of the three paths chosen by Select
        ' All.
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("""Project Name"",""SiteA Name"",""SiteB Name"",""Series""", lines(0))
        Assert.StartsWith("""Three"",""ALPHA"",""BRAVO"",""iZENTEVIA""", lines(1))
        ' lines(3) is the third path, so the rows keep path order.
        Assert.Contains("""ECHO"",""FOXTROT""", lines(3))
    End Sub

    <Fact>
    Public Sub ReportPreview_ShowsChosenPathsAndTheEditedOne()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectTests.ProjectWithThreePaths())
        ' A new path with the station pair of path 3 is saved and the save is confirmed, which
        ' overwrites path 3 with the 14MHz link values.
        frm.cmdButton_1.PerformClick()
        CalculationTests.FillLink(frm, "14MHz")
        frm.txtStation_0.Text = "ECHO" : frm.txtStation_1.Text = "FOXTROT"
        Using answers As New MessageBoxAnswers(DialogResult.Yes)
            frm.cmdButton_3.PerformClick()
        End Using
        ' After returning to path 1, station B is edited but not saved, so the report must use
        ' what is on screen.
        frm.cmbPath.SelectedIndex = 0
        frm.txtStation_1.Text = "ZULU"
        Dim objPrint As frmPrintPreview = OpenFrom(Of frmPrintPreview)(frm)
        ' The first entry is starred and belongs to path 1, the path being edited.
        Assert.StartsWith("*   1  ALPHA", objPrint.lstPath.Items(0).ToString())
        objPrint.lstPath.SetSelected(0, True)
        ' Items 0 and 2 are chosen, which leaves out CHARLIE-DELTA.
        objPrint.lstPath.SetSelected(2, True)
        Using answers As New MessageBoxAnswers()
            objPrint.cmdButton_0.PerformClick()
            Assert.Empty(answers.Texts)
        End Using
        Dim objPreview As frmOutputPreview = Application.OpenForms.OfType(Of frmOutputPreview).Single()
        Dim strText As String = objPreview.crPreview.Text
        ' The A_ fields hold the first chosen path and show the unsaved ZULU.
        Assert.Contains("A_Station_NameB: ZULU", strText)
        ' The B_ fields hold the second chosen path, which is path 3 as overwritten above.
        Assert.Contains("B_Station_NameA: ECHO", strText)
        Assert.DoesNotContain("CHARLIE", strText)
        ' The trailing newline makes the check match 104 exactly, so a value such as 1040 would
        ' not pass.
        Assert.Contains("B_Mult_ITU_Worst_2: 104" & Environment.NewLine, strText)
    End Sub
    <Fact>
    Public Sub ReportPreview_OfTheOnlyPathWithItsStationsCleared_ListsNothing()
        Dim strFile As String = ProjectTests.ProjectWithThreePaths()
        ' Only path 1 is left in the file.
        TestSetup.ExecuteSql(strFile, "DELETE FROM T_PATH WHERE Path_No <> 1")
        Dim frm As frmMicrowave = OpenMainWindow(strFile)
        frm.txtStation_0.Text = "" : frm.txtStation_1.Text = ""
        Using answers As New MessageBoxAnswers()
            ' Opening the window shows no message even though the only path has blank stations.
            Dim objPrint As frmPrintPreview = OpenFrom(Of frmPrintPreview)(frm)
            Assert.Empty(answers.Texts)
            ' With nothing to list, the print button stays disabled.
            Assert.False(objPrint.cmdButton_0.Enabled)
        End Using
    End Sub

    ''' <summary>Selected paths fill W_PRINT1 to W_PRINT5 in turn, five to a row.</summary>
    <Fact>
    Public Sub ReportSlots_FiveTablesToARow()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        Dim strFile As String = SaveTests.NewProjectFile()
        ZenteviaCommon.ProstrProjectFile = strFile
        frm.txtProjectName.Text = "Seven"
        ' Seven paths, A1-B1 to A7-B7, are saved in turn and each save is confirmed.
        For i As Integer = 1 To 7
            frm.txtStation_0.Text = "A" & i : frm.txtStation_1.Text = "B" & i
            Pick(frm.cmbSeries, "iZENTEVIA")
            Using answers As New MessageBoxAnswers(DialogResult.Yes)
                frm.cmdButton_3.PerformClick()
            End Using
        Next
        Dim objPrint As frmPrintPreview = OpenFrom(Of frmPrintPreview)(frm)
        Using answers As New MessageBoxAnswers()
            ' Clicking with no path selected shows no message and, as the next check shows, opens
            ' no preview.
            objPrint.cmdButton_0.PerformClick()
            Assert.Empty(answers.Texts)
        End Using
        Assert.Empty(Application.OpenForms.OfType(Of frmOutputPreview))
        objPrint.chkSelectAll.CheckState = CheckState.Checked
        objPrint.cmdButton_0.PerformClick()
        ' Path i goes to table ((i-1) Mod 5)+1 in row ((i-1) \ 5)+1, so path 6 lands in row 2 of
        ' W_PRINT1 and path 7 in row 2 of W_PRINT2.
        Assert.Equal({"1:A1", "2:A6"}, SaveTests.Rows(strFile, "SELECT ID & ':' & [1_Station_NameA] FROM W_PRINT1 ORDER BY ID"))
        Assert.Equal({"1:A2", "2:A7"}, SaveTests.Rows(strFile, "SELECT ID & ':' & [2_Station_NameA] FROM W_PRINT2 ORDER BY ID"))
        ' Path 5 fills W_PRINT5 alone, because only seven paths were saved.
        Assert.Equal({"1:A5"}, SaveTests.Rows(strFile, "SELECT ID & ':' & [5_Station_NameA] FROM W_PRINT5 ORDER BY ID"))
        ' Every row written carries the project name, one row per table row.
        Assert.Equal({"Seven", "Seven"}, SaveTests.Rows(strFile, "SELECT Project_Name FROM W_PRINT1"))
    End Sub
End Class
