''' <summary>
''' Base for the tool's windows. On load each window takes the icon at
''' ZenteviaCommon.ProstrIconFilePath1.
''' </summary>
Public Class FormBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True shows the wait cursor, False restores the default arrow.
    ''' </summary>
    Protected Sub ChangeMouseCursor(ByVal prmIsWait As Boolean)

        'True＝ローディング、False＝通常

        If prmIsWait = True Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Else
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If

    End Sub

    Protected Sub ChangeMouseCursor(ByVal prmobjCursor As System.Windows.Forms.Cursor)

        System.Windows.Forms.Cursor.Current = prmobjCursor

    End Sub

    ''' <summary>
    ''' Returns True only when the icon file exists and was assigned; a missing file keeps the
    ''' form's current icon and returns False, while an existing file that is not a valid icon makes
    ''' the Icon constructor throw.
    ''' </summary>
    Private Function ChangeFormIcon() As Boolean

        Dim strIconFilePath As String
        Dim objIcon As System.Drawing.Icon

        ChangeFormIcon = False

        strIconFilePath = BrineDor.ZenteviaCommon.ProstrIconFilePath1

        If System.IO.File.Exists(strIconFilePath) = True Then
            objIcon = New System.Drawing.Icon(strIconFilePath)
            Me.Icon = objIcon
            ChangeFormIcon = True
        End If
    End Function

    Protected Sub New()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The icon result is ignored, so a missing icon file does not stop the form from loading.
    ''' </summary>
    Private Sub Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ChangeFormIcon()
    End Sub
End Class
