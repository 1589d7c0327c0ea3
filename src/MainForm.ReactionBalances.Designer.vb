Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm

	Private Sub InitializeComponentPart9()
		Me.ch4m.Size = New System.Drawing.Size(48, 26)
		Me.ch4m.TabIndex = 158
		Me.ch4m.Visible = False
		Me.ch4mw.AcceptsReturn = True
		Me.ch4mw.BackColor = System.Drawing.SystemColors.Window
		Me.ch4mw.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ch4mw.Enabled = False
		Me.ch4mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ch4mw.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ch4mw.Location = New System.Drawing.Point(752, 326)
		Me.ch4mw.MaxLength = 0
		Me.ch4mw.Name = "ch4mw"
		Me.ch4mw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ch4mw.Size = New System.Drawing.Size(30, 26)
		Me.ch4mw.TabIndex = 157
		Me.ch4mw.Visible = False
		Me.acon.AcceptsReturn = True
		Me.acon.BackColor = System.Drawing.SystemColors.Window
		Me.acon.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.acon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.acon.ForeColor = System.Drawing.SystemColors.WindowText
		Me.acon.Location = New System.Drawing.Point(400, 297)
		Me.acon.MaxLength = 0
		Me.acon.Name = "acon"
		Me.acon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.acon.Size = New System.Drawing.Size(51, 26)
		Me.acon.TabIndex = 29
		Me.bcon.AcceptsReturn = True
		Me.bcon.BackColor = System.Drawing.SystemColors.Window
		Me.bcon.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bcon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bcon.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bcon.Location = New System.Drawing.Point(603, 298)
		Me.bcon.MaxLength = 0
		Me.bcon.Name = "bcon"
		Me.bcon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bcon.Size = New System.Drawing.Size(35, 26)
		Me.bcon.TabIndex = 30
		Me.ccon.AcceptsReturn = True
		Me.ccon.BackColor = System.Drawing.SystemColors.Window
		Me.ccon.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ccon.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccon.Location = New System.Drawing.Point(854, 292)
		Me.ccon.MaxLength = 0
		Me.ccon.Name = "ccon"
		Me.ccon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccon.Size = New System.Drawing.Size(53, 26)
		Me.ccon.TabIndex = 31
		Me.mmswap.BackColor = System.Drawing.SystemColors.Window
		Me.mmswap.Cursor = System.Windows.Forms.Cursors.Default
		Me.mmswap.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mmswap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mmswap.Location = New System.Drawing.Point(712, 278)
		Me.mmswap.Name = "mmswap"
		Me.mmswap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mmswap.Size = New System.Drawing.Size(186, 29)
		Me.mmswap.TabIndex = 156
		Me.mmswap.Text = "Mass <--> Mole"
		Me.mmswap.UseVisualStyleBackColor = False
		Me.mmswap.Visible = False
		Me.vch1.AcceptsReturn = True
		Me.vch1.BackColor = System.Drawing.SystemColors.Window
		Me.vch1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vch1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vch1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vch1.Location = New System.Drawing.Point(349, 257)
		Me.vch1.MaxLength = 0
		Me.vch1.Name = "vch1"
		Me.vch1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vch1.Size = New System.Drawing.Size(102, 26)
		Me.vch1.TabIndex = 26
		Me.vch1.Visible = False
		Me.vch2.AcceptsReturn = True
		Me.vch2.BackColor = System.Drawing.SystemColors.Window
		Me.vch2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vch2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vch2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vch2.Location = New System.Drawing.Point(528, 257)
		Me.vch2.MaxLength = 0
		Me.vch2.Name = "vch2"
		Me.vch2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vch2.Size = New System.Drawing.Size(112, 26)
		Me.vch2.TabIndex = 27
		Me.vch2.Visible = False
		Me.vch3.AcceptsReturn = True
		Me.vch3.BackColor = System.Drawing.SystemColors.Window
		Me.vch3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vch3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vch3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vch3.Location = New System.Drawing.Point(781, 250)
		Me.vch3.MaxLength = 0
		Me.vch3.Name = "vch3"
		Me.vch3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vch3.Size = New System.Drawing.Size(123, 26)
		Me.vch3.TabIndex = 28
		Me.vch3.Visible = False
		Me.calch.BackColor = System.Drawing.SystemColors.Window
		Me.calch.Cursor = System.Windows.Forms.Cursors.Default
		Me.calch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.calch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.calch.Location = New System.Drawing.Point(400, 333)
		Me.calch.Name = "calch"
		Me.calch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.calch.Size = New System.Drawing.Size(150, 41)
		Me.calch.TabIndex = 32
		Me.calch.Text = "&Calculate"
		Me.calch.UseVisualStyleBackColor = False
		Me._Label9_5.BackColor = System.Drawing.SystemColors.Window
		Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_5.Location = New System.Drawing.Point(8, 529)
		Me._Label9_5.Name = "_Label9_5"
		Me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_5.Size = New System.Drawing.Size(168, 31)
		Me._Label9_5.TabIndex = 199
		Me._Label9_1.AutoSize = True
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_1.Location = New System.Drawing.Point(197, 532)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(0, 18)
		Me._Label9_1.TabIndex = 198
		Me._Label9_2.AutoSize = True
		Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_2.Location = New System.Drawing.Point(429, 529)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(0, 18)
		Me._Label9_2.TabIndex = 197
		Me._Label9_3.AutoSize = True
		Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_3.Location = New System.Drawing.Point(709, 532)
		Me._Label9_3.Name = "_Label9_3"
		Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_3.Size = New System.Drawing.Size(0, 18)
		Me._Label9_3.TabIndex = 196
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.Color.Blue
		Me._Label2_4.Location = New System.Drawing.Point(122, 41)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(56, 32)
		Me._Label2_4.TabIndex = 195
		Me._Label2_4.Text = "A"
		Me._Label3_4.BackColor = System.Drawing.SystemColors.Window
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_4.ForeColor = System.Drawing.Color.Blue
		Me._Label3_4.Location = New System.Drawing.Point(202, 42)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(113, 30)
		Me._Label3_4.TabIndex = 194
		Me._Label3_4.Text = "chem1"
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.Color.Blue
		Me._Label2_1.Location = New System.Drawing.Point(402, 41)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(49, 34)
		Me._Label2_1.TabIndex = 193
		Me._Label2_1.Text = "B"
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Window
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.Color.Blue
		Me._Label3_1.Location = New System.Drawing.Point(482, 41)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(113, 34)
		Me._Label3_1.TabIndex = 192
		Me._Label3_1.Text = "chem2"
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Window
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.Color.Blue
		Me._Label2_2.Location = New System.Drawing.Point(750, 37)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(50, 33)
		Me._Label2_2.TabIndex = 191
		Me._Label2_2.Text = "C"
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Window
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.Color.Blue
		Me._Label3_2.Location = New System.Drawing.Point(824, 41)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(117, 39)
		Me._Label3_2.TabIndex = 190
		Me._Label3_2.Text = "chem3"
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Enabled = False
		Me._Label2_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.Color.Blue
		Me._Label2_3.Location = New System.Drawing.Point(603, 41)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(40, 23)
		Me._Label2_3.TabIndex = 189
		Me._Label2_3.Text = "D"
		Me._Label2_3.Visible = False
		Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Enabled = False
		Me._Label3_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_3.Location = New System.Drawing.Point(699, 227)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(91, 24)
		Me._Label3_3.TabIndex = 188
		Me._Label3_3.Text = "chem4"
		Me._Label3_3.Visible = False
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Location = New System.Drawing.Point(651, 56)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(64, 1)
		Me._Line1_2.TabIndex = 200
		Me.Line44.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line44.Location = New System.Drawing.Point(347, 44)
		Me.Line44.Name = "Line44"
		Me.Line44.Size = New System.Drawing.Size(0, 23)
		Me.Line44.TabIndex = 203
		Me.Line43.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line43.Location = New System.Drawing.Point(334, 56)
		Me.Line43.Name = "Line43"
		Me.Line43.Size = New System.Drawing.Size(26, 1)
		Me.Line43.TabIndex = 204
		Me.Label68.BackColor = System.Drawing.SystemColors.Window
		Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label68.ForeColor = System.Drawing.Color.Blue
		Me.Label68.Location = New System.Drawing.Point(8, 164)
		Me.Label68.Name = "Label68"
		Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label68.Size = New System.Drawing.Size(200, 29)
		Me.Label68.TabIndex = 187
		Me.Label68.Text = "MASS :"
		Me.Label69.BackColor = System.Drawing.SystemColors.Window
		Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label69.ForeColor = System.Drawing.Color.Blue
		Me.Label69.Location = New System.Drawing.Point(10, 210)
		Me.Label69.Name = "Label69"
		Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label69.Size = New System.Drawing.Size(150, 31)
		Me.Label69.TabIndex = 186
		Me.Label69.Text = "MOL - WT :"
		Me._Label7_5.BackColor = System.Drawing.SystemColors.Window
		Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_5.Location = New System.Drawing.Point(5, 452)
		Me._Label7_5.Name = "_Label7_5"
		Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_5.Size = New System.Drawing.Size(158, 27)
		Me._Label7_5.TabIndex = 185
		Me._Label8_7.BackColor = System.Drawing.SystemColors.Window
		Me._Label8_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_7.Location = New System.Drawing.Point(5, 490)
		Me._Label8_7.Name = "_Label8_7"
		Me._Label8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_7.Size = New System.Drawing.Size(160, 24)
		Me._Label8_7.TabIndex = 184
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Window
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label10_0.Location = New System.Drawing.Point(918, 205)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(23, 26)
		Me._Label10_0.TabIndex = 183
		Me._Label7_1.AutoSize = True
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_1.Location = New System.Drawing.Point(195, 456)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(0, 18)
		Me._Label7_1.TabIndex = 182
		Me._Label8_6.AutoSize = True
		Me._Label8_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_6.Location = New System.Drawing.Point(195, 490)
		Me._Label8_6.Name = "_Label8_6"
		Me._Label8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_6.Size = New System.Drawing.Size(0, 18)
		Me._Label8_6.TabIndex = 181
		Me._Label7_2.AutoSize = True
		Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_2.Location = New System.Drawing.Point(426, 453)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(0, 18)
		Me._Label7_2.TabIndex = 180
		Me._Label8_5.AutoSize = True
		Me._Label8_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_5.Location = New System.Drawing.Point(427, 490)
		Me._Label8_5.Name = "_Label8_5"
		Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_5.Size = New System.Drawing.Size(0, 18)
		Me._Label8_5.TabIndex = 179
		Me._Label7_3.AutoSize = True
		Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_3.Location = New System.Drawing.Point(707, 453)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(0, 18)
		Me._Label7_3.TabIndex = 178
		Me._Label8_3.AutoSize = True
		Me._Label8_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_3.Location = New System.Drawing.Point(707, 490)
		Me._Label8_3.Name = "_Label8_3"
		Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_3.Size = New System.Drawing.Size(0, 18)
		Me._Label8_3.TabIndex = 177
		Me._Label7_4.BackColor = System.Drawing.SystemColors.Window
		Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_4.Location = New System.Drawing.Point(800, 232)
		Me._Label7_4.Name = "_Label7_4"
		Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_4.Size = New System.Drawing.Size(51, 27)
		Me._Label7_4.TabIndex = 176
		Me._Label8_4.BackColor = System.Drawing.SystemColors.Window
		Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_4.Location = New System.Drawing.Point(832, 308)
		Me._Label8_4.Name = "_Label8_4"
		Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_4.Size = New System.Drawing.Size(51, 25)
		Me._Label8_4.TabIndex = 175
		Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_4.Location = New System.Drawing.Point(918, 205)
		Me._Label9_4.Name = "_Label9_4"
		Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_4.Size = New System.Drawing.Size(13, 26)
		Me._Label9_4.TabIndex = 174
		Me.Label70.BackColor = System.Drawing.SystemColors.Window
		Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label70.Location = New System.Drawing.Point(5, 383)
		Me.Label70.Name = "Label70"
		Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label70.Size = New System.Drawing.Size(182, 31)
		Me.Label70.TabIndex = 173
		Me.Label70.Text = "Chem. Name"
		Me.Label71.BackColor = System.Drawing.SystemColors.Window
		Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label71.Location = New System.Drawing.Point(200, 383)
		Me.Label71.Name = "Label71"
		Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label71.Size = New System.Drawing.Size(181, 29)
		Me.Label71.TabIndex = 172
		Me.Label71.Text = "Mole Given"
		Me.Label72.BackColor = System.Drawing.SystemColors.Window
		Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label72.Location = New System.Drawing.Point(419, 383)
		Me.Label72.Name = "Label72"
		Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label72.Size = New System.Drawing.Size(202, 28)
		Me.Label72.TabIndex = 171
		Me.Label72.Text = "Mole Required"
		Me.Label73.BackColor = System.Drawing.SystemColors.Window
		Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label73.Location = New System.Drawing.Point(667, 383)
		Me.Label73.Name = "Label73"
		Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label73.Size = New System.Drawing.Size(328, 29)
		Me.Label73.TabIndex = 170
		Me.Label73.Text = "Mole remaining/produced"
		Me.Line42.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line42.Location = New System.Drawing.Point(347, 80)
		Me.Line42.Name = "Line42"
		Me.Line42.Size = New System.Drawing.Size(0, 22)
		Me.Line42.TabIndex = 207
		Me.Line41.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line41.Location = New System.Drawing.Point(334, 91)
		Me.Line41.Name = "Line41"
		Me.Line41.Size = New System.Drawing.Size(26, 1)
		Me.Line41.TabIndex = 208
		Me.Label74.BackColor = System.Drawing.SystemColors.Window
		Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label74.ForeColor = System.Drawing.Color.Blue
		Me.Label74.Location = New System.Drawing.Point(8, 251)
		Me.Label74.Name = "Label74"
		Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label74.Size = New System.Drawing.Size(179, 37)
		Me.Label74.TabIndex = 168
		Me.Label74.Text = "Volume :"
		Me.Label74.Visible = False
		Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_1.Location = New System.Drawing.Point(654, 91)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(64, 1)
		Me._Line1_1.TabIndex = 213
		Me.tabperiodic.BackColor = System.Drawing.SystemColors.Window
		Me.tabperiodic.Controls.Add(Me.Label111)
		Me.tabperiodic.Controls.Add(Me.lbuuo)
		Me.tabperiodic.Controls.Add(Me.lbuus)
		Me.tabperiodic.Controls.Add(Me.lblv)
		Me.tabperiodic.Controls.Add(Me.lbuup)
		Me.tabperiodic.Controls.Add(Me.lbfl)
		Me.tabperiodic.Controls.Add(Me.lbuut)
		Me.tabperiodic.Controls.Add(Me.lbw)
		Me.tabperiodic.Controls.Add(Me.lbsb)
		Me.tabperiodic.Controls.Add(Me.lbpsi)
		Me.tabperiodic.Controls.Add(Me.uub)
		Me.tabperiodic.Controls.Add(Me.unn)
		Me.tabperiodic.Controls.Add(Me.uun)
		Me.tabperiodic.Controls.Add(Me.Label66)
		Me.tabperiodic.Controls.Add(Me.Label75)
		Me.tabperiodic.Controls.Add(Me.Label76)
		Me.tabperiodic.Controls.Add(Me.Label82)
		Me.tabperiodic.Controls.Add(Me.Label83)
		Me.tabperiodic.Controls.Add(Me.Label84)
		Me.tabperiodic.Controls.Add(Me.Line15)
		Me.tabperiodic.Controls.Add(Me.Label85)
		Me.tabperiodic.Controls.Add(Me.Label87)
		Me.tabperiodic.Controls.Add(Me.Label88)
		Me.tabperiodic.Controls.Add(Me.Label89)
		Me.tabperiodic.Controls.Add(Me.Label90)
		Me.tabperiodic.Controls.Add(Me.Label91)
		Me.tabperiodic.Controls.Add(Me.Label92)
		Me.tabperiodic.Controls.Add(Me.Label93)
		Me.tabperiodic.Controls.Add(Me.Line13)
		Me.tabperiodic.Controls.Add(Me.Line12)
		Me.tabperiodic.Controls.Add(Me.Line11)
		Me.tabperiodic.Controls.Add(Me.Line10)
		Me.tabperiodic.Controls.Add(Me.Line9)
		Me.tabperiodic.Controls.Add(Me.Line8)
		Me.tabperiodic.Controls.Add(Me.Line7)
		Me.tabperiodic.Controls.Add(Me.Line6)
		Me.tabperiodic.Controls.Add(Me.Line5)
		Me.tabperiodic.Controls.Add(Me.Line4)
		Me.tabperiodic.Controls.Add(Me.Line3)
		Me.tabperiodic.Controls.Add(Me.Label94)
		Me.tabperiodic.Controls.Add(Me.Label95)
		Me.tabperiodic.Controls.Add(Me._Label121_13)
		Me.tabperiodic.Controls.Add(Me._Label121_12)
		Me.tabperiodic.Controls.Add(Me._Label121_11)
		Me.tabperiodic.Controls.Add(Me._Label121_10)
		Me.tabperiodic.Controls.Add(Me._Label121_9)
		Me.tabperiodic.Controls.Add(Me._Label121_8)
		Me.tabperiodic.Controls.Add(Me._Label121_7)
		Me.tabperiodic.Controls.Add(Me._Label121_6)
		Me.tabperiodic.Controls.Add(Me._Label121_5)
		Me.tabperiodic.Controls.Add(Me._Label121_4)
		Me.tabperiodic.Controls.Add(Me._Label121_3)
		Me.tabperiodic.Controls.Add(Me._Label121_2)
		Me.tabperiodic.Controls.Add(Me._Label121_1)
		Me.tabperiodic.Controls.Add(Me.Label129)
		Me.tabperiodic.Controls.Add(Me.Label128)
		Me.tabperiodic.Controls.Add(Me.Label127)
		Me.tabperiodic.Controls.Add(Me.Label126)
		Me.tabperiodic.Controls.Add(Me.Label125)
		Me.tabperiodic.Controls.Add(Me.Label124)
		Me.tabperiodic.Controls.Add(Me.Label123)
		Me.tabperiodic.Controls.Add(Me.Label122)
		Me.tabperiodic.Controls.Add(Me._Label121_0)
		Me.tabperiodic.Controls.Add(Me.he)
		Me.tabperiodic.Controls.Add(Me.H)
		Me.tabperiodic.Controls.Add(Me.lr)
		Me.tabperiodic.Controls.Add(Me.lu)
		Me.tabperiodic.Controls.Add(Me.no)
		Me.tabperiodic.Controls.Add(Me.md)
		Me.tabperiodic.Controls.Add(Me.yb)
		Me.tabperiodic.Controls.Add(Me.tm)
		Me.tabperiodic.Controls.Add(Me.ac)
		Me.tabperiodic.Controls.Add(Me.fm)
		Me.tabperiodic.Controls.Add(Me.es1)
		Me.tabperiodic.Controls.Add(Me.er)
		Me.tabperiodic.Controls.Add(Me.ho)
		Me.tabperiodic.Controls.Add(Me.cf)
		Me.tabperiodic.Controls.Add(Me.bk)
		Me.tabperiodic.Controls.Add(Me.dy)
		Me.tabperiodic.Controls.Add(Me.tb)
		Me.tabperiodic.Controls.Add(Me.cm)
		Me.tabperiodic.Controls.Add(Me.am)
		Me.tabperiodic.Controls.Add(Me.gd)
		Me.tabperiodic.Controls.Add(Me.eu)
		Me.tabperiodic.Controls.Add(Me.pu)
		Me.tabperiodic.Controls.Add(Me.np)
		Me.tabperiodic.Controls.Add(Me.sm)
		Me.tabperiodic.Controls.Add(Me.pm)
		Me.tabperiodic.Controls.Add(Me.u)
		Me.tabperiodic.Controls.Add(Me.pa)
		Me.tabperiodic.Controls.Add(Me.Nd)
		Me.tabperiodic.Controls.Add(Me.pr)
		Me.tabperiodic.Controls.Add(Me.th)
		Me.tabperiodic.Controls.Add(Me.ce)
		Me.tabperiodic.Controls.Add(Me.la)
		Me.tabperiodic.Controls.Add(Me.rn)
		Me.tabperiodic.Controls.Add(Me.at)
		Me.tabperiodic.Controls.Add(Me.xe)
		Me.tabperiodic.Controls.Add(Me.l)
		Me.tabperiodic.Controls.Add(Me.kr)
		Me.tabperiodic.Controls.Add(Me.br)
		Me.tabperiodic.Controls.Add(Me.ar)
		Me.tabperiodic.Controls.Add(Me.cl)
		Me.tabperiodic.Controls.Add(Me.ne)
		Me.tabperiodic.Controls.Add(Me.f)
		Me.tabperiodic.Controls.Add(Me.po)
		Me.tabperiodic.Controls.Add(Me.bi)
		Me.tabperiodic.Controls.Add(Me.te)
		Me.tabperiodic.Controls.Add(Me.se)
		Me.tabperiodic.Controls.Add(Me.as_Renamed)
		Me.tabperiodic.Controls.Add(Me.lbs)
		Me.tabperiodic.Controls.Add(Me.p)
		Me.tabperiodic.Controls.Add(Me.o)
		Me.tabperiodic.Controls.Add(Me.n)
		Me.tabperiodic.Controls.Add(Me.pb)
		Me.tabperiodic.Controls.Add(Me.sn)
		Me.tabperiodic.Controls.Add(Me.tI)
		Me.tabperiodic.Controls.Add(Me.ge)
		Me.tabperiodic.Controls.Add(Me.In_Renamed)
		Me.tabperiodic.Controls.Add(Me.ga)
		Me.tabperiodic.Controls.Add(Me.c)
		Me.tabperiodic.Controls.Add(Me.aI)
		Me.tabperiodic.Controls.Add(Me.fr)
		Me.tabperiodic.Controls.Add(Me.une)
		Me.tabperiodic.Controls.Add(Me.uno)
		Me.tabperiodic.Controls.Add(Me.hg)
		Me.tabperiodic.Controls.Add(Me.au)
		Me.tabperiodic.Controls.Add(Me.cd)
		Me.tabperiodic.Controls.Add(Me.ag)
		Me.tabperiodic.Controls.Add(Me.zn)
		Me.tabperiodic.Controls.Add(Me.cu)
		Me.tabperiodic.Controls.Add(Me.uns)
		Me.tabperiodic.Controls.Add(Me.unh)
		Me.tabperiodic.Controls.Add(Me.pt)
		Me.tabperiodic.Controls.Add(Me.ir)
		Me.tabperiodic.Controls.Add(Me.pd)
		Me.tabperiodic.Controls.Add(Me.rh)
		Me.tabperiodic.Controls.Add(Me.ni)
		Me.tabperiodic.Controls.Add(Me.co)
		Me.tabperiodic.Controls.Add(Me.unp)
		Me.tabperiodic.Controls.Add(Me.os)
		Me.tabperiodic.Controls.Add(Me.re)
		Me.tabperiodic.Controls.Add(Me.ru)
		Me.tabperiodic.Controls.Add(Me.tc)
		Me.tabperiodic.Controls.Add(Me.fe)
		Me.tabperiodic.Controls.Add(Me.mn)
		Me.tabperiodic.Controls.Add(Me.ta)
		Me.tabperiodic.Controls.Add(Me.mo)
		Me.tabperiodic.Controls.Add(Me.nb)
		Me.tabperiodic.Controls.Add(Me.cr)
		Me.tabperiodic.Controls.Add(Me.v)
		Me.tabperiodic.Controls.Add(Me.unq)
		Me.tabperiodic.Controls.Add(Me.act)
		Me.tabperiodic.Controls.Add(Me.hf)
		Me.tabperiodic.Controls.Add(Me.lan)
		Me.tabperiodic.Controls.Add(Me.zr)
		Me.tabperiodic.Controls.Add(Me.y)
		Me.tabperiodic.Controls.Add(Me.ti1)
		Me.tabperiodic.Controls.Add(Me.sc)
		Me.tabperiodic.Controls.Add(Me.ra)
		Me.tabperiodic.Controls.Add(Me.lbb)
		Me.tabperiodic.Controls.Add(Me.ba)
		Me.tabperiodic.Controls.Add(Me.cs)
		Me.tabperiodic.Controls.Add(Me.sr)
		Me.tabperiodic.Controls.Add(Me.rb)
		Me.tabperiodic.Controls.Add(Me.ca)
		Me.tabperiodic.Controls.Add(Me.lbk)
		Me.tabperiodic.Controls.Add(Me.mg)
		Me.tabperiodic.Controls.Add(Me.na)
		Me.tabperiodic.Controls.Add(Me.be)
		Me.tabperiodic.Controls.Add(Me.li)
		Me.tabperiodic.Location = New System.Drawing.Point(4, 32)
		Me.tabperiodic.Name = "tabperiodic"
		Me.tabperiodic.Size = New System.Drawing.Size(1287, 562)
		Me.tabperiodic.TabIndex = 16
		Me.tabperiodic.Text = "Periodic Table"
		Me.Label111.BackColor = System.Drawing.SystemColors.Window
		Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label111.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label111.Location = New System.Drawing.Point(128, 37)
		Me.Label111.Name = "Label111"
		Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label111.Size = New System.Drawing.Size(1014, 42)
		Me.Label111.TabIndex = 341
		Me.Label111.Text = "Mouse Hover or Mouse click on an element to view it's properties"
		Me.lbuuo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbuuo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbuuo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbuuo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbuuo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbuuo.Location = New System.Drawing.Point(1085, 509)
		Me.lbuuo.Name = "lbuuo"
		Me.lbuuo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbuuo.Size = New System.Drawing.Size(57, 52)
		Me.lbuuo.TabIndex = 340
		Me.lbuuo.Text = "118  Uuo"
		Me.lbuuo.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbuus.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lbuus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbuus.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbuus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbuus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbuus.Location = New System.Drawing.Point(1027, 509)
		Me.lbuus.Name = "lbuus"
		Me.lbuus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbuus.Size = New System.Drawing.Size(59, 52)
		Me.lbuus.TabIndex = 339
		Me.lbuus.Text = "117  Uus"
		Me.lbuus.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblv.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblv.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblv.Location = New System.Drawing.Point(973, 510)
		Me.lblv.Name = "lblv"
		Me.lblv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblv.Size = New System.Drawing.Size(56, 51)
		Me.lblv.TabIndex = 338
		Me.lblv.Text = "116  Lv"
		Me.lblv.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbuup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lbuup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbuup.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbuup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbuup.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbuup.Location = New System.Drawing.Point(915, 512)
		Me.lbuup.Name = "lbuup"
		Me.lbuup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbuup.Size = New System.Drawing.Size(58, 51)
		Me.lbuup.TabIndex = 337
		Me.lbuup.Text = "115  Uup"
		Me.lbuup.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbfl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lbfl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbfl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbfl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbfl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbfl.Location = New System.Drawing.Point(861, 512)
		Me.lbfl.Name = "lbfl"
		Me.lbfl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbfl.Size = New System.Drawing.Size(59, 51)
		Me.lbfl.TabIndex = 336
		Me.lbfl.Text = "114    FI"
		Me.lbfl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbuut.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lbuut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbuut.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbuut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbuut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbuut.Location = New System.Drawing.Point(803, 512)
		Me.lbuut.Name = "lbuut"
		Me.lbuut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbuut.Size = New System.Drawing.Size(61, 51)
		Me.lbuut.TabIndex = 335
		Me.lbuut.Text = " 113  Uut"
		Me.lbuut.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbw.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lbw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbw.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbw.Location = New System.Drawing.Point(411, 457)
		Me.lbw.Name = "lbw"
		Me.lbw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbw.Size = New System.Drawing.Size(59, 53)
		Me.lbw.TabIndex = 334
		Me.lbw.Text = " 74    W"
		Me.lbw.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbsb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lbsb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbsb.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbsb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbsb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbsb.Location = New System.Drawing.Point(917, 408)
		Me.lbsb.Name = "lbsb"
		Me.lbsb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbsb.Size = New System.Drawing.Size(59, 52)
		Me.lbsb.TabIndex = 333
		Me.lbsb.Text = " 51    Sb"
		Me.lbsb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbpsi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lbpsi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbpsi.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbpsi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbpsi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbpsi.Location = New System.Drawing.Point(861, 308)
		Me.lbpsi.Name = "lbpsi"
		Me.lbpsi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbpsi.Size = New System.Drawing.Size(59, 52)
		Me.lbpsi.TabIndex = 332
		Me.lbpsi.Text = "14   Si"
		Me.lbpsi.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.uub.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.uub.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.uub.Cursor = System.Windows.Forms.Cursors.Default
		Me.uub.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uub.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uub.Location = New System.Drawing.Point(749, 512)
		Me.uub.Name = "uub"
		Me.uub.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uub.Size = New System.Drawing.Size(56, 51)
		Me.uub.TabIndex = 315
		Me.uub.Text = "112  Cn"
		Me.unn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.unn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.unn.Cursor = System.Windows.Forms.Cursors.Default
		Me.unn.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unn.Location = New System.Drawing.Point(693, 509)
		Me.unn.Name = "unn"
		Me.unn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unn.Size = New System.Drawing.Size(56, 54)
		Me.unn.TabIndex = 314
		Me.unn.Text = "111  Rg"
		Me.uun.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.uun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.uun.Cursor = System.Windows.Forms.Cursors.Default
		Me.uun.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uun.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uun.Location = New System.Drawing.Point(637, 509)
		Me.uun.Name = "uun"
		Me.uun.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uun.Size = New System.Drawing.Size(56, 54)
		Me.uun.TabIndex = 313
		Me.uun.Text = "110  Ds"
		Me.Label66.BackColor = System.Drawing.SystemColors.Window
		Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label66.Location = New System.Drawing.Point(608, 225)
		Me.Label66.Name = "Label66"
		Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label66.Size = New System.Drawing.Size(147, 37)
		Me.Label66.TabIndex = 291
		Me.Label66.Text = "Nonmetals"
		Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.Location = New System.Drawing.Point(514, 225)
		Me.Label75.Name = "Label75"
		Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label75.Size = New System.Drawing.Size(54, 26)
		Me.Label75.TabIndex = 300
		Me.Label76.BackColor = System.Drawing.SystemColors.Window
		Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label76.Location = New System.Drawing.Point(608, 190)
		Me.Label76.Name = "Label76"
		Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label76.Size = New System.Drawing.Size(150, 34)
		Me.Label76.TabIndex = 312
		Me.Label76.Text = "Metalloids"
		Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label82.Location = New System.Drawing.Point(514, 190)
		Me.Label82.Name = "Label82"
		Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label82.Size = New System.Drawing.Size(54, 25)
		Me.Label82.TabIndex = 311
		Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label83.Location = New System.Drawing.Point(514, 155)
		Me.Label83.Name = "Label83"
		Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
End Class
