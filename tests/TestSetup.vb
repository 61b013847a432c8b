Imports System.Reflection
Imports Mono.Data.Sqlite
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
            objWelcome.rdoFile1.Checked = True
            Using answers As New MessageBoxAnswers(strProjectFile)
                objWelcome.btnOK.PerformClick()
            End Using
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
        ' Fonts left to the finalizer thread are freed here, while no window draws: libgdiplus
        ' and fontconfig are not safe to free a font on one thread while another draws.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Public Function CallPrivate(ByVal objTarget As Object, ByVal strName As String, ParamArray args() As Object) As Object
        Dim types As Type() = args.Select(Function(a) a.GetType()).ToArray()
        Dim objMethod As MethodInfo = objTarget.GetType().GetMethod(strName, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, types, Nothing)
        Return objMethod.Invoke(objTarget, args)
    End Function

    ''' <summary>Runs SQL on a database file directly, past the program, to set up its data.</summary>
    Public Sub ExecuteSql(ByVal strFile As String, ByVal strSql As String)
        Using con As New SqliteConnection("Data Source=" & strFile)
            con.Open()
            Using cmd As New SqliteCommand(strSql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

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
''' Answers the program's message boxes and file dialogs in turn, as a user does: a DialogResult
''' presses that button of a message box, a dialog of the program's own is closed with its OK
''' button, a String types that file name into an open or save dialog and presses its Open or
''' Save button. Message texts and own dialogs are kept. Dispose it when the answered step is done.
''' </summary>
Public Class MessageBoxAnswers
    Implements IDisposable

    Private ReadOnly fobjAnswers As New Queue(Of Object)
    Private WithEvents fobjTimer As New Timer With {.Interval = 50}
    Public ReadOnly Texts As New List(Of String)
    Public ReadOnly Dialogs As New List(Of Form)
    ''' <summary>Runs on a dialog of the program's own while it is still shown.</summary>
    Public OnDialog As Action(Of Form)

    Public Sub New(ParamArray answers() As Object)
        For Each answer As Object In answers
            fobjAnswers.Enqueue(answer)
        Next
        fobjTimer.Start()
    End Sub

    Private Shared Function Descendants(ByVal objParent As Control) As IEnumerable(Of Control)
        Dim result As New List(Of Control)
        For Each objChild As Control In objParent.Controls
            result.Add(objChild)
            result.AddRange(Descendants(objChild))
        Next
        Return result
    End Function

    Private Sub fobjTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles fobjTimer.Tick
        For Each objForm As Form In Application.OpenForms
            If Not objForm.Visible OrElse objForm.DialogResult <> DialogResult.None Then Continue For
            If objForm.GetType().Name = "MessageBoxForm" Then
                Dim objText As FieldInfo = objForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Texts.Add(If(objText Is Nothing, objForm.Text, CStr(objText.GetValue(objForm))))
                objForm.DialogResult = If(fobjAnswers.Count > 0 AndAlso TypeOf fobjAnswers.Peek() Is DialogResult, CType(fobjAnswers.Dequeue(), DialogResult), DialogResult.Cancel)
                Return
            ElseIf objForm.Modal AndAlso objForm.AcceptButton IsNot Nothing AndAlso objForm.GetType().Name <> "DialogForm" Then
                ' A dialog of the program's own, such as Help > About: its OK button.
                Texts.Add(objForm.Text)
                Dialogs.Add(objForm)
                If OnDialog IsNot Nothing Then OnDialog(objForm)
                objForm.AcceptButton.PerformClick()
                Return
            ElseIf objForm.GetType().Name = "DialogForm" Then
                Dim controls As IEnumerable(Of Control) = Descendants(objForm)
                Dim objName As ComboBox = controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                objName.Text = CStr(fobjAnswers.Dequeue())
                controls.OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        fobjTimer.Dispose()
    End Sub
End Class
