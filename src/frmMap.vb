''' <summary>
''' Map window of frmMicrowave's "Map" buttons: shows the image at ProstrMapFilePath, and the new
''' image whenever the path is set again on an open window.
''' </summary>
Public Class frmMap
    Inherits FormBase

    Private fstrMapFilePath As String = String.Empty

    Public Property ProstrMapFilePath() As String
        Get
            Return fstrMapFilePath
        End Get
        Set(ByVal Value As String)
            fstrMapFilePath = Value
            ' A missing file leaves the window empty rather than failing.
            If picMap.Image IsNot Nothing Then picMap.Image.Dispose()
            picMap.Image = Nothing
            If System.IO.File.Exists(fstrMapFilePath) Then
                Using bmp As New System.Drawing.Bitmap(fstrMapFilePath)
                    picMap.Image = New System.Drawing.Bitmap(bmp)
                End Using
            End If
        End Set
    End Property
End Class
