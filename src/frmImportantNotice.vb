''' <summary>
''' Help &gt; About of the Welcome window: the system name, its version and the copyright image
''' from the settings.
''' </summary>
Public Class frmImportantNotice
    Inherits FormBase

    Private Sub frmImportantNotice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblName.Text = ProstrSystemName
        lblVersion.Text = "Version " & ProstrSystemVersion
        If System.IO.File.Exists(ProstrCopyrightPath) Then
            Using bmp As New System.Drawing.Bitmap(ProstrCopyrightPath)
                picCopyright.Image = New System.Drawing.Bitmap(bmp)
            End Using
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
