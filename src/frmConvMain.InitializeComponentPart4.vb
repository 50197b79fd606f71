Option Strict Off
Option Explicit On

Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._lblUnit_65.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_65.TabIndex = 113
        Me._lblUnit_65.Text = "lbmol/gal"
        Me._lblUnit_64.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_64.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_64, CType(64, Short))
        Me._lblUnit_64.Location = New System.Drawing.Point(700, 444)
        Me._lblUnit_64.Name = "_lblUnit_64"
        Me._lblUnit_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_64.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_64.TabIndex = 112
        Me._lblUnit_64.Text = "lbmol/ft3"
        Me._lblUnit_63.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_63.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_63, CType(63, Short))
        Me._lblUnit_63.Location = New System.Drawing.Point(700, 424)
        Me._lblUnit_63.Name = "_lblUnit_63"
        Me._lblUnit_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_63.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_63.TabIndex = 111
        Me._lblUnit_63.Text = "mol/l"
        Me._lblUnit_62.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_62.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_62, CType(62, Short))
        Me._lblUnit_62.Location = New System.Drawing.Point(700, 364)
        Me._lblUnit_62.Name = "_lblUnit_62"
        Me._lblUnit_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_62.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_62.TabIndex = 160
        Me._lblUnit_62.Text = "BTU/hr*ft*F"
        Me._lblUnit_61.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_61.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_61, CType(61, Short))
        Me._lblUnit_61.Location = New System.Drawing.Point(700, 344)
        Me._lblUnit_61.Name = "_lblUnit_61"
        Me._lblUnit_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_61.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_61.TabIndex = 159
        Me._lblUnit_61.Text = "cal/hr*cm*C"
        Me._lblUnit_60.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_60.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_60, CType(60, Short))
        Me._lblUnit_60.Location = New System.Drawing.Point(700, 324)
        Me._lblUnit_60.Name = "_lblUnit_60"
        Me._lblUnit_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_60.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_60.TabIndex = 158
        Me._lblUnit_60.Text = "cal/s*cm*C"
        Me._lblUnit_59.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_59.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_59, CType(59, Short))
        Me._lblUnit_59.Location = New System.Drawing.Point(700, 304)
        Me._lblUnit_59.Name = "_lblUnit_59"
        Me._lblUnit_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_59.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_59.TabIndex = 157
        Me._lblUnit_59.Text = "W/m*K"
        Me._lblUnit_58.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_58.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_58, CType(58, Short))
        Me._lblUnit_58.Location = New System.Drawing.Point(500, 364)
        Me._lblUnit_58.Name = "_lblUnit_58"
        Me._lblUnit_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_58.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_58.TabIndex = 165
        Me._lblUnit_58.Text = "ton/ft2"
        Me._lblUnit_57.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_57.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_57, CType(57, Short))
        Me._lblUnit_57.Location = New System.Drawing.Point(500, 344)
        Me._lblUnit_57.Name = "_lblUnit_57"
        Me._lblUnit_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_57.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_57.TabIndex = 164
        Me._lblUnit_57.Text = "lb/ft2"
        Me._lblUnit_56.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_56.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_56, CType(56, Short))
        Me._lblUnit_56.Location = New System.Drawing.Point(500, 324)
        Me._lblUnit_56.Name = "_lblUnit_56"
        Me._lblUnit_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_56.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_56.TabIndex = 163
        Me._lblUnit_56.Text = "psi"
        Me._lblUnit_55.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_55.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_55, CType(55, Short))
        Me._lblUnit_55.Location = New System.Drawing.Point(500, 304)
        Me._lblUnit_55.Name = "_lblUnit_55"
        Me._lblUnit_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_55.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_55.TabIndex = 162
        Me._lblUnit_55.Text = "MPa"
        Me._lblUnit_54.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_54.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_54, CType(54, Short))
        Me._lblUnit_54.Location = New System.Drawing.Point(300, 384)
        Me._lblUnit_54.Name = "_lblUnit_54"
        Me._lblUnit_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_54.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_54.TabIndex = 118
        Me._lblUnit_54.Text = "ft*lb"
        Me._lblUnit_53.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_53.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_53, CType(53, Short))
        Me._lblUnit_53.Location = New System.Drawing.Point(300, 364)
        Me._lblUnit_53.Name = "_lblUnit_53"
        Me._lblUnit_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_53.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_53.TabIndex = 117
        Me._lblUnit_53.Text = "BTU"
        Me._lblUnit_52.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_52.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_52, CType(52, Short))
        Me._lblUnit_52.Location = New System.Drawing.Point(300, 344)
        Me._lblUnit_52.Name = "_lblUnit_52"
        Me._lblUnit_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_52.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_52.TabIndex = 116
        Me._lblUnit_52.Text = "kcal"
        Me._lblUnit_51.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_51.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_51, CType(51, Short))
        Me._lblUnit_51.Location = New System.Drawing.Point(300, 324)
        Me._lblUnit_51.Name = "_lblUnit_51"
        Me._lblUnit_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_51.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_51.TabIndex = 115
        Me._lblUnit_51.Text = "kJ"
        Me._lblUnit_50.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_50.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_50, CType(50, Short))
        Me._lblUnit_50.Location = New System.Drawing.Point(700, 240)
        Me._lblUnit_50.Name = "_lblUnit_50"
        Me._lblUnit_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_50.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_50.TabIndex = 155
        Me._lblUnit_50.Text = "BTU/h*ft2*F"
        Me._lblUnit_49.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_49.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_49, CType(49, Short))
        Me._lblUnit_49.Location = New System.Drawing.Point(700, 220)
        Me._lblUnit_49.Name = "_lblUnit_49"
        Me._lblUnit_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_49.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_49.TabIndex = 154
        Me._lblUnit_49.Text = "BTU/s*ft2*F"
        Me._lblUnit_48.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_48.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_48, CType(48, Short))
        Me._lblUnit_48.Location = New System.Drawing.Point(700, 200)
        Me._lblUnit_48.Name = "_lblUnit_48"
        Me._lblUnit_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_48.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_48.TabIndex = 153
        Me._lblUnit_48.Text = "kcal/h*m2*C"
        Me._lblUnit_47.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_47.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_47, CType(47, Short))
        Me._lblUnit_47.Location = New System.Drawing.Point(700, 180)
        Me._lblUnit_47.Name = "_lblUnit_47"
        Me._lblUnit_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_47.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_47.TabIndex = 152
        Me._lblUnit_47.Text = "cal/s*cm2*C"
        Me._lblUnit_46.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_46.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_46, CType(46, Short))
        Me._lblUnit_46.Location = New System.Drawing.Point(700, 160)
        Me._lblUnit_46.Name = "_lblUnit_46"
        Me._lblUnit_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_46.Size = New System.Drawing.Size(65, 16)
        Me._lblUnit_46.TabIndex = 151
        Me._lblUnit_46.Text = "kW/m2*K"
        Me._lblUnit_45.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_45.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_45, CType(45, Short))
        Me._lblUnit_45.Location = New System.Drawing.Point(300, 260)
        Me._lblUnit_45.Name = "_lblUnit_45"
        Me._lblUnit_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_45.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_45.TabIndex = 167
        Me._lblUnit_45.Text = "ft H2O"
        Me._lblUnit_44.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_44.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_44, CType(44, Short))
        Me._lblUnit_44.Location = New System.Drawing.Point(300, 240)
        Me._lblUnit_44.Name = "_lblUnit_44"
        Me._lblUnit_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_44.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_44.TabIndex = 135
        Me._lblUnit_44.Text = "atm"
        Me._lblUnit_43.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_43.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_43, CType(43, Short))
        Me._lblUnit_43.Location = New System.Drawing.Point(300, 220)
        Me._lblUnit_43.Name = "_lblUnit_43"
        Me._lblUnit_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_43.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_43.TabIndex = 109
        Me._lblUnit_43.Text = "torr"
        Me._lblUnit_42.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_42.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_42, CType(42, Short))
        Me._lblUnit_42.Location = New System.Drawing.Point(300, 200)
        Me._lblUnit_42.Name = "_lblUnit_42"
        Me._lblUnit_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_42.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_42.TabIndex = 108
        Me._lblUnit_42.Text = "psi"
        Me._lblUnit_41.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_41.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_41, CType(41, Short))
        Me._lblUnit_41.Location = New System.Drawing.Point(300, 180)
        Me._lblUnit_41.Name = "_lblUnit_41"
        Me._lblUnit_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_41.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_41.TabIndex = 107
        Me._lblUnit_41.Text = "bar"
        Me._lblUnit_40.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_40.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_40, CType(40, Short))
        Me._lblUnit_40.Location = New System.Drawing.Point(300, 160)
        Me._lblUnit_40.Name = "_lblUnit_40"
        Me._lblUnit_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_40.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_40.TabIndex = 106
        Me._lblUnit_40.Text = "kPa"
        Me._lblUnit_39.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_39.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_39, CType(39, Short))
        Me._lblUnit_39.Location = New System.Drawing.Point(500, 96)
        Me._lblUnit_39.Name = "_lblUnit_39"
        Me._lblUnit_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_39.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_39.TabIndex = 149
        Me._lblUnit_39.Text = "lb/ft*sec"
        Me._lblUnit_38.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_38.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_38, CType(38, Short))
        Me._lblUnit_38.Location = New System.Drawing.Point(500, 76)
        Me._lblUnit_38.Name = "_lblUnit_38"
        Me._lblUnit_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_38.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_38.TabIndex = 148
        Me._lblUnit_38.Text = "lb*s/in2"
        Me._lblUnit_37.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_37.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_37, CType(37, Short))
        Me._lblUnit_37.Location = New System.Drawing.Point(500, 56)
        Me._lblUnit_37.Name = "_lblUnit_37"
        Me._lblUnit_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_37.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_37.TabIndex = 147
        Me._lblUnit_37.Text = "Pa*sec"
        Me._lblUnit_36.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_36.ForeColor = System.Drawing.Color.FromARGB(CType(128, Byte), CType(128, Byte), CType(128, Byte))
        Me.lblUnit.SetIndex(Me._lblUnit_36, CType(36, Short))
        Me._lblUnit_36.Location = New System.Drawing.Point(500, 36)
        Me._lblUnit_36.Name = "_lblUnit_36"
        Me._lblUnit_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_36.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_36.TabIndex = 146
        Me._lblUnit_36.Text = "cP"
        Me._lblUnit_35.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_35, CType(35, Short))
        Me._lblUnit_35.Location = New System.Drawing.Point(500, 464)
        Me._lblUnit_35.Name = "_lblUnit_35"
        Me._lblUnit_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_35.Size = New System.Drawing.Size(60, 17)
        Me._lblUnit_35.TabIndex = 122
        Me._lblUnit_35.Text = "dyn"
        Me._lblUnit_34.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_34, CType(34, Short))
        Me._lblUnit_34.Location = New System.Drawing.Point(500, 444)
        Me._lblUnit_34.Name = "_lblUnit_34"
        Me._lblUnit_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_34.Size = New System.Drawing.Size(60, 17)
        Me._lblUnit_34.TabIndex = 121
        Me._lblUnit_34.Text = "lb"
        Me._lblUnit_33.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_33, CType(33, Short))
        Me._lblUnit_33.Location = New System.Drawing.Point(500, 424)
        Me._lblUnit_33.Name = "_lblUnit_33"
        Me._lblUnit_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_33.Size = New System.Drawing.Size(60, 17)
        Me._lblUnit_33.TabIndex = 120
        Me._lblUnit_33.Text = "N"
        Me._lblUnit_32.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_32, CType(32, Short))
        Me._lblUnit_32.Location = New System.Drawing.Point(100, 544)
        Me._lblUnit_32.Name = "_lblUnit_32"
        Me._lblUnit_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_32.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_32.TabIndex = 134
        Me._lblUnit_32.Text = "bbl"
        Me._lblUnit_31.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_31, CType(31, Short))
        Me._lblUnit_31.Location = New System.Drawing.Point(100, 524)
        Me._lblUnit_31.Name = "_lblUnit_31"
        Me._lblUnit_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_31.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_31.TabIndex = 133
        Me._lblUnit_31.Text = "gal"
        Me._lblUnit_30.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_30, CType(30, Short))
        Me._lblUnit_30.Location = New System.Drawing.Point(100, 504)
        Me._lblUnit_30.Name = "_lblUnit_30"
        Me._lblUnit_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_30.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_30.TabIndex = 104
        Me._lblUnit_30.Text = "in3"
        Me._lblUnit_29.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_29, CType(29, Short))
        Me._lblUnit_29.Location = New System.Drawing.Point(100, 484)
        Me._lblUnit_29.Name = "_lblUnit_29"
        Me._lblUnit_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_29.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_29.TabIndex = 103
        Me._lblUnit_29.Text = "ft3"
        Me._lblUnit_28.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_28, CType(28, Short))
        Me._lblUnit_28.Location = New System.Drawing.Point(100, 464)
        Me._lblUnit_28.Name = "_lblUnit_28"
        Me._lblUnit_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_28.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_28.TabIndex = 102
        Me._lblUnit_28.Text = "cc"
        Me._lblUnit_27.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_27, CType(27, Short))
        Me._lblUnit_27.Location = New System.Drawing.Point(100, 444)
        Me._lblUnit_27.Name = "_lblUnit_27"
        Me._lblUnit_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_27.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_27.TabIndex = 101
        Me._lblUnit_27.Text = "l"
        Me._lblUnit_26.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_26, CType(26, Short))
        Me._lblUnit_26.Location = New System.Drawing.Point(100, 384)
        Me._lblUnit_26.Name = "_lblUnit_26"
        Me._lblUnit_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_26.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_26.TabIndex = 144
        Me._lblUnit_26.Text = "mi/hr"
        Me._lblUnit_25.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_25, CType(25, Short))
        Me._lblUnit_25.Location = New System.Drawing.Point(100, 364)
        Me._lblUnit_25.Name = "_lblUnit_25"
        Me._lblUnit_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_25.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_25.TabIndex = 143
        Me._lblUnit_25.Text = "ft/min"
        Me._lblUnit_24.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_24, CType(24, Short))
        Me._lblUnit_24.Location = New System.Drawing.Point(100, 344)
        Me._lblUnit_24.Name = "_lblUnit_24"
        Me._lblUnit_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_24.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_24.TabIndex = 142
        Me._lblUnit_24.Text = "ft/sec"
        Me._lblUnit_23.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_23, CType(23, Short))
        Me._lblUnit_23.Location = New System.Drawing.Point(100, 324)
        Me._lblUnit_23.Name = "_lblUnit_23"
        Me._lblUnit_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_23.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_23.TabIndex = 141
        Me._lblUnit_23.Text = "km/hr"
        Me._lblUnit_22.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_22, CType(22, Short))
        Me._lblUnit_22.Location = New System.Drawing.Point(100, 304)
        Me._lblUnit_22.Name = "_lblUnit_22"
        Me._lblUnit_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_22.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_22.TabIndex = 140
        Me._lblUnit_22.Text = "m/sec"
        Me._lblUnit_21.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_21, CType(21, Short))
        Me._lblUnit_21.Location = New System.Drawing.Point(500, 240)
        Me._lblUnit_21.Name = "_lblUnit_21"
        Me._lblUnit_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_21.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_21.TabIndex = 136
        Me._lblUnit_21.Text = "ton/day"
        Me._lblUnit_20.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_20, CType(20, Short))
        Me._lblUnit_20.Location = New System.Drawing.Point(500, 220)
        Me._lblUnit_20.Name = "_lblUnit_20"
        Me._lblUnit_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_20.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_20.TabIndex = 132
        Me._lblUnit_20.Text = "ton/hr"
        Me._lblUnit_19.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_19, CType(19, Short))
        Me._lblUnit_19.Location = New System.Drawing.Point(500, 200)
        Me._lblUnit_19.Name = "_lblUnit_19"
        Me._lblUnit_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_19.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_19.TabIndex = 131
        Me._lblUnit_19.Text = "lb/min"
        Me._lblUnit_18.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_18, CType(18, Short))
        Me._lblUnit_18.Location = New System.Drawing.Point(500, 180)
        Me._lblUnit_18.Name = "_lblUnit_18"
        Me._lblUnit_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_18.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_18.TabIndex = 130
        Me._lblUnit_18.Text = "kg/hr"
        Me._lblUnit_17.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_17, CType(17, Short))
        Me._lblUnit_17.Location = New System.Drawing.Point(500, 160)
        Me._lblUnit_17.Name = "_lblUnit_17"
        Me._lblUnit_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_17.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_17.TabIndex = 129
        Me._lblUnit_17.Text = "kg/sec"
        Me._lblUnit_16.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_16, CType(16, Short))
        Me._lblUnit_16.Location = New System.Drawing.Point(100, 240)
        Me._lblUnit_16.Name = "_lblUnit_16"
        Me._lblUnit_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUnit_16.Size = New System.Drawing.Size(60, 16)
        Me._lblUnit_16.TabIndex = 166
        Me._lblUnit_16.Text = "API"
        Me._lblUnit_15.BackColor = System.Drawing.Color.Transparent
        Me._lblUnit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUnit_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblUnit_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.SetIndex(Me._lblUnit_15, CType(15, Short))
        Me._lblUnit_15.Location = New System.Drawing.Point(100, 220)
        Me._lblUnit_15.Name = "_lblUnit_15"
        Me._lblUnit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
End Class
