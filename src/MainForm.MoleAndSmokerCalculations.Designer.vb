Partial Class MainForm

    Private Sub InitializeComponentPart8()
        '
        'mol_okay
        '
        Me.mol_okay.Name = "mol_okay"
        Me.mol_okay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_okay.Size = New System.Drawing.Size(53, 28)
        Me.mol_okay.TabIndex = 59
        Me.mol_okay.Text = "&Ok"
        Me.mol_okay.UseVisualStyleBackColor = False
        Me.mol_okay.Visible = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(819, 338)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(154, 45)
        Me.Command4.TabIndex = 65
        Me.Command4.Text = "&Calculate"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'ptable
        '
        Me.ptable.BackColor = System.Drawing.SystemColors.Control
        Me.ptable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ptable.Enabled = False
        Me.ptable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ptable.Location = New System.Drawing.Point(920, 88)
        Me.ptable.Name = "ptable"
        Me.ptable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ptable.Size = New System.Drawing.Size(109, 41)
        Me.ptable.TabIndex = 68
        Me.ptable.Text = "&P. table"
        Me.ptable.UseVisualStyleBackColor = False
        Me.ptable.Visible = False
        '
        'mol_clear
        '
        Me.mol_clear.BackColor = System.Drawing.SystemColors.Control
        Me.mol_clear.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_clear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_clear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_clear.Location = New System.Drawing.Point(822, 447)
        Me.mol_clear.Name = "mol_clear"
        Me.mol_clear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_clear.Size = New System.Drawing.Size(152, 44)
        Me.mol_clear.TabIndex = 70
        Me.mol_clear.Text = "&Clear grid"
        Me.mol_clear.UseVisualStyleBackColor = False
        '
        'comp_name
        '
        Me.comp_name.AcceptsReturn = True
        Me.comp_name.BackColor = System.Drawing.SystemColors.Window
        Me.comp_name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.comp_name.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comp_name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comp_name.Location = New System.Drawing.Point(653, 297)
        Me.comp_name.MaxLength = 0
        Me.comp_name.Name = "comp_name"
        Me.comp_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comp_name.Size = New System.Drawing.Size(320, 26)
        Me.comp_name.TabIndex = 60
        '
        '_data_1_0
        '
        Me._data_1_0.AcceptsReturn = True
        Me._data_1_0.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_0.Location = New System.Drawing.Point(651, 338)
        Me._data_1_0.MaxLength = 0
        Me._data_1_0.Name = "_data_1_0"
        Me._data_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_0.Size = New System.Drawing.Size(93, 26)
        Me._data_1_0.TabIndex = 61
        '
        '_data_1_1
        '
        Me._data_1_1.AcceptsReturn = True
        Me._data_1_1.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_1.Location = New System.Drawing.Point(651, 377)
        Me._data_1_1.MaxLength = 0
        Me._data_1_1.Name = "_data_1_1"
        Me._data_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_1.Size = New System.Drawing.Size(93, 26)
        Me._data_1_1.TabIndex = 62
        '
        '_data_1_2
        '
        Me._data_1_2.AcceptsReturn = True
        Me._data_1_2.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_2.Location = New System.Drawing.Point(651, 421)
        Me._data_1_2.MaxLength = 0
        Me._data_1_2.Name = "_data_1_2"
        Me._data_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_2.Size = New System.Drawing.Size(91, 26)
        Me._data_1_2.TabIndex = 63
        '
        '_data_1_3
        '
        Me._data_1_3.AcceptsReturn = True
        Me._data_1_3.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_3.Location = New System.Drawing.Point(651, 462)
        Me._data_1_3.MaxLength = 0
        Me._data_1_3.Name = "_data_1_3"
        Me._data_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_3.Size = New System.Drawing.Size(91, 26)
        Me._data_1_3.TabIndex = 64
        Me._data_1_3.Visible = False
        '
        '_data_1_4
        '
        Me._data_1_4.AcceptsReturn = True
        Me._data_1_4.BackColor = System.Drawing.SystemColors.Window
        Me._data_1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._data_1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._data_1_4.Location = New System.Drawing.Point(1006, 35)
        Me._data_1_4.MaxLength = 0
        Me._data_1_4.Name = "_data_1_4"
        Me._data_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_1_4.Size = New System.Drawing.Size(47, 26)
        Me._data_1_4.TabIndex = 105
        Me._data_1_4.Visible = False
        '
        'mol_print
        '
        Me.mol_print.BackColor = System.Drawing.SystemColors.Control
        Me.mol_print.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_print.Enabled = False
        Me.mol_print.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_print.Location = New System.Drawing.Point(798, 86)
        Me.mol_print.Name = "mol_print"
        Me.mol_print.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_print.Size = New System.Drawing.Size(114, 43)
        Me.mol_print.TabIndex = 67
        Me.mol_print.Text = "p&Rint"
        Me.mol_print.UseVisualStyleBackColor = False
        Me.mol_print.Visible = False
        '
        'mol_save
        '
        Me.mol_save.BackColor = System.Drawing.SystemColors.Control
        Me.mol_save.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_save.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_save.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_save.Location = New System.Drawing.Point(822, 390)
        Me.mol_save.Name = "mol_save"
        Me.mol_save.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mol_save.Size = New System.Drawing.Size(151, 40)
        Me.mol_save.TabIndex = 66
        Me.mol_save.Text = "&Save"
        Me.mol_save.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Window
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(834, 343)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(129, 36)
        Me.Label44.TabIndex = 116
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Window
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(13, 297)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(469, 32)
        Me.Label45.TabIndex = 115
        Me.Label45.Text = "Component Name"
        '
        '_data_label_0
        '
        Me._data_label_0.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._data_label_0.Location = New System.Drawing.Point(11, 338)
        Me._data_label_0.Name = "_data_label_0"
        Me._data_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_0.Size = New System.Drawing.Size(469, 33)
        Me._data_label_0.TabIndex = 114
        Me._data_label_0.Text = "Total Mass of Compound"
        '
        '_data_label_1
        '
        Me._data_label_1.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._data_label_1.Location = New System.Drawing.Point(11, 377)
        Me._data_label_1.Name = "_data_label_1"
        Me._data_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_1.Size = New System.Drawing.Size(469, 37)
        Me._data_label_1.TabIndex = 113
        Me._data_label_1.Text = "Molecular Weight of component"
        '
        '_data_label_2
        '
        Me._data_label_2.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._data_label_2.Location = New System.Drawing.Point(11, 421)
        Me._data_label_2.Name = "_data_label_2"
        Me._data_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_2.Size = New System.Drawing.Size(467, 36)
        Me._data_label_2.TabIndex = 112
        Me._data_label_2.Text = "Percentage (%) of component"
        '
        '_data_label_3
        '
        Me._data_label_3.BackColor = System.Drawing.SystemColors.Window
        Me._data_label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._data_label_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._data_label_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._data_label_3.Location = New System.Drawing.Point(11, 462)
        Me._data_label_3.Name = "_data_label_3"
        Me._data_label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._data_label_3.Size = New System.Drawing.Size(472, 35)
        Me._data_label_3.TabIndex = 111
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Window
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(13, 164)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(544, 68)
        Me.Label46.TabIndex = 110
        Me.Label46.Text = "2. Select the current units representing the data."
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Window
        Me.Frame8.Controls.Add(Me.f_text)
        Me.Frame8.Controls.Add(Me.tops_text)
        Me.Frame8.Controls.Add(Me.Command5)
        Me.Frame8.Controls.Add(Me.R_flux)
        Me.Frame8.Controls.Add(Me.bots_text)
        Me.Frame8.Controls.Add(Me.Rel_vol)
        Me.Frame8.Controls.Add(Me.rel_strip)
        Me.Frame8.Controls.Add(Me.Line40)
        Me.Frame8.Controls.Add(Me.Line39)
        Me.Frame8.Controls.Add(Me.Line38)
        Me.Frame8.Controls.Add(Me.Line37)
        Me.Frame8.Controls.Add(Me.Line36)
        Me.Frame8.Controls.Add(Me.Line35)
        Me.Frame8.Controls.Add(Me.Line34)
        Me.Frame8.Controls.Add(Me.Line33)
        Me.Frame8.Controls.Add(Me.Line32)
        Me.Frame8.Controls.Add(Me.Line31)
        Me.Frame8.Controls.Add(Me.Line30)
        Me.Frame8.Controls.Add(Me.Line29)
        Me.Frame8.Controls.Add(Me.Line28)
        Me.Frame8.Controls.Add(Me.Line27)
        Me.Frame8.Controls.Add(Me.Label60)
        Me.Frame8.Controls.Add(Me.Label61)
        Me.Frame8.Controls.Add(Me.Label62)
        Me.Frame8.Controls.Add(Me.Label63)
        Me.Frame8.Controls.Add(Me._Label8_2)
        Me.Frame8.Controls.Add(Me.Label64)
        Me.Frame8.Controls.Add(Me.Label65)
        Me.Frame8.Controls.Add(Me.Rect_num)
        Me.Frame8.Controls.Add(Me.strip_num)
        Me.Frame8.Controls.Add(Me.txtsmoker)
        Me.Frame8.Controls.Add(Me._Label8_1)
        Me.Frame8.Controls.Add(Me.Label67)
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.Red
        Me.Frame8.Location = New System.Drawing.Point(1422, 127)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(122, 79)
        Me.Frame8.TabIndex = 158
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Smoker Calculations :"
        Me.Frame8.Visible = False
        '
        'f_text
        '
        Me.f_text.AcceptsReturn = True
        Me.f_text.BackColor = System.Drawing.SystemColors.Window
        Me.f_text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.f_text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f_text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.f_text.Location = New System.Drawing.Point(552, 281)
        Me.f_text.MaxLength = 0
        Me.f_text.Name = "f_text"
        Me.f_text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.f_text.Size = New System.Drawing.Size(66, 26)
        Me.f_text.TabIndex = 10
        Me.f_text.Text = "0.5"
        '
        'tops_text
        '
        Me.tops_text.AcceptsReturn = True
        Me.tops_text.BackColor = System.Drawing.SystemColors.Window
        Me.tops_text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tops_text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tops_text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tops_text.Location = New System.Drawing.Point(901, 256)
        Me.tops_text.MaxLength = 0
        Me.tops_text.Name = "tops_text"
        Me.tops_text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tops_text.Size = New System.Drawing.Size(78, 26)
        Me.tops_text.TabIndex = 11
        Me.tops_text.Text = "0.87"
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.SystemColors.Window
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(19, 292)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(154, 49)
        Me.Command5.TabIndex = 13
        Me.Command5.Text = "&Calculate"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'R_flux
        '
        Me.R_flux.AcceptsReturn = True
        Me.R_flux.BackColor = System.Drawing.SystemColors.Window
        Me.R_flux.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.R_flux.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R_flux.ForeColor = System.Drawing.SystemColors.WindowText
        Me.R_flux.Location = New System.Drawing.Point(413, 104)
        Me.R_flux.MaxLength = 0
        Me.R_flux.Name = "R_flux"
        Me.R_flux.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R_flux.Size = New System.Drawing.Size(65, 23)
        Me.R_flux.TabIndex = 7
        Me.R_flux.Text = "8"
        '
        'bots_text
        '
        Me.bots_text.AcceptsReturn = True
        Me.bots_text.BackColor = System.Drawing.SystemColors.Window
        Me.bots_text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bots_text.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bots_text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bots_text.Location = New System.Drawing.Point(901, 497)
        Me.bots_text.MaxLength = 0
        Me.bots_text.Name = "bots_text"
        Me.bots_text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bots_text.Size = New System.Drawing.Size(67, 26)
        Me.bots_text.TabIndex = 12
        Me.bots_text.Text = "0.005"
        '
        'Rel_vol
        '
        Me.Rel_vol.AcceptsReturn = True
        Me.Rel_vol.BackColor = System.Drawing.SystemColors.Window
        Me.Rel_vol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Rel_vol.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rel_vol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Rel_vol.Location = New System.Drawing.Point(413, 162)
        Me.Rel_vol.MaxLength = 0
        Me.Rel_vol.Name = "Rel_vol"
        Me.Rel_vol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rel_vol.Size = New System.Drawing.Size(64, 23)
        Me.Rel_vol.TabIndex = 8
        Me.Rel_vol.Text = "1.35"
        '
        'rel_strip
        '
        Me.rel_strip.AcceptsReturn = True
        Me.rel_strip.BackColor = System.Drawing.SystemColors.Window
        Me.rel_strip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rel_strip.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rel_strip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rel_strip.Location = New System.Drawing.Point(413, 225)
        Me.rel_strip.MaxLength = 0
        Me.rel_strip.Name = "rel_strip"
        Me.rel_strip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rel_strip.Size = New System.Drawing.Size(64, 23)
        Me.rel_strip.TabIndex = 9
        Me.rel_strip.Text = "1.32"
        '
        'Line40
        '
        Me.Line40.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line40.Location = New System.Drawing.Point(725, 136)
        Me.Line40.Name = "Line40"
        Me.Line40.Size = New System.Drawing.Size(0, 282)
        Me.Line40.TabIndex = 14
        '
        'Line39
        '
        Me.Line39.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line39.Location = New System.Drawing.Point(723, 136)
        Me.Line39.Name = "Line39"
        Me.Line39.Size = New System.Drawing.Size(77, 3)
        Me.Line39.TabIndex = 15
        '
        'Line38
        '
        Me.Line38.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line38.Location = New System.Drawing.Point(800, 136)
        Me.Line38.Name = "Line38"
        Me.Line38.Size = New System.Drawing.Size(2, 282)
        Me.Line38.TabIndex = 16
        '
        'Line37
        '
        Me.Line37.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line37.Location = New System.Drawing.Point(723, 418)
        Me.Line37.Name = "Line37"
        Me.Line37.Size = New System.Drawing.Size(77, 1)
        Me.Line37.TabIndex = 17
        '
        'Line36
        '
        Me.Line36.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line36.Location = New System.Drawing.Point(645, 288)
        Me.Line36.Name = "Line36"
        Me.Line36.Size = New System.Drawing.Size(78, 3)
        Me.Line36.TabIndex = 18
        '
        'Line35
        '
        Me.Line35.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line35.Location = New System.Drawing.Point(762, 102)
        Me.Line35.Name = "Line35"
        Me.Line35.Size = New System.Drawing.Size(1, 34)
        Me.Line35.TabIndex = 19
        '
        'Line34
        '
        Me.Line34.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line34.Location = New System.Drawing.Point(762, 102)
        Me.Line34.Name = "Line34"
        Me.Line34.Size = New System.Drawing.Size(115, 2)
        Me.Line34.TabIndex = 20
        '
        'Line33
        '
        Me.Line33.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line33.Location = New System.Drawing.Point(762, 418)
        Me.Line33.Name = "Line33"
        Me.Line33.Size = New System.Drawing.Size(1, 82)
        Me.Line33.TabIndex = 21
        '
        'Line32
        '
        Me.Line32.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line32.Location = New System.Drawing.Point(762, 453)
        Me.Line32.Name = "Line32"
        Me.Line32.Size = New System.Drawing.Size(115, 2)
        Me.Line32.TabIndex = 22
        '
        'Line31
        '
        Me.Line31.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line31.Location = New System.Drawing.Point(800, 208)
        Me.Line31.Name = "Line31"
        Me.Line31.Size = New System.Drawing.Size(179, 1)
        Me.Line31.TabIndex = 23
        '
        'Line30
        '
        Me.Line30.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line30.Location = New System.Drawing.Point(877, 102)
        Me.Line30.Name = "Line30"
        Me.Line30.Size = New System.Drawing.Size(5, 106)
        Me.Line30.TabIndex = 25
        '
        'Line29
        '
        Me.Line29.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line29.Location = New System.Drawing.Point(877, 186)
        Me.Line29.Name = "Line29"
        Me.Line29.Size = New System.Drawing.Size(0, 22)
        Me.Line29.TabIndex = 26
        '
        'Line28
        '
        Me.Line28.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line28.Location = New System.Drawing.Point(877, 376)
        Me.Line28.Name = "Line28"
        Me.Line28.Size = New System.Drawing.Size(0, 77)
        Me.Line28.TabIndex = 28
        '
        'Line27
        '
        Me.Line27.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line27.Location = New System.Drawing.Point(800, 371)
        Me.Line27.Name = "Line27"
        Me.Line27.Size = New System.Drawing.Size(77, 2)
        Me.Line27.TabIndex = 29
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.SystemColors.Window
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(499, 243)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(197, 32)
        Me.Label60.TabIndex = 154
        Me.Label60.Text = "Feed Mol. Fraction ="
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Window
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(810, 215)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(200, 35)
        Me.Label61.TabIndex = 153
        Me.Label61.Text = "Tops mol. Fraction ="
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Window
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(14, 101)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(320, 48)
        Me.Label62.TabIndex = 152
        Me.Label62.Text = "Reflux Ratio  = "
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.Window
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(771, 465)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(232, 36)
        Me.Label63.TabIndex = 151
        Me.Label63.Text = "Bottoms Mol. Fraction ="
        '
        '_Label8_2
        '
        Me._Label8_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_2.ForeColor = System.Drawing.Color.Blue
        Me._Label8_2.Location = New System.Drawing.Point(14, 167)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(380, 48)
        Me._Label8_2.TabIndex = 150
        Me._Label8_2.Text = "Relative Volativity, Rectifying Section ="
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.Window
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(13, 412)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(254, 43)
        Me.Label64.TabIndex = 149
        Me.Label64.Text = "Rectifying Section"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.Window
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(13, 469)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(257, 45)
        Me.Label65.TabIndex = 148
        Me.Label65.Text = "Stripping Section"
        '
        'Rect_num
        '
        Me.Rect_num.BackColor = System.Drawing.SystemColors.Window
        Me.Rect_num.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rect_num.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rect_num.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rect_num.Location = New System.Drawing.Point(283, 422)
        Me.Rect_num.Name = "Rect_num"
        Me.Rect_num.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rect_num.Size = New System.Drawing.Size(224, 25)
        Me.Rect_num.TabIndex = 147
        '
        'strip_num
        '
        Me.strip_num.BackColor = System.Drawing.SystemColors.Window
        Me.strip_num.Cursor = System.Windows.Forms.Cursors.Default
        Me.strip_num.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strip_num.ForeColor = System.Drawing.SystemColors.ControlText
        Me.strip_num.Location = New System.Drawing.Point(285, 471)
        Me.strip_num.Name = "strip_num"
        Me.strip_num.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.strip_num.Size = New System.Drawing.Size(222, 24)
        Me.strip_num.TabIndex = 146
        '
        'txtsmoker
        '
        Me.txtsmoker.BackColor = System.Drawing.SystemColors.Window
        Me.txtsmoker.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtsmoker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsmoker.ForeColor = System.Drawing.Color.Blue
        Me.txtsmoker.Location = New System.Drawing.Point(14, 23)
        Me.txtsmoker.Name = "txtsmoker"
        Me.txtsmoker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsmoker.Size = New System.Drawing.Size(1183, 52)
        Me.txtsmoker.TabIndex = 145
        Me.txtsmoker.Text = "Calculation of stages using Stoker equations/method. Enter all data then press the" & _
    " Calculate button."
        '
        '_Label8_1
        '
        Me._Label8_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_1.ForeColor = System.Drawing.Color.Blue
        Me._Label8_1.Location = New System.Drawing.Point(13, 228)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(389, 53)
        Me._Label8_1.TabIndex = 144
        Me._Label8_1.Text = "Relative Volativity, Stripping Section ="
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.Window
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Red
        Me.Label67.Location = New System.Drawing.Point(13, 357)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(352, 42)
        Me.Label67.TabIndex = 143
        Me.Label67.Text = "Number of Stages for Section :"
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Window
        Me.Frame9.Controls.Add(Me.Label42)
        Me.Frame9.Controls.Add(Me.Frame10)
        Me.Frame9.Controls.Add(Me.amol)
        Me.Frame9.Controls.Add(Me.ch1)
        Me.Frame9.Controls.Add(Me.bmol)
        Me.Frame9.Controls.Add(Me.ch2)
        Me.Frame9.Controls.Add(Me.cmol)
        Me.Frame9.Controls.Add(Me.ch3)
        Me.Frame9.Controls.Add(Me.dmol)
        Me.Frame9.Controls.Add(Me.ch4)
        Me.Frame9.Controls.Add(Me.ch1m)
        Me.Frame9.Controls.Add(Me.ch1mw)
        Me.Frame9.Controls.Add(Me.ch2m)
        Me.Frame9.Controls.Add(Me.ch2mw)
        Me.Frame9.Controls.Add(Me.ch3m)
        Me.Frame9.Controls.Add(Me.ch3mw)
        Me.Frame9.Controls.Add(Me.ch4m)
        Me.Frame9.Controls.Add(Me.ch4mw)
        Me.Frame9.Controls.Add(Me.acon)
        Me.Frame9.Controls.Add(Me.bcon)
        Me.Frame9.Controls.Add(Me.ccon)
        Me.Frame9.Controls.Add(Me.mmswap)
        Me.Frame9.Controls.Add(Me.vch1)
        Me.Frame9.Controls.Add(Me.vch2)
        Me.Frame9.Controls.Add(Me.vch3)
        Me.Frame9.Controls.Add(Me.calch)
        Me.Frame9.Controls.Add(Me._Label9_5)
        Me.Frame9.Controls.Add(Me._Label9_1)
        Me.Frame9.Controls.Add(Me._Label9_2)
        Me.Frame9.Controls.Add(Me._Label9_3)
        Me.Frame9.Controls.Add(Me._Label2_4)
        Me.Frame9.Controls.Add(Me._Label3_4)
        Me.Frame9.Controls.Add(Me._Label2_1)
        Me.Frame9.Controls.Add(Me._Label3_1)
        Me.Frame9.Controls.Add(Me._Label2_2)
        Me.Frame9.Controls.Add(Me._Label3_2)
        Me.Frame9.Controls.Add(Me._Label2_3)
        Me.Frame9.Controls.Add(Me._Label3_3)
        Me.Frame9.Controls.Add(Me._Line1_2)
        Me.Frame9.Controls.Add(Me.Line44)
        Me.Frame9.Controls.Add(Me.Line43)
        Me.Frame9.Controls.Add(Me.Label68)
        Me.Frame9.Controls.Add(Me.Label69)
        Me.Frame9.Controls.Add(Me._Label7_5)
        Me.Frame9.Controls.Add(Me._Label8_7)
        Me.Frame9.Controls.Add(Me._Label10_0)
        Me.Frame9.Controls.Add(Me._Label7_1)
        Me.Frame9.Controls.Add(Me._Label8_6)
        Me.Frame9.Controls.Add(Me._Label7_2)
        Me.Frame9.Controls.Add(Me._Label8_5)
        Me.Frame9.Controls.Add(Me._Label7_3)
        Me.Frame9.Controls.Add(Me._Label8_3)
        Me.Frame9.Controls.Add(Me._Label7_4)
        Me.Frame9.Controls.Add(Me._Label8_4)
        Me.Frame9.Controls.Add(Me._Label9_4)
        Me.Frame9.Controls.Add(Me.Label70)
        Me.Frame9.Controls.Add(Me.Label71)
        Me.Frame9.Controls.Add(Me.Label72)
        Me.Frame9.Controls.Add(Me.Label73)
        Me.Frame9.Controls.Add(Me.Line42)
        Me.Frame9.Controls.Add(Me.Line41)
        Me.Frame9.Controls.Add(Me.Label74)
        Me.Frame9.Controls.Add(Me._Line1_1)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.Red
        Me.Frame9.Location = New System.Drawing.Point(1422, 37)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(111, 61)
        Me.Frame9.TabIndex = 156
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Chemical Reaction Balances"
        Me.Frame9.Visible = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Window
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(6, 295)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(362, 35)
        Me.Label42.TabIndex = 214
        Me.Label42.Text = "Coversion % of component :"
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.Option1)
        Me.Frame10.Controls.Add(Me.Option2)
        Me.Frame10.Controls.Add(Me.Option3)
        Me.Frame10.Controls.Add(Me.Option4)
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(5, 352)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(32, 34)
        Me.Frame10.TabIndex = 161
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "CHOOSE EQUATION TYPE"
        Me.Frame10.Visible = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(-2, 18)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(130, 24)
        Me.Option1.TabIndex = 165
        Me.Option1.TabStop = True
        Me.Option1.Text = "Mass-Mass"
        Me.Option1.UseVisualStyleBackColor = False
        Me.Option1.Visible = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(179, 25)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(130, 19)
        Me.Option2.TabIndex = 164
        Me.Option2.TabStop = True
        Me.Option2.Text = "Option2"
        Me.Option2.UseVisualStyleBackColor = False
        Me.Option2.Visible = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(371, 23)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(104, 25)
        Me.Option3.TabIndex = 163
        Me.Option3.TabStop = True
        Me.Option3.Text = "Option3"
        Me.Option3.UseVisualStyleBackColor = False
        Me.Option3.Visible = False
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(499, 23)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(117, 25)
        Me.Option4.TabIndex = 162
        Me.Option4.TabStop = True
        Me.Option4.Text = "Option4"
        Me.Option4.UseVisualStyleBackColor = False
        Me.Option4.Visible = False
        '
        'amol
        '
        Me.amol.AcceptsReturn = True
        Me.amol.BackColor = System.Drawing.SystemColors.Window
        Me.amol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.amol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.amol.Location = New System.Drawing.Point(123, 79)
        Me.amol.MaxLength = 0
        Me.amol.Name = "amol"
        Me.amol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.amol.Size = New System.Drawing.Size(55, 26)
        Me.amol.TabIndex = 14
        '
        'ch1
        '
        Me.ch1.AcceptsReturn = True
        Me.ch1.BackColor = System.Drawing.SystemColors.Window
        Me.ch1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch1.Location = New System.Drawing.Point(195, 80)
        Me.ch1.MaxLength = 0
        Me.ch1.Name = "ch1"
        Me.ch1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch1.Size = New System.Drawing.Size(85, 26)
        Me.ch1.TabIndex = 15
        '
        'bmol
        '
        Me.bmol.AcceptsReturn = True
        Me.bmol.BackColor = System.Drawing.SystemColors.Window
        Me.bmol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bmol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bmol.Location = New System.Drawing.Point(403, 80)
        Me.bmol.MaxLength = 0
        Me.bmol.Name = "bmol"
        Me.bmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bmol.Size = New System.Drawing.Size(48, 26)
        Me.bmol.TabIndex = 16
        '
        'ch2
        '
        Me.ch2.AcceptsReturn = True
        Me.ch2.BackColor = System.Drawing.SystemColors.Window
        Me.ch2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch2.Location = New System.Drawing.Point(475, 80)
        Me.ch2.MaxLength = 0
        Me.ch2.Name = "ch2"
        Me.ch2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch2.Size = New System.Drawing.Size(98, 26)
        Me.ch2.TabIndex = 17
        '
        'cmol
        '
        Me.cmol.AcceptsReturn = True
        Me.cmol.BackColor = System.Drawing.SystemColors.Window
        Me.cmol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cmol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmol.Location = New System.Drawing.Point(749, 80)
        Me.cmol.MaxLength = 0
        Me.cmol.Name = "cmol"
        Me.cmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmol.Size = New System.Drawing.Size(51, 26)
        Me.cmol.TabIndex = 18
        '
        'ch3
        '
        Me.ch3.AcceptsReturn = True
        Me.ch3.BackColor = System.Drawing.SystemColors.Window
        Me.ch3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch3.Location = New System.Drawing.Point(819, 80)
        Me.ch3.MaxLength = 0
        Me.ch3.Name = "ch3"
        Me.ch3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch3.Size = New System.Drawing.Size(90, 26)
        Me.ch3.TabIndex = 19
        '
        'dmol
        '
        Me.dmol.AcceptsReturn = True
        Me.dmol.BackColor = System.Drawing.SystemColors.Window
        Me.dmol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dmol.Enabled = False
        Me.dmol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmol.Location = New System.Drawing.Point(710, 213)
        Me.dmol.MaxLength = 0
        Me.dmol.Name = "dmol"
        Me.dmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmol.Size = New System.Drawing.Size(77, 26)
        Me.dmol.TabIndex = 160
        Me.dmol.Visible = False
        '
        'ch4
        '
        Me.ch4.AcceptsReturn = True
        Me.ch4.BackColor = System.Drawing.SystemColors.Window
        Me.ch4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch4.Enabled = False
        Me.ch4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch4.Location = New System.Drawing.Point(742, 244)
        Me.ch4.MaxLength = 0
        Me.ch4.Name = "ch4"
        Me.ch4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch4.Size = New System.Drawing.Size(40, 26)
        Me.ch4.TabIndex = 159
        Me.ch4.Visible = False
        '
        'ch1m
        '
        Me.ch1m.AcceptsReturn = True
        Me.ch1m.BackColor = System.Drawing.SystemColors.Window
        Me.ch1m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch1m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch1m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch1m.Location = New System.Drawing.Point(310, 164)
        Me.ch1m.MaxLength = 0
        Me.ch1m.Name = "ch1m"
        Me.ch1m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch1m.Size = New System.Drawing.Size(140, 26)
        Me.ch1m.TabIndex = 20
        '
        'ch1mw
        '
        Me.ch1mw.AcceptsReturn = True
        Me.ch1mw.BackColor = System.Drawing.SystemColors.Window
        Me.ch1mw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch1mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch1mw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch1mw.Location = New System.Drawing.Point(349, 213)
        Me.ch1mw.MaxLength = 0
        Me.ch1mw.Name = "ch1mw"
        Me.ch1mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch1mw.Size = New System.Drawing.Size(102, 26)
        Me.ch1mw.TabIndex = 23
        '
        'ch2m
        '
        Me.ch2m.AcceptsReturn = True
        Me.ch2m.BackColor = System.Drawing.SystemColors.Window
        Me.ch2m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch2m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch2m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch2m.Location = New System.Drawing.Point(504, 164)
        Me.ch2m.MaxLength = 0
        Me.ch2m.Name = "ch2m"
        Me.ch2m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch2m.Size = New System.Drawing.Size(136, 26)
        Me.ch2m.TabIndex = 21
        '
        'ch2mw
        '
        Me.ch2mw.AcceptsReturn = True
        Me.ch2mw.BackColor = System.Drawing.SystemColors.Window
        Me.ch2mw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch2mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch2mw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch2mw.Location = New System.Drawing.Point(528, 213)
        Me.ch2mw.MaxLength = 0
        Me.ch2mw.Name = "ch2mw"
        Me.ch2mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch2mw.Size = New System.Drawing.Size(112, 26)
        Me.ch2mw.TabIndex = 24
        '
        'ch3m
        '
        Me.ch3m.AcceptsReturn = True
        Me.ch3m.BackColor = System.Drawing.SystemColors.Window
        Me.ch3m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch3m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch3m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch3m.Location = New System.Drawing.Point(752, 161)
        Me.ch3m.MaxLength = 0
        Me.ch3m.Name = "ch3m"
        Me.ch3m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch3m.Size = New System.Drawing.Size(152, 26)
        Me.ch3m.TabIndex = 22
        '
        'ch3mw
        '
        Me.ch3mw.AcceptsReturn = True
        Me.ch3mw.BackColor = System.Drawing.SystemColors.Window
        Me.ch3mw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch3mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch3mw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch3mw.Location = New System.Drawing.Point(781, 209)
        Me.ch3mw.MaxLength = 0
        Me.ch3mw.Name = "ch3mw"
        Me.ch3mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch3mw.Size = New System.Drawing.Size(123, 26)
        Me.ch3mw.TabIndex = 25
        '
        'ch4m
        '
        Me.ch4m.AcceptsReturn = True
        Me.ch4m.BackColor = System.Drawing.SystemColors.Window
        Me.ch4m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch4m.Enabled = False
        Me.ch4m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch4m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch4m.Location = New System.Drawing.Point(723, 246)
        Me.ch4m.MaxLength = 0
        Me.ch4m.Name = "ch4m"
        Me.ch4m.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
