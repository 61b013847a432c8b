''' <summary>The Welcome window's Help > About and the main window's map buttons.</summary>
Public Class WindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    <Fact>
    Public Sub HelpAbout_ShowsNameVersionAndCopyright()
        ' Only the Welcome window is needed, so settings are started without OpenMainWindow.
        TestSetup.Start()
        Dim objWelcome As New frmWelcome
        objWelcome.Show()
        Dim objNotice As frmImportantNotice
        Dim blnCopyright As Boolean
        Using answers As New MessageBoxAnswers()
            ' OnDialog runs while About is still shown, so the picture is checked before its OK
            ' button closes it.
            answers.OnDialog = Sub(objForm) blnCopyright = CType(objForm, frmImportantNotice).picCopyright.Image IsNot Nothing
            objWelcome.mnuHelpAbout.PerformClick()
            ' The dialog's title is the one text collected, so no message box appeared.
            Assert.Equal({"About BrineDor"}, answers.Texts)
            objNotice = answers.Dialogs.OfType(Of frmImportantNotice).Single()
        End Using
        Assert.Equal("CALTETIX BrineDor", objNotice.lblName.Text)
        Assert.Equal("Version 1.0.0", objNotice.lblVersion.Text)
        Assert.True(blnCopyright)
        ' Pressing OK disposed the dialog and left the Welcome window shown.
        Assert.True(objNotice.IsDisposed)
        Assert.True(objWelcome.Visible)
    End Sub

    <Fact>
    Public Sub MapButtons_OneWindowFollowsTheButtonPressed()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        frm.tabMain.SelectedIndex = 1
        ' The month option picks which climatic map opens.
        frm.OptionMonth_3.Checked = True
        frm.cmdButton_8.PerformClick()
        Dim objMap As frmMap = Application.OpenForms.OfType(Of frmMap).Single()
        Assert.Contains("Climatic Variables", objMap.Text)
        Assert.Equal(ZenteviaCommon.ProstrClimaticVariablesMapPath4, objMap.ProstrMapFilePath)
        Assert.NotNull(objMap.picMap.Image)
        ' The rain-zone button reuses the open map window instead of opening a second one.
        frm.cmdButton_10.PerformClick()
        Assert.Same(objMap, Application.OpenForms.OfType(Of frmMap).Single())
        Assert.Contains("Rain Zone", objMap.Text)
        Assert.Equal(ZenteviaCommon.ProstrRainZoneMapPath1, objMap.ProstrMapFilePath)
    End Sub
End Class
