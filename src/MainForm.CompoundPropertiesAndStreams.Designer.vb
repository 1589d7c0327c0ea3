Partial Class MainForm

    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(499, 199)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 20)
        Me.Label35.TabIndex = 71
        Me.Label35.Text = "Label35"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(499, 149)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(66, 20)
        Me.Label36.TabIndex = 70
        Me.Label36.Text = "Label36"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(499, 102)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 20)
        Me.Label37.TabIndex = 69
        Me.Label37.Text = "Label37"
        '
        'chem_lab_9
        '
        Me.chem_lab_9.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_9.Location = New System.Drawing.Point(11, 509)
        Me.chem_lab_9.Name = "chem_lab_9"
        Me.chem_lab_9.Size = New System.Drawing.Size(464, 29)
        Me.chem_lab_9.TabIndex = 68
        Me.chem_lab_9.Text = "Label16"
        '
        'chem_lab_10
        '
        Me.chem_lab_10.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_10.Location = New System.Drawing.Point(11, 566)
        Me.chem_lab_10.Name = "chem_lab_10"
        Me.chem_lab_10.Size = New System.Drawing.Size(464, 29)
        Me.chem_lab_10.TabIndex = 67
        Me.chem_lab_10.Text = "Label17"
        '
        'chem_lab_11
        '
        Me.chem_lab_11.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_11.Location = New System.Drawing.Point(718, 102)
        Me.chem_lab_11.Name = "chem_lab_11"
        Me.chem_lab_11.Size = New System.Drawing.Size(464, 31)
        Me.chem_lab_11.TabIndex = 66
        Me.chem_lab_11.Text = "Label18"
        '
        'chem_lab_12
        '
        Me.chem_lab_12.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_12.Location = New System.Drawing.Point(722, 162)
        Me.chem_lab_12.Name = "chem_lab_12"
        Me.chem_lab_12.Size = New System.Drawing.Size(464, 29)
        Me.chem_lab_12.TabIndex = 65
        Me.chem_lab_12.Text = "Label19"
        '
        'chem_lab_13
        '
        Me.chem_lab_13.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_13.Location = New System.Drawing.Point(718, 210)
        Me.chem_lab_13.Name = "chem_lab_13"
        Me.chem_lab_13.Size = New System.Drawing.Size(464, 31)
        Me.chem_lab_13.TabIndex = 64
        Me.chem_lab_13.Text = "Label20"
        '
        'chem_lab_14
        '
        Me.chem_lab_14.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_14.Location = New System.Drawing.Point(718, 265)
        Me.chem_lab_14.Name = "chem_lab_14"
        Me.chem_lab_14.Size = New System.Drawing.Size(464, 30)
        Me.chem_lab_14.TabIndex = 63
        Me.chem_lab_14.Text = "Label21"
        '
        'chem_lab_15
        '
        Me.chem_lab_15.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_15.Location = New System.Drawing.Point(715, 320)
        Me.chem_lab_15.Name = "chem_lab_15"
        Me.chem_lab_15.Size = New System.Drawing.Size(464, 31)
        Me.chem_lab_15.TabIndex = 62
        Me.chem_lab_15.Text = "Label22"
        '
        'chem_lab_5
        '
        Me.chem_lab_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_5.Location = New System.Drawing.Point(13, 301)
        Me.chem_lab_5.Name = "chem_lab_5"
        Me.chem_lab_5.Size = New System.Drawing.Size(464, 31)
        Me.chem_lab_5.TabIndex = 61
        Me.chem_lab_5.Text = "Label12"
        '
        'chem_lab_6
        '
        Me.chem_lab_6.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_6.Location = New System.Drawing.Point(10, 355)
        Me.chem_lab_6.Name = "chem_lab_6"
        Me.chem_lab_6.Size = New System.Drawing.Size(464, 29)
        Me.chem_lab_6.TabIndex = 60
        Me.chem_lab_6.Text = "Label13"
        '
        'chem_lab_7
        '
        Me.chem_lab_7.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_7.Location = New System.Drawing.Point(13, 403)
        Me.chem_lab_7.Name = "chem_lab_7"
        Me.chem_lab_7.Size = New System.Drawing.Size(464, 30)
        Me.chem_lab_7.TabIndex = 59
        Me.chem_lab_7.Text = "Label14"
        '
        'chem_lab_8
        '
        Me.chem_lab_8.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_8.Location = New System.Drawing.Point(8, 455)
        Me.chem_lab_8.Name = "chem_lab_8"
        Me.chem_lab_8.Size = New System.Drawing.Size(464, 30)
        Me.chem_lab_8.TabIndex = 58
        Me.chem_lab_8.Text = "Label15"
        '
        'chem_lab_3
        '
        Me.chem_lab_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_3.Location = New System.Drawing.Point(13, 199)
        Me.chem_lab_3.Name = "chem_lab_3"
        Me.chem_lab_3.Size = New System.Drawing.Size(464, 30)
        Me.chem_lab_3.TabIndex = 57
        Me.chem_lab_3.Text = "Label10"
        '
        'chem_lab_4
        '
        Me.chem_lab_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_4.Location = New System.Drawing.Point(13, 248)
        Me.chem_lab_4.Name = "chem_lab_4"
        Me.chem_lab_4.Size = New System.Drawing.Size(464, 33)
        Me.chem_lab_4.TabIndex = 56
        Me.chem_lab_4.Text = "Label11"
        '
        'chem_lab_2
        '
        Me.chem_lab_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_2.Location = New System.Drawing.Point(13, 149)
        Me.chem_lab_2.Name = "chem_lab_2"
        Me.chem_lab_2.Size = New System.Drawing.Size(464, 31)
        Me.chem_lab_2.TabIndex = 55
        Me.chem_lab_2.Text = "Label9"
        '
        'chem_lab_1
        '
        Me.chem_lab_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_1.Location = New System.Drawing.Point(13, 102)
        Me.chem_lab_1.Name = "chem_lab_1"
        Me.chem_lab_1.Size = New System.Drawing.Size(464, 31)
        Me.chem_lab_1.TabIndex = 54
        Me.chem_lab_1.Text = "Label8"
        '
        'chem_lab_name
        '
        Me.chem_lab_name.Location = New System.Drawing.Point(18, 16)
        Me.chem_lab_name.Name = "chem_lab_name"
        Me.chem_lab_name.Size = New System.Drawing.Size(529, 28)
        Me.chem_lab_name.TabIndex = 53
        Me.chem_lab_name.Text = "Label7"
        '
        'Combox_dataload
        '
        Me.Combox_dataload.Location = New System.Drawing.Point(579, 15)
        Me.Combox_dataload.Name = "Combox_dataload"
        Me.Combox_dataload.Size = New System.Drawing.Size(482, 28)
        Me.Combox_dataload.TabIndex = 52
        '
        'chem_lab_16
        '
        Me.chem_lab_16.ForeColor = System.Drawing.Color.MediumBlue
        Me.chem_lab_16.Location = New System.Drawing.Point(718, 367)
        Me.chem_lab_16.Name = "chem_lab_16"
        Me.chem_lab_16.Size = New System.Drawing.Size(464, 33)
        Me.chem_lab_16.TabIndex = 84
        Me.chem_lab_16.Text = "Label7"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Location = New System.Drawing.Point(1547, 462)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(93, 241)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        Me.GroupBox3.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.lbcc4)
        Me.Panel2.Controls.Add(Me.lbcc3)
        Me.Panel2.Controls.Add(Me.lbcc2)
        Me.Panel2.Controls.Add(Me.lbcc1)
        Me.Panel2.Controls.Add(Me.Label107)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lbinstru_2)
        Me.Panel2.Controls.Add(Me.tbox_molw)
        Me.Panel2.Controls.Add(Me.lab_32)
        Me.Panel2.Controls.Add(Me.lab_31)
        Me.Panel2.Controls.Add(Me.lab_30)
        Me.Panel2.Controls.Add(Me.lab_29)
        Me.Panel2.Controls.Add(Me.lab_28)
        Me.Panel2.Controls.Add(Me.lab_27)
        Me.Panel2.Controls.Add(Me.Lab_26)
        Me.Panel2.Controls.Add(Me.Lab_25)
        Me.Panel2.Controls.Add(Me.Lab_24)
        Me.Panel2.Controls.Add(Me.Lab_23)
        Me.Panel2.Controls.Add(Me.Lab_22)
        Me.Panel2.Controls.Add(Me.Lab_21)
        Me.Panel2.Controls.Add(Me.Lab_20)
        Me.Panel2.Controls.Add(Me.Lab_19)
        Me.Panel2.Controls.Add(Me.Lab_18)
        Me.Panel2.Controls.Add(Me.Lab_17)
        Me.Panel2.Controls.Add(Me.Lab_16)
        Me.Panel2.Controls.Add(Me.Lab_15)
        Me.Panel2.Controls.Add(Me.Lab_14)
        Me.Panel2.Controls.Add(Me.Lab_13)
        Me.Panel2.Controls.Add(Me.Lab_11)
        Me.Panel2.Controls.Add(Me.Lab_10)
        Me.Panel2.Controls.Add(Me.Lab_8)
        Me.Panel2.Controls.Add(Me.Lab_7)
        Me.Panel2.Controls.Add(Me.Lab_6)
        Me.Panel2.Controls.Add(Me.Lab_5)
        Me.Panel2.Controls.Add(Me.Lab_4)
        Me.Panel2.Controls.Add(Me.Lab_3)
        Me.Panel2.Controls.Add(Me.Lab_2)
        Me.Panel2.Controls.Add(Me.Lab_1)
        Me.Panel2.Controls.Add(Me.btn_apply1)
        Me.Panel2.Controls.Add(Me.tbox_sd)
        Me.Panel2.Controls.Add(Me.tbox_id)
        Me.Panel2.Controls.Add(Me.tbox_24)
        Me.Panel2.Controls.Add(Me.tbox_23)
        Me.Panel2.Controls.Add(Me.tbox_22)
        Me.Panel2.Controls.Add(Me.tbox_21)
        Me.Panel2.Controls.Add(Me.tbox_20)
        Me.Panel2.Controls.Add(Me.tbox_19)
        Me.Panel2.Controls.Add(Me.tbox_18)
        Me.Panel2.Controls.Add(Me.tbox_17)
        Me.Panel2.Controls.Add(Me.tbox_16)
        Me.Panel2.Controls.Add(Me.tbox_15)
        Me.Panel2.Controls.Add(Me.tbox_14)
        Me.Panel2.Controls.Add(Me.tbox_13)
        Me.Panel2.Controls.Add(Me.tbox_12)
        Me.Panel2.Controls.Add(Me.tbox_11)
        Me.Panel2.Controls.Add(Me.tbox_10)
        Me.Panel2.Controls.Add(Me.tbox_9)
        Me.Panel2.Controls.Add(Me.tbox_8)
        Me.Panel2.Controls.Add(Me.tbox_7)
        Me.Panel2.Controls.Add(Me.tbox_6)
        Me.Panel2.Controls.Add(Me.Tbox_5)
        Me.Panel2.Controls.Add(Me.TBox_4)
        Me.Panel2.Controls.Add(Me.tbox_3)
        Me.Panel2.Controls.Add(Me.tbox_2)
        Me.Panel2.Controls.Add(Me.tbox_1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(87, 216)
        Me.Panel2.TabIndex = 0
        '
        'lbcc4
        '
        Me.lbcc4.AutoSize = True
        Me.lbcc4.Location = New System.Drawing.Point(608, 550)
        Me.lbcc4.Name = "lbcc4"
        Me.lbcc4.Size = New System.Drawing.Size(63, 20)
        Me.lbcc4.TabIndex = 135
        Me.lbcc4.Text = "Results"
        '
        'lbcc3
        '
        Me.lbcc3.AutoSize = True
        Me.lbcc3.Location = New System.Drawing.Point(608, 514)
        Me.lbcc3.Name = "lbcc3"
        Me.lbcc3.Size = New System.Drawing.Size(63, 20)
        Me.lbcc3.TabIndex = 134
        Me.lbcc3.Text = "Results"
        '
        'lbcc2
        '
        Me.lbcc2.AutoSize = True
        Me.lbcc2.Location = New System.Drawing.Point(608, 474)
        Me.lbcc2.Name = "lbcc2"
        Me.lbcc2.Size = New System.Drawing.Size(63, 20)
        Me.lbcc2.TabIndex = 133
        Me.lbcc2.Text = "Results"
        '
        'lbcc1
        '
        Me.lbcc1.AutoSize = True
        Me.lbcc1.Location = New System.Drawing.Point(608, 430)
        Me.lbcc1.Name = "lbcc1"
        Me.lbcc1.Size = New System.Drawing.Size(63, 20)
        Me.lbcc1.TabIndex = 132
        Me.lbcc1.Text = "Results"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.Color.Red
        Me.Label107.Location = New System.Drawing.Point(608, 395)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(63, 20)
        Me.Label107.TabIndex = 131
        Me.Label107.Text = "Results"
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.Location = New System.Drawing.Point(606, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(645, 62)
        Me.Label11.TabIndex = 130
        Me.Label11.Text = "2 .Enter Compound Properties, calculations occur on every number change."
        '
        'lbinstru_2
        '
        Me.lbinstru_2.AutoEllipsis = True
        Me.lbinstru_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinstru_2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbinstru_2.Location = New System.Drawing.Point(3, 15)
        Me.lbinstru_2.Name = "lbinstru_2"
        Me.lbinstru_2.Size = New System.Drawing.Size(1287, 49)
        Me.lbinstru_2.TabIndex = 129
        Me.lbinstru_2.Text = "1.Enter Compound structure , by placing a number within the Text Box for each ele" &
    "ment/bond /structure within the Compound :"
        '
        'tbox_molw
        '
        Me.tbox_molw.Location = New System.Drawing.Point(1011, 286)
        Me.tbox_molw.Name = "tbox_molw"
        Me.tbox_molw.Size = New System.Drawing.Size(88, 26)
        Me.tbox_molw.TabIndex = 128
        '
        'lab_32
        '
        Me.lab_32.ForeColor = System.Drawing.Color.Red
        Me.lab_32.Location = New System.Drawing.Point(371, 352)
        Me.lab_32.Name = "lab_32"
        Me.lab_32.Size = New System.Drawing.Size(74, 29)
        Me.lab_32.TabIndex = 127
        Me.lab_32.Text = "RINGS:"
        '
        'lab_31
        '
        Me.lab_31.ForeColor = System.Drawing.Color.Blue
        Me.lab_31.Location = New System.Drawing.Point(365, 129)
        Me.lab_31.Name = "lab_31"
        Me.lab_31.Size = New System.Drawing.Size(152, 29)
        Me.lab_31.TabIndex = 126
        Me.lab_31.Text = "Terminal"
        '
        'lab_30
        '
        Me.lab_30.ForeColor = System.Drawing.Color.Red
        Me.lab_30.Location = New System.Drawing.Point(325, 75)
        Me.lab_30.Name = "lab_30"
        Me.lab_30.Size = New System.Drawing.Size(168, 30)
        Me.lab_30.TabIndex = 125
        Me.lab_30.Text = "Double Bond :"
        '
        'lab_29
        '
        Me.lab_29.AutoEllipsis = True
        Me.lab_29.ForeColor = System.Drawing.Color.DarkBlue
        Me.lab_29.Location = New System.Drawing.Point(608, 282)
        Me.lab_29.Name = "lab_29"
        Me.lab_29.Size = New System.Drawing.Size(397, 31)
        Me.lab_29.TabIndex = 124
        Me.lab_29.Text = "Molecular Weight ="
        '
        'lab_28
        '
        Me.lab_28.AutoEllipsis = True
        Me.lab_28.ForeColor = System.Drawing.Color.DarkBlue
        Me.lab_28.Location = New System.Drawing.Point(608, 232)
        Me.lab_28.Name = "lab_28"
        Me.lab_28.Size = New System.Drawing.Size(397, 33)
        Me.lab_28.TabIndex = 123
        Me.lab_28.Text = "Density of Saturated Vapour, kg/m^3 ="
        '
        'lab_27
        '
        Me.lab_27.AutoEllipsis = True
        Me.lab_27.ForeColor = System.Drawing.Color.DarkBlue
        Me.lab_27.Location = New System.Drawing.Point(608, 181)
        Me.lab_27.Name = "lab_27"
        Me.lab_27.Size = New System.Drawing.Size(397, 32)
        Me.lab_27.TabIndex = 122
        Me.lab_27.Text = "Liquid Density, kg/m^3 ="
        '
        'Lab_26
        '
        Me.Lab_26.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_26.Location = New System.Drawing.Point(378, 523)
        Me.Lab_26.Name = "Lab_26"
        Me.Lab_26.Size = New System.Drawing.Size(147, 29)
        Me.Lab_26.TabIndex = 121
        Me.Lab_26.Text = "6 - membered"
        '
        'Lab_25
        '
        Me.Lab_25.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_25.Location = New System.Drawing.Point(378, 479)
        Me.Lab_25.Name = "Lab_25"
        Me.Lab_25.Size = New System.Drawing.Size(147, 30)
        Me.Lab_25.TabIndex = 120
        Me.Lab_25.Text = "5 - membered"
        '
        'Lab_24
        '
        Me.Lab_24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_24.Location = New System.Drawing.Point(378, 441)
        Me.Lab_24.Name = "Lab_24"
        Me.Lab_24.Size = New System.Drawing.Size(147, 30)
        Me.Lab_24.TabIndex = 119
        Me.Lab_24.Text = "4 - membered"
        '
        'Lab_23
        '
        Me.Lab_23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Lab_23.Location = New System.Drawing.Point(378, 403)
        Me.Lab_23.Name = "Lab_23"
        Me.Lab_23.Size = New System.Drawing.Size(152, 30)
        Me.Lab_23.TabIndex = 118
        Me.Lab_23.Text = "3-membered"
        '
        'Lab_22
        '
        Me.Lab_22.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_22.Location = New System.Drawing.Point(378, 300)
        Me.Lab_22.Name = "Lab_22"
        Me.Lab_22.Size = New System.Drawing.Size(107, 27)
        Me.Lab_22.TabIndex = 117
        Me.Lab_22.Text = "Triple Bond "
        '
        'Lab_21
        '
        Me.Lab_21.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_21.Location = New System.Drawing.Point(378, 238)
        Me.Lab_21.Name = "Lab_21"
        Me.Lab_21.Size = New System.Drawing.Size(120, 29)
        Me.Lab_21.TabIndex = 116
        Me.Lab_21.Text = "3,4 - position"
        '
        'Lab_20
        '
        Me.Lab_20.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_20.Location = New System.Drawing.Point(378, 170)
        Me.Lab_20.Name = "Lab_20"
        Me.Lab_20.Size = New System.Drawing.Size(123, 40)
        Me.Lab_20.TabIndex = 115
        Me.Lab_20.Text = "2,3- position"
        '
        'Lab_19
        '
        Me.Lab_19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_19.Location = New System.Drawing.Point(163, 237)
        Me.Lab_19.Name = "Lab_19"
        Me.Lab_19.Size = New System.Drawing.Size(77, 29)
        Me.Lab_19.TabIndex = 114
        Me.Lab_19.Text = "As"
        '
        'Lab_18
        '
        Me.Lab_18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_18.Location = New System.Drawing.Point(163, 197)
        Me.Lab_18.Name = "Lab_18"
        Me.Lab_18.Size = New System.Drawing.Size(77, 30)
        Me.Lab_18.TabIndex = 113
        Me.Lab_18.Text = "Sn"
        '
        'Lab_17
        '
        Me.Lab_17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_17.Location = New System.Drawing.Point(163, 156)
        Me.Lab_17.Name = "Lab_17"
        Me.Lab_17.Size = New System.Drawing.Size(77, 30)
        Me.Lab_17.TabIndex = 112
        Me.Lab_17.Text = "Al"
        '
        'Lab_16
        '
        Me.Lab_16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_16.Location = New System.Drawing.Point(163, 115)
        Me.Lab_16.Name = "Lab_16"
        Me.Lab_16.Size = New System.Drawing.Size(77, 31)
        Me.Lab_16.TabIndex = 111
        Me.Lab_16.Text = "Si"
        '
        'Lab_15
        '
        Me.Lab_15.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_15.Location = New System.Drawing.Point(163, 75)
        Me.Lab_15.Name = "Lab_15"
        Me.Lab_15.Size = New System.Drawing.Size(77, 29)
        Me.Lab_15.TabIndex = 110
        Me.Lab_15.Text = "Se"
        '
        'Lab_14
        '
        Me.Lab_14.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_14.Location = New System.Drawing.Point(21, 512)
        Me.Lab_14.Name = "Lab_14"
        Me.Lab_14.Size = New System.Drawing.Size(77, 29)
        Me.Lab_14.TabIndex = 109
        Me.Lab_14.Text = "I"
        '
        'Lab_13
        '
        Me.Lab_13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_13.Location = New System.Drawing.Point(21, 471)
        Me.Lab_13.Name = "Lab_13"
        Me.Lab_13.Size = New System.Drawing.Size(77, 29)
        Me.Lab_13.TabIndex = 108
        Me.Lab_13.Text = "Br"
        '
        'Lab_11
        '
        Me.Lab_11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_11.Location = New System.Drawing.Point(21, 433)
        Me.Lab_11.Name = "Lab_11"
        Me.Lab_11.Size = New System.Drawing.Size(77, 27)
        Me.Lab_11.TabIndex = 107
        Me.Lab_11.Text = "Cl"
        '
        'Lab_10
        '
        Me.Lab_10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_10.Location = New System.Drawing.Point(21, 396)
        Me.Lab_10.Name = "Lab_10"
        Me.Lab_10.Size = New System.Drawing.Size(77, 29)
        Me.Lab_10.TabIndex = 106
        Me.Lab_10.Text = "F"
        '
        'Lab_8
        '
        Me.Lab_8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_8.Location = New System.Drawing.Point(21, 352)
        Me.Lab_8.Name = "Lab_8"
        Me.Lab_8.Size = New System.Drawing.Size(77, 29)
        Me.Lab_8.TabIndex = 105
        Me.Lab_8.Text = "P"
        '
        'Lab_7
        '
        Me.Lab_7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_7.Location = New System.Drawing.Point(21, 317)
        Me.Lab_7.Name = "Lab_7"
        Me.Lab_7.Size = New System.Drawing.Size(77, 29)
        Me.Lab_7.TabIndex = 104
        Me.Lab_7.Text = "S"
        '
        'Lab_6
        '
        Me.Lab_6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_6.Location = New System.Drawing.Point(21, 279)
        Me.Lab_6.Name = "Lab_6"
        Me.Lab_6.Size = New System.Drawing.Size(77, 29)
        Me.Lab_6.TabIndex = 103
        Me.Lab_6.Text = "N"
        '
        'Lab_5
        '
        Me.Lab_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_5.Location = New System.Drawing.Point(21, 237)
        Me.Lab_5.Name = "Lab_5"
        Me.Lab_5.Size = New System.Drawing.Size(77, 29)
        Me.Lab_5.TabIndex = 102
        Me.Lab_5.Text = "O2"
        '
        'Lab_4
        '
        Me.Lab_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_4.Location = New System.Drawing.Point(21, 194)
        Me.Lab_4.Name = "Lab_4"
        Me.Lab_4.Size = New System.Drawing.Size(77, 30)
        Me.Lab_4.TabIndex = 101
        Me.Lab_4.Text = "O"
        '
        'Lab_3
        '
        Me.Lab_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_3.Location = New System.Drawing.Point(21, 156)
        Me.Lab_3.Name = "Lab_3"
        Me.Lab_3.Size = New System.Drawing.Size(88, 40)
        Me.Lab_3.TabIndex = 100
        Me.Lab_3.Text = "H in (OH)"
        '
        'Lab_2
        '
        Me.Lab_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_2.Location = New System.Drawing.Point(21, 114)
        Me.Lab_2.Name = "Lab_2"
        Me.Lab_2.Size = New System.Drawing.Size(77, 29)
        Me.Lab_2.TabIndex = 99
        Me.Lab_2.Text = "H"
        '
        'Lab_1
        '
        Me.Lab_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_1.Location = New System.Drawing.Point(21, 75)
        Me.Lab_1.Name = "Lab_1"
        Me.Lab_1.Size = New System.Drawing.Size(77, 29)
        Me.Lab_1.TabIndex = 98
        Me.Lab_1.Text = "C"
        '
        'btn_apply1
        '
        Me.btn_apply1.ForeColor = System.Drawing.Color.Red
        Me.btn_apply1.Location = New System.Drawing.Point(1011, 332)
        Me.btn_apply1.Name = "btn_apply1"
        Me.btn_apply1.Size = New System.Drawing.Size(88, 38)
        Me.btn_apply1.TabIndex = 97
        Me.btn_apply1.Text = "&Calculate"
        Me.btn_apply1.Visible = False
        '
        'tbox_sd
        '
        Me.tbox_sd.Location = New System.Drawing.Point(1011, 232)
        Me.tbox_sd.Name = "tbox_sd"
        Me.tbox_sd.Size = New System.Drawing.Size(88, 26)
        Me.tbox_sd.TabIndex = 96
        '
        'tbox_id
        '
        Me.tbox_id.Location = New System.Drawing.Point(1011, 183)
        Me.tbox_id.Name = "tbox_id"
        Me.tbox_id.Size = New System.Drawing.Size(88, 26)
        Me.tbox_id.TabIndex = 95
        '
        'tbox_24
        '
        Me.tbox_24.Location = New System.Drawing.Point(547, 520)
        Me.tbox_24.Name = "tbox_24"
        Me.tbox_24.Size = New System.Drawing.Size(48, 26)
        Me.tbox_24.TabIndex = 94
        '
        'tbox_23
        '
        Me.tbox_23.Location = New System.Drawing.Point(547, 479)
        Me.tbox_23.Name = "tbox_23"
        Me.tbox_23.Size = New System.Drawing.Size(48, 26)
        Me.tbox_23.TabIndex = 93
        '
        'tbox_22
        '
        Me.tbox_22.Location = New System.Drawing.Point(547, 438)
        Me.tbox_22.Name = "tbox_22"
        Me.tbox_22.Size = New System.Drawing.Size(48, 26)
        Me.tbox_22.TabIndex = 92
        '
        'tbox_21
        '
        Me.tbox_21.Location = New System.Drawing.Point(547, 400)
        Me.tbox_21.Name = "tbox_21"
        Me.tbox_21.Size = New System.Drawing.Size(48, 26)
        Me.tbox_21.TabIndex = 91
        '
        'tbox_20
        '
        Me.tbox_20.Location = New System.Drawing.Point(547, 300)
        Me.tbox_20.Name = "tbox_20"
        Me.tbox_20.Size = New System.Drawing.Size(48, 26)
        Me.tbox_20.TabIndex = 90
        '
        'tbox_19
        '
        Me.tbox_19.Location = New System.Drawing.Point(547, 238)
        Me.tbox_19.Name = "tbox_19"
        Me.tbox_19.Size = New System.Drawing.Size(48, 26)
        Me.tbox_19.TabIndex = 89
        '
        'tbox_18
        '
        Me.tbox_18.Location = New System.Drawing.Point(547, 172)
        Me.tbox_18.Name = "tbox_18"
        Me.tbox_18.Size = New System.Drawing.Size(48, 26)
        Me.tbox_18.TabIndex = 88
        '
        'tbox_17
        '
        Me.tbox_17.Location = New System.Drawing.Point(253, 235)
        Me.tbox_17.Name = "tbox_17"
        Me.tbox_17.Size = New System.Drawing.Size(46, 26)
        Me.tbox_17.TabIndex = 87
        '
        'tbox_16
        '
        Me.tbox_16.Location = New System.Drawing.Point(253, 194)
        Me.tbox_16.Name = "tbox_16"
        Me.tbox_16.Size = New System.Drawing.Size(46, 26)
        Me.tbox_16.TabIndex = 86
        '
        'tbox_15
        '
        Me.tbox_15.Location = New System.Drawing.Point(253, 156)
        Me.tbox_15.Name = "tbox_15"
        Me.tbox_15.Size = New System.Drawing.Size(46, 26)
        Me.tbox_15.TabIndex = 85
        '
        'tbox_14
        '
        Me.tbox_14.Location = New System.Drawing.Point(253, 115)
        Me.tbox_14.Name = "tbox_14"
        Me.tbox_14.Size = New System.Drawing.Size(46, 26)
        Me.tbox_14.TabIndex = 84
        '
        'tbox_13
        '
        Me.tbox_13.Location = New System.Drawing.Point(253, 75)
        Me.tbox_13.Name = "tbox_13"
        Me.tbox_13.Size = New System.Drawing.Size(46, 26)
        Me.tbox_13.TabIndex = 83
        '
        'tbox_12
        '
        Me.tbox_12.Location = New System.Drawing.Point(109, 513)
        Me.tbox_12.Name = "tbox_12"
        Me.tbox_12.Size = New System.Drawing.Size(48, 26)
        Me.tbox_12.TabIndex = 82
        '
        'tbox_11
        '
        Me.tbox_11.Location = New System.Drawing.Point(109, 472)
        Me.tbox_11.Name = "tbox_11"
        Me.tbox_11.Size = New System.Drawing.Size(48, 26)
        Me.tbox_11.TabIndex = 81
        '
        'tbox_10
        '
        Me.tbox_10.Location = New System.Drawing.Point(109, 433)
        Me.tbox_10.Name = "tbox_10"
        Me.tbox_10.Size = New System.Drawing.Size(48, 26)
        Me.tbox_10.TabIndex = 80
        '
        'tbox_9
        '
        Me.tbox_9.Location = New System.Drawing.Point(109, 395)
        Me.tbox_9.Name = "tbox_9"
        Me.tbox_9.Size = New System.Drawing.Size(48, 26)
        Me.tbox_9.TabIndex = 79
        '
        'tbox_8
        '
        Me.tbox_8.Location = New System.Drawing.Point(109, 352)
        Me.tbox_8.Name = "tbox_8"
        Me.tbox_8.Size = New System.Drawing.Size(48, 26)
        Me.tbox_8.TabIndex = 78
        '
        'tbox_7
        '
        Me.tbox_7.Location = New System.Drawing.Point(109, 311)
        Me.tbox_7.Name = "tbox_7"
        Me.tbox_7.Size = New System.Drawing.Size(48, 26)
        Me.tbox_7.TabIndex = 77
        '
        'tbox_6
        '
        Me.tbox_6.Location = New System.Drawing.Point(109, 275)
        Me.tbox_6.Name = "tbox_6"
        Me.tbox_6.Size = New System.Drawing.Size(48, 26)
        Me.tbox_6.TabIndex = 76
        '
        'Tbox_5
        '
        Me.Tbox_5.Location = New System.Drawing.Point(109, 234)
        Me.Tbox_5.Name = "Tbox_5"
        Me.Tbox_5.Size = New System.Drawing.Size(48, 26)
        Me.Tbox_5.TabIndex = 75
        '
        'TBox_4
        '
        Me.TBox_4.Location = New System.Drawing.Point(109, 194)
        Me.TBox_4.Name = "TBox_4"
        Me.TBox_4.Size = New System.Drawing.Size(48, 26)
        Me.TBox_4.TabIndex = 74
        '
        'tbox_3
        '
        Me.tbox_3.Location = New System.Drawing.Point(109, 156)
        Me.tbox_3.Name = "tbox_3"
        Me.tbox_3.Size = New System.Drawing.Size(48, 26)
        Me.tbox_3.TabIndex = 73
        '
        'tbox_2
        '
        Me.tbox_2.Location = New System.Drawing.Point(109, 114)
        Me.tbox_2.Name = "tbox_2"
        Me.tbox_2.Size = New System.Drawing.Size(48, 26)
        Me.tbox_2.TabIndex = 72
        '
        'tbox_1
        '
        Me.tbox_1.Location = New System.Drawing.Point(109, 73)
        Me.tbox_1.Name = "tbox_1"
        Me.tbox_1.Size = New System.Drawing.Size(48, 26)
        Me.tbox_1.TabIndex = 71
        '
        'Tabequations
        '
        Me.Tabequations.AutoScroll = True
        Me.Tabequations.Controls.Add(Me.pan_heat)
        Me.Tabequations.Controls.Add(Me.panel_equations)
        Me.Tabequations.Location = New System.Drawing.Point(4, 32)
        Me.Tabequations.Name = "Tabequations"
        Me.Tabequations.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabequations.Size = New System.Drawing.Size(1287, 562)
        Me.Tabequations.TabIndex = 1
        Me.Tabequations.Text = "Equations"
        Me.Tabequations.ToolTipText = "Solve equations for numerous subjects."
        Me.Tabequations.UseVisualStyleBackColor = True
        '
        'pan_heat
        '
        Me.pan_heat.AutoScroll = True
        Me.pan_heat.BackColor = System.Drawing.SystemColors.Window
        Me.pan_heat.Controls.Add(Me.Frame3)
        Me.pan_heat.Controls.Add(Me.Frame1)
        Me.pan_heat.Controls.Add(Me.Frame2)
        Me.pan_heat.Controls.Add(Me.Frame8)
        Me.pan_heat.Controls.Add(Me.Frame9)
        Me.pan_heat.Location = New System.Drawing.Point(1155, 649)
        Me.pan_heat.Name = "pan_heat"
        Me.pan_heat.Size = New System.Drawing.Size(85, 110)
        Me.pan_heat.TabIndex = 48
        Me.pan_heat.Visible = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Window
        Me.Frame3.Controls.Add(Me.pbStreams)
        Me.Frame3.Controls.Add(Me.DataGridView2)
        Me.Frame3.Controls.Add(Me.Button1)
        Me.Frame3.Controls.Add(Me.cdilution)
        Me.Frame3.Controls.Add(Me.redilutionf)
        Me.Frame3.Controls.Add(Me.Frame7)
        Me.Frame3.Controls.Add(Me.dresults)
        Me.Frame3.Controls.Add(Me.massoutf)
        Me.Frame3.Controls.Add(Me.Frame6)
        Me.Frame3.Controls.Add(Me.Frame5)
        Me.Frame3.Controls.Add(Me.Frame4)
        Me.Frame3.Controls.Add(Me.Label51)
        Me.Frame3.Controls.Add(Me.Label52)
        Me.Frame3.Controls.Add(Me.Label53)
        Me.Frame3.Controls.Add(Me.Label54)
        Me.Frame3.Controls.Add(Me.Label55)
        Me.Frame3.Controls.Add(Me.Label56)
        Me.Frame3.Controls.Add(Me.Label57)
        Me.Frame3.Controls.Add(Me.Label58)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.Red
        Me.Frame3.Location = New System.Drawing.Point(1442, 357)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(91, 62)
        Me.Frame3.TabIndex = 161
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Stream Calculations"
        Me.Frame3.Visible = False
        '
        'pbStreams
        '
        Me.pbStreams.Image = CType(resources.GetObject("pbStreams.Image"), System.Drawing.Image)
        Me.pbStreams.Location = New System.Drawing.Point(482, 110)
        Me.pbStreams.Name = "pbStreams"
        Me.pbStreams.Size = New System.Drawing.Size(518, 255)
        Me.pbStreams.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbStreams.TabIndex = 157
        Me.pbStreams.TabStop = False
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column0, Me.Column4, Me.Column5})
        Me.DataGridView2.Location = New System.Drawing.Point(8, 292)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(466, 92)
        Me.DataGridView2.TabIndex = 156
        '
        'Column0
        '
        Me.Column0.HeaderText = ""
        Me.Column0.Name = "Column0"
        Me.Column0.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = ""
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = ""
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(163, 259)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 27)
        Me.Button1.TabIndex = 155
        Me.Button1.Text = "&Save"
        '
        'cdilution
        '
        Me.cdilution.BackColor = System.Drawing.SystemColors.Window
        Me.cdilution.Controls.Add(Me._stream_info_1)
        Me.cdilution.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdilution.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cdilution.Location = New System.Drawing.Point(8, 175)
        Me.cdilution.Name = "cdilution"
        Me.cdilution.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cdilution.Size = New System.Drawing.Size(299, 71)
        Me.cdilution.TabIndex = 131
        Me.cdilution.TabStop = False
        Me.cdilution.Text = "% of substance 1 in stream 1"
        '
        '_stream_info_1
        '
        Me._stream_info_1.AcceptsReturn = True
        Me._stream_info_1.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_1.Location = New System.Drawing.Point(13, 32)
        Me._stream_info_1.MaxLength = 0
        Me._stream_info_1.Name = "_stream_info_1"
        Me._stream_info_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_1.Size = New System.Drawing.Size(117, 26)
        Me._stream_info_1.TabIndex = 1
        '
        'redilutionf
        '
        Me.redilutionf.BackColor = System.Drawing.SystemColors.Window
        Me.redilutionf.Controls.Add(Me._stream_info_5)
        Me.redilutionf.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.redilutionf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.redilutionf.Location = New System.Drawing.Point(1008, 243)
        Me.redilutionf.Name = "redilutionf"
        Me.redilutionf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.redilutionf.Size = New System.Drawing.Size(296, 76)
        Me.redilutionf.TabIndex = 130
        Me.redilutionf.TabStop = False
        Me.redilutionf.Text = "% of substance 1 in stream 3"
        '
        '_stream_info_5
        '
        Me._stream_info_5.AcceptsReturn = True
        Me._stream_info_5.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_5.Location = New System.Drawing.Point(18, 31)
        Me._stream_info_5.MaxLength = 0
        Me._stream_info_5.Name = "_stream_info_5"
        Me._stream_info_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_5.Size = New System.Drawing.Size(116, 26)
        Me._stream_info_5.TabIndex = 5
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Window
        Me.Frame7.Controls.Add(Me._stream_info_0)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(8, 99)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(307, 71)
        Me.Frame7.TabIndex = 129
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Total mass of stream 1"
        '
        '_stream_info_0
        '
        Me._stream_info_0.AcceptsReturn = True
        Me._stream_info_0.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_0.Location = New System.Drawing.Point(19, 28)
        Me._stream_info_0.MaxLength = 0
        Me._stream_info_0.Name = "_stream_info_0"
        Me._stream_info_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_0.Size = New System.Drawing.Size(117, 26)
        Me._stream_info_0.TabIndex = 0
        '
        'dresults
        '
        Me.dresults.BackColor = System.Drawing.SystemColors.Window
        Me.dresults.Cursor = System.Windows.Forms.Cursors.Default
        Me.dresults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dresults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dresults.Location = New System.Drawing.Point(13, 257)
        Me.dresults.Name = "dresults"
        Me.dresults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dresults.Size = New System.Drawing.Size(121, 29)
        Me.dresults.TabIndex = 6
        Me.dresults.Text = "&Calculate"
        Me.dresults.UseVisualStyleBackColor = False
        '
        'massoutf
        '
        Me.massoutf.BackColor = System.Drawing.SystemColors.Window
        Me.massoutf.Controls.Add(Me._stream_info_4)
        Me.massoutf.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massoutf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massoutf.Location = New System.Drawing.Point(1008, 152)
        Me.massoutf.Name = "massoutf"
        Me.massoutf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massoutf.Size = New System.Drawing.Size(258, 73)
        Me.massoutf.TabIndex = 128
        Me.massoutf.TabStop = False
        Me.massoutf.Text = "Total mass of stream 3"
        '
        '_stream_info_4
        '
        Me._stream_info_4.AcceptsReturn = True
        Me._stream_info_4.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_4.Location = New System.Drawing.Point(90, 29)
        Me._stream_info_4.MaxLength = 0
        Me._stream_info_4.Name = "_stream_info_4"
        Me._stream_info_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_4.Size = New System.Drawing.Size(115, 26)
        Me._stream_info_4.TabIndex = 4
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Window
        Me.Frame6.Controls.Add(Me._stream_info_2)
        Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(603, 28)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(224, 67)
        Me.Frame6.TabIndex = 127
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Total Mass Stream 2"
        '
        '_stream_info_2
        '
        Me._stream_info_2.AcceptsReturn = True
        Me._stream_info_2.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_2.Location = New System.Drawing.Point(48, 31)
        Me._stream_info_2.MaxLength = 0
        Me._stream_info_2.Name = "_stream_info_2"
        Me._stream_info_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_2.Size = New System.Drawing.Size(117, 26)
        Me._stream_info_2.TabIndex = 2
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Window
        Me.Frame5.Controls.Add(Me._stream_info_3)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(851, 28)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(309, 67)
        Me.Frame5.TabIndex = 126
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "% of substance 1 in stream 2"
        '
        '_stream_info_3
        '
        Me._stream_info_3.AcceptsReturn = True
        Me._stream_info_3.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_3.Location = New System.Drawing.Point(83, 31)
        Me._stream_info_3.MaxLength = 0
        Me._stream_info_3.Name = "_stream_info_3"
        Me._stream_info_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_3.Size = New System.Drawing.Size(117, 26)
        Me._stream_info_3.TabIndex = 3
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Window
        Me.Frame4.Controls.Add(Me.per_sub_2_str1)
        Me.Frame4.Controls.Add(Me.per_sub2_str2)
        Me.Frame4.Controls.Add(Me.per_sub2_str3)
        Me.Frame4.Controls.Add(Me.Check1)
        Me.Frame4.Controls.Add(Me.Label47)
        Me.Frame4.Controls.Add(Me.Label48)
        Me.Frame4.Controls.Add(Me.Label49)
        Me.Frame4.Enabled = False
        Me.Frame4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(1008, 327)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(115, 44)
        Me.Frame4.TabIndex = 118
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Percentage of Substance 2"
        Me.Frame4.Visible = False
        '
        'per_sub_2_str1
        '
        Me.per_sub_2_str1.AcceptsReturn = True
        Me.per_sub_2_str1.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub_2_str1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub_2_str1.Enabled = False
        Me.per_sub_2_str1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub_2_str1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub_2_str1.Location = New System.Drawing.Point(179, 94)
        Me.per_sub_2_str1.MaxLength = 0
        Me.per_sub_2_str1.Name = "per_sub_2_str1"
        Me.per_sub_2_str1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub_2_str1.Size = New System.Drawing.Size(53, 26)
        Me.per_sub_2_str1.TabIndex = 122
        Me.per_sub_2_str1.Text = "50"
        '
        'per_sub2_str2
        '
        Me.per_sub2_str2.AcceptsReturn = True
        Me.per_sub2_str2.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub2_str2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub2_str2.Enabled = False
        Me.per_sub2_str2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub2_str2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub2_str2.Location = New System.Drawing.Point(179, 152)
        Me.per_sub2_str2.MaxLength = 0
        Me.per_sub2_str2.Name = "per_sub2_str2"
        Me.per_sub2_str2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub2_str2.Size = New System.Drawing.Size(53, 26)
        Me.per_sub2_str2.TabIndex = 121
        Me.per_sub2_str2.Text = "50"
        '
        'per_sub2_str3
        '
        Me.per_sub2_str3.AcceptsReturn = True
        Me.per_sub2_str3.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub2_str3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub2_str3.Enabled = False
        Me.per_sub2_str3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub2_str3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub2_str3.Location = New System.Drawing.Point(179, 199)
        Me.per_sub2_str3.MaxLength = 0
        Me.per_sub2_str3.Name = "per_sub2_str3"
        Me.per_sub2_str3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub2_str3.Size = New System.Drawing.Size(53, 26)
        Me.per_sub2_str3.TabIndex = 120
        Me.per_sub2_str3.Text = "50"
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1.Checked = True
    End Sub
End Class
