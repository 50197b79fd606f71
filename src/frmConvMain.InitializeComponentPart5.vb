Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form
	
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart5()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmConvMain))
		Me._lblUnit_15.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_15.TabIndex = 99
		Me._lblUnit_15.Text = "lb/gal"
		Me._lblUnit_14.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_14, CType(14, Short))
		Me._lblUnit_14.Location = New System.Drawing.Point(100, 200)
		Me._lblUnit_14.Name = "_lblUnit_14"
		Me._lblUnit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_14.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_14.TabIndex = 98
		Me._lblUnit_14.Text = "lb/ft3"
		Me._lblUnit_13.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_13, CType(13, Short))
		Me._lblUnit_13.Location = New System.Drawing.Point(100, 180)
		Me._lblUnit_13.Name = "_lblUnit_13"
		Me._lblUnit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_13.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_13.TabIndex = 97
		Me._lblUnit_13.Text = "kg/m3"
		Me._lblUnit_12.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_12, CType(12, Short))
		Me._lblUnit_12.Location = New System.Drawing.Point(100, 160)
		Me._lblUnit_12.Name = "_lblUnit_12"
		Me._lblUnit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_12.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_12.TabIndex = 96
		Me._lblUnit_12.Text = "SG"
		Me._lblUnit_8.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_8, CType(8, Short))
		Me._lblUnit_8.Location = New System.Drawing.Point(700, 36)
		Me._lblUnit_8.Name = "_lblUnit_8"
		Me._lblUnit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_8.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_8.TabIndex = 93
		Me._lblUnit_8.Text = "C"
		Me._lblUnit_9.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_9, CType(9, Short))
		Me._lblUnit_9.Location = New System.Drawing.Point(700, 56)
		Me._lblUnit_9.Name = "_lblUnit_9"
		Me._lblUnit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_9.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_9.TabIndex = 92
		Me._lblUnit_9.Text = "K"
		Me._lblUnit_10.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_10, CType(10, Short))
		Me._lblUnit_10.Location = New System.Drawing.Point(700, 76)
		Me._lblUnit_10.Name = "_lblUnit_10"
		Me._lblUnit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_10.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_10.TabIndex = 91
		Me._lblUnit_10.Text = "F"
		Me._lblUnit_11.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_11, CType(11, Short))
		Me._lblUnit_11.Location = New System.Drawing.Point(700, 96)
		Me._lblUnit_11.Name = "_lblUnit_11"
		Me._lblUnit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_11.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_11.TabIndex = 90
		Me._lblUnit_11.Text = "R"
		Me._lblUnit_7.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_7, CType(7, Short))
		Me._lblUnit_7.Location = New System.Drawing.Point(300, 96)
		Me._lblUnit_7.Name = "_lblUnit_7"
		Me._lblUnit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_7.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_7.TabIndex = 84
		Me._lblUnit_7.Text = "in"
		Me._lblUnit_6.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_6, CType(6, Short))
		Me._lblUnit_6.Location = New System.Drawing.Point(300, 76)
		Me._lblUnit_6.Name = "_lblUnit_6"
		Me._lblUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_6.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_6.TabIndex = 83
		Me._lblUnit_6.Text = "ft"
		Me._lblUnit_5.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_5, CType(5, Short))
		Me._lblUnit_5.Location = New System.Drawing.Point(300, 56)
		Me._lblUnit_5.Name = "_lblUnit_5"
		Me._lblUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_5.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_5.TabIndex = 82
		Me._lblUnit_5.Text = "cm"
		Me._lblUnit_4.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_4, CType(4, Short))
		Me._lblUnit_4.Location = New System.Drawing.Point(300, 36)
		Me._lblUnit_4.Name = "_lblUnit_4"
		Me._lblUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_4.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_4.TabIndex = 81
		Me._lblUnit_4.Text = "m"
		Me._lblUnit_0.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_0, CType(0, Short))
		Me._lblUnit_0.Location = New System.Drawing.Point(100, 36)
		Me._lblUnit_0.Name = "_lblUnit_0"
		Me._lblUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_0.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_0.TabIndex = 88
		Me._lblUnit_0.Text = "kg"
		Me._lblUnit_1.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_1, CType(1, Short))
		Me._lblUnit_1.Location = New System.Drawing.Point(100, 56)
		Me._lblUnit_1.Name = "_lblUnit_1"
		Me._lblUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_1.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_1.TabIndex = 87
		Me._lblUnit_1.Text = "g"
		Me._lblUnit_2.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_2, CType(2, Short))
		Me._lblUnit_2.Location = New System.Drawing.Point(100, 76)
		Me._lblUnit_2.Name = "_lblUnit_2"
		Me._lblUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_2.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_2.TabIndex = 86
		Me._lblUnit_2.Text = "lb"
		Me._lblUnit_3.BackColor = System.Drawing.Color.Transparent
		Me._lblUnit_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUnit_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnit.SetIndex(Me._lblUnit_3, CType(3, Short))
		Me._lblUnit_3.Location = New System.Drawing.Point(100, 96)
		Me._lblUnit_3.Name = "_lblUnit_3"
		Me._lblUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUnit_3.Size = New System.Drawing.Size(60, 16)
		Me._lblUnit_3.TabIndex = 85
		Me._lblUnit_3.Text = "oz"
		Me._lblName_7.BackColor = System.Drawing.Color.Transparent
		Me._lblName_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_7, CType(7, Short))
		Me._lblName_7.Location = New System.Drawing.Point(428, 404)
		Me._lblName_7.Name = "_lblName_7"
		Me._lblName_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_7.Size = New System.Drawing.Size(57, 17)
		Me._lblName_7.TabIndex = 119
		Me._lblName_7.Text = "Force"
		Me._lblName_6.BackColor = System.Drawing.Color.Transparent
		Me._lblName_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_6, CType(6, Short))
		Me._lblName_6.Location = New System.Drawing.Point(28, 424)
		Me._lblName_6.Name = "_lblName_6"
		Me._lblName_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_6.Size = New System.Drawing.Size(57, 17)
		Me._lblName_6.TabIndex = 100
		Me._lblName_6.Text = "Volume"
		Me._lblName_5.BackColor = System.Drawing.Color.Transparent
		Me._lblName_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_5, CType(5, Short))
		Me._lblName_5.Location = New System.Drawing.Point(28, 284)
		Me._lblName_5.Name = "_lblName_5"
		Me._lblName_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_5.Size = New System.Drawing.Size(57, 17)
		Me._lblName_5.TabIndex = 139
		Me._lblName_5.Text = "Velocity"
		Me._lblName_4.BackColor = System.Drawing.Color.Transparent
		Me._lblName_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_4, CType(4, Short))
		Me._lblName_4.Location = New System.Drawing.Point(428, 140)
		Me._lblName_4.Name = "_lblName_4"
		Me._lblName_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_4.Size = New System.Drawing.Size(69, 17)
		Me._lblName_4.TabIndex = 128
		Me._lblName_4.Text = "Flow Rate"
		Me._lblName_3.BackColor = System.Drawing.Color.Transparent
		Me._lblName_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_3, CType(3, Short))
		Me._lblName_3.Location = New System.Drawing.Point(28, 140)
		Me._lblName_3.Name = "_lblName_3"
		Me._lblName_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_3.Size = New System.Drawing.Size(57, 17)
		Me._lblName_3.TabIndex = 95
		Me._lblName_3.Text = "Density"
		Me._lblName_2.BackColor = System.Drawing.Color.Transparent
		Me._lblName_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_2, CType(2, Short))
		Me._lblName_2.Location = New System.Drawing.Point(628, 16)
		Me._lblName_2.Name = "_lblName_2"
		Me._lblName_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_2.Size = New System.Drawing.Size(73, 17)
		Me._lblName_2.TabIndex = 94
		Me._lblName_2.Text = "Temperature"
		Me._lblName_1.BackColor = System.Drawing.Color.Transparent
		Me._lblName_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_1, CType(1, Short))
		Me._lblName_1.Location = New System.Drawing.Point(228, 16)
		Me._lblName_1.Name = "_lblName_1"
		Me._lblName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_1.Size = New System.Drawing.Size(57, 17)
		Me._lblName_1.TabIndex = 80
		Me._lblName_1.Text = "Length"
		Me._lblName_0.BackColor = System.Drawing.Color.Transparent
		Me._lblName_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblName_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblName_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.SetIndex(Me._lblName_0, CType(0, Short))
		Me._lblName_0.Location = New System.Drawing.Point(28, 16)
		Me._lblName_0.Name = "_lblName_0"
		Me._lblName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblName_0.Size = New System.Drawing.Size(45, 17)
		Me._lblName_0.TabIndex = 89
		Me._lblName_0.Text = "Mass"
		Me._lblUName_7.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_7, CType(7, Short))
		Me._lblUName_7.Location = New System.Drawing.Point(628, 404)
		Me._lblUName_7.Name = "_lblUName_7"
		Me._lblUName_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_7.Size = New System.Drawing.Size(81, 17)
		Me._lblUName_7.TabIndex = 110
		Me._lblUName_7.Text = "Concentration"
		Me._lblUName_6.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_6, CType(6, Short))
		Me._lblUName_6.Location = New System.Drawing.Point(228, 424)
		Me._lblUName_6.Name = "_lblUName_6"
		Me._lblUName_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_6.Size = New System.Drawing.Size(57, 17)
		Me._lblUName_6.TabIndex = 123
		Me._lblUName_6.Text = "Power"
		Me._lblUName_5.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_5, CType(5, Short))
		Me._lblUName_5.Location = New System.Drawing.Point(628, 284)
		Me._lblUName_5.Name = "_lblUName_5"
		Me._lblUName_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_5.Size = New System.Drawing.Size(128, 17)
		Me._lblUName_5.TabIndex = 156
		Me._lblUName_5.Text = "Thermal Conductivity"
		Me._lblUName_4.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_4, CType(4, Short))
		Me._lblUName_4.Location = New System.Drawing.Point(428, 284)
		Me._lblUName_4.Name = "_lblUName_4"
		Me._lblUName_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_4.Size = New System.Drawing.Size(57, 17)
		Me._lblUName_4.TabIndex = 161
		Me._lblUName_4.Text = "Stress"
		Me._lblUName_3.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_3, CType(3, Short))
		Me._lblUName_3.Location = New System.Drawing.Point(228, 304)
		Me._lblUName_3.Name = "_lblUName_3"
		Me._lblUName_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_3.Size = New System.Drawing.Size(57, 17)
		Me._lblUName_3.TabIndex = 114
		Me._lblUName_3.Text = "Energy"
		Me._lblUName_2.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_2, CType(2, Short))
		Me._lblUName_2.Location = New System.Drawing.Point(628, 140)
		Me._lblUName_2.Name = "_lblUName_2"
		Me._lblUName_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_2.Size = New System.Drawing.Size(113, 17)
		Me._lblUName_2.TabIndex = 150
		Me._lblUName_2.Text = "Heat Transfer coeff"
		Me._lblUName_1.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_1, CType(1, Short))
		Me._lblUName_1.Location = New System.Drawing.Point(228, 140)
		Me._lblUName_1.Name = "_lblUName_1"
		Me._lblUName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_1.Size = New System.Drawing.Size(57, 17)
		Me._lblUName_1.TabIndex = 105
		Me._lblUName_1.Text = "Pressure"
		Me._lblUName_0.BackColor = System.Drawing.Color.Transparent
		Me._lblUName_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblUName_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblUName_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblUName.SetIndex(Me._lblUName_0, CType(0, Short))
		Me._lblUName_0.Location = New System.Drawing.Point(428, 16)
		Me._lblUName_0.Name = "_lblUName_0"
		Me._lblUName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblUName_0.Size = New System.Drawing.Size(57, 17)
		Me._lblUName_0.TabIndex = 145
		Me._lblUName_0.Text = "Viscosity"
		Me._lblIGConst_5.BackColor = System.Drawing.Color.Transparent
		Me._lblIGConst_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblIGConst_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblIGConst_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIGConst.SetIndex(Me._lblIGConst_5, CType(5, Short))
		Me._lblIGConst_5.Location = New System.Drawing.Point(656, 552)
		Me._lblIGConst_5.Name = "_lblIGConst_5"
		Me._lblIGConst_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblIGConst_5.Size = New System.Drawing.Size(129, 17)
		Me._lblIGConst_5.TabIndex = 79
		Me._lblIGConst_5.Text = "10.73  (psi ft3)/(lbmol R)"
		Me._lblIGConst_4.BackColor = System.Drawing.Color.Transparent
		Me._lblIGConst_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblIGConst_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblIGConst_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIGConst.SetIndex(Me._lblIGConst_4, CType(4, Short))
		Me._lblIGConst_4.Location = New System.Drawing.Point(664, 584)
		Me._lblIGConst_4.Name = "_lblIGConst_4"
		Me._lblIGConst_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblIGConst_4.Size = New System.Drawing.Size(129, 17)
		Me._lblIGConst_4.TabIndex = 78
		Me._lblIGConst_4.Text = "0.7302  (atm ft3)/(lbmol R)"
		Me._lblIGConst_3.BackColor = System.Drawing.Color.Transparent
		Me._lblIGConst_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblIGConst_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblIGConst_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIGConst.SetIndex(Me._lblIGConst_3, CType(3, Short))
		Me._lblIGConst_3.Location = New System.Drawing.Point(664, 568)
		Me._lblIGConst_3.Name = "_lblIGConst_3"
		Me._lblIGConst_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblIGConst_3.Size = New System.Drawing.Size(129, 17)
		Me._lblIGConst_3.TabIndex = 77
		Me._lblIGConst_3.Text = "1.9872  (BTU)/(lbmol R)"
		Me._lblIGConst_2.BackColor = System.Drawing.Color.Transparent
		Me._lblIGConst_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblIGConst_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblIGConst_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIGConst.SetIndex(Me._lblIGConst_2, CType(2, Short))
		Me._lblIGConst_2.Location = New System.Drawing.Point(536, 584)
		Me._lblIGConst_2.Name = "_lblIGConst_2"
		Me._lblIGConst_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblIGConst_2.Size = New System.Drawing.Size(113, 17)
		Me._lblIGConst_2.TabIndex = 76
		Me._lblIGConst_2.Text = "0.08314  (bar l)/(mol K)"
		Me._lblIGConst_1.BackColor = System.Drawing.Color.Transparent
		Me._lblIGConst_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblIGConst_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblIGConst_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIGConst.SetIndex(Me._lblIGConst_1, CType(1, Short))
		Me._lblIGConst_1.Location = New System.Drawing.Point(528, 552)
		Me._lblIGConst_1.Name = "_lblIGConst_1"
		Me._lblIGConst_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblIGConst_1.Size = New System.Drawing.Size(120, 17)
		Me._lblIGConst_1.TabIndex = 75
		Me._lblIGConst_1.Text = "82.057  (atm cc)/(mol K)"
		Me._lblIGConst_0.BackColor = System.Drawing.Color.Transparent
		Me._lblIGConst_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblIGConst_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblIGConst_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIGConst.SetIndex(Me._lblIGConst_0, CType(0, Short))
		Me._lblIGConst_0.Location = New System.Drawing.Point(536, 568)
		Me._lblIGConst_0.Name = "_lblIGConst_0"
		Me._lblIGConst_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblIGConst_0.Size = New System.Drawing.Size(113, 17)
		Me._lblIGConst_0.TabIndex = 74
		Me._lblIGConst_0.Text = "8.3144  (J)/(mol K)"
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(528, 528)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(112, 16)
		Me.Label2.TabIndex = 234
		Me.Label2.Text = "Ideal Gas Constant"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(805, 604)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.cmdUpgrd)
		Me.Controls.Add(Me._txtPress_5)
		Me.Controls.Add(Me._txtDensity_4)
		Me.Controls.Add(Me._txtStress_3)
		Me.Controls.Add(Me._txtStress_2)
		Me.Controls.Add(Me._txtStress_1)
		Me.Controls.Add(Me._txtStress_0)
		Me.Controls.Add(Me._txtTCC_3)
		Me.Controls.Add(Me._txtTCC_2)
		Me.Controls.Add(Me._txtTCC_1)
		Me.Controls.Add(Me._txtTCC_0)
		Me.Controls.Add(Me._txtHTC_4)
		Me.Controls.Add(Me._txtHTC_3)
		Me.Controls.Add(Me._txtHTC_2)
		Me.Controls.Add(Me._txtHTC_1)
		Me.Controls.Add(Me._txtHTC_0)
		Me.Controls.Add(Me._txtViscosity_3)
		Me.Controls.Add(Me._txtViscosity_2)
		Me.Controls.Add(Me._txtViscosity_1)
		Me.Controls.Add(Me._txtViscosity_0)
		Me.Controls.Add(Me._txtVelocity_4)
		Me.Controls.Add(Me._txtVelocity_3)
		Me.Controls.Add(Me._txtVelocity_2)
		Me.Controls.Add(Me._txtVelocity_1)
		Me.Controls.Add(Me._txtVelocity_0)
		Me.Controls.Add(Me._txtPower_5)
		Me.Controls.Add(Me._txtPower_4)
		Me.Controls.Add(Me._txtFlowR_4)
		Me.Controls.Add(Me._txtPress_4)
		Me.Controls.Add(Me._txtVol_5)
		Me.Controls.Add(Me._txtVol_4)
		Me.Controls.Add(Me._txtFlowR_3)
		Me.Controls.Add(Me._txtFlowR_2)
		Me.Controls.Add(Me._txtFlowR_1)
		Me.Controls.Add(Me._txtFlowR_0)
		Me.Controls.Add(Me._txtPower_3)
		Me.Controls.Add(Me._txtPower_2)
		Me.Controls.Add(Me._txtPower_1)
		Me.Controls.Add(Me._txtPower_0)
		Me.Controls.Add(Me._txtForce_2)
		Me.Controls.Add(Me._txtForce_1)
		Me.Controls.Add(Me._txtForce_0)
		Me.Controls.Add(Me._txtEnergy_3)
		Me.Controls.Add(Me._txtEnergy_2)
		Me.Controls.Add(Me._txtEnergy_1)
		Me.Controls.Add(Me._txtEnergy_0)
		Me.Controls.Add(Me._txtConc_2)
		Me.Controls.Add(Me._txtConc_1)
		Me.Controls.Add(Me._txtConc_0)
		Me.Controls.Add(Me._txtPress_3)
		Me.Controls.Add(Me._txtPress_2)
		Me.Controls.Add(Me._txtPress_1)
		Me.Controls.Add(Me._txtPress_0)
		Me.Controls.Add(Me._txtVol_3)
		Me.Controls.Add(Me._txtVol_2)
		Me.Controls.Add(Me._txtVol_1)
		Me.Controls.Add(Me._txtVol_0)
		Me.Controls.Add(Me._txtDensity_3)
		Me.Controls.Add(Me._txtDensity_2)
		Me.Controls.Add(Me._txtDensity_1)
		Me.Controls.Add(Me._txtDensity_0)
		Me.Controls.Add(Me._txtTemp_0)
		Me.Controls.Add(Me._txtTemp_1)
		Me.Controls.Add(Me._txtTemp_2)
		Me.Controls.Add(Me._txtTemp_3)
		Me.Controls.Add(Me._txtMass_0)
		Me.Controls.Add(Me._txtMass_1)
		Me.Controls.Add(Me._txtMass_2)
		Me.Controls.Add(Me._txtMass_3)
		Me.Controls.Add(Me._txtLength_3)
		Me.Controls.Add(Me._txtLength_2)
		Me.Controls.Add(Me._txtLength_1)
		Me.Controls.Add(Me._txtLength_0)
		Me.Controls.Add(Me.Line66)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me._lblUnit_45)
		Me.Controls.Add(Me._lblUnit_16)
		Me.Controls.Add(Me._lblUnit_58)
		Me.Controls.Add(Me._lblUnit_57)
		Me.Controls.Add(Me._lblUnit_56)
		Me.Controls.Add(Me._lblUnit_55)
		Me.Controls.Add(Me._lblUName_4)
		Me.Controls.Add(Me.Line65)
		Me.Controls.Add(Me.Line64)
		Me.Controls.Add(Me.Line63)
		Me.Controls.Add(Me.Line61)
		Me.Controls.Add(Me._lblUnit_62)
		Me.Controls.Add(Me._lblUnit_61)
		Me.Controls.Add(Me._lblUnit_60)
		Me.Controls.Add(Me._lblUnit_59)
		Me.Controls.Add(Me._lblUName_5)
		Me.Controls.Add(Me.Line62)
		Me.Controls.Add(Me.Line60)
		Me.Controls.Add(Me.Line59)
		Me.Controls.Add(Me._lblUnit_50)
		Me.Controls.Add(Me._lblUnit_49)
		Me.Controls.Add(Me._lblUnit_48)
		Me.Controls.Add(Me._lblUnit_47)
		Me.Controls.Add(Me._lblUnit_46)
		Me.Controls.Add(Me._lblUName_2)
		Me.Controls.Add(Me.Line58)
		Me.Controls.Add(Me.Line57)
		Me.Controls.Add(Me.Line56)
		Me.Controls.Add(Me.Line55)
		Me.Controls.Add(Me._lblUnit_39)
		Me.Controls.Add(Me._lblUnit_38)
		Me.Controls.Add(Me._lblUnit_37)
		Me.Controls.Add(Me._lblUnit_36)
		Me.Controls.Add(Me._lblUName_0)
		Me.Controls.Add(Me.Line54)
		Me.Controls.Add(Me.Line53)
		Me.Controls.Add(Me.Line52)
	End Sub
End Class
