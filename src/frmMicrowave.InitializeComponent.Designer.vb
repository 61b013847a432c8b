Partial Class frmMicrowave
	Inherits FormBase

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmbPath = New System.Windows.Forms.ComboBox
		Me.txtProjectName = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblProjectName = New System.Windows.Forms.Label
		Me.lblFlag = New System.Windows.Forms.Label
		Me.tabMain = New System.Windows.Forms.TabControl
		Me.tabMain_TabPage0 = New System.Windows.Forms.TabPage
		Me.fraBigFrame_0 = New System.Windows.Forms.GroupBox
		Me.txtStation_0 = New System.Windows.Forms.TextBox
		Me.txtStation_1 = New System.Windows.Forms.TextBox
		Me.lblHead_0 = New System.Windows.Forms.Label
		Me.lblHead_1 = New System.Windows.Forms.Label
		Me.lblHead_2 = New System.Windows.Forms.Label
		Me.fraBigFrame_1 = New System.Windows.Forms.GroupBox
		Me.cmbSeries = New System.Windows.Forms.ComboBox
		Me.cmbRF = New System.Windows.Forms.ComboBox
		Me.cmbCapacity = New System.Windows.Forms.ComboBox
		Me.cmbModulation = New System.Windows.Forms.ComboBox
		Me.cmbMode = New System.Windows.Forms.ComboBox
		Me.lblHead_3 = New System.Windows.Forms.Label
		Me.lblHead_4 = New System.Windows.Forms.Label
		Me.lblHead_5 = New System.Windows.Forms.Label
		Me.lblHead_6 = New System.Windows.Forms.Label
		Me.lblHead_7 = New System.Windows.Forms.Label
		Me.fraBigFrame_3 = New System.Windows.Forms.GroupBox
		Me.txtLength = New System.Windows.Forms.TextBox
		Me.lblHead_60 = New System.Windows.Forms.Label
		Me.lblHead_11 = New System.Windows.Forms.Label
		Me.fraBigFrame_2 = New System.Windows.Forms.GroupBox
		Me.txtLongitude_1 = New System.Windows.Forms.TextBox
		Me.txtLatitude_1 = New System.Windows.Forms.TextBox
		Me.txtLatitude_4 = New System.Windows.Forms.TextBox
		Me.txtLongitude_0 = New System.Windows.Forms.TextBox
		Me.txtLongitude_4 = New System.Windows.Forms.TextBox
		Me.txtLongitude_3 = New System.Windows.Forms.TextBox
		Me.cmbLatitude_1 = New System.Windows.Forms.ComboBox
		Me.cmbLongitude_1 = New System.Windows.Forms.ComboBox
		Me.cmbLatitude_0 = New System.Windows.Forms.ComboBox
		Me.cmbLongitude_0 = New System.Windows.Forms.ComboBox
		Me.txtLatitude_5 = New System.Windows.Forms.TextBox
		Me.txtLongitude_5 = New System.Windows.Forms.TextBox
		Me.txtLatitude_2 = New System.Windows.Forms.TextBox
		Me.txtLongitude_2 = New System.Windows.Forms.TextBox
		Me.fraLatitude = New System.Windows.Forms.Panel
		Me.optLatitude_2 = New System.Windows.Forms.RadioButton
		Me.optLatitude_1 = New System.Windows.Forms.RadioButton
		Me.optLatitude_0 = New System.Windows.Forms.RadioButton
		Me.optLength_1 = New System.Windows.Forms.RadioButton
		Me.optLength_0 = New System.Windows.Forms.RadioButton
		Me.txtLatitude_0 = New System.Windows.Forms.TextBox
		Me.txtLatitude_3 = New System.Windows.Forms.TextBox
		Me.lblHead_20 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.lblHead_8 = New System.Windows.Forms.Label
		Me.lblHead_9 = New System.Windows.Forms.Label
		Me.lblHead_10 = New System.Windows.Forms.Label
		Me.tabMain_TabPage1 = New System.Windows.Forms.TabPage
		Me.fraBigFrame_4 = New System.Windows.Forms.GroupBox
		Me.fraOpt_4 = New System.Windows.Forms.GroupBox
		Me.optAria_2 = New System.Windows.Forms.RadioButton
		Me.optAria_0 = New System.Windows.Forms.RadioButton
		Me.optAria_1 = New System.Windows.Forms.RadioButton
		Me.fraOpt_3 = New System.Windows.Forms.GroupBox
		Me.optType_1 = New System.Windows.Forms.RadioButton
		Me.optType_0 = New System.Windows.Forms.RadioButton
		Me.optType_2 = New System.Windows.Forms.RadioButton
		Me.fraOpt_2 = New System.Windows.Forms.GroupBox
		Me.optSize_2 = New System.Windows.Forms.RadioButton
		Me.optSize_0 = New System.Windows.Forms.RadioButton
		Me.optSize_1 = New System.Windows.Forms.RadioButton
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.fraBigFrame_5 = New System.Windows.Forms.GroupBox
		Me.cmdButton_8 = New System.Windows.Forms.Button
		Me.txtFraction = New System.Windows.Forms.TextBox
		Me.txtValues = New System.Windows.Forms.TextBox
		Me.FrameMonth = New System.Windows.Forms.GroupBox
		Me.OptionMonth_3 = New System.Windows.Forms.RadioButton
		Me.OptionMonth_2 = New System.Windows.Forms.RadioButton
		Me.OptionMonth_1 = New System.Windows.Forms.RadioButton
		Me.OptionMonth_0 = New System.Windows.Forms.RadioButton
		Me.lblHead_16 = New System.Windows.Forms.Label
		Me.lblHead_15 = New System.Windows.Forms.Label
		Me.lblHead_14 = New System.Windows.Forms.Label
		Me.lblHead_13 = New System.Windows.Forms.Label
		Me.lblHead_12 = New System.Windows.Forms.Label
		Me.fraBigFrame_6 = New System.Windows.Forms.GroupBox
		Me.cmbZone = New System.Windows.Forms.ComboBox
		Me.FraRainZone = New System.Windows.Forms.Panel
		Me.optRainZone_1 = New System.Windows.Forms.RadioButton
		Me.optRainZone_0 = New System.Windows.Forms.RadioButton
		Me.cmdButton_10 = New System.Windows.Forms.Button
		Me.txtIntensity = New System.Windows.Forms.TextBox
		Me.lblHead_19 = New System.Windows.Forms.Label
		Me.lblHead_18 = New System.Windows.Forms.Label
		Me.lblHead_17 = New System.Windows.Forms.Label
		Me.tabMain_TabPage2 = New System.Windows.Forms.TabPage
		Me.fraBigFrame_7 = New System.Windows.Forms.GroupBox
		Me.txtSiteA_0 = New System.Windows.Forms.TextBox
		Me.txtSiteB_0 = New System.Windows.Forms.TextBox
		Me.txtSiteB_2 = New System.Windows.Forms.TextBox
		Me.txtSiteA_2 = New System.Windows.Forms.TextBox
		Me.txtSiteB_1 = New System.Windows.Forms.TextBox
		Me.txtSiteA_1 = New System.Windows.Forms.TextBox
		Me.Label4_1 = New System.Windows.Forms.Label
		Me.Label3_1 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4_0 = New System.Windows.Forms.Label
		Me.Label3_0 = New System.Windows.Forms.Label
		Me.lblHead_25 = New System.Windows.Forms.Label
		Me.lblHead_24 = New System.Windows.Forms.Label
		Me.lblHead_23 = New System.Windows.Forms.Label
		Me.lblHead_22 = New System.Windows.Forms.Label
		Me.lblHead_21 = New System.Windows.Forms.Label
		Me.fraBigFrame_8 = New System.Windows.Forms.GroupBox
		Me.cmbSiteB_1 = New System.Windows.Forms.ComboBox
		Me.cmbSiteB_0 = New System.Windows.Forms.ComboBox
		Me.cmbSiteA_1 = New System.Windows.Forms.ComboBox
		Me.cmbSiteA_0 = New System.Windows.Forms.ComboBox
		Me.txtSiteA_4 = New System.Windows.Forms.TextBox
		Me.txtSiteB_4 = New System.Windows.Forms.TextBox
		Me.txtSiteA_3 = New System.Windows.Forms.TextBox
		Me.txtSiteB_3 = New System.Windows.Forms.TextBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.lblHead_29 = New System.Windows.Forms.Label
		Me.lblHead_28 = New System.Windows.Forms.Label
		Me.lblHead_27 = New System.Windows.Forms.Label
		Me.lblHead_26 = New System.Windows.Forms.Label
		Me.fraBigFrame_16 = New System.Windows.Forms.GroupBox
		Me.txtXPIC = New System.Windows.Forms.TextBox
		Me.fraOpt_1 = New System.Windows.Forms.GroupBox
		Me.optCrossPol_1 = New System.Windows.Forms.RadioButton
		Me.optCrossPol_0 = New System.Windows.Forms.RadioButton
		Me.Label17 = New System.Windows.Forms.Label
		Me.txtCrossPol = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.fraBigFrame_9 = New System.Windows.Forms.GroupBox
		Me.optPolarization_0 = New System.Windows.Forms.RadioButton
		Me.optPolarization_1 = New System.Windows.Forms.RadioButton
		Me.lblPolarization_30 = New System.Windows.Forms.Label
		Me.tabMain_TabPage3 = New System.Windows.Forms.TabPage
		Me.fraBigFrame_11 = New System.Windows.Forms.GroupBox
		Me.txtSpan_Att = New System.Windows.Forms.TextBox
		Me.lblHead_35 = New System.Windows.Forms.Label
		Me.lblHead_33 = New System.Windows.Forms.Label
		Me.fraBigFrame_10 = New System.Windows.Forms.GroupBox
		Me.txtSystemGain = New System.Windows.Forms.TextBox
		Me.fraOpt_6 = New System.Windows.Forms.GroupBox
		Me.optRX_0 = New System.Windows.Forms.RadioButton
		Me.optRX_1 = New System.Windows.Forms.RadioButton
		Me.txtRX = New System.Windows.Forms.TextBox
		Me.fraOpt_5 = New System.Windows.Forms.GroupBox
		Me.optTX_2 = New System.Windows.Forms.RadioButton
		Me.optTX_1 = New System.Windows.Forms.RadioButton
		Me.optTX_0 = New System.Windows.Forms.RadioButton
		Me.txtTX = New System.Windows.Forms.TextBox
		Me.lblHead_39 = New System.Windows.Forms.Label
		Me.lblHead_38 = New System.Windows.Forms.Label
		Me.lblHead_31 = New System.Windows.Forms.Label
		Me.lblHead_30 = New System.Windows.Forms.Label
		Me.lblHead_34 = New System.Windows.Forms.Label
		Me.lblHead_32 = New System.Windows.Forms.Label
		Me.tabMain_TabPage4 = New System.Windows.Forms.TabPage
		Me.fraBigFrame_15 = New System.Windows.Forms.GroupBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.lblHead_Nine = New System.Windows.Forms.Label
		Me.lblHead_per = New System.Windows.Forms.Label
		Me.txtOutage_4R = New System.Windows.Forms.TextBox
		Me.txtOutage_4 = New System.Windows.Forms.TextBox
		Me.txtSec_4 = New System.Windows.Forms.TextBox
		Me.lblHead_59 = New System.Windows.Forms.Label
		Me.lblHead_57 = New System.Windows.Forms.Label
		Me.lblHead_48 = New System.Windows.Forms.Label
		Me.fraBigFrame_12 = New System.Windows.Forms.GroupBox
		Me.txtMargin = New System.Windows.Forms.TextBox
		Me.txtSignal_Level = New System.Windows.Forms.TextBox
		Me.txtFreeSpaceLoss = New System.Windows.Forms.TextBox
		Me.lblHead_37 = New System.Windows.Forms.Label
		Me.lblHead_36 = New System.Windows.Forms.Label
		Me.lblHead_42 = New System.Windows.Forms.Label
		Me.lblHead_43 = New System.Windows.Forms.Label
		Me.lblHead_52 = New System.Windows.Forms.Label
		Me.lblHead_53 = New System.Windows.Forms.Label
		Me.fraBigFrame_13 = New System.Windows.Forms.GroupBox
		Me.txtOutage_0 = New System.Windows.Forms.TextBox
		Me.txtOutage_1 = New System.Windows.Forms.TextBox
		Me.txtSec_0 = New System.Windows.Forms.TextBox
		Me.txtSec_1 = New System.Windows.Forms.TextBox
		Me.lblHead_41 = New System.Windows.Forms.Label
		Me.lblHead_40 = New System.Windows.Forms.Label
		Me.lblHead_44 = New System.Windows.Forms.Label
		Me.lblHead_45 = New System.Windows.Forms.Label
		Me.lblHead_50 = New System.Windows.Forms.Label
		Me.fraBigFrame_14 = New System.Windows.Forms.GroupBox
		Me.txtSec_3 = New System.Windows.Forms.TextBox
		Me.txtSec_2 = New System.Windows.Forms.TextBox
		Me.txtOutage_3 = New System.Windows.Forms.TextBox
		Me.txtOutage_2 = New System.Windows.Forms.TextBox
		Me.lblHead_56 = New System.Windows.Forms.Label
		Me.lblHead_55 = New System.Windows.Forms.Label
		Me.lblHead_54 = New System.Windows.Forms.Label
		Me.lblHead_46 = New System.Windows.Forms.Label
		Me.lblHead_47 = New System.Windows.Forms.Label
		Me.cmdButton_7 = New System.Windows.Forms.Button
		Me.cmdButton_5 = New System.Windows.Forms.Button
		Me.cmdButton_4 = New System.Windows.Forms.Button
		Me.cmdButton_1 = New System.Windows.Forms.Button
		Me.cmdButton_3 = New System.Windows.Forms.Button
		Me.cmdButton_6 = New System.Windows.Forms.Button
		Me.cmdButton_0 = New System.Windows.Forms.Button
		Me.cmdButton_9 = New System.Windows.Forms.Button
		Me.cmdButton_2 = New System.Windows.Forms.Button
		Me.lblPathNo = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.tabMain.SuspendLayout()
		Me.tabMain_TabPage0.SuspendLayout()
		Me.fraBigFrame_0.SuspendLayout()
		Me.fraBigFrame_1.SuspendLayout()
		Me.fraBigFrame_3.SuspendLayout()
		Me.fraBigFrame_2.SuspendLayout()
		Me.fraLatitude.SuspendLayout()
		Me.tabMain_TabPage1.SuspendLayout()
		Me.fraBigFrame_4.SuspendLayout()
		Me.fraOpt_4.SuspendLayout()
		Me.fraOpt_3.SuspendLayout()
		Me.fraOpt_2.SuspendLayout()
		Me.fraBigFrame_5.SuspendLayout()
		Me.FrameMonth.SuspendLayout()
		Me.fraBigFrame_6.SuspendLayout()
		Me.FraRainZone.SuspendLayout()
		Me.tabMain_TabPage2.SuspendLayout()
		Me.fraBigFrame_7.SuspendLayout()
		Me.fraBigFrame_8.SuspendLayout()
		Me.fraBigFrame_16.SuspendLayout()
		Me.fraOpt_1.SuspendLayout()
		Me.fraBigFrame_9.SuspendLayout()
		Me.tabMain_TabPage3.SuspendLayout()
		Me.fraBigFrame_11.SuspendLayout()
		Me.fraBigFrame_10.SuspendLayout()
		Me.fraOpt_6.SuspendLayout()
		Me.fraOpt_5.SuspendLayout()
		Me.tabMain_TabPage4.SuspendLayout()
		Me.fraBigFrame_15.SuspendLayout()
		Me.fraBigFrame_12.SuspendLayout()
		Me.fraBigFrame_13.SuspendLayout()
		Me.fraBigFrame_14.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmbPath
		'
		Me.cmbPath.BackColor = System.Drawing.SystemColors.Window
		Me.cmbPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbPath.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbPath.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbPath.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbPath.Location = New System.Drawing.Point(100, 28)
		Me.cmbPath.Name = "cmbPath"
		Me.cmbPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbPath.Size = New System.Drawing.Size(422, 21)
		Me.cmbPath.TabIndex = 203
		'
		'txtProjectName
		'
		Me.txtProjectName.AcceptsReturn = True
		Me.txtProjectName.BackColor = System.Drawing.SystemColors.Window
		Me.txtProjectName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProjectName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProjectName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProjectName.Location = New System.Drawing.Point(100, 4)
		Me.txtProjectName.MaxLength = 20
		Me.txtProjectName.Name = "txtProjectName"
		Me.txtProjectName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProjectName.Size = New System.Drawing.Size(319, 22)
		Me.txtProjectName.TabIndex = 202
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(4, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(95, 17)
		Me.Label1.TabIndex = 205
		Me.Label1.Text = "Select a path"
		'
		'lblProjectName
		'
		Me.lblProjectName.BackColor = System.Drawing.SystemColors.Control
		Me.lblProjectName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProjectName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProjectName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProjectName.Location = New System.Drawing.Point(4, 6)
		Me.lblProjectName.Name = "lblProjectName"
		Me.lblProjectName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProjectName.Size = New System.Drawing.Size(95, 19)
		Me.lblProjectName.TabIndex = 204
		Me.lblProjectName.Text = "Project Name"
		'
		'lblFlag
		'
		Me.lblFlag.BackColor = System.Drawing.Color.Red
		Me.lblFlag.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFlag.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFlag.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFlag.Location = New System.Drawing.Point(560, 20)
		Me.lblFlag.Name = "lblFlag"
		Me.lblFlag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFlag.Size = New System.Drawing.Size(85, 36)
		Me.lblFlag.TabIndex = 206
		Me.lblFlag.Visible = False
		'
		'tabMain
		'
		Me.tabMain.Controls.Add(Me.tabMain_TabPage0)
		Me.tabMain.Controls.Add(Me.tabMain_TabPage1)
		Me.tabMain.Controls.Add(Me.tabMain_TabPage2)
		Me.tabMain.Controls.Add(Me.tabMain_TabPage3)
		Me.tabMain.Controls.Add(Me.tabMain_TabPage4)
		Me.tabMain.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabMain.ItemSize = New System.Drawing.Size(42, 27)
		Me.tabMain.Location = New System.Drawing.Point(2, 56)
		Me.tabMain.Name = "tabMain"
		Me.tabMain.SelectedIndex = 0
		Me.tabMain.Size = New System.Drawing.Size(521, 438)
		Me.tabMain.TabIndex = 207
		'
		'tabMain_TabPage0
		'
		Me.tabMain_TabPage0.Controls.Add(Me.fraBigFrame_0)
		Me.tabMain_TabPage0.Controls.Add(Me.fraBigFrame_1)
		Me.tabMain_TabPage0.Controls.Add(Me.fraBigFrame_3)
		Me.tabMain_TabPage0.Controls.Add(Me.fraBigFrame_2)
		Me.tabMain_TabPage0.Location = New System.Drawing.Point(4, 31)
		Me.tabMain_TabPage0.Name = "tabMain_TabPage0"
		Me.tabMain_TabPage0.Size = New System.Drawing.Size(513, 403)
		Me.tabMain_TabPage0.TabIndex = 0
		Me.tabMain_TabPage0.Text = "Sites and System"
		'
		'fraBigFrame_0
		'
		Me.fraBigFrame_0.BackColor = System.Drawing.SystemColors.Control
		Me.fraBigFrame_0.Controls.Add(Me.txtStation_0)
		Me.fraBigFrame_0.Controls.Add(Me.txtStation_1)
		Me.fraBigFrame_0.Controls.Add(Me.lblHead_0)
		Me.fraBigFrame_0.Controls.Add(Me.lblHead_1)
		Me.fraBigFrame_0.Controls.Add(Me.lblHead_2)
		Me.fraBigFrame_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBigFrame_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBigFrame_0.Location = New System.Drawing.Point(20, 8)
		Me.fraBigFrame_0.Name = "fraBigFrame_0"
		Me.fraBigFrame_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBigFrame_0.Size = New System.Drawing.Size(477, 56)
		Me.fraBigFrame_0.TabIndex = 104
		Me.fraBigFrame_0.TabStop = False
		Me.fraBigFrame_0.Text = "Sites and System"
		'
		'txtStation_0
		'
		Me.txtStation_0.AcceptsReturn = True
		Me.txtStation_0.BackColor = System.Drawing.SystemColors.Window
		Me.txtStation_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStation_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtStation_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStation_0.Location = New System.Drawing.Point(127, 29)
		Me.txtStation_0.MaxLength = 20
		Me.txtStation_0.Name = "txtStation_0"
		Me.txtStation_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStation_0.Size = New System.Drawing.Size(147, 22)
		Me.txtStation_0.TabIndex = 3
		'
		'txtStation_1
		'
		Me.txtStation_1.AcceptsReturn = True
		Me.txtStation_1.BackColor = System.Drawing.SystemColors.Window
		Me.txtStation_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStation_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtStation_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStation_1.Location = New System.Drawing.Point(294, 29)
		Me.txtStation_1.MaxLength = 20
		Me.txtStation_1.Name = "txtStation_1"
		Me.txtStation_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStation_1.Size = New System.Drawing.Size(147, 22)
		Me.txtStation_1.TabIndex = 4
		'
		'lblHead_0
		'
		Me.lblHead_0.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_0.Location = New System.Drawing.Point(28, 32)
		Me.lblHead_0.Name = "lblHead_0"
		Me.lblHead_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_0.Size = New System.Drawing.Size(107, 17)
		Me.lblHead_0.TabIndex = 107
		Me.lblHead_0.Text = "Station Name"
		'
		'lblHead_1
		'
		Me.lblHead_1.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_1.Location = New System.Drawing.Point(173, 13)
		Me.lblHead_1.Name = "lblHead_1"
		Me.lblHead_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_1.Size = New System.Drawing.Size(57, 17)
		Me.lblHead_1.TabIndex = 106
		Me.lblHead_1.Text = "Site A"
		'
		'lblHead_2
		'
		Me.lblHead_2.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_2.Location = New System.Drawing.Point(343, 13)
		Me.lblHead_2.Name = "lblHead_2"
		Me.lblHead_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_2.Size = New System.Drawing.Size(57, 17)
		Me.lblHead_2.TabIndex = 105
		Me.lblHead_2.Text = "Site B"
		'
		'fraBigFrame_1
		'
		Me.fraBigFrame_1.BackColor = System.Drawing.SystemColors.Control
		Me.fraBigFrame_1.Controls.Add(Me.cmbSeries)
		Me.fraBigFrame_1.Controls.Add(Me.cmbRF)
		Me.fraBigFrame_1.Controls.Add(Me.cmbCapacity)
		Me.fraBigFrame_1.Controls.Add(Me.cmbModulation)
		Me.fraBigFrame_1.Controls.Add(Me.cmbMode)
		Me.fraBigFrame_1.Controls.Add(Me.lblHead_3)
		Me.fraBigFrame_1.Controls.Add(Me.lblHead_4)
		Me.fraBigFrame_1.Controls.Add(Me.lblHead_5)
		Me.fraBigFrame_1.Controls.Add(Me.lblHead_6)
		Me.fraBigFrame_1.Controls.Add(Me.lblHead_7)
		Me.fraBigFrame_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBigFrame_1.Location = New System.Drawing.Point(20, 62)
		Me.fraBigFrame_1.Name = "fraBigFrame_1"
		Me.fraBigFrame_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBigFrame_1.Size = New System.Drawing.Size(477, 135)
		Me.fraBigFrame_1.TabIndex = 108
		Me.fraBigFrame_1.TabStop = False
		'
		'cmbSeries
		'
		Me.cmbSeries.BackColor = System.Drawing.SystemColors.Window
		Me.cmbSeries.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbSeries.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbSeries.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbSeries.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSeries.Location = New System.Drawing.Point(6, 36)
		Me.cmbSeries.Name = "cmbSeries"
		Me.cmbSeries.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbSeries.Size = New System.Drawing.Size(186, 24)
		Me.cmbSeries.TabIndex = 7
		'
		'cmbRF
		'
		Me.cmbRF.BackColor = System.Drawing.SystemColors.Window
		Me.cmbRF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbRF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbRF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbRF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbRF.Location = New System.Drawing.Point(295, 16)
		Me.cmbRF.Name = "cmbRF"
		Me.cmbRF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbRF.Size = New System.Drawing.Size(170, 24)
		Me.cmbRF.TabIndex = 8
		'
		'cmbCapacity
		'
		Me.cmbCapacity.BackColor = System.Drawing.SystemColors.Window
		Me.cmbCapacity.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbCapacity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbCapacity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbCapacity.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbCapacity.Location = New System.Drawing.Point(295, 48)
		Me.cmbCapacity.Name = "cmbCapacity"
		Me.cmbCapacity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbCapacity.Size = New System.Drawing.Size(170, 24)
		Me.cmbCapacity.TabIndex = 9
		'
		'cmbModulation
		'
		Me.cmbModulation.BackColor = System.Drawing.SystemColors.Window
		Me.cmbModulation.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbModulation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbModulation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbModulation.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbModulation.Location = New System.Drawing.Point(295, 75)
		Me.cmbModulation.Name = "cmbModulation"
		Me.cmbModulation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbModulation.Size = New System.Drawing.Size(170, 24)
		Me.cmbModulation.TabIndex = 10
		'
		'cmbMode
		'
		Me.cmbMode.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbMode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMode.Items.AddRange(New Object() {"1+0", "1+1 HS(HYB)", "1+1 HS(SD)", "1+1 TwinPath"})
		Me.cmbMode.Location = New System.Drawing.Point(295, 103)
		Me.cmbMode.Name = "cmbMode"
		Me.cmbMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMode.Size = New System.Drawing.Size(170, 24)
		Me.cmbMode.TabIndex = 11
		'
		'lblHead_3
		'
		Me.lblHead_3.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_3.Location = New System.Drawing.Point(198, 20)
		Me.lblHead_3.Name = "lblHead_3"
		Me.lblHead_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_3.Size = New System.Drawing.Size(92, 17)
		Me.lblHead_3.TabIndex = 114
		Me.lblHead_3.Text = "RF Frequency"
		'
		'lblHead_4
		'
		Me.lblHead_4.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_4.Location = New System.Drawing.Point(12, 15)
		Me.lblHead_4.Name = "lblHead_4"
		Me.lblHead_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_4.Size = New System.Drawing.Size(51, 17)
		Me.lblHead_4.TabIndex = 113
		Me.lblHead_4.Text = "Series"
		'
		'lblHead_5
		'
		Me.lblHead_5.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_5.Location = New System.Drawing.Point(198, 48)
		Me.lblHead_5.Name = "lblHead_5"
		Me.lblHead_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_5.Size = New System.Drawing.Size(70, 17)
		Me.lblHead_5.TabIndex = 112
		Me.lblHead_5.Text = "Bandwidth"
		'
		'lblHead_6
		'
		Me.lblHead_6.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_6.Location = New System.Drawing.Point(198, 76)
		Me.lblHead_6.Name = "lblHead_6"
		Me.lblHead_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_6.Size = New System.Drawing.Size(72, 17)
		Me.lblHead_6.TabIndex = 111
		Me.lblHead_6.Text = "Modulation"
		'
		'lblHead_7
		'
		Me.lblHead_7.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_7.Location = New System.Drawing.Point(198, 104)
		Me.lblHead_7.Name = "lblHead_7"
		Me.lblHead_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_7.Size = New System.Drawing.Size(94, 17)
		Me.lblHead_7.TabIndex = 110
		Me.lblHead_7.Text = "Operation Mode"
		'
		'fraBigFrame_3
		'
		Me.fraBigFrame_3.BackColor = System.Drawing.SystemColors.Control
		Me.fraBigFrame_3.Controls.Add(Me.txtLength)
		Me.fraBigFrame_3.Controls.Add(Me.lblHead_60)
		Me.fraBigFrame_3.Controls.Add(Me.lblHead_11)
		Me.fraBigFrame_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.fraBigFrame_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBigFrame_3.Location = New System.Drawing.Point(20, 350)
		Me.fraBigFrame_3.Name = "fraBigFrame_3"
		Me.fraBigFrame_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBigFrame_3.Size = New System.Drawing.Size(477, 44)
		Me.fraBigFrame_3.TabIndex = 115
		Me.fraBigFrame_3.TabStop = False
		'
		'txtLength
		'
		Me.txtLength.AcceptsReturn = True
		Me.txtLength.BackColor = System.Drawing.SystemColors.Window
		Me.txtLength.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLength.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtLength.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLength.Location = New System.Drawing.Point(116, 15)
		Me.txtLength.MaxLength = 8
		Me.txtLength.Name = "txtLength"
		Me.txtLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLength.Size = New System.Drawing.Size(113, 22)
		Me.txtLength.TabIndex = 33
		Me.txtLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblHead_60
		'
		Me.lblHead_60.BackColor = System.Drawing.SystemColors.Control
		Me.lblHead_60.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_60.Location = New System.Drawing.Point(233, 19)
		Me.lblHead_60.Name = "lblHead_60"
		Me.lblHead_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_60.Size = New System.Drawing.Size(25, 21)
		Me.lblHead_60.TabIndex = 160
		Me.lblHead_60.Text = "Km"
		'
		'lblHead_11
		'
		Me.lblHead_11.BackColor = System.Drawing.Color.Transparent
		Me.lblHead_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHead_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHead_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHead_11.Location = New System.Drawing.Point(28, 16)
		Me.lblHead_11.Name = "lblHead_11"
		Me.lblHead_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHead_11.Size = New System.Drawing.Size(80, 17)
		Me.lblHead_11.TabIndex = 119
		Me.lblHead_11.Text = "Path Length"
		'
		'fraBigFrame_2
		'
		Me.fraBigFrame_2.BackColor = System.Drawing.SystemColors.Control
		Me.fraBigFrame_2.Controls.Add(Me.txtLongitude_1)
		Me.fraBigFrame_2.Controls.Add(Me.txtLatitude_1)
		Me.fraBigFrame_2.Controls.Add(Me.txtLatitude_4)
		Me.fraBigFrame_2.Controls.Add(Me.txtLongitude_0)
		Me.fraBigFrame_2.Controls.Add(Me.txtLongitude_4)
		Me.fraBigFrame_2.Controls.Add(Me.txtLongitude_3)
		Me.fraBigFrame_2.Controls.Add(Me.cmbLatitude_1)
		Me.fraBigFrame_2.Controls.Add(Me.cmbLongitude_1)
		Me.fraBigFrame_2.Controls.Add(Me.cmbLatitude_0)
		Me.fraBigFrame_2.Controls.Add(Me.cmbLongitude_0)
		Me.fraBigFrame_2.Controls.Add(Me.txtLatitude_5)
		Me.fraBigFrame_2.Controls.Add(Me.txtLongitude_5)
		Me.fraBigFrame_2.Controls.Add(Me.txtLatitude_2)
		Me.fraBigFrame_2.Controls.Add(Me.txtLongitude_2)
		Me.fraBigFrame_2.Controls.Add(Me.fraLatitude)
		Me.fraBigFrame_2.Controls.Add(Me.optLength_1)
		Me.fraBigFrame_2.Controls.Add(Me.optLength_0)
		Me.fraBigFrame_2.Controls.Add(Me.txtLatitude_0)
		Me.fraBigFrame_2.Controls.Add(Me.txtLatitude_3)
		Me.fraBigFrame_2.Controls.Add(Me.lblHead_20)
		Me.fraBigFrame_2.Controls.Add(Me.Line1)
		Me.fraBigFrame_2.Controls.Add(Me.lblHead_8)
		Me.fraBigFrame_2.Controls.Add(Me.lblHead_9)
		Me.fraBigFrame_2.Controls.Add(Me.lblHead_10)
		Me.fraBigFrame_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBigFrame_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBigFrame_2.Location = New System.Drawing.Point(20, 198)
		Me.fraBigFrame_2.Name = "fraBigFrame_2"
		Me.fraBigFrame_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBigFrame_2.Size = New System.Drawing.Size(477, 151)
		Me.fraBigFrame_2.TabIndex = 116
		Me.fraBigFrame_2.TabStop = False
		Me.fraBigFrame_2.Text = "Path Length"
		'
		'txtLongitude_1
		'
		Me.txtLongitude_1.AcceptsReturn = True
		Me.txtLongitude_1.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongitude_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongitude_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongitude_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongitude_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLongitude_1.Location = New System.Drawing.Point(186, 36)
		Me.txtLongitude_1.MaxLength = 2
		Me.txtLongitude_1.Name = "txtLongitude_1"
		Me.txtLongitude_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongitude_1.Size = New System.Drawing.Size(34, 22)
		Me.txtLongitude_1.TabIndex = 16
		'
		'txtLatitude_1
		'
		Me.txtLatitude_1.AcceptsReturn = True
		Me.txtLatitude_1.BackColor = System.Drawing.SystemColors.Window
		Me.txtLatitude_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLatitude_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLatitude_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLatitude_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLatitude_1.Location = New System.Drawing.Point(186, 64)
		Me.txtLatitude_1.MaxLength = 2
		Me.txtLatitude_1.Name = "txtLatitude_1"
		Me.txtLatitude_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLatitude_1.Size = New System.Drawing.Size(34, 22)
		Me.txtLatitude_1.TabIndex = 20
		'
		'txtLatitude_4
		'
		Me.txtLatitude_4.AcceptsReturn = True
		Me.txtLatitude_4.BackColor = System.Drawing.SystemColors.Window
		Me.txtLatitude_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLatitude_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLatitude_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLatitude_4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLatitude_4.Location = New System.Drawing.Point(354, 64)
		Me.txtLatitude_4.MaxLength = 2
		Me.txtLatitude_4.Name = "txtLatitude_4"
		Me.txtLatitude_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLatitude_4.Size = New System.Drawing.Size(34, 22)
		Me.txtLatitude_4.TabIndex = 28
		'
		'txtLongitude_0
		'
		Me.txtLongitude_0.AcceptsReturn = True
		Me.txtLongitude_0.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongitude_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongitude_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongitude_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongitude_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLongitude_0.Location = New System.Drawing.Point(154, 36)
		Me.txtLongitude_0.MaxLength = 3
		Me.txtLongitude_0.Name = "txtLongitude_0"
		Me.txtLongitude_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongitude_0.Size = New System.Drawing.Size(34, 22)
		Me.txtLongitude_0.TabIndex = 15
		'
		'txtLongitude_4
		'
		Me.txtLongitude_4.AcceptsReturn = True
		Me.txtLongitude_4.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongitude_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongitude_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongitude_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongitude_4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLongitude_4.Location = New System.Drawing.Point(354, 36)
		Me.txtLongitude_4.MaxLength = 2
		Me.txtLongitude_4.Name = "txtLongitude_4"
		Me.txtLongitude_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongitude_4.Size = New System.Drawing.Size(34, 22)
		Me.txtLongitude_4.TabIndex = 24
		'
		'txtLongitude_3
		'
		Me.txtLongitude_3.AcceptsReturn = True
		Me.txtLongitude_3.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongitude_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongitude_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongitude_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongitude_3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLongitude_3.Location = New System.Drawing.Point(322, 36)
		Me.txtLongitude_3.MaxLength = 3
		Me.txtLongitude_3.Name = "txtLongitude_3"
		Me.txtLongitude_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongitude_3.Size = New System.Drawing.Size(34, 22)
		Me.txtLongitude_3.TabIndex = 23
		'
		'cmbLatitude_1
		'
		Me.cmbLatitude_1.BackColor = System.Drawing.SystemColors.Window
		Me.cmbLatitude_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbLatitude_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLatitude_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbLatitude_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbLatitude_1.Items.AddRange(New Object() {"N", "S"})
		Me.cmbLatitude_1.Location = New System.Drawing.Point(282, 64)
		Me.cmbLatitude_1.Name = "cmbLatitude_1"
		Me.cmbLatitude_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbLatitude_1.Size = New System.Drawing.Size(36, 24)
		Me.cmbLatitude_1.TabIndex = 26
		'
		'cmbLongitude_1
		'
		Me.cmbLongitude_1.BackColor = System.Drawing.SystemColors.Window
		Me.cmbLongitude_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbLongitude_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLongitude_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbLongitude_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbLongitude_1.Items.AddRange(New Object() {"E", "W"})
		Me.cmbLongitude_1.Location = New System.Drawing.Point(282, 36)
		Me.cmbLongitude_1.Name = "cmbLongitude_1"
		Me.cmbLongitude_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbLongitude_1.Size = New System.Drawing.Size(36, 24)
		Me.cmbLongitude_1.TabIndex = 22
		'
		'cmbLatitude_0
		'
		Me.cmbLatitude_0.BackColor = System.Drawing.SystemColors.Window
		Me.cmbLatitude_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbLatitude_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLatitude_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbLatitude_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbLatitude_0.Items.AddRange(New Object() {"N", "S"})
		Me.cmbLatitude_0.Location = New System.Drawing.Point(114, 62)
		Me.cmbLatitude_0.Name = "cmbLatitude_0"
		Me.cmbLatitude_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbLatitude_0.Size = New System.Drawing.Size(36, 24)
		Me.cmbLatitude_0.TabIndex = 18
		'
		'cmbLongitude_0
		'
		Me.cmbLongitude_0.BackColor = System.Drawing.SystemColors.Window
		Me.cmbLongitude_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbLongitude_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLongitude_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbLongitude_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbLongitude_0.Items.AddRange(New Object() {"E", "W"})
		Me.cmbLongitude_0.Location = New System.Drawing.Point(114, 36)
		Me.cmbLongitude_0.Name = "cmbLongitude_0"
		Me.cmbLongitude_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbLongitude_0.Size = New System.Drawing.Size(36, 24)
		Me.cmbLongitude_0.TabIndex = 14
		'
		'txtLatitude_5
		'
		Me.txtLatitude_5.AcceptsReturn = True
		Me.txtLatitude_5.BackColor = System.Drawing.SystemColors.Window
		Me.txtLatitude_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLatitude_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLatitude_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLatitude_5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLatitude_5.Location = New System.Drawing.Point(388, 64)
		Me.txtLatitude_5.MaxLength = 5
		Me.txtLatitude_5.Name = "txtLatitude_5"
		Me.txtLatitude_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLatitude_5.Size = New System.Drawing.Size(40, 22)
		Me.txtLatitude_5.TabIndex = 29
		'
		'txtLongitude_5
		'
		Me.txtLongitude_5.AcceptsReturn = True
		Me.txtLongitude_5.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongitude_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongitude_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongitude_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongitude_5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLongitude_5.Location = New System.Drawing.Point(388, 36)
		Me.txtLongitude_5.MaxLength = 5
		Me.txtLongitude_5.Name = "txtLongitude_5"
		Me.txtLongitude_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongitude_5.Size = New System.Drawing.Size(40, 22)
		Me.txtLongitude_5.TabIndex = 25
		'
		'txtLatitude_2
		'
		Me.txtLatitude_2.AcceptsReturn = True
		Me.txtLatitude_2.BackColor = System.Drawing.SystemColors.Window
		Me.txtLatitude_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLatitude_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLatitude_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLatitude_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLatitude_2.Location = New System.Drawing.Point(220, 64)
		Me.txtLatitude_2.MaxLength = 5
		Me.txtLatitude_2.Name = "txtLatitude_2"
		Me.txtLatitude_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLatitude_2.Size = New System.Drawing.Size(40, 22)
		Me.txtLatitude_2.TabIndex = 21
		'
		'txtLongitude_2
		'
		Me.txtLongitude_2.AcceptsReturn = True
		Me.txtLongitude_2.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongitude_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongitude_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongitude_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongitude_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtLongitude_2.Location = New System.Drawing.Point(220, 36)
		Me.txtLongitude_2.MaxLength = 5
		Me.txtLongitude_2.Name = "txtLongitude_2"
		Me.txtLongitude_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongitude_2.Size = New System.Drawing.Size(40, 22)
		Me.txtLongitude_2.TabIndex = 17
		'
		'fraLatitude
		'
		Me.fraLatitude.BackColor = System.Drawing.SystemColors.Control
		Me.fraLatitude.Controls.Add(Me.optLatitude_2)
		Me.fraLatitude.Controls.Add(Me.optLatitude_1)
		Me.fraLatitude.Controls.Add(Me.optLatitude_0)
		Me.fraLatitude.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraLatitude.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.fraLatitude.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraLatitude.Location = New System.Drawing.Point(108, 103)
		Me.fraLatitude.Name = "fraLatitude"
		Me.fraLatitude.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraLatitude.Size = New System.Drawing.Size(359, 41)
		Me.fraLatitude.TabIndex = 159
		'
		'optLatitude_2
		'
		Me.optLatitude_2.BackColor = System.Drawing.SystemColors.Control
		Me.optLatitude_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLatitude_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLatitude_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLatitude_2.Location = New System.Drawing.Point(176, 1)
		Me.optLatitude_2.Name = "optLatitude_2"
		Me.optLatitude_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLatitude_2.Size = New System.Drawing.Size(135, 15)
		Me.optLatitude_2.TabIndex = 31
		Me.optLatitude_2.TabStop = True
		Me.optLatitude_2.Text = ">= 60 deg "
		Me.optLatitude_2.UseVisualStyleBackColor = False
		'
		'optLatitude_1
		'
		Me.optLatitude_1.BackColor = System.Drawing.SystemColors.Control
		Me.optLatitude_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLatitude_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLatitude_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLatitude_1.Location = New System.Drawing.Point(16, 24)
		Me.optLatitude_1.Name = "optLatitude_1"
		Me.optLatitude_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLatitude_1.Size = New System.Drawing.Size(137, 15)
		Me.optLatitude_1.TabIndex = 32
		Me.optLatitude_1.TabStop = True
		Me.optLatitude_1.Text = "53 deg - 60 deg "
		Me.optLatitude_1.UseVisualStyleBackColor = False
		'
		'optLatitude_0
		'
		Me.optLatitude_0.BackColor = System.Drawing.SystemColors.Control
		Me.optLatitude_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLatitude_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLatitude_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLatitude_0.Location = New System.Drawing.Point(16, 1)
		Me.optLatitude_0.Name = "optLatitude_0"
		Me.optLatitude_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLatitude_0.Size = New System.Drawing.Size(139, 15)
		Me.optLatitude_0.TabIndex = 30
		Me.optLatitude_0.TabStop = True
		Me.optLatitude_0.Text = "<= 53 deg "
		Me.optLatitude_0.UseVisualStyleBackColor = False
		'
		'optLength_1
		'
		Me.optLength_1.BackColor = System.Drawing.SystemColors.Control
		Me.optLength_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLength_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLength_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLength_1.Location = New System.Drawing.Point(312, 12)
		Me.optLength_1.Name = "optLength_1"
		Me.optLength_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub
#End Region
End Class
