<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmOutputPreview
	Inherits BrineDor.FormBase

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents crPreview As CrystalDecisions.Windows.Forms.CrystalReportViewer

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()

		Me.crPreview = New CrystalDecisions.Windows.Forms.CrystalReportViewer
		Me.SuspendLayout()
		'
		'crPreview
		'
		Me.crPreview.ActiveViewIndex = -1
		Me.crPreview.DisplayGroupTree = False
		Me.crPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.crPreview.Location = New System.Drawing.Point(1, 1)
		Me.crPreview.Name = "crPreview"
		Me.crPreview.ReportSource = Nothing
		Me.crPreview.ShowGroupTreeButton = False
		Me.crPreview.Size = New System.Drawing.Size(395, 265)
		Me.crPreview.TabIndex = 0
		'
		'frmOutputPreview
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.ClientSize = New System.Drawing.Size(390, 266)
		Me.Controls.Add(Me.crPreview)
		Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "frmOutputPreview"
		Me.Text = "CALTETIX BrineDor Report"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

		Me.ResumeLayout(False)

	End Sub
End Class
