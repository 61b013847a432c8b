Imports System.IO

''' <summary>Settings and messages as the program reads them through Common and MessageCommon.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub GetIni_ReadsKeyOfTheFile_AndDefaultOfMissingKey()
        ' Section and key match whatever their case, and the third argument comes back when the
        ' key or the section is missing.
        Assert.Equal("ZENTEVIAMAS.NPM", Common.GetIni("system", "masterdb", "x", ZenteviaCommon.ProstrInitialFilePath))
        Assert.Equal("fallback", Common.GetIni("SYSTEM", "NO_SUCH_KEY", "fallback", ZenteviaCommon.ProstrInitialFilePath))
        Assert.Equal("fallback", Common.GetIni("NO_SECTION", "NAME", "fallback", ZenteviaCommon.ProstrInitialFilePath))
    End Sub

    <Fact>
    Public Sub PutIni_CreatesFileSectionAndKey_ThenUpdatesTheKey()
        ' Each test writes a new file under SystemData, so PutIni starts from no file.
        Dim strFile As String = "SystemData\" & Guid.NewGuid().ToString("N") & ".ini"
        Common.PutIni("DIALOG", "TITLE001", "First", strFile)
        Common.PutIni("LOG", "LEVEL", "2", strFile)
        Common.PutIni("dialog", "title001", "Second", strFile)
        Assert.Equal("Second", Common.GetIni("DIALOG", "TITLE001", "", strFile))
        Assert.Equal("2", Common.GetIni("LOG", "LEVEL", "", strFile))
        ' Four lines, two section headers and two keys, show that the lower-case third call
        ' updated the existing key instead of adding one.
        Assert.Equal(4, File.ReadAllLines(strFile.Replace("\", "/")).Length)
    End Sub

    <Fact>
    Public Sub GetIni_CutsALongValueToTheBuffer()
        Dim strFile As String = "SystemData\" & Guid.NewGuid().ToString("N") & ".ini"
        Common.PutIni("MESSAGE", "LONG", New String("x"c, 300), strFile)
        ' A 300-character value reads back as 254 characters.
        Assert.Equal(254, Common.GetIni("MESSAGE", "LONG", "", strFile).Length)
    End Sub

    <Fact>
    Public Sub GetMessageString_FillsParameters_AndTurnsSpecialCharacters()
        Assert.Equal("Enter a value from 0 to 59.99.", MessageCommon.GetMessageString("ERR003", "0", "59.99"))
        ' Parameters fill the message in the order given.
        Assert.Equal("The path from A to B is already saved as Path No. 3. It cannot be saved again.", MessageCommon.GetMessageString("CHK009", "A", "B", " 3"))
        Assert.StartsWith(vbCrLf, MessageCommon.GetMessageString("ERR009"))
        ' In Visual Basic, = treats Nothing and an empty string as equal, so either passes for an
        ' unknown id.
        Assert.True(MessageCommon.GetMessageString("ERR999") = "")
    End Sub
End Class
