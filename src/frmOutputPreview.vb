' Keeps the crPreview control filling the form's whole client area, setting its width and height
' on load and again on every resize.
Imports VB = Microsoft.VisualBasic
Public Class frmOutputPreview
	Inherits BrineDor.FormBase

	Private Sub frmOutputPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.crPreview.Width = Me.ClientSize.Width
		Me.crPreview.Height = Me.ClientSize.Height
	End Sub

	Private Sub frmOutputPreview_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
		Me.crPreview.Width = Me.ClientSize.Width
		Me.crPreview.Height = Me.ClientSize.Height
	End Sub


End Class
