Imports System.IO

''' <summary>Data Export to CSV and the Report Preview of chosen paths.</summary>
Public Class ExportReportTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    ''' <summary>A window the main window opens with ShowDialog, shown here without blocking.</summary>
    Private Shared Function OpenFrom(Of T As {Form, New})(ByVal frm As frmMicrowave) As T
        Dim objForm As New T
        objForm.GetType().GetProperty("ProfrmMainForm").SetValue(objForm, frm)
        objForm.Show(frm)
        Application.DoEvents()
        Return objForm
    End Function

    <Fact>
    Public Sub DataExport_WritesTitleRowAndOneRowPerChosenPath()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectTests.ProjectWithThreePaths())
        Dim objExport As frmDataExport = OpenFrom(Of frmDataExport)(frm)
        Assert.Equal(3, objExport.lstPath.Items.Count)
        objExport.chkSelectAll.CheckState = CheckState.Checked
        Dim strFile As String = Path.Combine(Common.GetAppPath(), "PROJECT DATA", Guid.NewGuid().ToString("N"))
        Using answers As New MessageBoxAnswers(strFile, DialogResult.OK)
            objExport.cmdButton_0.PerformClick()
            Assert.Equal({MessageCommon.GetMessageString("INF001")}, answers.Texts)
        End Using
        Dim lines As String() = File.ReadAllLines(strFile & ".csv")
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("""Project Name"",""SiteA Name"",""SiteB Name"",""Series""", lines(0))
        Assert.StartsWith("""Three"",""ALPHA"",""BRAVO"",""iZENTEVIA""", lines(1))
        Assert.Contains("""ECHO"",""FOXTROT""", lines(3))
    End Sub

    <Fact>
    Public Sub ReportPreview_ShowsChosenPathsAndTheEditedOne()
        Dim frm As frmMicrowave = OpenMainWindow(ProjectTests.ProjectWithThreePaths())
        frm.txtStation_1.Text = "ZULU"
        Dim objPrint As frmPrintPreview = OpenFrom(Of frmPrintPreview)(frm)
        Assert.StartsWith("*   1  ALPHA", objPrint.lstPath.Items(0).ToString())
        objPrint.lstPath.SetSelected(0, True)
        objPrint.lstPath.SetSelected(2, True)
        Using answers As New MessageBoxAnswers()
            objPrint.cmdButton_0.PerformClick()
            Assert.Empty(answers.Texts)
        End Using
        Dim objPreview As frmOutputPreview = Application.OpenForms.OfType(Of frmOutputPreview).Single()
        Dim strText As String = objPreview.crPreview.Text
        Assert.Contains("A_Station_NameB: ZULU", strText)
        Assert.Contains("B_Station_NameA: ECHO", strText)
        Assert.DoesNotContain("CHARLIE", strText)
    End Sub
End Class
