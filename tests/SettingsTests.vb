''' <summary>Settings and messages as the program reads them through Common and MessageCommon.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub GetIni_ReadsKeyOfTheFile_AndDefaultOfMissingKey()
        Assert.Equal("ZENTEVIAMAS.NPM", Common.GetIni("system", "masterdb", "x", ZenteviaCommon.ProstrInitialFilePath))
        Assert.Equal("fallback", Common.GetIni("SYSTEM", "NO_SUCH_KEY", "fallback", ZenteviaCommon.ProstrInitialFilePath))
        Assert.Equal("fallback", Common.GetIni("NO_SECTION", "NAME", "fallback", ZenteviaCommon.ProstrInitialFilePath))
    End Sub
End Class
