''' <summary>
''' Holds file-dialog settings in fields and shows a fresh OpenFileDialog or SaveFileDialog on each
''' call, copying the fields into it just before ShowDialog. Settings can be changed between calls
''' and take effect on the next dialog. Both methods return the chosen full path, or String.Empty
''' when the user closes the dialog without OK. The InitialFile setting is read only by FileSaveDlg,
''' and the CheckFileExists flag becomes OverwritePrompt in the save dialog.
''' </summary>
Public Class DialogWrapperCommon

#Region "フィールド"

    ''' <summary>
    ''' Protected, so derived classes can read and set these directly without the properties; each
    ''' dialog method reads them at call time.
    ''' </summary>
    Protected fstrInitialDirectory As String
    Protected fstrInitialFile As String
    ''' <summary>
    ''' Passed unchanged to the dialog's Filter, so it must follow the "Text|pattern|Text|pattern"
    ''' format or the dialog throws when it is assigned.
    ''' </summary>
    Protected fstrExtensionFilter As String
    ''' <summary>
    ''' FilterIndex is 1-based: the default 1 selects the first text/pattern pair of the filter.
    ''' </summary>
    Protected fintFilterIndex As Integer
    Protected fstrDialogTitle As String
    Protected fblnRestoreDirectory As Boolean
    ''' <summary>
    ''' Shared by both dialogs: it sets CheckFileExists on open but OverwritePrompt on save.
    ''' </summary>
    Protected fblnCheckFileExists As Boolean
    Protected fblnCheckPathExists As Boolean

#End Region

#Region "プロパティ"

    Public Property ProstrInitialDirectory() As String
        Get
            Return Me.fstrInitialDirectory
        End Get
        Set(ByVal Value As String)
            Me.fstrInitialDirectory = Value
        End Set
    End Property

    ''' <summary>
    ''' Used only by FileSaveDlg as the suggested file name; FileOpenDlg ignores it.
    ''' </summary>
    Public Property ProstrInitialFile() As String
        Get
            Return Me.fstrInitialFile
        End Get
        Set(ByVal Value As String)
            Me.fstrInitialFile = Value
        End Set
    End Property

    Public Property ProstrExtensionFilter() As String
        Get
            Return Me.fstrExtensionFilter
        End Get
        Set(ByVal Value As String)
            Me.fstrExtensionFilter = Value
        End Set
    End Property

    Public Property ProintFilterIndex() As Integer
        Get
            Return Me.fintFilterIndex
        End Get
        Set(ByVal Value As Integer)
            Me.fintFilterIndex = Value
        End Set
    End Property

    Public Property ProstrDialogTitle() As String
        Get
            Return Me.fstrDialogTitle
        End Get
        Set(ByVal Value As String)
            Me.fstrDialogTitle = Value
        End Set
    End Property

    Public Property ProblnRestoreDirectory() As Boolean
        Get
            Return Me.fblnRestoreDirectory
        End Get
        Set(ByVal Value As Boolean)
            Me.fblnRestoreDirectory = Value
        End Set
    End Property

    Public Property ProblnCheckFileExists() As Boolean
        Get
            Return Me.fblnCheckFileExists
        End Get
        Set(ByVal Value As Boolean)
            Me.fblnCheckFileExists = Value
        End Set
    End Property

    Public Property ProblnCheckPathExists() As Boolean
        Get
            Return Me.fblnCheckPathExists
        End Get
        Set(ByVal Value As Boolean)
            Me.fblnCheckPathExists = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Defaults: empty texts, first filter selected, and all three checks plus directory restore
    ''' on.
    ''' </summary>
    Public Sub New()

        Me.fstrInitialDirectory = String.Empty
        Me.fstrInitialFile = String.Empty
        Me.fstrExtensionFilter = String.Empty
        Me.fintFilterIndex = 1
        Me.fstrDialogTitle = String.Empty
        Me.fblnRestoreDirectory = True
        Me.fblnCheckFileExists = True
        Me.fblnCheckPathExists = True

    End Sub

    Public Function FileOpenDlg() As String

        Dim objDialog As OpenFileDialog
        Dim strSelectFile As String

        objDialog = New OpenFileDialog()

        objDialog.InitialDirectory = Me.fstrInitialDirectory
        objDialog.Filter = Me.fstrExtensionFilter
        objDialog.FilterIndex = Me.fintFilterIndex
        objDialog.Title = Me.fstrDialogTitle
        objDialog.RestoreDirectory = Me.fblnRestoreDirectory
        objDialog.CheckFileExists = Me.fblnCheckFileExists
        objDialog.CheckPathExists = Me.fblnCheckPathExists

        ' Any result other than OK, such as Cancel, falls to the empty-string branch.
        If objDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strSelectFile = objDialog.FileName
        Else
            strSelectFile = String.Empty
        End If

        Return strSelectFile
    End Function

    Public Function FileSaveDlg() As String

        Dim objDialog As SaveFileDialog
        Dim strSelectFile As String

        objDialog = New SaveFileDialog()

        objDialog.FileName = Me.fstrInitialFile
        objDialog.InitialDirectory = Me.fstrInitialDirectory
        objDialog.Filter = Me.fstrExtensionFilter
        objDialog.FilterIndex = Me.fintFilterIndex
        objDialog.Title = Me.fstrDialogTitle
        objDialog.RestoreDirectory = Me.fblnRestoreDirectory
        ' With the default True, saving to an existing file asks the user before overwriting.
        objDialog.OverwritePrompt = Me.fblnCheckFileExists
        objDialog.CheckPathExists = Me.fblnCheckPathExists

        If objDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strSelectFile = objDialog.FileName
        Else
            strSelectFile = String.Empty
        End If

        Return strSelectFile
    End Function

End Class
