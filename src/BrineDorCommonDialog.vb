' Prepares the settings for a file dialog. The open variant starts in the project folder under the
' application path. Both variants take their title from the DIALOG section of the settings file,
' falling back to Open or Save As.
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic

''' <summary>
''' This class is to handle the Calc Common Dialog
''' </summary>
''' <remarks></remarks>
Public Class BrineDorCommonDialog
    Inherits DialogWrapperCommon

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="prmIsFileOpenDialog">True->OpenDialog,False->SaveAsDialog</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal prmIsFileOpenDialog As Boolean)
        If prmIsFileOpenDialog Then
            'Show OpenDialog
            Dim rstrInitialDirectory As String = Common.GetAppPath()
            ' The separator is added only when the application path lacks a trailing one, so paths
            ' with and without it both get exactly one separator before the project folder.
            If VB.Right(rstrInitialDirectory, 1) = ZenteviaCommon.ProstrPathSign Then
                rstrInitialDirectory = rstrInitialDirectory & ZenteviaCommon.ProstrProjectDir
            Else
                rstrInitialDirectory = rstrInitialDirectory & ZenteviaCommon.ProstrPathSign & ZenteviaCommon.ProstrProjectDir
            End If
            fstrInitialDirectory = rstrInitialDirectory

            Dim rstrComm As String = Common.GetIni("DIALOG", "TITLE901", "Open", ZenteviaCommon.ProstrInitialFilePath)
            fstrDialogTitle = rstrComm
        Else
            Dim rstrComm As String = Common.GetIni("DIALOG", "TITLE902", "Save As", ZenteviaCommon.ProstrInitialFilePath)
            fstrDialogTitle = rstrComm
        End If
    End Sub
End Class
