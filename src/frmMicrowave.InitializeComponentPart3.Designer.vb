Partial Class frmMicrowave
    Inherits BrineDor.FormBase

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.lblHead_21.Name = "lblHead_21"
        Me.lblHead_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_21.Size = New System.Drawing.Size(96, 17)
        Me.lblHead_21.TabIndex = 135
        Me.lblHead_21.Text = "Site Elevation"
        Me.fraBigFrame_8.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_8.Controls.Add(Me.cmbSiteB_1)
        Me.fraBigFrame_8.Controls.Add(Me.cmbSiteB_0)
        Me.fraBigFrame_8.Controls.Add(Me.cmbSiteA_1)
        Me.fraBigFrame_8.Controls.Add(Me.cmbSiteA_0)
        Me.fraBigFrame_8.Controls.Add(Me.txtSiteA_4)
        Me.fraBigFrame_8.Controls.Add(Me.txtSiteB_4)
        Me.fraBigFrame_8.Controls.Add(Me.txtSiteA_3)
        Me.fraBigFrame_8.Controls.Add(Me.txtSiteB_3)
        Me.fraBigFrame_8.Controls.Add(Me.Label14)
        Me.fraBigFrame_8.Controls.Add(Me.Label13)
        Me.fraBigFrame_8.Controls.Add(Me.Label12)
        Me.fraBigFrame_8.Controls.Add(Me.Label11)
        Me.fraBigFrame_8.Controls.Add(Me.Label10)
        Me.fraBigFrame_8.Controls.Add(Me.Label9)
        Me.fraBigFrame_8.Controls.Add(Me.Label8)
        Me.fraBigFrame_8.Controls.Add(Me.Label7)
        Me.fraBigFrame_8.Controls.Add(Me.lblHead_29)
        Me.fraBigFrame_8.Controls.Add(Me.lblHead_28)
        Me.fraBigFrame_8.Controls.Add(Me.lblHead_27)
        Me.fraBigFrame_8.Controls.Add(Me.lblHead_26)
        Me.fraBigFrame_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_8.Location = New System.Drawing.Point(20, 120)
        Me.fraBigFrame_8.Name = "fraBigFrame_8"
        Me.fraBigFrame_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_8.Size = New System.Drawing.Size(477, 145)
        Me.fraBigFrame_8.TabIndex = 140
        Me.fraBigFrame_8.TabStop = False
        Me.cmbSiteB_1.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSiteB_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSiteB_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSiteB_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSiteB_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSiteB_1.Location = New System.Drawing.Point(308, 77)
        Me.cmbSiteB_1.Name = "cmbSiteB_1"
        Me.cmbSiteB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSiteB_1.Size = New System.Drawing.Size(79, 24)
        Me.cmbSiteB_1.Sorted = True
        Me.cmbSiteB_1.TabIndex = 67
        Me.cmbSiteB_0.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSiteB_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSiteB_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSiteB_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSiteB_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSiteB_0.Location = New System.Drawing.Point(308, 19)
        Me.cmbSiteB_0.Name = "cmbSiteB_0"
        Me.cmbSiteB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSiteB_0.Size = New System.Drawing.Size(79, 24)
        Me.cmbSiteB_0.Sorted = True
        Me.cmbSiteB_0.TabIndex = 65
        Me.cmbSiteA_1.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSiteA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSiteA_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSiteA_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSiteA_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSiteA_1.Location = New System.Drawing.Point(148, 77)
        Me.cmbSiteA_1.Name = "cmbSiteA_1"
        Me.cmbSiteA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSiteA_1.Size = New System.Drawing.Size(79, 24)
        Me.cmbSiteA_1.Sorted = True
        Me.cmbSiteA_1.TabIndex = 60
        Me.cmbSiteA_0.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSiteA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSiteA_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSiteA_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSiteA_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSiteA_0.Location = New System.Drawing.Point(148, 19)
        Me.cmbSiteA_0.Name = "cmbSiteA_0"
        Me.cmbSiteA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSiteA_0.Size = New System.Drawing.Size(79, 24)
        Me.cmbSiteA_0.Sorted = True
        Me.cmbSiteA_0.TabIndex = 58
        Me.txtSiteA_4.AcceptsReturn = True
        Me.txtSiteA_4.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteA_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteA_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteA_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteA_4.Location = New System.Drawing.Point(148, 107)
        Me.txtSiteA_4.MaxLength = 0
        Me.txtSiteA_4.Name = "txtSiteA_4"
        Me.txtSiteA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteA_4.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteA_4.TabIndex = 61
        Me.txtSiteB_4.AcceptsReturn = True
        Me.txtSiteB_4.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteB_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteB_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteB_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteB_4.Location = New System.Drawing.Point(308, 107)
        Me.txtSiteB_4.MaxLength = 0
        Me.txtSiteB_4.Name = "txtSiteB_4"
        Me.txtSiteB_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteB_4.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteB_4.TabIndex = 68
        Me.txtSiteA_3.AcceptsReturn = True
        Me.txtSiteA_3.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteA_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteA_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteA_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteA_3.Location = New System.Drawing.Point(148, 48)
        Me.txtSiteA_3.MaxLength = 0
        Me.txtSiteA_3.Name = "txtSiteA_3"
        Me.txtSiteA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteA_3.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteA_3.TabIndex = 59
        Me.txtSiteB_3.AcceptsReturn = True
        Me.txtSiteB_3.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteB_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteB_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteB_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteB_3.Location = New System.Drawing.Point(308, 48)
        Me.txtSiteB_3.MaxLength = 0
        Me.txtSiteB_3.Name = "txtSiteB_3"
        Me.txtSiteB_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteB_3.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteB_3.TabIndex = 66
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(392, 107)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(40, 22)
        Me.Label14.TabIndex = 172
        Me.Label14.Text = "dBi"
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(231, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(29, 22)
        Me.Label13.TabIndex = 171
        Me.Label13.Text = "dBi"
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(392, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(40, 22)
        Me.Label12.TabIndex = 170
        Me.Label12.Text = "m"
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(231, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(15, 22)
        Me.Label11.TabIndex = 169
        Me.Label11.Text = "m"
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(392, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(40, 22)
        Me.Label10.TabIndex = 168
        Me.Label10.Text = "dBi"
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(231, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(29, 22)
        Me.Label9.TabIndex = 167
        Me.Label9.Text = "dBi"
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(392, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(40, 22)
        Me.Label8.TabIndex = 166
        Me.Label8.Text = "m"
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(231, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(15, 22)
        Me.Label7.TabIndex = 165
        Me.Label7.Text = "m"
        Me.lblHead_29.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_29.Location = New System.Drawing.Point(96, 110)
        Me.lblHead_29.Name = "lblHead_29"
        Me.lblHead_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_29.Size = New System.Drawing.Size(33, 17)
        Me.lblHead_29.TabIndex = 144
        Me.lblHead_29.Text = "Gain"
        Me.lblHead_28.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_28.Location = New System.Drawing.Point(30, 80)
        Me.lblHead_28.Name = "lblHead_28"
        Me.lblHead_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_28.Size = New System.Drawing.Size(100, 17)
        Me.lblHead_28.TabIndex = 143
        Me.lblHead_28.Text = "SD Ant.Diameter"
        Me.lblHead_27.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_27.Location = New System.Drawing.Point(96, 50)
        Me.lblHead_27.Name = "lblHead_27"
        Me.lblHead_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_27.Size = New System.Drawing.Size(33, 17)
        Me.lblHead_27.TabIndex = 142
        Me.lblHead_27.Text = "Gain"
        Me.lblHead_26.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_26.Location = New System.Drawing.Point(20, 20)
        Me.lblHead_26.Name = "lblHead_26"
        Me.lblHead_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_26.Size = New System.Drawing.Size(110, 17)
        Me.lblHead_26.TabIndex = 141
        Me.lblHead_26.Text = "Main Ant.Diameter"
        Me.fraBigFrame_16.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_16.Controls.Add(Me.txtXPIC)
        Me.fraBigFrame_16.Controls.Add(Me.fraOpt_1)
        Me.fraBigFrame_16.Controls.Add(Me.Label17)
        Me.fraBigFrame_16.Controls.Add(Me.txtCrossPol)
        Me.fraBigFrame_16.Controls.Add(Me.Label3)
        Me.fraBigFrame_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_16.Location = New System.Drawing.Point(20, 256)
        Me.fraBigFrame_16.Name = "fraBigFrame_16"
        Me.fraBigFrame_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_16.Size = New System.Drawing.Size(477, 87)
        Me.fraBigFrame_16.TabIndex = 211
        Me.fraBigFrame_16.TabStop = False
        Me.txtXPIC.AcceptsReturn = True
        Me.txtXPIC.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtXPIC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtXPIC.Enabled = False
        Me.txtXPIC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXPIC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXPIC.Location = New System.Drawing.Point(366, 40)
        Me.txtXPIC.MaxLength = 2
        Me.txtXPIC.Name = "txtXPIC"
        Me.txtXPIC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXPIC.Size = New System.Drawing.Size(3, 22)
        Me.txtXPIC.TabIndex = 72
        Me.txtXPIC.Visible = False
        Me.fraOpt_1.BackColor = System.Drawing.SystemColors.Control
        Me.fraOpt_1.Controls.Add(Me.optCrossPol_1)
        Me.fraOpt_1.Controls.Add(Me.optCrossPol_0)
        Me.fraOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOpt_1.Location = New System.Drawing.Point(118, 28)
        Me.fraOpt_1.Name = "fraOpt_1"
        Me.fraOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOpt_1.Size = New System.Drawing.Size(244, 42)
        Me.fraOpt_1.TabIndex = 213
        Me.fraOpt_1.TabStop = False
        Me.optCrossPol_1.BackColor = System.Drawing.SystemColors.Control
        Me.optCrossPol_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCrossPol_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCrossPol_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCrossPol_1.Location = New System.Drawing.Point(136, 16)
        Me.optCrossPol_1.Name = "optCrossPol_1"
        Me.optCrossPol_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCrossPol_1.Size = New System.Drawing.Size(105, 17)
        Me.optCrossPol_1.TabIndex = 70
        Me.optCrossPol_1.TabStop = True
        Me.optCrossPol_1.Text = "Normal_XPD"
        Me.optCrossPol_1.UseVisualStyleBackColor = False
        Me.optCrossPol_0.BackColor = System.Drawing.SystemColors.Control
        Me.optCrossPol_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCrossPol_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCrossPol_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCrossPol_0.Location = New System.Drawing.Point(6, 16)
        Me.optCrossPol_0.Name = "optCrossPol_0"
        Me.optCrossPol_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCrossPol_0.Size = New System.Drawing.Size(89, 17)
        Me.optCrossPol_0.TabIndex = 69
        Me.optCrossPol_0.TabStop = True
        Me.optCrossPol_0.Text = "High_XPD"
        Me.optCrossPol_0.UseVisualStyleBackColor = False
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(18, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(89, 17)
        Me.Label17.TabIndex = 212
        Me.Label17.Text = "Cross Pol"
        Me.txtCrossPol.AcceptsReturn = True
        Me.txtCrossPol.BackColor = System.Drawing.SystemColors.Window
        Me.txtCrossPol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCrossPol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrossPol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCrossPol.Location = New System.Drawing.Point(372, 40)
        Me.txtCrossPol.MaxLength = 0
        Me.txtCrossPol.Name = "txtCrossPol"
        Me.txtCrossPol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCrossPol.Size = New System.Drawing.Size(75, 22)
        Me.txtCrossPol.TabIndex = 71
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(450, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(24, 17)
        Me.Label3.TabIndex = 219
        Me.Label3.Text = "dB"
        Me.fraBigFrame_9.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_9.Controls.Add(Me.optPolarization_0)
        Me.fraBigFrame_9.Controls.Add(Me.optPolarization_1)
        Me.fraBigFrame_9.Controls.Add(Me.lblPolarization_30)
        Me.fraBigFrame_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_9.Location = New System.Drawing.Point(20, 334)
        Me.fraBigFrame_9.Name = "fraBigFrame_9"
        Me.fraBigFrame_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_9.Size = New System.Drawing.Size(477, 50)
        Me.fraBigFrame_9.TabIndex = 145
        Me.fraBigFrame_9.TabStop = False
        Me.optPolarization_0.BackColor = System.Drawing.SystemColors.Control
        Me.optPolarization_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolarization_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPolarization_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolarization_0.Location = New System.Drawing.Point(120, 16)
        Me.optPolarization_0.Name = "optPolarization_0"
        Me.optPolarization_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolarization_0.Size = New System.Drawing.Size(109, 23)
        Me.optPolarization_0.TabIndex = 73
        Me.optPolarization_0.TabStop = True
        Me.optPolarization_0.Text = "Vertical"
        Me.optPolarization_0.UseVisualStyleBackColor = False
        Me.optPolarization_1.BackColor = System.Drawing.SystemColors.Control
        Me.optPolarization_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolarization_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPolarization_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolarization_1.Location = New System.Drawing.Point(256, 16)
        Me.optPolarization_1.Name = "optPolarization_1"
        Me.optPolarization_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolarization_1.Size = New System.Drawing.Size(125, 23)
        Me.optPolarization_1.TabIndex = 74
        Me.optPolarization_1.TabStop = True
        Me.optPolarization_1.Text = "Horizontal"
        Me.optPolarization_1.UseVisualStyleBackColor = False
        Me.lblPolarization_30.BackColor = System.Drawing.Color.Transparent
        Me.lblPolarization_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPolarization_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolarization_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPolarization_30.Location = New System.Drawing.Point(20, 16)
        Me.lblPolarization_30.Name = "lblPolarization_30"
        Me.lblPolarization_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPolarization_30.Size = New System.Drawing.Size(73, 17)
        Me.lblPolarization_30.TabIndex = 146
        Me.lblPolarization_30.Text = "Polarization"
        Me.tabMain_TabPage3.Controls.Add(Me.fraBigFrame_11)
        Me.tabMain_TabPage3.Controls.Add(Me.fraBigFrame_10)
        Me.tabMain_TabPage3.Location = New System.Drawing.Point(4, 31)
        Me.tabMain_TabPage3.Name = "tabMain_TabPage3"
        Me.tabMain_TabPage3.Size = New System.Drawing.Size(513, 403)
        Me.tabMain_TabPage3.TabIndex = 3
        Me.tabMain_TabPage3.Text = "Radio Parameters"
        Me.tabMain_TabPage3.Visible = False
        Me.fraBigFrame_11.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_11.Controls.Add(Me.txtSpan_Att)
        Me.fraBigFrame_11.Controls.Add(Me.lblHead_35)
        Me.fraBigFrame_11.Controls.Add(Me.lblHead_33)
        Me.fraBigFrame_11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_11.Location = New System.Drawing.Point(20, 230)
        Me.fraBigFrame_11.Name = "fraBigFrame_11"
        Me.fraBigFrame_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_11.Size = New System.Drawing.Size(477, 65)
        Me.fraBigFrame_11.TabIndex = 149
        Me.fraBigFrame_11.TabStop = False
        Me.fraBigFrame_11.Text = "Additional Loss"
        Me.txtSpan_Att.AcceptsReturn = True
        Me.txtSpan_Att.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpan_Att.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpan_Att.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpan_Att.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpan_Att.Location = New System.Drawing.Point(245, 28)
        Me.txtSpan_Att.MaxLength = 4
        Me.txtSpan_Att.Name = "txtSpan_Att"
        Me.txtSpan_Att.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpan_Att.Size = New System.Drawing.Size(112, 22)
        Me.txtSpan_Att.TabIndex = 83
        Me.txtSpan_Att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblHead_35.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_35.Location = New System.Drawing.Point(365, 32)
        Me.lblHead_35.Name = "lblHead_35"
        Me.lblHead_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_35.Size = New System.Drawing.Size(23, 17)
        Me.lblHead_35.TabIndex = 154
        Me.lblHead_35.Text = "dB"
        Me.lblHead_33.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_33.Location = New System.Drawing.Point(14, 31)
        Me.lblHead_33.Name = "lblHead_33"
        Me.lblHead_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_33.Size = New System.Drawing.Size(227, 17)
        Me.lblHead_33.TabIndex = 150
        Me.lblHead_33.Text = "1+1(HYB=7dB)/Span Att./Margin etc."
        Me.fraBigFrame_10.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_10.Controls.Add(Me.txtSystemGain)
        Me.fraBigFrame_10.Controls.Add(Me.fraOpt_6)
        Me.fraBigFrame_10.Controls.Add(Me.txtRX)
        Me.fraBigFrame_10.Controls.Add(Me.fraOpt_5)
        Me.fraBigFrame_10.Controls.Add(Me.txtTX)
        Me.fraBigFrame_10.Controls.Add(Me.lblHead_39)
        Me.fraBigFrame_10.Controls.Add(Me.lblHead_38)
        Me.fraBigFrame_10.Controls.Add(Me.lblHead_31)
        Me.fraBigFrame_10.Controls.Add(Me.lblHead_30)
        Me.fraBigFrame_10.Controls.Add(Me.lblHead_34)
        Me.fraBigFrame_10.Controls.Add(Me.lblHead_32)
        Me.fraBigFrame_10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_10.Location = New System.Drawing.Point(20, 8)
        Me.fraBigFrame_10.Name = "fraBigFrame_10"
        Me.fraBigFrame_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_10.Size = New System.Drawing.Size(477, 204)
        Me.fraBigFrame_10.TabIndex = 147
        Me.fraBigFrame_10.TabStop = False
        Me.fraBigFrame_10.Text = "Radio Parameters"
        Me.txtSystemGain.AcceptsReturn = True
        Me.txtSystemGain.BackColor = System.Drawing.SystemColors.Window
        Me.txtSystemGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSystemGain.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSystemGain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSystemGain.Location = New System.Drawing.Point(244, 157)
        Me.txtSystemGain.MaxLength = 0
        Me.txtSystemGain.Name = "txtSystemGain"
        Me.txtSystemGain.ReadOnly = True
        Me.txtSystemGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSystemGain.Size = New System.Drawing.Size(114, 22)
        Me.txtSystemGain.TabIndex = 82
        Me.txtSystemGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fraOpt_6.BackColor = System.Drawing.SystemColors.Control
        Me.fraOpt_6.Controls.Add(Me.optRX_0)
        Me.fraOpt_6.Controls.Add(Me.optRX_1)
        Me.fraOpt_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraOpt_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOpt_6.Location = New System.Drawing.Point(218, 74)
        Me.fraOpt_6.Name = "fraOpt_6"
        Me.fraOpt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOpt_6.Size = New System.Drawing.Size(189, 36)
        Me.fraOpt_6.TabIndex = 153
        Me.fraOpt_6.TabStop = False
        Me.optRX_0.BackColor = System.Drawing.SystemColors.Control
        Me.optRX_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRX_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRX_0.Location = New System.Drawing.Point(7, 12)
        Me.optRX_0.Name = "optRX_0"
        Me.optRX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRX_0.Size = New System.Drawing.Size(67, 16)
        Me.optRX_0.TabIndex = 79
        Me.optRX_0.TabStop = True
        Me.optRX_0.Text = "10 ^ -3"
        Me.optRX_0.UseVisualStyleBackColor = False
        Me.optRX_1.BackColor = System.Drawing.SystemColors.Control
        Me.optRX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRX_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRX_1.Location = New System.Drawing.Point(98, 12)
        Me.optRX_1.Name = "optRX_1"
        Me.optRX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRX_1.Size = New System.Drawing.Size(64, 16)
        Me.optRX_1.TabIndex = 80
        Me.optRX_1.TabStop = True
        Me.optRX_1.Text = "10 ^ -6"
        Me.optRX_1.UseVisualStyleBackColor = False
        Me.txtRX.AcceptsReturn = True
        Me.txtRX.BackColor = System.Drawing.SystemColors.Window
        Me.txtRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRX.Location = New System.Drawing.Point(244, 109)
        Me.txtRX.MaxLength = 0
        Me.txtRX.Name = "txtRX"
        Me.txtRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRX.Size = New System.Drawing.Size(112, 22)
        Me.txtRX.TabIndex = 81
        Me.txtRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fraOpt_5.BackColor = System.Drawing.SystemColors.Control
        Me.fraOpt_5.Controls.Add(Me.optTX_2)
        Me.fraOpt_5.Controls.Add(Me.optTX_1)
        Me.fraOpt_5.Controls.Add(Me.optTX_0)
        Me.fraOpt_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraOpt_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOpt_5.Location = New System.Drawing.Point(218, 16)
        Me.fraOpt_5.Name = "fraOpt_5"
        Me.fraOpt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOpt_5.Size = New System.Drawing.Size(252, 36)
        Me.fraOpt_5.TabIndex = 151
        Me.fraOpt_5.TabStop = False
        Me.optTX_2.BackColor = System.Drawing.SystemColors.Control
        Me.optTX_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTX_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTX_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTX_2.Location = New System.Drawing.Point(184, 12)
        Me.optTX_2.Name = "optTX_2"
        Me.optTX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTX_2.Size = New System.Drawing.Size(64, 18)
        Me.optTX_2.TabIndex = 77
        Me.optTX_2.TabStop = True
        Me.optTX_2.Text = "High2"
        Me.optTX_2.UseVisualStyleBackColor = False
        Me.optTX_1.BackColor = System.Drawing.SystemColors.Control
        Me.optTX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTX_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTX_1.Location = New System.Drawing.Point(98, 12)
        Me.optTX_1.Name = "optTX_1"
        Me.optTX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTX_1.Size = New System.Drawing.Size(68, 18)
        Me.optTX_1.TabIndex = 76
        Me.optTX_1.TabStop = True
        Me.optTX_1.Text = "High1"
        Me.optTX_1.UseVisualStyleBackColor = False
        Me.optTX_0.BackColor = System.Drawing.SystemColors.Control
        Me.optTX_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTX_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTX_0.Location = New System.Drawing.Point(7, 12)
        Me.optTX_0.Name = "optTX_0"
        Me.optTX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTX_0.Size = New System.Drawing.Size(54, 18)
        Me.optTX_0.TabIndex = 75
        Me.optTX_0.TabStop = True
        Me.optTX_0.Text = "Std."
        Me.optTX_0.UseVisualStyleBackColor = False
        Me.txtTX.AcceptsReturn = True
        Me.txtTX.BackColor = System.Drawing.SystemColors.Window
        Me.txtTX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTX.Location = New System.Drawing.Point(244, 52)
        Me.txtTX.MaxLength = 0
        Me.txtTX.Name = "txtTX"
        Me.txtTX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTX.Size = New System.Drawing.Size(112, 22)
        Me.txtTX.TabIndex = 78
        Me.txtTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblHead_39.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_39.Location = New System.Drawing.Point(364, 113)
        Me.lblHead_39.Name = "lblHead_39"
        Me.lblHead_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_39.Size = New System.Drawing.Size(42, 17)
        Me.lblHead_39.TabIndex = 206
        Me.lblHead_39.Text = "dBm"
        Me.lblHead_38.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_38.Location = New System.Drawing.Point(364, 57)
        Me.lblHead_38.Name = "lblHead_38"
        Me.lblHead_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_38.Size = New System.Drawing.Size(42, 17)
        Me.lblHead_38.TabIndex = 203
        Me.lblHead_38.Text = "dBm"
        Me.lblHead_31.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_31.Location = New System.Drawing.Point(364, 161)
        Me.lblHead_31.Name = "lblHead_31"
        Me.lblHead_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_31.Size = New System.Drawing.Size(36, 13)
        Me.lblHead_31.TabIndex = 174
        Me.lblHead_31.Text = "dB"
        Me.lblHead_30.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_30.Location = New System.Drawing.Point(107, 158)
        Me.lblHead_30.Name = "lblHead_30"
        Me.lblHead_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_30.Size = New System.Drawing.Size(105, 17)
        Me.lblHead_30.TabIndex = 173
        Me.lblHead_30.Text = "System Gain"
        Me.lblHead_34.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_34.Location = New System.Drawing.Point(107, 115)
        Me.lblHead_34.Name = "lblHead_34"
        Me.lblHead_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_34.Size = New System.Drawing.Size(100, 17)
        Me.lblHead_34.TabIndex = 152
        Me.lblHead_34.Text = "RX Threshold"
        Me.lblHead_32.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_32.Location = New System.Drawing.Point(107, 59)
        Me.lblHead_32.Name = "lblHead_32"
        Me.lblHead_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_32.Size = New System.Drawing.Size(73, 17)
        Me.lblHead_32.TabIndex = 148
        Me.lblHead_32.Text = "TX Power"
        Me.tabMain_TabPage4.Controls.Add(Me.fraBigFrame_15)
        Me.tabMain_TabPage4.Controls.Add(Me.fraBigFrame_12)
        Me.tabMain_TabPage4.Controls.Add(Me.fraBigFrame_13)
        Me.tabMain_TabPage4.Controls.Add(Me.fraBigFrame_14)
        Me.tabMain_TabPage4.Location = New System.Drawing.Point(4, 31)
        Me.tabMain_TabPage4.Name = "tabMain_TabPage4"
        Me.tabMain_TabPage4.Size = New System.Drawing.Size(513, 403)
        Me.tabMain_TabPage4.TabIndex = 4
        Me.tabMain_TabPage4.Text = "Result"
        Me.tabMain_TabPage4.Visible = False
        Me.fraBigFrame_15.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_15.Controls.Add(Me.Label4)
        Me.fraBigFrame_15.Controls.Add(Me.lblHead_Nine)
        Me.fraBigFrame_15.Controls.Add(Me.lblHead_per)
        Me.fraBigFrame_15.Controls.Add(Me.txtOutage_4R)
        Me.fraBigFrame_15.Controls.Add(Me.txtOutage_4)
        Me.fraBigFrame_15.Controls.Add(Me.txtSec_4)
        Me.fraBigFrame_15.Controls.Add(Me.lblHead_59)
        Me.fraBigFrame_15.Controls.Add(Me.lblHead_57)
        Me.fraBigFrame_15.Controls.Add(Me.lblHead_48)
        Me.fraBigFrame_15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_15.Location = New System.Drawing.Point(20, 314)
        Me.fraBigFrame_15.Name = "fraBigFrame_15"
        Me.fraBigFrame_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_15.Size = New System.Drawing.Size(477, 84)
        Me.fraBigFrame_15.TabIndex = 187
        Me.fraBigFrame_15.TabStop = False
        Me.fraBigFrame_15.Text = "Total"
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(14, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(118, 17)
        Me.Label4.TabIndex = 201
        Me.Label4.Text = "Annual Availability"
        Me.lblHead_Nine.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_Nine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_Nine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_Nine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_Nine.Location = New System.Drawing.Point(346, 60)
        Me.lblHead_Nine.Name = "lblHead_Nine"
        Me.lblHead_Nine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_Nine.Size = New System.Drawing.Size(118, 17)
        Me.lblHead_Nine.TabIndex = 200
        Me.lblHead_per.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_per.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_per.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_per.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_per.Location = New System.Drawing.Point(276, 60)
        Me.lblHead_per.Name = "lblHead_per"
        Me.lblHead_per.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_per.Size = New System.Drawing.Size(65, 17)
        Me.lblHead_per.TabIndex = 199
        Me.lblHead_per.Text = "%"
        Me.txtOutage_4R.AcceptsReturn = True
        Me.txtOutage_4R.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutage_4R.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutage_4R.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutage_4R.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutage_4R.Location = New System.Drawing.Point(136, 58)
        Me.txtOutage_4R.MaxLength = 0
        Me.txtOutage_4R.Name = "txtOutage_4R"
        Me.txtOutage_4R.ReadOnly = True
        Me.txtOutage_4R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutage_4R.Size = New System.Drawing.Size(134, 22)
        Me.txtOutage_4R.TabIndex = 198
        Me.txtOutage_4R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOutage_4.AcceptsReturn = True
        Me.txtOutage_4.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutage_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutage_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutage_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutage_4.Location = New System.Drawing.Point(136, 36)
        Me.txtOutage_4.MaxLength = 0
        Me.txtOutage_4.Name = "txtOutage_4"
        Me.txtOutage_4.ReadOnly = True
        Me.txtOutage_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutage_4.Size = New System.Drawing.Size(134, 22)
        Me.txtOutage_4.TabIndex = 95
        Me.txtOutage_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSec_4.AcceptsReturn = True
        Me.txtSec_4.BackColor = System.Drawing.SystemColors.Window
        Me.txtSec_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSec_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSec_4.Location = New System.Drawing.Point(294, 36)
        Me.txtSec_4.MaxLength = 0
        Me.txtSec_4.Name = "txtSec_4"
        Me.txtSec_4.ReadOnly = True
        Me.txtSec_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSec_4.Size = New System.Drawing.Size(101, 22)
        Me.txtSec_4.TabIndex = 96
        Me.txtSec_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblHead_59.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_59.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_59.Location = New System.Drawing.Point(400, 40)
        Me.lblHead_59.Name = "lblHead_59"
        Me.lblHead_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_59.Size = New System.Drawing.Size(65, 17)
        Me.lblHead_59.TabIndex = 197
        Me.lblHead_59.Text = "Sec/Year"
        Me.lblHead_57.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_57.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_57.Location = New System.Drawing.Point(234, 16)
        Me.lblHead_57.Name = "lblHead_57"
        Me.lblHead_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_57.Size = New System.Drawing.Size(116, 17)
        Me.lblHead_57.TabIndex = 196
        Me.lblHead_57.Text = "Outage Probability"
        Me.lblHead_48.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_48.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_48.Location = New System.Drawing.Point(14, 39)
        Me.lblHead_48.Name = "lblHead_48"
        Me.lblHead_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_48.Size = New System.Drawing.Size(52, 17)
        Me.lblHead_48.TabIndex = 188
        Me.lblHead_48.Text = "Annual"
        Me.fraBigFrame_12.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_12.Controls.Add(Me.txtMargin)
        Me.fraBigFrame_12.Controls.Add(Me.txtSignal_Level)
        Me.fraBigFrame_12.Controls.Add(Me.txtFreeSpaceLoss)
        Me.fraBigFrame_12.Controls.Add(Me.lblHead_37)
        Me.fraBigFrame_12.Controls.Add(Me.lblHead_36)
        Me.fraBigFrame_12.Controls.Add(Me.lblHead_42)
        Me.fraBigFrame_12.Controls.Add(Me.lblHead_43)
        Me.fraBigFrame_12.Controls.Add(Me.lblHead_52)
        Me.fraBigFrame_12.Controls.Add(Me.lblHead_53)
        Me.fraBigFrame_12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
