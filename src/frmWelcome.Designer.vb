Partial Class frmWelcome
#Region " Windows フォーム デザイナで生成されたコード "

	Public Sub New()
		MyBase.New()

		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
	Friend WithEvents mnuHelpAbout As System.Windows.Forms.MenuItem
	Friend WithEvents grpMain As System.Windows.Forms.GroupBox
	Friend WithEvents rdoFile1 As System.Windows.Forms.RadioButton
	Friend WithEvents rdoFile2 As System.Windows.Forms.RadioButton
	Friend WithEvents btnOK As System.Windows.Forms.Button
	Friend WithEvents btnExit As System.Windows.Forms.Button
	Friend WithEvents picLogo1 As System.Windows.Forms.PictureBox
	Friend WithEvents lbl_Title As System.Windows.Forms.Label
	Friend WithEvents picLogo2 As System.Windows.Forms.PictureBox

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
		Me.mnuHelp = New System.Windows.Forms.MenuItem
		Me.mnuHelpAbout = New System.Windows.Forms.MenuItem
		Me.grpMain = New System.Windows.Forms.GroupBox
		Me.picLogo2 = New System.Windows.Forms.PictureBox
		Me.picLogo1 = New System.Windows.Forms.PictureBox
		Me.btnExit = New System.Windows.Forms.Button
		Me.btnOK = New System.Windows.Forms.Button
		Me.rdoFile2 = New System.Windows.Forms.RadioButton
		Me.rdoFile1 = New System.Windows.Forms.RadioButton
		Me.lbl_Title = New System.Windows.Forms.Label
		Me.grpMain.SuspendLayout()
		CType(Me.picLogo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picLogo1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp})
		'
		'mnuHelp
		'
		Me.mnuHelp.Index = 0
		Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpAbout})
		Me.mnuHelp.Text = "Help(&H)"
		'
		'mnuHelpAbout
		'
		Me.mnuHelpAbout.Index = 0
		Me.mnuHelpAbout.Text = "About BrineDor(&A)"
		'
		'grpMain
		'
		Me.grpMain.Controls.Add(Me.picLogo2)
		Me.grpMain.Controls.Add(Me.picLogo1)
		Me.grpMain.Controls.Add(Me.btnExit)
		Me.grpMain.Controls.Add(Me.btnOK)
		Me.grpMain.Controls.Add(Me.rdoFile2)
		Me.grpMain.Controls.Add(Me.rdoFile1)
		Me.grpMain.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.grpMain.Location = New System.Drawing.Point(8, 10)
		Me.grpMain.Name = "grpMain"
		Me.grpMain.Size = New System.Drawing.Size(506, 184)
		Me.grpMain.TabIndex = 0
		Me.grpMain.TabStop = False
		Me.grpMain.Text = "Welcome to CALTETIX BrineDor"
		'
		'picLogo2
		'
		Me.picLogo2.Location = New System.Drawing.Point(328, 24)
		Me.picLogo2.Name = "picLogo2"
		Me.picLogo2.Size = New System.Drawing.Size(18, 4)
		Me.picLogo2.TabIndex = 5
		Me.picLogo2.TabStop = False
		'
		'picLogo1
		'
		Me.picLogo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.picLogo1.Location = New System.Drawing.Point(322, 18)
		Me.picLogo1.Name = "picLogo1"
		Me.picLogo1.Size = New System.Drawing.Size(176, 158)
		Me.picLogo1.TabIndex = 4
		Me.picLogo1.TabStop = False
		'
		'btnExit
		'
		Me.btnExit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnExit.Location = New System.Drawing.Point(166, 140)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.Size = New System.Drawing.Size(140, 22)
		Me.btnExit.TabIndex = 3
		Me.btnExit.Text = "Exit"
		'
		'btnOK
		'
		Me.btnOK.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnOK.Location = New System.Drawing.Point(22, 140)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(140, 22)
		Me.btnOK.TabIndex = 2
		Me.btnOK.Text = "OK"
		'
		'rdoFile2
		'
		Me.rdoFile2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.rdoFile2.Location = New System.Drawing.Point(48, 92)
		Me.rdoFile2.Name = "rdoFile2"
		Me.rdoFile2.Size = New System.Drawing.Size(208, 20)
		Me.rdoFile2.TabIndex = 1
		Me.rdoFile2.Text = "Create a new project"
		'
		'rdoFile1
		'
		Me.rdoFile1.Checked = True
		Me.rdoFile1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.rdoFile1.Location = New System.Drawing.Point(48, 52)
		Me.rdoFile1.Name = "rdoFile1"
		Me.rdoFile1.Size = New System.Drawing.Size(208, 20)
		Me.rdoFile1.TabIndex = 0
		Me.rdoFile1.TabStop = True
		Me.rdoFile1.Text = "Open an existing project"
		'
		'lbl_Title
		'
		Me.lbl_Title.AutoSize = True
		Me.lbl_Title.ForeColor = System.Drawing.Color.Red
		Me.lbl_Title.Location = New System.Drawing.Point(467, -4)
		Me.lbl_Title.Name = "lbl_Title"
		Me.lbl_Title.Size = New System.Drawing.Size(42, 18)
		Me.lbl_Title.TabIndex = 1
		Me.lbl_Title.Text = "Win7"
		'
		'frmWelcome
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(8, 17)
		Me.ClientSize = New System.Drawing.Size(524, 199)
		Me.Controls.Add(Me.lbl_Title)
		Me.Controls.Add(Me.grpMain)
		Me.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Menu = Me.MainMenu1
		Me.Name = "frmWelcome"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "   CALTETIX BrineDor"
		Me.grpMain.ResumeLayout(False)
		CType(Me.picLogo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picLogo1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

#End Region
End Class
