Imports System.Reflection
Imports System.Collections.Generic

''' <summary>
''' Starts the program's shared state as ZenteviaCommon.Main does, without its message loop, and
''' opens windows the way the Welcome window opens them.
''' </summary>
Public Module TestSetup
    Private fblnStarted As Boolean

    ''' <summary>The settings, as Main reads them before the first window.</summary>
    Public Sub Start()
        If fblnStarted Then Return
        GetType(ZenteviaCommon).GetMethod("SystemSetting", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
        fblnStarted = True
    End Sub

    ''' <summary>Shows the Welcome window (its Load opens the master database) and presses OK.</summary>
    Public Function OpenMainWindow(ByVal strProjectFile As String) As frmMicrowave
        Start()
        Dim objWelcome As New frmWelcome
        objWelcome.Show()
        If strProjectFile Is Nothing Then
            objWelcome.rdoFile2.Checked = True
            objWelcome.btnOK.PerformClick()
        Else
            ' The open dialog's answer, as FileOpenDlg would return it.
            ZenteviaCommon.ProstrProjectFile = strProjectFile
            CallPrivate(objWelcome, "CheckProjectFiles", strProjectFile)
            CallPrivate(objWelcome, "OpenFormMicrowava")
        End If
        Application.DoEvents()
        For Each objForm As Form In Application.OpenForms
            If TypeOf objForm Is frmMicrowave Then Return CType(objForm, frmMicrowave)
        Next
        Throw New InvalidOperationException("The main window did not open.")
    End Function

    ''' <summary>Closes every window the test opened without running the program's exit.</summary>
    Public Sub CloseWindows()
        For Each objForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf objForm Is frmWelcome Then
                objForm.GetType().GetField("fblnIsOkButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(objForm, True)
            End If
            If TypeOf objForm Is frmMicrowave Then CType(objForm, frmMicrowave).lblFlag.Text = "F"
            objForm.Dispose()
        Next
    End Sub

    Public Function CallPrivate(ByVal objTarget As Object, ByVal strName As String, ParamArray args() As Object) As Object
        Dim types As Type() = args.Select(Function(a) a.GetType()).ToArray()
        Dim objMethod As MethodInfo = objTarget.GetType().GetMethod(strName, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, types, Nothing)
        Return objMethod.Invoke(objTarget, args)
    End Function

    ''' <summary>Selects the item whose text is strText, as a user picks it from the list.</summary>
    Public Sub Pick(ByVal objCombo As ComboBox, ByVal strText As String)
        For i As Integer = 0 To objCombo.Items.Count - 1
            If objCombo.GetItemText(objCombo.Items(i)) = strText Then
                objCombo.SelectedIndex = i
                Application.DoEvents()
                Return
            End If
        Next
        Throw New InvalidOperationException(objCombo.Name & " has no item " & strText)
    End Sub
End Module

''' <summary>
''' Answers the program's message boxes in turn, as a user presses their buttons, and keeps their
''' texts. Dispose it when the answered step is done.
''' </summary>
Public Class MessageBoxAnswers
    Implements IDisposable

    Private ReadOnly fobjAnswers As New Queue(Of DialogResult)
    Private WithEvents fobjTimer As New Timer With {.Interval = 50}
    Public ReadOnly Texts As New List(Of String)

    Public Sub New(ParamArray answers() As DialogResult)
        For Each answer As DialogResult In answers
            fobjAnswers.Enqueue(answer)
        Next
        fobjTimer.Start()
    End Sub

    Private Sub fobjTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles fobjTimer.Tick
        For Each objForm As Form In Application.OpenForms
            If objForm.GetType().Name = "MessageBoxForm" AndAlso objForm.Visible AndAlso objForm.DialogResult = DialogResult.None Then
                Dim objText As FieldInfo = objForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Texts.Add(If(objText Is Nothing, objForm.Text, CStr(objText.GetValue(objForm))))
                objForm.DialogResult = If(fobjAnswers.Count > 0, fobjAnswers.Dequeue(), DialogResult.Cancel)
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        fobjTimer.Dispose()
    End Sub
End Class
