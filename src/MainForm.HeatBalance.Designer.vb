Partial Class MainForm

    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Check1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(13, 35)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(245, 37)
        Me.Check1.TabIndex = 119
        Me.Check1.Text = "InFlow = OutFlow"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(13, 94)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(129, 24)
        Me.Label47.TabIndex = 125
        Me.Label47.Text = "Stream 1"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(13, 152)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(117, 37)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "Stream 2"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(13, 199)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(117, 36)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "Stream 3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(691, 596)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(0, 18)
        Me.Label51.TabIndex = 140
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(883, 655)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(0, 18)
        Me.Label52.TabIndex = 139
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(883, 608)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(0, 18)
        Me.Label53.TabIndex = 138
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.SystemColors.Window
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Enabled = False
        Me.Label54.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(24, 61)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(179, 25)
        Me.Label54.TabIndex = 137
        Me.Label54.Text = "Total mass stream 1 required"
        Me.Label54.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.Window
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(14, 28)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(162, 33)
        Me.Label55.TabIndex = 136
        Me.Label55.Text = "Stream 1"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.Window
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(451, 69)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(117, 33)
        Me.Label56.TabIndex = 135
        Me.Label56.Text = "Stream 2"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.Window
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Enabled = False
        Me.Label57.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(400, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(179, 22)
        Me.Label57.TabIndex = 134
        Me.Label57.Text = "Total mass stream 2 required"
        Me.Label57.Visible = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Window
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(1005, 110)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(155, 38)
        Me.Label58.TabIndex = 133
        Me.Label58.Text = "Stream 3"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Window
        Me.Frame1.Controls.Add(Me.SplitContainer11)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.Red
        Me.Frame1.Location = New System.Drawing.Point(18, 15)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(1396, 646)
        Me.Frame1.TabIndex = 160
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Heat Balance"
        Me.Frame1.Visible = False
        '
        'SplitContainer11
        '
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(3, 22)
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer11.Panel1
        '
        Me.SplitContainer11.Panel1.AutoScroll = True
        Me.SplitContainer11.Panel1.Controls.Add(Me.Temp_change)
        Me.SplitContainer11.Panel1.Controls.Add(Me.fstreams)
        Me.SplitContainer11.Panel1.Controls.Add(Me.PBHBal1)
        Me.SplitContainer11.Panel1.Controls.Add(Me.pchange)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label43)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_3)
        Me.SplitContainer11.Panel1.Controls.Add(Me.ncomp)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_4)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Text4)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_5)
        Me.SplitContainer11.Panel1.Controls.Add(Me.h_change)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_6)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_2)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_7)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label8_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_8)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_1)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_9)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label7_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_10)
        Me.SplitContainer11.Panel1.Controls.Add(Me.prod_comp)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Text5_11)
        Me.SplitContainer11.Panel1.Controls.Add(Me.com_name)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Command1)
        Me.SplitContainer11.Panel1.Controls.Add(Me.en_okay)
        Me.SplitContainer11.Panel1.Controls.Add(Me.pstreams)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label38)
        Me.SplitContainer11.Panel1.Controls.Add(Me.en_print)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Command2)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label22)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label20)
        Me.SplitContainer11.Panel1.Controls.Add(Me.next_comp)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label2_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me.n_num_lab)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label3_0)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label39)
        Me.SplitContainer11.Panel1.Controls.Add(Me._Label10_1)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label21)
        Me.SplitContainer11.Panel1.Controls.Add(Me.nstream)
        '
        'SplitContainer11.Panel2
        '
        Me.SplitContainer11.Panel2.AutoScroll = True
        Me.SplitContainer11.Panel2.Controls.Add(Me.DataGridHeat)
        Me.SplitContainer11.Size = New System.Drawing.Size(1390, 621)
        Me.SplitContainer11.SplitterDistance = 414
        Me.SplitContainer11.TabIndex = 126
        '
        'Temp_change
        '
        Me.Temp_change.AcceptsReturn = True
        Me.Temp_change.BackColor = System.Drawing.SystemColors.Window
        Me.Temp_change.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Temp_change.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temp_change.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Temp_change.Location = New System.Drawing.Point(326, 354)
        Me.Temp_change.MaxLength = 0
        Me.Temp_change.Name = "Temp_change"
        Me.Temp_change.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Temp_change.Size = New System.Drawing.Size(53, 26)
        Me.Temp_change.TabIndex = 46
        Me.Temp_change.Text = "1"
        '
        'fstreams
        '
        Me.fstreams.AcceptsReturn = True
        Me.fstreams.BackColor = System.Drawing.SystemColors.Window
        Me.fstreams.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fstreams.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fstreams.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fstreams.Location = New System.Drawing.Point(352, 23)
        Me.fstreams.MaxLength = 0
        Me.fstreams.Name = "fstreams"
        Me.fstreams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fstreams.Size = New System.Drawing.Size(75, 26)
        Me.fstreams.TabIndex = 36
        '
        'PBHBal1
        '
        Me.PBHBal1.Image = CType(resources.GetObject("PBHBal1.Image"), System.Drawing.Image)
        Me.PBHBal1.Location = New System.Drawing.Point(765, 79)
        Me.PBHBal1.Name = "PBHBal1"
        Me.PBHBal1.Size = New System.Drawing.Size(433, 304)
        Me.PBHBal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBHBal1.TabIndex = 125
        Me.PBHBal1.TabStop = False
        '
        'pchange
        '
        Me.pchange.AcceptsReturn = True
        Me.pchange.BackColor = System.Drawing.SystemColors.Window
        Me.pchange.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pchange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pchange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pchange.Location = New System.Drawing.Point(827, 23)
        Me.pchange.MaxLength = 0
        Me.pchange.Name = "pchange"
        Me.pchange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pchange.Size = New System.Drawing.Size(67, 26)
        Me.pchange.TabIndex = 39
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Window
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(6, 354)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(269, 33)
        Me.Label43.TabIndex = 88
        Me.Label43.Text = "Temperature Change"
        '
        '_Text5_3
        '
        Me._Text5_3.AcceptsReturn = True
        Me._Text5_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_3.Location = New System.Drawing.Point(1251, 23)
        Me._Text5_3.MaxLength = 0
        Me._Text5_3.Name = "_Text5_3"
        Me._Text5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_3.Size = New System.Drawing.Size(26, 26)
        Me._Text5_3.TabIndex = 86
        Me._Text5_3.Text = "0"
        Me._Text5_3.Visible = False
        '
        'ncomp
        '
        Me.ncomp.AcceptsReturn = True
        Me.ncomp.BackColor = System.Drawing.SystemColors.Window
        Me.ncomp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ncomp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncomp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ncomp.Location = New System.Drawing.Point(333, 175)
        Me.ncomp.MaxLength = 0
        Me.ncomp.Name = "ncomp"
        Me.ncomp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ncomp.Size = New System.Drawing.Size(51, 26)
        Me.ncomp.TabIndex = 41
        '
        '_Text5_4
        '
        Me._Text5_4.AcceptsReturn = True
        Me._Text5_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_4.Location = New System.Drawing.Point(1243, 23)
        Me._Text5_4.MaxLength = 0
        Me._Text5_4.Name = "_Text5_4"
        Me._Text5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_4.Size = New System.Drawing.Size(40, 26)
        Me._Text5_4.TabIndex = 85
        Me._Text5_4.Text = "0"
        Me._Text5_4.Visible = False
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(331, 213)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(51, 26)
        Me.Text4.TabIndex = 42
        Me.Text4.Text = "1"
        '
        '_Text5_5
        '
        Me._Text5_5.AcceptsReturn = True
        Me._Text5_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_5.Location = New System.Drawing.Point(1234, 23)
        Me._Text5_5.MaxLength = 0
        Me._Text5_5.Name = "_Text5_5"
        Me._Text5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_5.Size = New System.Drawing.Size(40, 26)
        Me._Text5_5.TabIndex = 84
        Me._Text5_5.Text = "0"
        Me._Text5_5.Visible = False
        '
        'h_change
        '
        Me.h_change.BackColor = System.Drawing.SystemColors.Control
        Me.h_change.Cursor = System.Windows.Forms.Cursors.Default
        Me.h_change.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h_change.ForeColor = System.Drawing.SystemColors.ControlText
        Me.h_change.Location = New System.Drawing.Point(554, 333)
        Me.h_change.Name = "h_change"
        Me.h_change.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h_change.Size = New System.Drawing.Size(190, 47)
        Me.h_change.TabIndex = 49
        Me.h_change.Text = "He&At Change"
        Me.h_change.UseVisualStyleBackColor = False
        '
        '_Text5_6
        '
        Me._Text5_6.AcceptsReturn = True
        Me._Text5_6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_6.Location = New System.Drawing.Point(1237, 20)
        Me._Text5_6.MaxLength = 0
        Me._Text5_6.Name = "_Text5_6"
        Me._Text5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_6.Size = New System.Drawing.Size(40, 26)
        Me._Text5_6.TabIndex = 83
        Me._Text5_6.Text = "0"
        Me._Text5_6.Visible = False
        '
        '_Text5_2
        '
        Me._Text5_2.AcceptsReturn = True
        Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_2.Location = New System.Drawing.Point(326, 316)
        Me._Text5_2.MaxLength = 0
        Me._Text5_2.Name = "_Text5_2"
        Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_2.Size = New System.Drawing.Size(53, 26)
        Me._Text5_2.TabIndex = 45
        Me._Text5_2.Text = "1"
        '
        '_Text5_7
        '
        Me._Text5_7.AcceptsReturn = True
        Me._Text5_7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_7.Location = New System.Drawing.Point(1245, 23)
        Me._Text5_7.MaxLength = 0
        Me._Text5_7.Name = "_Text5_7"
        Me._Text5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_7.Size = New System.Drawing.Size(30, 26)
        Me._Text5_7.TabIndex = 82
        Me._Text5_7.Text = "0"
        Me._Text5_7.Visible = False
        '
        '_Label8_0
        '
        Me._Label8_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_0.ForeColor = System.Drawing.Color.Blue
        Me._Label8_0.Location = New System.Drawing.Point(6, 316)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(296, 30)
        Me._Label8_0.TabIndex = 96
        Me._Label8_0.Text = "Component Heat Capacity"
        '
        '_Text5_8
        '
        Me._Text5_8.AcceptsReturn = True
        Me._Text5_8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_8.Location = New System.Drawing.Point(1243, 23)
        Me._Text5_8.MaxLength = 0
        Me._Text5_8.Name = "_Text5_8"
        Me._Text5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_8.Size = New System.Drawing.Size(26, 26)
        Me._Text5_8.TabIndex = 81
        Me._Text5_8.Text = "0"
        Me._Text5_8.Visible = False
        '
        '_Text5_1
        '
        Me._Text5_1.AcceptsReturn = True
        Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_1.Location = New System.Drawing.Point(326, 281)
        Me._Text5_1.MaxLength = 0
        Me._Text5_1.Name = "_Text5_1"
        Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_1.Size = New System.Drawing.Size(53, 26)
        Me._Text5_1.TabIndex = 44
        Me._Text5_1.Text = "1"
        '
        '_Text5_9
        '
        Me._Text5_9.AcceptsReturn = True
        Me._Text5_9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_9.Location = New System.Drawing.Point(1243, 20)
        Me._Text5_9.MaxLength = 0
        Me._Text5_9.Name = "_Text5_9"
        Me._Text5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_9.Size = New System.Drawing.Size(26, 26)
        Me._Text5_9.TabIndex = 80
        Me._Text5_9.Text = "0"
        Me._Text5_9.Visible = False
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_0.ForeColor = System.Drawing.Color.Blue
        Me._Label7_0.Location = New System.Drawing.Point(6, 281)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(284, 29)
        Me._Label7_0.TabIndex = 97
        Me._Label7_0.Text = "Component Flowrate"
        '
        '_Text5_10
        '
        Me._Text5_10.AcceptsReturn = True
        Me._Text5_10.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_10.Location = New System.Drawing.Point(1251, 23)
        Me._Text5_10.MaxLength = 0
        Me._Text5_10.Name = "_Text5_10"
        Me._Text5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_10.Size = New System.Drawing.Size(26, 26)
        Me._Text5_10.TabIndex = 79
        Me._Text5_10.Text = "0"
        Me._Text5_10.Visible = False
        '
        'prod_comp
        '
        Me.prod_comp.BackColor = System.Drawing.SystemColors.Control
        Me.prod_comp.Cursor = System.Windows.Forms.Cursors.Default
        Me.prod_comp.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod_comp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.prod_comp.Location = New System.Drawing.Point(554, 284)
        Me.prod_comp.Name = "prod_comp"
        Me.prod_comp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prod_comp.Size = New System.Drawing.Size(190, 45)
        Me.prod_comp.TabIndex = 48
        Me.prod_comp.Text = "Next &Comp. Product Stream"
        Me.prod_comp.UseVisualStyleBackColor = False
        '
        '_Text5_11
        '
        Me._Text5_11.AcceptsReturn = True
        Me._Text5_11.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text5_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_11.Location = New System.Drawing.Point(1237, 22)
        Me._Text5_11.MaxLength = 0
        Me._Text5_11.Name = "_Text5_11"
        Me._Text5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_11.Size = New System.Drawing.Size(29, 26)
        Me._Text5_11.TabIndex = 78
        Me._Text5_11.Text = "0"
        Me._Text5_11.Visible = False
        '
        'com_name
        '
        Me.com_name.AcceptsReturn = True
        Me.com_name.BackColor = System.Drawing.SystemColors.Window
        Me.com_name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.com_name.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.com_name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.com_name.Location = New System.Drawing.Point(326, 248)
        Me.com_name.MaxLength = 0
        Me.com_name.Name = "com_name"
        Me.com_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.com_name.Size = New System.Drawing.Size(223, 26)
        Me.com_name.TabIndex = 43
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(997, 20)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(118, 37)
        Me.Command1.TabIndex = 51
        Me.Command1.Text = "c&Lear grid"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'en_okay
        '
        Me.en_okay.BackColor = System.Drawing.SystemColors.Window
        Me.en_okay.Cursor = System.Windows.Forms.Cursors.Default
        Me.en_okay.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en_okay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.en_okay.Location = New System.Drawing.Point(554, 143)
        Me.en_okay.Name = "en_okay"
        Me.en_okay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.en_okay.Size = New System.Drawing.Size(179, 43)
        Me.en_okay.TabIndex = 40
        Me.en_okay.Text = "&Okay"
        Me.en_okay.UseVisualStyleBackColor = False
        '
        'pstreams
        '
        Me.pstreams.AcceptsReturn = True
        Me.pstreams.BackColor = System.Drawing.SystemColors.Window
        Me.pstreams.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pstreams.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pstreams.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pstreams.Location = New System.Drawing.Point(352, 76)
        Me.pstreams.MaxLength = 0
        Me.pstreams.Name = "pstreams"
        Me.pstreams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pstreams.Size = New System.Drawing.Size(75, 26)
        Me.pstreams.TabIndex = 38
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Window
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(11, 248)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(272, 30)
        Me.Label38.TabIndex = 98
        Me.Label38.Text = "Component Name"
        '
        'en_print
        '
        Me.en_print.BackColor = System.Drawing.SystemColors.Control
        Me.en_print.Cursor = System.Windows.Forms.Cursors.Default
        Me.en_print.Enabled = False
        Me.en_print.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en_print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.en_print.Location = New System.Drawing.Point(1123, 31)
        Me.en_print.Name = "en_print"
        Me.en_print.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.en_print.Size = New System.Drawing.Size(75, 36)
        Me.en_print.TabIndex = 50
        Me.en_print.Text = "Print"
        Me.en_print.UseVisualStyleBackColor = False
        Me.en_print.Visible = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(909, 23)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(80, 30)
        Me.Command2.TabIndex = 52
        Me.Command2.Text = "&Save"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Window
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(11, 213)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(282, 30)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "Temperature"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Window
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(8, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(325, 38)
        Me.Label20.TabIndex = 103
        Me.Label20.Text = "Number of Feed Streams ?"
        '
        'next_comp
        '
        Me.next_comp.BackColor = System.Drawing.SystemColors.Control
        Me.next_comp.Cursor = System.Windows.Forms.Cursors.Default
        Me.next_comp.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.next_comp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.next_comp.Location = New System.Drawing.Point(554, 231)
        Me.next_comp.Name = "next_comp"
        Me.next_comp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.next_comp.Size = New System.Drawing.Size(190, 47)
        Me.next_comp.TabIndex = 47
        Me.next_comp.Text = "&Next Comp."
        Me.next_comp.UseVisualStyleBackColor = False
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.Color.Blue
        Me._Label2_0.Location = New System.Drawing.Point(10, 75)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(323, 38)
        Me._Label2_0.TabIndex = 102
        Me._Label2_0.Text = "Number of Product Streams ?"
        '
        'n_num_lab
        '
        Me.n_num_lab.BackColor = System.Drawing.SystemColors.Window
        Me.n_num_lab.Cursor = System.Windows.Forms.Cursors.Default
        Me.n_num_lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n_num_lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.n_num_lab.Location = New System.Drawing.Point(421, 175)
        Me.n_num_lab.Name = "n_num_lab"
        Me.n_num_lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.n_num_lab.Size = New System.Drawing.Size(51, 24)
        Me.n_num_lab.TabIndex = 87
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.Blue
        Me._Label3_0.Location = New System.Drawing.Point(440, 23)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(379, 38)
        Me._Label3_0.TabIndex = 101
        Me._Label3_0.Text = "Number of Phase change/reactions ?"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Window
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(13, 174)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(294, 29)
        Me.Label39.TabIndex = 93
        Me.Label39.Text = "Number of components"
        '
        '_Label10_1
        '
        Me._Label10_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_1.ForeColor = System.Drawing.Color.Red
        Me._Label10_1.Location = New System.Drawing.Point(328, 124)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_1.Size = New System.Drawing.Size(157, 38)
        Me._Label10_1.TabIndex = 94
        Me._Label10_1.Text = "Enter Data :"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Window
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(13, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(192, 38)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "For Feed Stream :"
        '
        'nstream
        '
        Me.nstream.BackColor = System.Drawing.SystemColors.Window
        Me.nstream.Cursor = System.Windows.Forms.Cursors.Default
        Me.nstream.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nstream.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nstream.Location = New System.Drawing.Point(216, 124)
        Me.nstream.Name = "nstream"
        Me.nstream.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nstream.Size = New System.Drawing.Size(40, 38)
        Me.nstream.TabIndex = 95
        '
        'DataGridHeat
        '
        Me.DataGridHeat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridHeat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13})
        Me.DataGridHeat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridHeat.Location = New System.Drawing.Point(0, 0)
        Me.DataGridHeat.Name = "DataGridHeat"
        Me.DataGridHeat.RowTemplate.Height = 24
        Me.DataGridHeat.Size = New System.Drawing.Size(1390, 203)
        Me.DataGridHeat.TabIndex = 124
        '
        'Column3
        '
        Me.Column3.HeaderText = ""
        Me.Column3.Name = "Column3"
        '
        'Column6
        '
        Me.Column6.HeaderText = ""
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = ""
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = ""
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = ""
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = ""
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = ""
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = ""
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = ""
        Me.Column13.Name = "Column13"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Window
        Me.Frame2.Controls.Add(Me.molgrid)
        Me.Frame2.Controls.Add(Me.Label81)
        Me.Frame2.Controls.Add(Me.Label80)
        Me.Frame2.Controls.Add(Me.Label79)
        Me.Frame2.Controls.Add(Me.unitf)
        Me.Frame2.Controls.Add(Me.Frammol)
        Me.Frame2.Controls.Add(Me.Command4)
        Me.Frame2.Controls.Add(Me.ptable)
        Me.Frame2.Controls.Add(Me.mol_clear)
        Me.Frame2.Controls.Add(Me.comp_name)
        Me.Frame2.Controls.Add(Me._data_1_0)
        Me.Frame2.Controls.Add(Me._data_1_1)
        Me.Frame2.Controls.Add(Me._data_1_2)
        Me.Frame2.Controls.Add(Me._data_1_3)
        Me.Frame2.Controls.Add(Me._data_1_4)
        Me.Frame2.Controls.Add(Me.mol_print)
        Me.Frame2.Controls.Add(Me.mol_save)
        Me.Frame2.Controls.Add(Me.Label44)
        Me.Frame2.Controls.Add(Me.Label45)
        Me.Frame2.Controls.Add(Me._data_label_0)
        Me.Frame2.Controls.Add(Me._data_label_1)
        Me.Frame2.Controls.Add(Me._data_label_2)
        Me.Frame2.Controls.Add(Me._data_label_3)
        Me.Frame2.Controls.Add(Me.Label46)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.Red
        Me.Frame2.Location = New System.Drawing.Point(1475, 498)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(69, 49)
        Me.Frame2.TabIndex = 159
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Mole Calculations"
        Me.Frame2.Visible = False
        '
        'molgrid
        '
        Me.molgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.molgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22})
        Me.molgrid.Location = New System.Drawing.Point(18, 544)
        Me.molgrid.Name = "molgrid"
        Me.molgrid.RowTemplate.Height = 24
        Me.molgrid.Size = New System.Drawing.Size(1035, 96)
        Me.molgrid.TabIndex = 121
        '
        'Column14
        '
        Me.Column14.HeaderText = ""
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        Me.Column15.HeaderText = ""
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = ""
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = ""
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = ""
        Me.Column18.Name = "Column18"
        '
        'Column19
        '
        Me.Column19.HeaderText = ""
        Me.Column19.Name = "Column19"
        '
        'Column20
        '
        Me.Column20.HeaderText = ""
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = ""
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = ""
        Me.Column22.Name = "Column22"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(18, 504)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(1052, 35)
        Me.Label81.TabIndex = 119
        Me.Label81.Text = "After the last compoents/elements details have been entered the results will appea" & _
            "r in the Grid below."
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.SystemColors.Window
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(13, 250)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(1016, 47)
        Me.Label80.TabIndex = 118
        Me.Label80.Text = "3. Enter details of each component, Click the Next Component button for each comp" & _
            "onent."
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.SystemColors.Window
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(13, 35)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(985, 41)
        Me.Label79.TabIndex = 117
        Me.Label79.Text = "1. Enter the number of components/elements within the compound and click the OK b" & _
            "utton."
        '
        'unitf
        '
        Me.unitf.BackColor = System.Drawing.SystemColors.Window
        Me.unitf.Controls.Add(Me.weights)
        Me.unitf.Controls.Add(Me.volume)
        Me.unitf.Controls.Add(Me.massv)
        Me.unitf.Controls.Add(Me.massmol)
        Me.unitf.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unitf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.unitf.Location = New System.Drawing.Point(565, 151)
        Me.unitf.Name = "unitf"
        Me.unitf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.unitf.Size = New System.Drawing.Size(523, 81)
        Me.unitf.TabIndex = 109
        Me.unitf.TabStop = False
        Me.unitf.Text = "Select units to convert to mol fractions"
        '
        'weights
        '
        Me.weights.BackColor = System.Drawing.SystemColors.Window
        Me.weights.Cursor = System.Windows.Forms.Cursors.Default
        Me.weights.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weights.ForeColor = System.Drawing.SystemColors.ControlText
        Me.weights.Location = New System.Drawing.Point(13, 35)
        Me.weights.Name = "weights"
        Me.weights.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.weights.Size = New System.Drawing.Size(129, 25)
        Me.weights.TabIndex = 54
        Me.weights.TabStop = True
        Me.weights.Text = "% w/w"
        Me.weights.UseVisualStyleBackColor = False
        '
        'volume
        '
        Me.volume.BackColor = System.Drawing.SystemColors.Window
        Me.volume.Cursor = System.Windows.Forms.Cursors.Default
        Me.volume.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.volume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.volume.Location = New System.Drawing.Point(346, 35)
        Me.volume.Name = "volume"
        Me.volume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.volume.Size = New System.Drawing.Size(142, 26)
        Me.volume.TabIndex = 56
        Me.volume.TabStop = True
        Me.volume.Text = "% v/v"
        Me.volume.UseVisualStyleBackColor = False
        '
        'massv
        '
        Me.massv.BackColor = System.Drawing.SystemColors.Window
        Me.massv.Cursor = System.Windows.Forms.Cursors.Default
        Me.massv.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massv.Location = New System.Drawing.Point(166, 35)
        Me.massv.Name = "massv"
        Me.massv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massv.Size = New System.Drawing.Size(151, 29)
        Me.massv.TabIndex = 55
        Me.massv.TabStop = True
        Me.massv.Text = "% m/v"
        Me.massv.UseVisualStyleBackColor = False
        '
        'massmol
        '
        Me.massmol.BackColor = System.Drawing.SystemColors.Window
        Me.massmol.Cursor = System.Windows.Forms.Cursors.Default
        Me.massmol.Enabled = False
        Me.massmol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massmol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massmol.Location = New System.Drawing.Point(450, 16)
        Me.massmol.Name = "massmol"
        Me.massmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massmol.Size = New System.Drawing.Size(38, 23)
        Me.massmol.TabIndex = 57
        Me.massmol.TabStop = True
        Me.massmol.Text = "Mol"
        Me.massmol.UseVisualStyleBackColor = False
        Me.massmol.Visible = False
        '
        'Frammol
        '
        Me.Frammol.BackColor = System.Drawing.SystemColors.Window
        Me.Frammol.Controls.Add(Me.compn)
        Me.Frammol.Controls.Add(Me.mol_okay)
        Me.Frammol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frammol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frammol.Location = New System.Drawing.Point(189, 75)
        Me.Frammol.Name = "Frammol"
        Me.Frammol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frammol.Size = New System.Drawing.Size(584, 58)
        Me.Frammol.TabIndex = 107
        Me.Frammol.TabStop = False
        Me.Frammol.Text = "Enter number of components"
        '
        'compn
        '
        Me.compn.AcceptsReturn = True
        Me.compn.BackColor = System.Drawing.SystemColors.Window
        Me.compn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.compn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.compn.Location = New System.Drawing.Point(371, 23)
        Me.compn.MaxLength = 0
        Me.compn.Name = "compn"
        Me.compn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.compn.Size = New System.Drawing.Size(53, 26)
        Me.compn.TabIndex = 58
        Me.compn.Text = "1"
        '
        'mol_okay
        '
        Me.mol_okay.BackColor = System.Drawing.SystemColors.Control
        Me.mol_okay.Cursor = System.Windows.Forms.Cursors.Default
        Me.mol_okay.Enabled = False
        Me.mol_okay.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mol_okay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mol_okay.Location = New System.Drawing.Point(486, 25)
    End Sub
End Class
