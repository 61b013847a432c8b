Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmMicrowave
    Inherits BrineDor.FormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.optLength_1.Size = New System.Drawing.Size(153, 22)
        Me.optLength_1.TabIndex = 13
        Me.optLength_1.TabStop = True
        Me.optLength_1.Text = "Enter Distance"
        Me.optLength_1.UseVisualStyleBackColor = False
        Me.optLength_0.BackColor = System.Drawing.SystemColors.Control
        Me.optLength_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLength_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLength_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLength_0.Location = New System.Drawing.Point(119, 12)
        Me.optLength_0.Name = "optLength_0"
        Me.optLength_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLength_0.Size = New System.Drawing.Size(181, 22)
        Me.optLength_0.TabIndex = 12
        Me.optLength_0.TabStop = True
        Me.optLength_0.Text = "Calculate from Coordinates"
        Me.optLength_0.UseVisualStyleBackColor = False
        Me.txtLatitude_0.AcceptsReturn = True
        Me.txtLatitude_0.BackColor = System.Drawing.SystemColors.Window
        Me.txtLatitude_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLatitude_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLatitude_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLatitude_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLatitude_0.Location = New System.Drawing.Point(154, 64)
        Me.txtLatitude_0.MaxLength = 2
        Me.txtLatitude_0.Name = "txtLatitude_0"
        Me.txtLatitude_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLatitude_0.Size = New System.Drawing.Size(40, 22)
        Me.txtLatitude_0.TabIndex = 19
        Me.txtLatitude_3.AcceptsReturn = True
        Me.txtLatitude_3.BackColor = System.Drawing.SystemColors.Window
        Me.txtLatitude_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLatitude_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLatitude_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLatitude_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLatitude_3.Location = New System.Drawing.Point(322, 64)
        Me.txtLatitude_3.MaxLength = 2
        Me.txtLatitude_3.Name = "txtLatitude_3"
        Me.txtLatitude_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLatitude_3.Size = New System.Drawing.Size(34, 22)
        Me.txtLatitude_3.TabIndex = 27
        Me.lblHead_20.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_20.Location = New System.Drawing.Point(8, 126)
        Me.lblHead_20.Name = "lblHead_20"
        Me.lblHead_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_20.Size = New System.Drawing.Size(106, 17)
        Me.lblHead_20.TabIndex = 202
        Me.lblHead_20.Text = "(North Or South)"
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(0, 92)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(476, 1)
        Me.Line1.TabIndex = 203
        'lblHead_8
        '
        Me.lblHead_8.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_8.Location = New System.Drawing.Point(14, 106)
        Me.lblHead_8.Name = "lblHead_8"
        Me.lblHead_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_8.Size = New System.Drawing.Size(80, 17)
        Me.lblHead_8.TabIndex = 200
        Me.lblHead_8.Text = "Latitude Area"
        '
        'lblHead_9
        '
        Me.lblHead_9.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_9.Location = New System.Drawing.Point(28, 35)
        Me.lblHead_9.Name = "lblHead_9"
        Me.lblHead_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_9.Size = New System.Drawing.Size(65, 17)
        Me.lblHead_9.TabIndex = 118
        Me.lblHead_9.Text = "Longitude"
        '
        'lblHead_10
        '
        Me.lblHead_10.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_10.Location = New System.Drawing.Point(28, 63)
        Me.lblHead_10.Name = "lblHead_10"
        Me.lblHead_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_10.Size = New System.Drawing.Size(65, 17)
        Me.lblHead_10.TabIndex = 117
        Me.lblHead_10.Text = "Latitude"
        Me.tabMain_TabPage1.Controls.Add(Me.fraBigFrame_4)
        Me.tabMain_TabPage1.Controls.Add(Me.fraBigFrame_5)
        Me.tabMain_TabPage1.Controls.Add(Me.fraBigFrame_6)
        Me.tabMain_TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.tabMain_TabPage1.Name = "tabMain_TabPage1"
        Me.tabMain_TabPage1.Size = New System.Drawing.Size(513, 403)
        Me.tabMain_TabPage1.TabIndex = 1
        Me.tabMain_TabPage1.Text = "Path Environment"
        Me.tabMain_TabPage1.Visible = False
        Me.fraBigFrame_4.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_4.Controls.Add(Me.fraOpt_4)
        Me.fraBigFrame_4.Controls.Add(Me.fraOpt_3)
        Me.fraBigFrame_4.Controls.Add(Me.fraOpt_2)
        Me.fraBigFrame_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_4.Location = New System.Drawing.Point(20, 8)
        Me.fraBigFrame_4.Name = "fraBigFrame_4"
        Me.fraBigFrame_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_4.Size = New System.Drawing.Size(477, 146)
        Me.fraBigFrame_4.TabIndex = 120
        Me.fraBigFrame_4.TabStop = False
        Me.fraBigFrame_4.Text = "Path Environment"
        Me.fraOpt_4.BackColor = System.Drawing.SystemColors.Control
        Me.fraOpt_4.Controls.Add(Me.optAria_2)
        Me.fraOpt_4.Controls.Add(Me.optAria_0)
        Me.fraOpt_4.Controls.Add(Me.optAria_1)
        Me.fraOpt_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOpt_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOpt_4.Location = New System.Drawing.Point(322, 20)
        Me.fraOpt_4.Name = "fraOpt_4"
        Me.fraOpt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOpt_4.Size = New System.Drawing.Size(140, 117)
        Me.fraOpt_4.TabIndex = 123
        Me.fraOpt_4.TabStop = False
        Me.fraOpt_4.Text = "Longitude  Area"
        Me.optAria_2.BackColor = System.Drawing.SystemColors.Control
        Me.optAria_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAria_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAria_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAria_2.Location = New System.Drawing.Point(21, 84)
        Me.optAria_2.Name = "optAria_2"
        Me.optAria_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAria_2.Size = New System.Drawing.Size(85, 16)
        Me.optAria_2.TabIndex = 42
        Me.optAria_2.TabStop = True
        Me.optAria_2.Text = "Other"
        Me.optAria_2.UseVisualStyleBackColor = False
        '
        'optAria_0
        '
        Me.optAria_0.BackColor = System.Drawing.SystemColors.Control
        Me.optAria_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAria_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAria_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAria_0.Location = New System.Drawing.Point(21, 25)
        Me.optAria_0.Name = "optAria_0"
        Me.optAria_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAria_0.Size = New System.Drawing.Size(99, 16)
        Me.optAria_0.TabIndex = 40
        Me.optAria_0.TabStop = True
        Me.optAria_0.Text = "Europe/Africa"
        Me.optAria_0.UseVisualStyleBackColor = False
        '
        'optAria_1
        '
        Me.optAria_1.BackColor = System.Drawing.SystemColors.Control
        Me.optAria_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAria_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAria_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAria_1.Location = New System.Drawing.Point(21, 54)
        Me.optAria_1.Name = "optAria_1"
        Me.optAria_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAria_1.Size = New System.Drawing.Size(85, 16)
        Me.optAria_1.TabIndex = 41
        Me.optAria_1.TabStop = True
        Me.optAria_1.Text = "America"
        Me.optAria_1.UseVisualStyleBackColor = False
        '
        'fraOpt_3
        '
        Me.fraOpt_3.BackColor = System.Drawing.SystemColors.Control
        Me.fraOpt_3.Controls.Add(Me.optType_1)
        Me.fraOpt_3.Controls.Add(Me.optType_0)
        Me.fraOpt_3.Controls.Add(Me.optType_2)
        Me.fraOpt_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOpt_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOpt_3.Location = New System.Drawing.Point(171, 20)
        Me.fraOpt_3.Name = "fraOpt_3"
        Me.fraOpt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOpt_3.Size = New System.Drawing.Size(140, 117)
        Me.fraOpt_3.TabIndex = 122
        Me.fraOpt_3.TabStop = False
        Me.fraOpt_3.Text = "Type  of  Terrain"
        Me.optType_1.BackColor = System.Drawing.SystemColors.Control
        Me.optType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optType_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optType_1.Location = New System.Drawing.Point(21, 54)
        Me.optType_1.Name = "optType_1"
        Me.optType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optType_1.Size = New System.Drawing.Size(85, 16)
        Me.optType_1.TabIndex = 38
        Me.optType_1.TabStop = True
        Me.optType_1.Text = "Hills"
        Me.optType_1.UseVisualStyleBackColor = False
        '
        'optType_0
        '
        Me.optType_0.BackColor = System.Drawing.SystemColors.Control
        Me.optType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optType_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optType_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optType_0.Location = New System.Drawing.Point(21, 25)
        Me.optType_0.Name = "optType_0"
        Me.optType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optType_0.Size = New System.Drawing.Size(64, 16)
        Me.optType_0.TabIndex = 37
        Me.optType_0.TabStop = True
        Me.optType_0.Text = "Plains"
        Me.optType_0.UseVisualStyleBackColor = False
        '
        'optType_2
        '
        Me.optType_2.BackColor = System.Drawing.SystemColors.Control
        Me.optType_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optType_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optType_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optType_2.Location = New System.Drawing.Point(21, 84)
        Me.optType_2.Name = "optType_2"
        Me.optType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optType_2.Size = New System.Drawing.Size(85, 16)
        Me.optType_2.TabIndex = 39
        Me.optType_2.TabStop = True
        Me.optType_2.Text = "Mountains"
        Me.optType_2.UseVisualStyleBackColor = False
        '
        'fraOpt_2
        '
        Me.fraOpt_2.BackColor = System.Drawing.SystemColors.Control
        Me.fraOpt_2.Controls.Add(Me.optSize_2)
        Me.fraOpt_2.Controls.Add(Me.optSize_0)
        Me.fraOpt_2.Controls.Add(Me.optSize_1)
        Me.fraOpt_2.Controls.Add(Me.Label16)
        Me.fraOpt_2.Controls.Add(Me.Label15)
        Me.fraOpt_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOpt_2.Location = New System.Drawing.Point(21, 20)
        Me.fraOpt_2.Name = "fraOpt_2"
        Me.fraOpt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOpt_2.Size = New System.Drawing.Size(140, 117)
        Me.fraOpt_2.TabIndex = 121
        Me.fraOpt_2.TabStop = False
        '
        'optSize_2
        '
        Me.optSize_2.BackColor = System.Drawing.SystemColors.Control
        Me.optSize_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSize_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSize_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSize_2.Location = New System.Drawing.Point(35, 94)
        Me.optSize_2.Name = "optSize_2"
        Me.optSize_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSize_2.Size = New System.Drawing.Size(85, 16)
        Me.optSize_2.TabIndex = 36
        Me.optSize_2.TabStop = True
        Me.optSize_2.Text = "Large"
        Me.optSize_2.UseVisualStyleBackColor = False
        '
        'optSize_0
        '
        Me.optSize_0.BackColor = System.Drawing.SystemColors.Control
        Me.optSize_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSize_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSize_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSize_0.Location = New System.Drawing.Point(9, 18)
        Me.optSize_0.Name = "optSize_0"
        Me.optSize_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSize_0.Size = New System.Drawing.Size(99, 16)
        Me.optSize_0.TabIndex = 34
        Me.optSize_0.TabStop = True
        Me.optSize_0.Text = "Inland Link"
        Me.optSize_0.UseVisualStyleBackColor = False
        '
        'optSize_1
        '
        Me.optSize_1.BackColor = System.Drawing.SystemColors.Control
        Me.optSize_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSize_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSize_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSize_1.Location = New System.Drawing.Point(35, 74)
        Me.optSize_1.Name = "optSize_1"
        Me.optSize_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSize_1.Size = New System.Drawing.Size(85, 16)
        Me.optSize_1.TabIndex = 35
        Me.optSize_1.TabStop = True
        Me.optSize_1.Text = "Medium"
        Me.optSize_1.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(12, 38)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(78, 15)
        Me.Label16.TabIndex = 205
        Me.Label16.Text = "Coastal Link"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(27, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(103, 15)
        Me.Label15.TabIndex = 204
        Me.Label15.Text = "-body size of water"
        '
        'fraBigFrame_5
        '
        Me.fraBigFrame_5.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_5.Controls.Add(Me.cmdButton_8)
        Me.fraBigFrame_5.Controls.Add(Me.txtFraction)
        Me.fraBigFrame_5.Controls.Add(Me.txtValues)
        Me.fraBigFrame_5.Controls.Add(Me.FrameMonth)
        Me.fraBigFrame_5.Controls.Add(Me.lblHead_16)
        Me.fraBigFrame_5.Controls.Add(Me.lblHead_15)
        Me.fraBigFrame_5.Controls.Add(Me.lblHead_14)
        Me.fraBigFrame_5.Controls.Add(Me.lblHead_13)
        Me.fraBigFrame_5.Controls.Add(Me.lblHead_12)
        Me.fraBigFrame_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_5.Location = New System.Drawing.Point(20, 148)
        Me.fraBigFrame_5.Name = "fraBigFrame_5"
        Me.fraBigFrame_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_5.Size = New System.Drawing.Size(477, 124)
        Me.fraBigFrame_5.TabIndex = 124
        Me.fraBigFrame_5.TabStop = False
        '
        'cmdButton_8
        '
        Me.cmdButton_8.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_8.Location = New System.Drawing.Point(12, 92)
        Me.cmdButton_8.Name = "cmdButton_8"
        Me.cmdButton_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_8.Size = New System.Drawing.Size(125, 24)
        Me.cmdButton_8.TabIndex = 49
        Me.cmdButton_8.Text = "Map"
        Me.cmdButton_8.UseVisualStyleBackColor = False
        '
        'txtFraction
        '
        Me.txtFraction.AcceptsReturn = True
        Me.txtFraction.BackColor = System.Drawing.SystemColors.Window
        Me.txtFraction.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFraction.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFraction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFraction.Location = New System.Drawing.Point(201, 60)
        Me.txtFraction.MaxLength = 4
        Me.txtFraction.Name = "txtFraction"
        Me.txtFraction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFraction.Size = New System.Drawing.Size(72, 22)
        Me.txtFraction.TabIndex = 44
        Me.txtFraction.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtValues
        '
        Me.txtValues.AcceptsReturn = True
        Me.txtValues.BackColor = System.Drawing.SystemColors.Window
        Me.txtValues.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValues.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValues.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValues.Location = New System.Drawing.Point(201, 15)
        Me.txtValues.MaxLength = 4
        Me.txtValues.Name = "txtValues"
        Me.txtValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValues.Size = New System.Drawing.Size(72, 22)
        Me.txtValues.TabIndex = 43
        Me.txtValues.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrameMonth
        '
        Me.FrameMonth.BackColor = System.Drawing.SystemColors.Control
        Me.FrameMonth.Controls.Add(Me.OptionMonth_3)
        Me.FrameMonth.Controls.Add(Me.OptionMonth_2)
        Me.FrameMonth.Controls.Add(Me.OptionMonth_1)
        Me.FrameMonth.Controls.Add(Me.OptionMonth_0)
        Me.FrameMonth.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameMonth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameMonth.Location = New System.Drawing.Point(152, 84)
        Me.FrameMonth.Name = "FrameMonth"
        Me.FrameMonth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameMonth.Size = New System.Drawing.Size(301, 38)
        Me.FrameMonth.TabIndex = 158
        Me.FrameMonth.TabStop = False
        Me.FrameMonth.Tag = "0"
        Me.FrameMonth.Text = "Month"
        '
        'OptionMonth_3
        '
        Me.OptionMonth_3.BackColor = System.Drawing.SystemColors.Control
        Me.OptionMonth_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionMonth_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionMonth_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionMonth_3.Location = New System.Drawing.Point(232, 10)
        Me.OptionMonth_3.Name = "OptionMonth_3"
        Me.OptionMonth_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionMonth_3.Size = New System.Drawing.Size(50, 20)
        Me.OptionMonth_3.TabIndex = 48
        Me.OptionMonth_3.TabStop = True
        Me.OptionMonth_3.Text = "Nov"
        Me.OptionMonth_3.UseVisualStyleBackColor = False
        '
        'OptionMonth_2
        '
        Me.OptionMonth_2.BackColor = System.Drawing.SystemColors.Control
        Me.OptionMonth_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionMonth_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionMonth_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionMonth_2.Location = New System.Drawing.Point(172, 10)
        Me.OptionMonth_2.Name = "OptionMonth_2"
        Me.OptionMonth_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionMonth_2.Size = New System.Drawing.Size(49, 20)
        Me.OptionMonth_2.TabIndex = 47
        Me.OptionMonth_2.TabStop = True
        Me.OptionMonth_2.Text = "Aug"
        Me.OptionMonth_2.UseVisualStyleBackColor = False
        '
        'OptionMonth_1
        '
        Me.OptionMonth_1.BackColor = System.Drawing.SystemColors.Control
        Me.OptionMonth_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionMonth_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionMonth_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionMonth_1.Location = New System.Drawing.Point(112, 10)
        Me.OptionMonth_1.Name = "OptionMonth_1"
        Me.OptionMonth_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionMonth_1.Size = New System.Drawing.Size(50, 20)
        Me.OptionMonth_1.TabIndex = 46
        Me.OptionMonth_1.TabStop = True
        Me.OptionMonth_1.Text = "May"
        Me.OptionMonth_1.UseVisualStyleBackColor = False
        '
        'OptionMonth_0
        '
        Me.OptionMonth_0.BackColor = System.Drawing.SystemColors.Control
        Me.OptionMonth_0.Checked = True
        Me.OptionMonth_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionMonth_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionMonth_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionMonth_0.Location = New System.Drawing.Point(52, 10)
        Me.OptionMonth_0.Name = "OptionMonth_0"
        Me.OptionMonth_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionMonth_0.Size = New System.Drawing.Size(49, 20)
        Me.OptionMonth_0.TabIndex = 45
        Me.OptionMonth_0.TabStop = True
        Me.OptionMonth_0.Text = "Feb"
        Me.OptionMonth_0.UseVisualStyleBackColor = False
        '
        'lblHead_16
        '
        Me.lblHead_16.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_16.Location = New System.Drawing.Point(278, 64)
        Me.lblHead_16.Name = "lblHead_16"
        Me.lblHead_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_16.Size = New System.Drawing.Size(67, 17)
        Me.lblHead_16.TabIndex = 129
        Me.lblHead_16.Text = "( 0  to  1 )"
        '
        'lblHead_15
        '
        Me.lblHead_15.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_15.Location = New System.Drawing.Point(278, 17)
        Me.lblHead_15.Name = "lblHead_15"
        Me.lblHead_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_15.Size = New System.Drawing.Size(41, 17)
        Me.lblHead_15.TabIndex = 128
        Me.lblHead_15.Text = "%"
        '
        'lblHead_14
        '
        Me.lblHead_14.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_14.Location = New System.Drawing.Point(28, 60)
        Me.lblHead_14.Name = "lblHead_14"
        Me.lblHead_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_14.Size = New System.Drawing.Size(146, 17)
        Me.lblHead_14.TabIndex = 127
        Me.lblHead_14.Text = "Fraction of Path Profile"
        '
        'lblHead_13
        '
        Me.lblHead_13.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_13.Location = New System.Drawing.Point(28, 35)
        Me.lblHead_13.Name = "lblHead_13"
        Me.lblHead_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_13.Size = New System.Drawing.Size(147, 17)
        Me.lblHead_13.TabIndex = 126
        Me.lblHead_13.Text = "[Refer to ITU-RP.453]"
        '
        'lblHead_12
        '
        Me.lblHead_12.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_12.Location = New System.Drawing.Point(28, 16)
        Me.lblHead_12.Name = "lblHead_12"
        Me.lblHead_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_12.Size = New System.Drawing.Size(167, 17)
        Me.lblHead_12.TabIndex = 125
        Me.lblHead_12.Text = "Values of Climatic Variables"
        '
        'fraBigFrame_6
        '
        Me.fraBigFrame_6.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_6.Controls.Add(Me.cmbZone)
        Me.fraBigFrame_6.Controls.Add(Me.FraRainZone)
        Me.fraBigFrame_6.Controls.Add(Me.cmdButton_10)
        Me.fraBigFrame_6.Controls.Add(Me.txtIntensity)
        Me.fraBigFrame_6.Controls.Add(Me.lblHead_19)
        Me.fraBigFrame_6.Controls.Add(Me.lblHead_18)
        Me.fraBigFrame_6.Controls.Add(Me.lblHead_17)
        Me.fraBigFrame_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_6.Location = New System.Drawing.Point(20, 272)
        Me.fraBigFrame_6.Name = "fraBigFrame_6"
        Me.fraBigFrame_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_6.Size = New System.Drawing.Size(477, 114)
        Me.fraBigFrame_6.TabIndex = 130
        Me.fraBigFrame_6.TabStop = False
        Me.fraBigFrame_6.Text = "Rain Zone"
        '
        'cmbZone
        '
        Me.cmbZone.BackColor = System.Drawing.SystemColors.Window
        Me.cmbZone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbZone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbZone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbZone.Location = New System.Drawing.Point(203, 51)
        Me.cmbZone.Name = "cmbZone"
        Me.cmbZone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbZone.Size = New System.Drawing.Size(74, 24)
        Me.cmbZone.TabIndex = 53
        '
        'FraRainZone
        '
        Me.FraRainZone.BackColor = System.Drawing.SystemColors.Control
        Me.FraRainZone.Controls.Add(Me.optRainZone_1)
        Me.FraRainZone.Controls.Add(Me.optRainZone_0)
        Me.FraRainZone.Cursor = System.Windows.Forms.Cursors.Default
        Me.FraRainZone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FraRainZone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FraRainZone.Location = New System.Drawing.Point(184, 17)
        Me.FraRainZone.Name = "FraRainZone"
        Me.FraRainZone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraRainZone.Size = New System.Drawing.Size(277, 32)
        Me.FraRainZone.TabIndex = 198
        '
        'optRainZone_1
        '
        Me.optRainZone_1.BackColor = System.Drawing.SystemColors.Control
        Me.optRainZone_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRainZone_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRainZone_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRainZone_1.Location = New System.Drawing.Point(140, 8)
        Me.optRainZone_1.Name = "optRainZone_1"
        Me.optRainZone_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRainZone_1.Size = New System.Drawing.Size(113, 14)
        Me.optRainZone_1.TabIndex = 51
        Me.optRainZone_1.TabStop = True
        Me.optRainZone_1.Text = "Enter Intensity"
        Me.optRainZone_1.UseVisualStyleBackColor = False
        '
        'optRainZone_0
        '
        Me.optRainZone_0.BackColor = System.Drawing.SystemColors.Control
        Me.optRainZone_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRainZone_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRainZone_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRainZone_0.Location = New System.Drawing.Point(21, 7)
        Me.optRainZone_0.Name = "optRainZone_0"
        Me.optRainZone_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRainZone_0.Size = New System.Drawing.Size(92, 15)
        Me.optRainZone_0.TabIndex = 50
        Me.optRainZone_0.TabStop = True
        Me.optRainZone_0.Text = "Enter Zone"
        Me.optRainZone_0.UseVisualStyleBackColor = False
        '
        'cmdButton_10
        '
        Me.cmdButton_10.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_10.Location = New System.Drawing.Point(334, 52)
        Me.cmdButton_10.Name = "cmdButton_10"
        Me.cmdButton_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_10.Size = New System.Drawing.Size(125, 24)
        Me.cmdButton_10.TabIndex = 52
        Me.cmdButton_10.Text = "Map"
        Me.cmdButton_10.UseVisualStyleBackColor = False
        '
        'txtIntensity
        '
        Me.txtIntensity.AcceptsReturn = True
        Me.txtIntensity.BackColor = System.Drawing.SystemColors.Window
        Me.txtIntensity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIntensity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntensity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIntensity.Location = New System.Drawing.Point(203, 80)
        Me.txtIntensity.MaxLength = 3
        Me.txtIntensity.Name = "txtIntensity"
        Me.txtIntensity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIntensity.Size = New System.Drawing.Size(72, 22)
        Me.txtIntensity.TabIndex = 54
        Me.txtIntensity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHead_19
        '
        Me.lblHead_19.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_19.Location = New System.Drawing.Point(28, 56)
        Me.lblHead_19.Name = "lblHead_19"
        Me.lblHead_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_19.Size = New System.Drawing.Size(67, 17)
        Me.lblHead_19.TabIndex = 133
        Me.lblHead_19.Text = "Rain Zone"
        '
        'lblHead_18
        '
        Me.lblHead_18.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_18.Location = New System.Drawing.Point(28, 80)
        Me.lblHead_18.Name = "lblHead_18"
        Me.lblHead_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_18.Size = New System.Drawing.Size(87, 17)
        Me.lblHead_18.TabIndex = 132
        Me.lblHead_18.Text = "Rain Intensity"
        '
        'lblHead_17
        '
        Me.lblHead_17.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_17.Location = New System.Drawing.Point(285, 84)
        Me.lblHead_17.Name = "lblHead_17"
        Me.lblHead_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_17.Size = New System.Drawing.Size(54, 17)
        Me.lblHead_17.TabIndex = 131
        Me.lblHead_17.Text = "mm/h"
        '
        'tabMain_TabPage2
        '
        Me.tabMain_TabPage2.Controls.Add(Me.fraBigFrame_7)
        Me.tabMain_TabPage2.Controls.Add(Me.fraBigFrame_8)
        Me.tabMain_TabPage2.Controls.Add(Me.fraBigFrame_16)
        Me.tabMain_TabPage2.Controls.Add(Me.fraBigFrame_9)
        Me.tabMain_TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.tabMain_TabPage2.Name = "tabMain_TabPage2"
        Me.tabMain_TabPage2.Size = New System.Drawing.Size(513, 403)
        Me.tabMain_TabPage2.TabIndex = 2
        Me.tabMain_TabPage2.Text = "Antenna"
        Me.tabMain_TabPage2.Visible = False
        '
        'fraBigFrame_7
        '
        Me.fraBigFrame_7.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_7.Controls.Add(Me.txtSiteA_0)
        Me.fraBigFrame_7.Controls.Add(Me.txtSiteB_0)
        Me.fraBigFrame_7.Controls.Add(Me.txtSiteB_2)
        Me.fraBigFrame_7.Controls.Add(Me.txtSiteA_2)
        Me.fraBigFrame_7.Controls.Add(Me.txtSiteB_1)
        Me.fraBigFrame_7.Controls.Add(Me.txtSiteA_1)
        Me.fraBigFrame_7.Controls.Add(Me.Label4_1)
        Me.fraBigFrame_7.Controls.Add(Me.Label3_1)
        Me.fraBigFrame_7.Controls.Add(Me.Label6)
        Me.fraBigFrame_7.Controls.Add(Me.Label5)
        Me.fraBigFrame_7.Controls.Add(Me.Label4_0)
        Me.fraBigFrame_7.Controls.Add(Me.Label3_0)
        Me.fraBigFrame_7.Controls.Add(Me.lblHead_25)
        Me.fraBigFrame_7.Controls.Add(Me.lblHead_24)
        Me.fraBigFrame_7.Controls.Add(Me.lblHead_23)
        Me.fraBigFrame_7.Controls.Add(Me.lblHead_22)
        Me.fraBigFrame_7.Controls.Add(Me.lblHead_21)
        Me.fraBigFrame_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_7.Location = New System.Drawing.Point(20, 8)
        Me.fraBigFrame_7.Name = "fraBigFrame_7"
        Me.fraBigFrame_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_7.Size = New System.Drawing.Size(477, 126)
        Me.fraBigFrame_7.TabIndex = 134
        Me.fraBigFrame_7.TabStop = False
        Me.fraBigFrame_7.Text = "Antenna"
        '
        'txtSiteA_0
        '
        Me.txtSiteA_0.AcceptsReturn = True
        Me.txtSiteA_0.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteA_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteA_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteA_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteA_0.Location = New System.Drawing.Point(148, 38)
        Me.txtSiteA_0.MaxLength = 4
        Me.txtSiteA_0.Name = "txtSiteA_0"
        Me.txtSiteA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteA_0.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteA_0.TabIndex = 55
        Me.txtSiteA_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSiteB_0
        '
        Me.txtSiteB_0.AcceptsReturn = True
        Me.txtSiteB_0.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteB_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteB_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteB_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteB_0.Location = New System.Drawing.Point(308, 38)
        Me.txtSiteB_0.MaxLength = 4
        Me.txtSiteB_0.Name = "txtSiteB_0"
        Me.txtSiteB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteB_0.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteB_0.TabIndex = 62
        Me.txtSiteB_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSiteB_2
        '
        Me.txtSiteB_2.AcceptsReturn = True
        Me.txtSiteB_2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteB_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteB_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteB_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteB_2.Location = New System.Drawing.Point(308, 92)
        Me.txtSiteB_2.MaxLength = 3
        Me.txtSiteB_2.Name = "txtSiteB_2"
        Me.txtSiteB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteB_2.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteB_2.TabIndex = 64
        Me.txtSiteB_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSiteA_2
        '
        Me.txtSiteA_2.AcceptsReturn = True
        Me.txtSiteA_2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteA_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteA_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteA_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteA_2.Location = New System.Drawing.Point(148, 92)
        Me.txtSiteA_2.MaxLength = 3
        Me.txtSiteA_2.Name = "txtSiteA_2"
        Me.txtSiteA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteA_2.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteA_2.TabIndex = 57
        Me.txtSiteA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSiteB_1
        '
        Me.txtSiteB_1.AcceptsReturn = True
        Me.txtSiteB_1.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteB_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteB_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteB_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteB_1.Location = New System.Drawing.Point(308, 65)
        Me.txtSiteB_1.MaxLength = 3
        Me.txtSiteB_1.Name = "txtSiteB_1"
        Me.txtSiteB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteB_1.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteB_1.TabIndex = 63
        Me.txtSiteB_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSiteA_1
        '
        Me.txtSiteA_1.AcceptsReturn = True
        Me.txtSiteA_1.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteA_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSiteA_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiteA_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSiteA_1.Location = New System.Drawing.Point(148, 65)
        Me.txtSiteA_1.MaxLength = 3
        Me.txtSiteA_1.Name = "txtSiteA_1"
        Me.txtSiteA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSiteA_1.Size = New System.Drawing.Size(77, 22)
        Me.txtSiteA_1.TabIndex = 56
        Me.txtSiteA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4_1
        '
        Me.Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4_1.Location = New System.Drawing.Point(392, 42)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4_1.Size = New System.Drawing.Size(22, 15)
        Me.Label4_1.TabIndex = 208
        Me.Label4_1.Text = "m"
        '
        'Label3_1
        '
        Me.Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_1.Location = New System.Drawing.Point(231, 42)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_1.Size = New System.Drawing.Size(15, 15)
        Me.Label3_1.TabIndex = 207
        Me.Label3_1.Text = "m"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(392, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(22, 15)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "m"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(231, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(15, 22)
        Me.Label5.TabIndex = 163
        Me.Label5.Text = "m"
        '
        'Label4_0
        '
        Me.Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4_0.Location = New System.Drawing.Point(392, 69)
        Me.Label4_0.Name = "Label4_0"
        Me.Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4_0.Size = New System.Drawing.Size(22, 15)
        Me.Label4_0.TabIndex = 162
        Me.Label4_0.Text = "m"
        '
        'Label3_0
        '
        Me.Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_0.Location = New System.Drawing.Point(231, 69)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_0.Size = New System.Drawing.Size(15, 15)
        Me.Label3_0.TabIndex = 161
        Me.Label3_0.Text = "m"
        '
        'lblHead_25
        '
        Me.lblHead_25.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_25.Location = New System.Drawing.Point(20, 92)
        Me.lblHead_25.Name = "lblHead_25"
        Me.lblHead_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_25.Size = New System.Drawing.Size(103, 17)
        Me.lblHead_25.TabIndex = 139
        Me.lblHead_25.Text = "SD Ant.Height"
        '
        'lblHead_24
        '
        Me.lblHead_24.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_24.Location = New System.Drawing.Point(20, 65)
        Me.lblHead_24.Name = "lblHead_24"
        Me.lblHead_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_24.Size = New System.Drawing.Size(107, 17)
        Me.lblHead_24.TabIndex = 138
        Me.lblHead_24.Text = "Main Ant.Height"
        '
        'lblHead_23
        '
        Me.lblHead_23.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_23.Location = New System.Drawing.Point(329, 21)
        Me.lblHead_23.Name = "lblHead_23"
        Me.lblHead_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_23.Size = New System.Drawing.Size(57, 17)
        Me.lblHead_23.TabIndex = 137
        Me.lblHead_23.Text = "Site B"
        '
        'lblHead_22
        '
        Me.lblHead_22.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_22.Location = New System.Drawing.Point(166, 21)
        Me.lblHead_22.Name = "lblHead_22"
        Me.lblHead_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_22.Size = New System.Drawing.Size(57, 17)
        Me.lblHead_22.TabIndex = 136
        Me.lblHead_22.Text = "Site A"
        '
        'lblHead_21
        '
        Me.lblHead_21.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_21.Location = New System.Drawing.Point(20, 40)
    End Sub
End Class
