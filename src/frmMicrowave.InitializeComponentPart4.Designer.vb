Partial Class frmMicrowave
	Inherits BrineDor.FormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.fraBigFrame_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_12.Location = New System.Drawing.Point(20, 8)
        Me.fraBigFrame_12.Name = "fraBigFrame_12"
        Me.fraBigFrame_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_12.Size = New System.Drawing.Size(477, 97)
        Me.fraBigFrame_12.TabIndex = 182
        Me.fraBigFrame_12.TabStop = False
        Me.fraBigFrame_12.Text = "Performance"
        '
        'txtMargin
        '
        Me.txtMargin.AcceptsReturn = True
        Me.txtMargin.BackColor = System.Drawing.SystemColors.Window
        Me.txtMargin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMargin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMargin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMargin.Location = New System.Drawing.Point(220, 68)
        Me.txtMargin.MaxLength = 0
        Me.txtMargin.Name = "txtMargin"
        Me.txtMargin.ReadOnly = True
        Me.txtMargin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMargin.Size = New System.Drawing.Size(141, 22)
        Me.txtMargin.TabIndex = 86
        Me.txtMargin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSignal_Level
        '
        Me.txtSignal_Level.AcceptsReturn = True
        Me.txtSignal_Level.BackColor = System.Drawing.SystemColors.Window
        Me.txtSignal_Level.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSignal_Level.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSignal_Level.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSignal_Level.Location = New System.Drawing.Point(220, 44)
        Me.txtSignal_Level.MaxLength = 0
        Me.txtSignal_Level.Name = "txtSignal_Level"
        Me.txtSignal_Level.ReadOnly = True
        Me.txtSignal_Level.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSignal_Level.Size = New System.Drawing.Size(141, 22)
        Me.txtSignal_Level.TabIndex = 85
        Me.txtSignal_Level.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreeSpaceLoss
        '
        Me.txtFreeSpaceLoss.AcceptsReturn = True
        Me.txtFreeSpaceLoss.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreeSpaceLoss.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreeSpaceLoss.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreeSpaceLoss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreeSpaceLoss.Location = New System.Drawing.Point(220, 16)
        Me.txtFreeSpaceLoss.MaxLength = 0
        Me.txtFreeSpaceLoss.Name = "txtFreeSpaceLoss"
        Me.txtFreeSpaceLoss.ReadOnly = True
        Me.txtFreeSpaceLoss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreeSpaceLoss.Size = New System.Drawing.Size(141, 22)
        Me.txtFreeSpaceLoss.TabIndex = 84
        Me.txtFreeSpaceLoss.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHead_37
        '
        Me.lblHead_37.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_37.Location = New System.Drawing.Point(368, 72)
        Me.lblHead_37.Name = "lblHead_37"
        Me.lblHead_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_37.Size = New System.Drawing.Size(37, 17)
        Me.lblHead_37.TabIndex = 190
        Me.lblHead_37.Text = "dB"
        '
        'lblHead_36
        '
        Me.lblHead_36.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_36.Location = New System.Drawing.Point(368, 48)
        Me.lblHead_36.Name = "lblHead_36"
        Me.lblHead_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_36.Size = New System.Drawing.Size(38, 17)
        Me.lblHead_36.TabIndex = 189
        Me.lblHead_36.Text = "dBm"
        '
        'lblHead_42
        '
        Me.lblHead_42.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_42.Location = New System.Drawing.Point(14, 68)
        Me.lblHead_42.Name = "lblHead_42"
        Me.lblHead_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_42.Size = New System.Drawing.Size(132, 17)
        Me.lblHead_42.TabIndex = 186
        Me.lblHead_42.Text = "Flat Fade Margin"
        '
        'lblHead_43
        '
        Me.lblHead_43.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_43.Location = New System.Drawing.Point(12, 44)
        Me.lblHead_43.Name = "lblHead_43"
        Me.lblHead_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_43.Size = New System.Drawing.Size(134, 17)
        Me.lblHead_43.TabIndex = 185
        Me.lblHead_43.Text = "Receive Signal Level"
        '
        'lblHead_52
        '
        Me.lblHead_52.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_52.Location = New System.Drawing.Point(12, 20)
        Me.lblHead_52.Name = "lblHead_52"
        Me.lblHead_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_52.Size = New System.Drawing.Size(125, 13)
        Me.lblHead_52.TabIndex = 184
        Me.lblHead_52.Text = "Free Space Loss"
        '
        'lblHead_53
        '
        Me.lblHead_53.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_53.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_53.Location = New System.Drawing.Point(368, 20)
        Me.lblHead_53.Name = "lblHead_53"
        Me.lblHead_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_53.Size = New System.Drawing.Size(29, 17)
        Me.lblHead_53.TabIndex = 183
        Me.lblHead_53.Text = "dB"
        '
        'fraBigFrame_13
        '
        Me.fraBigFrame_13.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_13.Controls.Add(Me.txtOutage_0)
        Me.fraBigFrame_13.Controls.Add(Me.txtOutage_1)
        Me.fraBigFrame_13.Controls.Add(Me.txtSec_0)
        Me.fraBigFrame_13.Controls.Add(Me.txtSec_1)
        Me.fraBigFrame_13.Controls.Add(Me.lblHead_41)
        Me.fraBigFrame_13.Controls.Add(Me.lblHead_40)
        Me.fraBigFrame_13.Controls.Add(Me.lblHead_44)
        Me.fraBigFrame_13.Controls.Add(Me.lblHead_45)
        Me.fraBigFrame_13.Controls.Add(Me.lblHead_50)
        Me.fraBigFrame_13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_13.Location = New System.Drawing.Point(20, 110)
        Me.fraBigFrame_13.Name = "fraBigFrame_13"
        Me.fraBigFrame_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_13.Size = New System.Drawing.Size(477, 100)
        Me.fraBigFrame_13.TabIndex = 178
        Me.fraBigFrame_13.TabStop = False
        Me.fraBigFrame_13.Text = "Multipath- ITU"
        '
        'txtOutage_0
        '
        Me.txtOutage_0.AcceptsReturn = True
        Me.txtOutage_0.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutage_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutage_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutage_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutage_0.Location = New System.Drawing.Point(138, 40)
        Me.txtOutage_0.MaxLength = 0
        Me.txtOutage_0.Name = "txtOutage_0"
        Me.txtOutage_0.ReadOnly = True
        Me.txtOutage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutage_0.Size = New System.Drawing.Size(134, 22)
        Me.txtOutage_0.TabIndex = 87
        Me.txtOutage_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOutage_1
        '
        Me.txtOutage_1.AcceptsReturn = True
        Me.txtOutage_1.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutage_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutage_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutage_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutage_1.Location = New System.Drawing.Point(138, 69)
        Me.txtOutage_1.MaxLength = 0
        Me.txtOutage_1.Name = "txtOutage_1"
        Me.txtOutage_1.ReadOnly = True
        Me.txtOutage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutage_1.Size = New System.Drawing.Size(134, 22)
        Me.txtOutage_1.TabIndex = 89
        Me.txtOutage_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSec_0
        '
        Me.txtSec_0.AcceptsReturn = True
        Me.txtSec_0.BackColor = System.Drawing.SystemColors.Window
        Me.txtSec_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSec_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSec_0.Location = New System.Drawing.Point(290, 42)
        Me.txtSec_0.MaxLength = 0
        Me.txtSec_0.Name = "txtSec_0"
        Me.txtSec_0.ReadOnly = True
        Me.txtSec_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSec_0.Size = New System.Drawing.Size(101, 22)
        Me.txtSec_0.TabIndex = 88
        Me.txtSec_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSec_1
        '
        Me.txtSec_1.AcceptsReturn = True
        Me.txtSec_1.BackColor = System.Drawing.SystemColors.Window
        Me.txtSec_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSec_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSec_1.Location = New System.Drawing.Point(290, 68)
        Me.txtSec_1.MaxLength = 0
        Me.txtSec_1.Name = "txtSec_1"
        Me.txtSec_1.ReadOnly = True
        Me.txtSec_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSec_1.Size = New System.Drawing.Size(101, 22)
        Me.txtSec_1.TabIndex = 90
        Me.txtSec_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHead_41
        '
        Me.lblHead_41.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_41.Location = New System.Drawing.Point(396, 72)
        Me.lblHead_41.Name = "lblHead_41"
        Me.lblHead_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_41.Size = New System.Drawing.Size(69, 13)
        Me.lblHead_41.TabIndex = 192
        Me.lblHead_41.Text = "Sec/Year"
        '
        'lblHead_40
        '
        Me.lblHead_40.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_40.Location = New System.Drawing.Point(396, 44)
        Me.lblHead_40.Name = "lblHead_40"
        Me.lblHead_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_40.Size = New System.Drawing.Size(69, 13)
        Me.lblHead_40.TabIndex = 191
        Me.lblHead_40.Text = "Sec/Month"
        '
        'lblHead_44
        '
        Me.lblHead_44.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_44.Location = New System.Drawing.Point(14, 43)
        Me.lblHead_44.Name = "lblHead_44"
        Me.lblHead_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_44.Size = New System.Drawing.Size(101, 17)
        Me.lblHead_44.TabIndex = 181
        Me.lblHead_44.Text = "Worst Month"
        '
        'lblHead_45
        '
        Me.lblHead_45.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_45.Location = New System.Drawing.Point(14, 70)
        Me.lblHead_45.Name = "lblHead_45"
        Me.lblHead_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_45.Size = New System.Drawing.Size(53, 17)
        Me.lblHead_45.TabIndex = 180
        Me.lblHead_45.Text = "Annual"
        '
        'lblHead_50
        '
        Me.lblHead_50.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_50.Location = New System.Drawing.Point(234, 20)
        Me.lblHead_50.Name = "lblHead_50"
        Me.lblHead_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_50.Size = New System.Drawing.Size(116, 17)
        Me.lblHead_50.TabIndex = 179
        Me.lblHead_50.Text = "Outage Probability"
        '
        'fraBigFrame_14
        '
        Me.fraBigFrame_14.BackColor = System.Drawing.SystemColors.Control
        Me.fraBigFrame_14.Controls.Add(Me.txtSec_3)
        Me.fraBigFrame_14.Controls.Add(Me.txtSec_2)
        Me.fraBigFrame_14.Controls.Add(Me.txtOutage_3)
        Me.fraBigFrame_14.Controls.Add(Me.txtOutage_2)
        Me.fraBigFrame_14.Controls.Add(Me.lblHead_56)
        Me.fraBigFrame_14.Controls.Add(Me.lblHead_55)
        Me.fraBigFrame_14.Controls.Add(Me.lblHead_54)
        Me.fraBigFrame_14.Controls.Add(Me.lblHead_46)
        Me.fraBigFrame_14.Controls.Add(Me.lblHead_47)
        Me.fraBigFrame_14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBigFrame_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBigFrame_14.Location = New System.Drawing.Point(20, 214)
        Me.fraBigFrame_14.Name = "fraBigFrame_14"
        Me.fraBigFrame_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBigFrame_14.Size = New System.Drawing.Size(477, 100)
        Me.fraBigFrame_14.TabIndex = 175
        Me.fraBigFrame_14.TabStop = False
        Me.fraBigFrame_14.Text = "Rainfall- ITU"
        '
        'txtSec_3
        '
        Me.txtSec_3.AcceptsReturn = True
        Me.txtSec_3.BackColor = System.Drawing.SystemColors.Window
        Me.txtSec_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSec_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSec_3.Location = New System.Drawing.Point(294, 68)
        Me.txtSec_3.MaxLength = 0
        Me.txtSec_3.Name = "txtSec_3"
        Me.txtSec_3.ReadOnly = True
        Me.txtSec_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSec_3.Size = New System.Drawing.Size(101, 22)
        Me.txtSec_3.TabIndex = 94
        Me.txtSec_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSec_2
        '
        Me.txtSec_2.AcceptsReturn = True
        Me.txtSec_2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSec_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSec_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSec_2.Location = New System.Drawing.Point(294, 42)
        Me.txtSec_2.MaxLength = 0
        Me.txtSec_2.Name = "txtSec_2"
        Me.txtSec_2.ReadOnly = True
        Me.txtSec_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSec_2.Size = New System.Drawing.Size(101, 22)
        Me.txtSec_2.TabIndex = 92
        Me.txtSec_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOutage_3
        '
        Me.txtOutage_3.AcceptsReturn = True
        Me.txtOutage_3.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutage_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutage_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutage_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutage_3.Location = New System.Drawing.Point(136, 68)
        Me.txtOutage_3.MaxLength = 0
        Me.txtOutage_3.Name = "txtOutage_3"
        Me.txtOutage_3.ReadOnly = True
        Me.txtOutage_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutage_3.Size = New System.Drawing.Size(134, 22)
        Me.txtOutage_3.TabIndex = 93
        Me.txtOutage_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOutage_2
        '
        Me.txtOutage_2.AcceptsReturn = True
        Me.txtOutage_2.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutage_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutage_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutage_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutage_2.Location = New System.Drawing.Point(136, 40)
        Me.txtOutage_2.MaxLength = 0
        Me.txtOutage_2.Name = "txtOutage_2"
        Me.txtOutage_2.ReadOnly = True
        Me.txtOutage_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutage_2.Size = New System.Drawing.Size(134, 22)
        Me.txtOutage_2.TabIndex = 91
        Me.txtOutage_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHead_56
        '
        Me.lblHead_56.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_56.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_56.Location = New System.Drawing.Point(234, 20)
        Me.lblHead_56.Name = "lblHead_56"
        Me.lblHead_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_56.Size = New System.Drawing.Size(116, 17)
        Me.lblHead_56.TabIndex = 195
        Me.lblHead_56.Text = "Outage Probability"
        '
        'lblHead_55
        '
        Me.lblHead_55.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_55.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_55.Location = New System.Drawing.Point(400, 72)
        Me.lblHead_55.Name = "lblHead_55"
        Me.lblHead_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_55.Size = New System.Drawing.Size(69, 17)
        Me.lblHead_55.TabIndex = 194
        Me.lblHead_55.Text = "Sec/Year"
        '
        'lblHead_54
        '
        Me.lblHead_54.BackColor = System.Drawing.SystemColors.Control
        Me.lblHead_54.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_54.Location = New System.Drawing.Point(400, 48)
        Me.lblHead_54.Name = "lblHead_54"
        Me.lblHead_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_54.Size = New System.Drawing.Size(70, 17)
        Me.lblHead_54.TabIndex = 193
        Me.lblHead_54.Text = "Sec/Month"
        '
        'lblHead_46
        '
        Me.lblHead_46.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_46.Location = New System.Drawing.Point(14, 70)
        Me.lblHead_46.Name = "lblHead_46"
        Me.lblHead_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_46.Size = New System.Drawing.Size(53, 17)
        Me.lblHead_46.TabIndex = 177
        Me.lblHead_46.Text = "Annual"
        '
        'lblHead_47
        '
        Me.lblHead_47.BackColor = System.Drawing.Color.Transparent
        Me.lblHead_47.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead_47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHead_47.Location = New System.Drawing.Point(14, 43)
        Me.lblHead_47.Name = "lblHead_47"
        Me.lblHead_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead_47.Size = New System.Drawing.Size(101, 17)
        Me.lblHead_47.TabIndex = 176
        Me.lblHead_47.Text = "Worst Month"
        '
        'cmdButton_7
        '
        Me.cmdButton_7.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_7.Location = New System.Drawing.Point(534, 322)
        Me.cmdButton_7.Name = "cmdButton_7"
        Me.cmdButton_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_7.Size = New System.Drawing.Size(137, 24)
        Me.cmdButton_7.TabIndex = 215
        Me.cmdButton_7.Text = "Data Export"
        Me.cmdButton_7.UseVisualStyleBackColor = False
        '
        'cmdButton_5
        '
        Me.cmdButton_5.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_5.Location = New System.Drawing.Point(642, 90)
        Me.cmdButton_5.Name = "cmdButton_5"
        Me.cmdButton_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_5.Size = New System.Drawing.Size(29, 25)
        Me.cmdButton_5.TabIndex = 209
        Me.cmdButton_5.Text = ">>"
        Me.cmdButton_5.UseVisualStyleBackColor = False
        '
        'cmdButton_4
        '
        Me.cmdButton_4.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_4.Location = New System.Drawing.Point(534, 90)
        Me.cmdButton_4.Name = "cmdButton_4"
        Me.cmdButton_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_4.Size = New System.Drawing.Size(33, 25)
        Me.cmdButton_4.TabIndex = 208
        Me.cmdButton_4.Text = "<<"
        Me.cmdButton_4.UseVisualStyleBackColor = False
        '
        'cmdButton_1
        '
        Me.cmdButton_1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_1.Location = New System.Drawing.Point(534, 130)
        Me.cmdButton_1.Name = "cmdButton_1"
        Me.cmdButton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_1.Size = New System.Drawing.Size(137, 24)
        Me.cmdButton_1.TabIndex = 210
        Me.cmdButton_1.Text = "Open a New Path"
        Me.cmdButton_1.UseVisualStyleBackColor = False
        '
        'cmdButton_3
        '
        Me.cmdButton_3.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_3.Location = New System.Drawing.Point(534, 230)
        Me.cmdButton_3.Name = "cmdButton_3"
        Me.cmdButton_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_3.Size = New System.Drawing.Size(137, 24)
        Me.cmdButton_3.TabIndex = 213
        Me.cmdButton_3.Text = "Data Save"
        Me.cmdButton_3.UseVisualStyleBackColor = False
        '
        'cmdButton_6
        '
        Me.cmdButton_6.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_6.Location = New System.Drawing.Point(534, 194)
        Me.cmdButton_6.Name = "cmdButton_6"
        Me.cmdButton_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_6.Size = New System.Drawing.Size(137, 24)
        Me.cmdButton_6.TabIndex = 212
        Me.cmdButton_6.Text = "Remove a Path"
        Me.cmdButton_6.UseVisualStyleBackColor = False
        '
        'cmdButton_0
        '
        Me.cmdButton_0.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_0.Location = New System.Drawing.Point(534, 294)
        Me.cmdButton_0.Name = "cmdButton_0"
        Me.cmdButton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_0.Size = New System.Drawing.Size(137, 24)
        Me.cmdButton_0.TabIndex = 214
        Me.cmdButton_0.Text = "Report Preview"
        Me.cmdButton_0.UseVisualStyleBackColor = False
        '
        'cmdButton_9
        '
        Me.cmdButton_9.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_9.Location = New System.Drawing.Point(534, 454)
        Me.cmdButton_9.Name = "cmdButton_9"
        Me.cmdButton_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_9.Size = New System.Drawing.Size(137, 24)
        Me.cmdButton_9.TabIndex = 216
        Me.cmdButton_9.Text = "Close"
        Me.cmdButton_9.UseVisualStyleBackColor = False
        '
        'cmdButton_2
        '
        Me.cmdButton_2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdButton_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdButton_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdButton_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdButton_2.Location = New System.Drawing.Point(534, 162)
        Me.cmdButton_2.Name = "cmdButton_2"
        Me.cmdButton_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdButton_2.Size = New System.Drawing.Size(137, 24)
        Me.cmdButton_2.TabIndex = 211
        Me.cmdButton_2.Text = "Update a Path  "
        Me.cmdButton_2.UseVisualStyleBackColor = False
        '
        'lblPathNo
        '
        Me.lblPathNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPathNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPathNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathNo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathNo.ForeColor = System.Drawing.Color.White
        Me.lblPathNo.Location = New System.Drawing.Point(566, 90)
        Me.lblPathNo.Name = "lblPathNo"
        Me.lblPathNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathNo.Size = New System.Drawing.Size(77, 25)
        Me.lblPathNo.TabIndex = 217
        Me.lblPathNo.Text = "9,999"
        Me.lblPathNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(566, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(81, 17)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "Path No."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmMicrowave
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(675, 498)
        Me.Controls.Add(Me.cmdButton_7)
        Me.Controls.Add(Me.cmdButton_5)
        Me.Controls.Add(Me.cmdButton_4)
        Me.Controls.Add(Me.cmdButton_1)
        Me.Controls.Add(Me.cmdButton_3)
        Me.Controls.Add(Me.cmdButton_6)
        Me.Controls.Add(Me.cmdButton_0)
        Me.Controls.Add(Me.cmdButton_9)
        Me.Controls.Add(Me.cmdButton_2)
        Me.Controls.Add(Me.lblPathNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.cmbPath)
        Me.Controls.Add(Me.txtProjectName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblProjectName)
        Me.Controls.Add(Me.lblFlag)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "frmMicrowave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "   CALTETIX BrineDor"
        Me.tabMain.ResumeLayout(False)
        Me.tabMain_TabPage0.ResumeLayout(False)
        Me.fraBigFrame_0.ResumeLayout(False)
        Me.fraBigFrame_0.PerformLayout()
        Me.fraBigFrame_1.ResumeLayout(False)
        Me.fraBigFrame_3.ResumeLayout(False)
        Me.fraBigFrame_3.PerformLayout()
        Me.fraBigFrame_2.ResumeLayout(False)
        Me.fraBigFrame_2.PerformLayout()
        Me.fraLatitude.ResumeLayout(False)
        Me.tabMain_TabPage1.ResumeLayout(False)
        Me.fraBigFrame_4.ResumeLayout(False)
        Me.fraOpt_4.ResumeLayout(False)
        Me.fraOpt_3.ResumeLayout(False)
        Me.fraOpt_2.ResumeLayout(False)
        Me.fraBigFrame_5.ResumeLayout(False)
        Me.fraBigFrame_5.PerformLayout()
        Me.FrameMonth.ResumeLayout(False)
        Me.fraBigFrame_6.ResumeLayout(False)
        Me.fraBigFrame_6.PerformLayout()
        Me.FraRainZone.ResumeLayout(False)
        Me.tabMain_TabPage2.ResumeLayout(False)
        Me.fraBigFrame_7.ResumeLayout(False)
        Me.fraBigFrame_7.PerformLayout()
        Me.fraBigFrame_8.ResumeLayout(False)
        Me.fraBigFrame_8.PerformLayout()
        Me.fraBigFrame_16.ResumeLayout(False)
        Me.fraBigFrame_16.PerformLayout()
        Me.fraOpt_1.ResumeLayout(False)
        Me.fraBigFrame_9.ResumeLayout(False)
        Me.tabMain_TabPage3.ResumeLayout(False)
        Me.fraBigFrame_11.ResumeLayout(False)
        Me.fraBigFrame_11.PerformLayout()
        Me.fraBigFrame_10.ResumeLayout(False)
        Me.fraBigFrame_10.PerformLayout()
        Me.fraOpt_6.ResumeLayout(False)
        Me.fraOpt_5.ResumeLayout(False)
        Me.tabMain_TabPage4.ResumeLayout(False)
        Me.fraBigFrame_15.ResumeLayout(False)
        Me.fraBigFrame_15.PerformLayout()
        Me.fraBigFrame_12.ResumeLayout(False)
        Me.fraBigFrame_12.PerformLayout()
        Me.fraBigFrame_13.ResumeLayout(False)
        Me.fraBigFrame_13.PerformLayout()
        Me.fraBigFrame_14.ResumeLayout(False)
        Me.fraBigFrame_14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
