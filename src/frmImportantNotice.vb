''' <summary>
''' Help &gt; About of the Welcome window: the system name, its version and the copyright image
''' from the settings.
''' </summary>
Public Class frmImportantNotice
    Inherits FormBase

    Private Shared ReadOnly fstrMyClassName As String = "frmImportantNotice"

    Private Sub frmImportantNotice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblName.Text = ProstrSystemName
            lblVersion.Text = "Version " & ProstrSystemVersion
            ' The image is copied so that the file is not held open while the dialog shows.
            If System.IO.File.Exists(ProstrCopyrightPath) Then
                Using bmp As New System.Drawing.Bitmap(ProstrCopyrightPath)
                    picCopyright.Image = New System.Drawing.Bitmap(bmp)
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "frmImportantNotice_Load", ex.Message, ex)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
