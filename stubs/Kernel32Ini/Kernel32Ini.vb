' Stand-in for KERNEL32.DLL's GetPrivateProfileStringA and WritePrivateProfileStringA (a Windows DLL
' can't be loaded here): the two INI-file calls that Common.GetIni and Common.PutIni make.
Imports System.IO
Imports System.Collections.Generic

Public Module KERNEL32

    ''' <summary>A relative name is taken from the current folder; "\" separates folders.</summary>
    Private Function IniPath(ByVal lpFileName As String) As String
        Return Path.GetFullPath(lpFileName.Replace("\"c, Path.DirectorySeparatorChar))
    End Function

    ''' <summary>The index of the line "[section]", or -1.</summary>
    Private Function FindSection(ByVal lines As List(Of String), ByVal lpAppName As String) As Integer
        For i As Integer = 0 To lines.Count - 1
            Dim strLine As String = lines(i).Trim()
            If strLine.StartsWith("[") AndAlso strLine.EndsWith("]") AndAlso
               String.Equals(strLine.Substring(1, strLine.Length - 2).Trim(), lpAppName, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>The index of the line "key=value" inside the section that starts at intSection, or -1.</summary>
    Private Function FindKey(ByVal lines As List(Of String), ByVal intSection As Integer, ByVal lpKeyName As String) As Integer
        For i As Integer = intSection + 1 To lines.Count - 1
            Dim strLine As String = lines(i).Trim()
            If strLine.StartsWith("[") Then Exit For
            Dim intEq As Integer = strLine.IndexOf("="c)
            If intEq > 0 AndAlso String.Equals(strLine.Substring(0, intEq).Trim(), lpKeyName, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    Private Function ReadLines(ByVal strPath As String) As List(Of String)
        If Not File.Exists(strPath) Then Return New List(Of String)
        Return New List(Of String)(File.ReadAllLines(strPath, System.Text.Encoding.Default))
    End Function

    ''' <summary>
    ''' Copies the key's value, or lpDefault when the section or key is missing, into the caller's
    ''' buffer: at most nSize - 1 characters and a terminating null. Returns the characters copied.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByRef lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        If nSize <= 0 Then Return 0
        Dim strValue As String = If(lpDefault, "")
        Dim lines As List(Of String) = ReadLines(IniPath(lpFileName))
        Dim intSection As Integer = FindSection(lines, lpAppName)
        If intSection >= 0 Then
            Dim intKey As Integer = FindKey(lines, intSection, lpKeyName)
            If intKey >= 0 Then
                Dim strLine As String = lines(intKey)
                strValue = strLine.Substring(strLine.IndexOf("="c) + 1).Trim()
            End If
        End If
        If strValue.Length > nSize - 1 Then strValue = strValue.Substring(0, nSize - 1)
        Dim strBuffer As String = If(lpReturnedString, "")
        lpReturnedString = strValue & ChrW(0) & If(strBuffer.Length > strValue.Length + 1, strBuffer.Substring(strValue.Length + 1), "")
        Return strValue.Length
    End Function

    ''' <summary>Writes key=value into the section, creating the file, section or key as needed.</summary>
    Public Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Dim strPath As String = IniPath(lpFileName)
        Dim lines As List(Of String) = ReadLines(strPath)
        Dim intSection As Integer = FindSection(lines, lpAppName)
        If intSection < 0 Then
            lines.Add("[" & lpAppName & "]")
            intSection = lines.Count - 1
        End If
        Dim intKey As Integer = FindKey(lines, intSection, lpKeyName)
        If intKey >= 0 Then
            lines(intKey) = lpKeyName & "=" & lpString
        Else
            Dim intEnd As Integer = intSection + 1
            While intEnd < lines.Count AndAlso Not lines(intEnd).Trim().StartsWith("[")
                intEnd += 1
            End While
            lines.Insert(intEnd, lpKeyName & "=" & lpString)
        End If
        File.WriteAllLines(strPath, lines, System.Text.Encoding.Default)
        Return 1
    End Function
End Module
