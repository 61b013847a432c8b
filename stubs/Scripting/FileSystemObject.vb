' Stand-in for the Scripting.FileSystemObject COM class (Windows scripting runtime, not here), of
' which frmWelcome_Load calls CreateFolder. It is compiled into the program, where Mono's
' CreateObject finds a class by its ProgId.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    ''' <summary>Creates the folder; like the COM method, an existing folder is an error.</summary>
    Public Function CreateFolder(ByVal Path As String) As String
        If System.IO.Directory.Exists(Path) Then Throw New System.IO.IOException("File already exists: " & Path)
        System.IO.Directory.CreateDirectory(Path)
        Return Path
    End Function
End Class
