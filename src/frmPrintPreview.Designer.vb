<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPreview
#Region "Windows フォーム デザイナによって生成されたコード "
	 Inherits BrineDor.FormBase

	'フォームが コンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public WithEvents chkSelectAll As System.Windows.Forms.CheckBox
	Public WithEvents lstPath As System.Windows.Forms.ListBox
	Public WithEvents cmdButton_1 As System.Windows.Forms.Button
	Public WithEvents cmdButton_0 As System.Windows.Forms.Button
	Public WithEvents lblTitle As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox
        Me.lstPath = New System.Windows.Forms.ListBox
        Me.cmdButton_1 = New System.Windows.Forms.Button
        Me.cmdButton_0 = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'chkSelectAll
        '
        Me.chkSelectAll.BackColor = System.Drawing.SystemColors.Control
        Me.chkSelectAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSelectAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSelectAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSelectAll.Location = New System.Drawing.Point(18, 364)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSelectAll.Size = New System.Drawing.Size(105, 25)
        Me.chkSelectAll.TabIndex = 9
        Me.chkSelectAll.Text = "Select All"
        '
        'lstPath
        '
        Me.lstPath.BackColor = System.Drawing.SystemColors.Window
        Me.lstPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstPath.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstPath.ItemHeight = 16
        Me.lstPath.Location = New System.Drawing.Point(18, 42)
        Me.lstPath.Name = "lstPath"
        Me.lstPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstPath.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstPath.Size = New System.Drawing.Size(635, 308)
        Me.lstPath.TabIndex = 8
        '
        'cmdButton_1
        '
        Me.cmdButton_1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_1.Location = New System.Drawing.Point(548, 364)
        Me.cmdButton_1.Name = "cmdButton_1"
        Me.cmdButton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_1.Size = New System.Drawing.Size(105, 25)
        Me.cmdButton_1.TabIndex = 6
        Me.cmdButton_1.Text = "Close"
        '
        'cmdButton_0
        '
        Me.cmdButton_0.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_0.Location = New System.Drawing.Point(441, 364)
        Me.cmdButton_0.Name = "cmdButton_0"
        Me.cmdButton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_0.Size = New System.Drawing.Size(105, 25)
        Me.cmdButton_0.TabIndex = 5
        Me.cmdButton_0.Text = "Report Preview"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(22, 14)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(274, 22)
        Me.lblTitle.TabIndex = 7
        Me.lblTitle.Text = "Select a PATH"
        '
        'frmPrintPreview
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(671, 403)
        Me.Controls.Add(Me.chkSelectAll)
        Me.Controls.Add(Me.lstPath)
        Me.Controls.Add(Me.cmdButton_1)
        Me.Controls.Add(Me.cmdButton_0)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(163, 183)
        Me.Name = "frmPrintPreview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "   CALTETIX BrineDor"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
