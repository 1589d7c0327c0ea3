Partial Public Class MainForm

    Private Sub InitializeComponentPart4()
        '
        'lab_valueconvert
        '
        Me.lab_valueconvert.Size = New System.Drawing.Size(175, 20)
        Me.lab_valueconvert.TabIndex = 20
        Me.lab_valueconvert.Text = "Enter Value to convert :"
        Me.lab_valueconvert.Visible = False
        '
        'btndelete1
        '
        Me.btndelete1.AutoSize = True
        Me.btndelete1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btndelete1.ImageIndex = 38
        Me.btndelete1.ImageList = Me.imageList1
        Me.btndelete1.Location = New System.Drawing.Point(482, 326)
        Me.btndelete1.Name = "btndelete1"
        Me.btndelete1.Size = New System.Drawing.Size(41, 41)
        Me.btndelete1.TabIndex = 18
        Me.btndelete1.Visible = False
        '
        'btndelete
        '
        Me.btndelete.AutoSize = True
        Me.btndelete.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btndelete.ImageIndex = 37
        Me.btndelete.ImageList = Me.imageList1
        Me.btndelete.Location = New System.Drawing.Point(419, 326)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(41, 41)
        Me.btndelete.TabIndex = 17
        Me.btndelete.Visible = False
        '
        'lab_resultsln
        '
        Me.lab_resultsln.AutoSize = True
        Me.lab_resultsln.ForeColor = System.Drawing.Color.Red
        Me.lab_resultsln.Location = New System.Drawing.Point(354, 308)
        Me.lab_resultsln.Name = "lab_resultsln"
        Me.lab_resultsln.Size = New System.Drawing.Size(0, 20)
        Me.lab_resultsln.TabIndex = 16
        Me.lab_resultsln.Visible = False
        '
        'lab_resulttxt
        '
        Me.lab_resulttxt.AutoSize = True
        Me.lab_resulttxt.ForeColor = System.Drawing.Color.Red
        Me.lab_resulttxt.Location = New System.Drawing.Point(11, 316)
        Me.lab_resulttxt.Name = "lab_resulttxt"
        Me.lab_resulttxt.Size = New System.Drawing.Size(127, 20)
        Me.lab_resulttxt.TabIndex = 15
        Me.lab_resulttxt.Text = "Convert Result ="
        Me.lab_resulttxt.Visible = False
        '
        'txtconvert
        '
        Me.txtconvert.Location = New System.Drawing.Point(357, 269)
        Me.txtconvert.Name = "txtconvert"
        Me.txtconvert.Size = New System.Drawing.Size(265, 26)
        Me.txtconvert.TabIndex = 13
        Me.txtconvert.Visible = False
        '
        'lab_disuntconv
        '
        Me.lab_disuntconv.AutoSize = True
        Me.lab_disuntconv.Location = New System.Drawing.Point(354, 219)
        Me.lab_disuntconv.Name = "lab_disuntconv"
        Me.lab_disuntconv.Size = New System.Drawing.Size(0, 20)
        Me.lab_disuntconv.TabIndex = 9
        Me.lab_disuntconv.Visible = False
        '
        'cmb_unitslist1
        '
        Me.cmb_unitslist1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmb_unitslist1.FormattingEnabled = True
        Me.cmb_unitslist1.Location = New System.Drawing.Point(14, 137)
        Me.cmb_unitslist1.Name = "cmb_unitslist1"
        Me.cmb_unitslist1.Size = New System.Drawing.Size(620, 28)
        Me.cmb_unitslist1.TabIndex = 7
        Me.cmb_unitslist1.Visible = False
        '
        'cmd_unitsgroupadd
        '
        Me.cmd_unitsgroupadd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmd_unitsgroupadd.Location = New System.Drawing.Point(14, 76)
        Me.cmd_unitsgroupadd.Name = "cmd_unitsgroupadd"
        Me.cmd_unitsgroupadd.Size = New System.Drawing.Size(620, 28)
        Me.cmd_unitsgroupadd.Sorted = True
        Me.cmd_unitsgroupadd.TabIndex = 6
        Me.cmd_unitsgroupadd.Visible = False
        '
        'lab_title
        '
        Me.lab_title.Location = New System.Drawing.Point(10, 9)
        Me.lab_title.Name = "lab_title"
        Me.lab_title.Size = New System.Drawing.Size(625, 39)
        Me.lab_title.TabIndex = 5
        Me.lab_title.Text = "Add new unit conversion :"
        Me.lab_title.Visible = False
        '
        'txt_unitvalue
        '
        Me.txt_unitvalue.Location = New System.Drawing.Point(357, 178)
        Me.txt_unitvalue.Name = "txt_unitvalue"
        Me.txt_unitvalue.Size = New System.Drawing.Size(230, 26)
        Me.txt_unitvalue.TabIndex = 2
        Me.txt_unitvalue.Visible = False
        '
        'cmb_covertlist
        '
        Me.cmb_covertlist.Location = New System.Drawing.Point(550, 523)
        Me.cmb_covertlist.Name = "cmb_covertlist"
        Me.cmb_covertlist.Size = New System.Drawing.Size(72, 28)
        Me.cmb_covertlist.TabIndex = 1
        Me.cmb_covertlist.Text = "units_conversion_list"
        Me.cmb_covertlist.Visible = False
        '
        'panel_equations
        '
        Me.panel_equations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_equations.AutoScroll = True
        Me.panel_equations.BackColor = System.Drawing.SystemColors.Window
        Me.panel_equations.Controls.Add(Me.SplitContainer9)
        Me.panel_equations.Location = New System.Drawing.Point(11, 7)
        Me.panel_equations.Name = "panel_equations"
        Me.panel_equations.Size = New System.Drawing.Size(944, 2252)
        Me.panel_equations.TabIndex = 13
        Me.panel_equations.Visible = False
        '
        'SplitContainer9
        '
        Me.SplitContainer9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.AutoScroll = True
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs10)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs9)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs8)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs7)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs6)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs5)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs4)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs3)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs2)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Lab_equs1)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Frame2_truss)
        Me.SplitContainer9.Panel1.Controls.Add(Me.P_cal)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ10)
        Me.SplitContainer9.Panel1.Controls.Add(Me.lab_equname)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ9)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ4)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ8)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ5)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ7)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ1)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ6)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ2)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox_equ3)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.AutoScroll = True
        Me.SplitContainer9.Panel2.Controls.Add(Me.SplitContainer7)
        Me.SplitContainer9.Size = New System.Drawing.Size(944, 2252)
        Me.SplitContainer9.SplitterDistance = 1168
        Me.SplitContainer9.TabIndex = 24
        '
        'Lab_equs10
        '
        Me.Lab_equs10.AutoSize = True
        Me.Lab_equs10.Location = New System.Drawing.Point(3, 361)
        Me.Lab_equs10.Name = "Lab_equs10"
        Me.Lab_equs10.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs10.TabIndex = 43
        Me.Lab_equs10.Text = "Label1"
        '
        'Lab_equs9
        '
        Me.Lab_equs9.AutoSize = True
        Me.Lab_equs9.Location = New System.Drawing.Point(3, 332)
        Me.Lab_equs9.Name = "Lab_equs9"
        Me.Lab_equs9.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs9.TabIndex = 42
        Me.Lab_equs9.Text = "Label1"
        '
        'Lab_equs8
        '
        Me.Lab_equs8.AutoSize = True
        Me.Lab_equs8.Location = New System.Drawing.Point(3, 300)
        Me.Lab_equs8.Name = "Lab_equs8"
        Me.Lab_equs8.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs8.TabIndex = 41
        Me.Lab_equs8.Text = "Label1"
        '
        'Lab_equs7
        '
        Me.Lab_equs7.AutoSize = True
        Me.Lab_equs7.Location = New System.Drawing.Point(3, 265)
        Me.Lab_equs7.Name = "Lab_equs7"
        Me.Lab_equs7.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs7.TabIndex = 40
        Me.Lab_equs7.Text = "Label1"
        '
        'Lab_equs6
        '
        Me.Lab_equs6.AutoSize = True
        Me.Lab_equs6.Location = New System.Drawing.Point(3, 232)
        Me.Lab_equs6.Name = "Lab_equs6"
        Me.Lab_equs6.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs6.TabIndex = 39
        Me.Lab_equs6.Text = "Label1"
        '
        'Lab_equs5
        '
        Me.Lab_equs5.AutoSize = True
        Me.Lab_equs5.Location = New System.Drawing.Point(3, 200)
        Me.Lab_equs5.Name = "Lab_equs5"
        Me.Lab_equs5.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs5.TabIndex = 38
        Me.Lab_equs5.Text = "Label1"
        '
        'Lab_equs4
        '
        Me.Lab_equs4.AutoSize = True
        Me.Lab_equs4.Location = New System.Drawing.Point(3, 167)
        Me.Lab_equs4.Name = "Lab_equs4"
        Me.Lab_equs4.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs4.TabIndex = 37
        Me.Lab_equs4.Text = "Label1"
        '
        'Lab_equs3
        '
        Me.Lab_equs3.AutoSize = True
        Me.Lab_equs3.Location = New System.Drawing.Point(3, 134)
        Me.Lab_equs3.Name = "Lab_equs3"
        Me.Lab_equs3.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs3.TabIndex = 36
        Me.Lab_equs3.Text = "Label1"
        '
        'Lab_equs2
        '
        Me.Lab_equs2.AutoSize = True
        Me.Lab_equs2.Location = New System.Drawing.Point(3, 101)
        Me.Lab_equs2.Name = "Lab_equs2"
        Me.Lab_equs2.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs2.TabIndex = 35
        Me.Lab_equs2.Text = "Label1"
        '
        'Lab_equs1
        '
        Me.Lab_equs1.AutoSize = True
        Me.Lab_equs1.Location = New System.Drawing.Point(3, 64)
        Me.Lab_equs1.Name = "Lab_equs1"
        Me.Lab_equs1.Size = New System.Drawing.Size(57, 20)
        Me.Lab_equs1.TabIndex = 34
        Me.Lab_equs1.Text = "Label1"
        '
        'Frame2_truss
        '
        Me.Frame2_truss.BackColor = System.Drawing.SystemColors.Window
        Me.Frame2_truss.Controls.Add(Me._dis_x_2_)
        Me.Frame2_truss.Controls.Add(Me._dis_x_1_)
        Me.Frame2_truss.Controls.Add(Me._dis_x_0_)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_5_)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_4_)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_3_)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_2_)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_1_)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_0_)
        Me.Frame2_truss.Controls.Add(Me._L7_5_)
        Me.Frame2_truss.Controls.Add(Me._L7_1_)
        Me.Frame2_truss.Controls.Add(Me._L7_4_)
        Me.Frame2_truss.Controls.Add(Me._L7_3_)
        Me.Frame2_truss.Controls.Add(Me._L7_2_)
        Me.Frame2_truss.Controls.Add(Me._L7_0_)
        Me.Frame2_truss.Controls.Add(Me._distr_5)
        Me.Frame2_truss.Controls.Add(Me.txt_x6)
        Me.Frame2_truss.Controls.Add(Me.txt_a6)
        Me.Frame2_truss.Controls.Add(Me.txt_f6)
        Me.Frame2_truss.Controls.Add(Me.y1d)
        Me.Frame2_truss.Controls.Add(Me.yd)
        Me.Frame2_truss.Controls.Add(Me.tcal)
        Me.Frame2_truss.Controls.Add(Me._distr_4)
        Me.Frame2_truss.Controls.Add(Me._distr_3)
        Me.Frame2_truss.Controls.Add(Me.txt_x5)
        Me.Frame2_truss.Controls.Add(Me.txt_a5)
        Me.Frame2_truss.Controls.Add(Me.txt_f5)
        Me.Frame2_truss.Controls.Add(Me.txt_x4)
        Me.Frame2_truss.Controls.Add(Me.txt_a4)
        Me.Frame2_truss.Controls.Add(Me.txt_f4)
        Me.Frame2_truss.Controls.Add(Me.txt_x3)
        Me.Frame2_truss.Controls.Add(Me.txt_a3)
        Me.Frame2_truss.Controls.Add(Me.txt_f3)
        Me.Frame2_truss.Controls.Add(Me.txt_x2)
        Me.Frame2_truss.Controls.Add(Me.txt_a2)
        Me.Frame2_truss.Controls.Add(Me.txt_f2)
        Me.Frame2_truss.Controls.Add(Me.txt_x1)
        Me.Frame2_truss.Controls.Add(Me.txt_a1)
        Me.Frame2_truss.Controls.Add(Me.txt_f1)
        Me.Frame2_truss.Controls.Add(Me._dis_x_5)
        Me.Frame2_truss.Controls.Add(Me._dis_x_4)
        Me.Frame2_truss.Controls.Add(Me._dis_x_3)
        Me.Frame2_truss.Controls.Add(Me.Label12)
        Me.Frame2_truss.Controls.Add(Me.Label13)
        Me.Frame2_truss.Controls.Add(Me.Label14)
        Me.Frame2_truss.Controls.Add(Me.Label15)
        Me.Frame2_truss.Controls.Add(Me.Label17)
        Me.Frame2_truss.Controls.Add(Me.Label18)
        Me.Frame2_truss.Controls.Add(Me.Label19)
        Me.Frame2_truss.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_truss.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_truss.Location = New System.Drawing.Point(963, 101)
        Me.Frame2_truss.Name = "Frame2_truss"
        Me.Frame2_truss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_truss.Size = New System.Drawing.Size(677, 253)
        Me.Frame2_truss.TabIndex = 33
        Me.Frame2_truss.TabStop = False
        Me.Frame2_truss.Text = "Input Forces"
        '
        '_dis_x_2_
        '
        Me._dis_x_2_.AutoSize = True
        Me._dis_x_2_.Location = New System.Drawing.Point(710, 142)
        Me._dis_x_2_.Name = "_dis_x_2_"
        Me._dis_x_2_.Size = New System.Drawing.Size(56, 18)
        Me._dis_x_2_.TabIndex = 90
        Me._dis_x_2_.Text = "Label1"
        '
        '_dis_x_1_
        '
        Me._dis_x_1_.AutoSize = True
        Me._dis_x_1_.Location = New System.Drawing.Point(710, 110)
        Me._dis_x_1_.Name = "_dis_x_1_"
        Me._dis_x_1_.Size = New System.Drawing.Size(56, 18)
        Me._dis_x_1_.TabIndex = 89
        Me._dis_x_1_.Text = "Label1"
        '
        '_dis_x_0_
        '
        Me._dis_x_0_.AutoSize = True
        Me._dis_x_0_.Location = New System.Drawing.Point(710, 73)
        Me._dis_x_0_.Name = "_dis_x_0_"
        Me._dis_x_0_.Size = New System.Drawing.Size(56, 18)
        Me._dis_x_0_.TabIndex = 88
        Me._dis_x_0_.Text = "Label1"
        '
        '_Lab_an_5_
        '
        Me._Lab_an_5_.AutoSize = True
        Me._Lab_an_5_.Location = New System.Drawing.Point(397, 240)
        Me._Lab_an_5_.Name = "_Lab_an_5_"
        Me._Lab_an_5_.Size = New System.Drawing.Size(56, 18)
        Me._Lab_an_5_.TabIndex = 87
        Me._Lab_an_5_.Text = "Label1"
        '
        '_Lab_an_4_
        '
        Me._Lab_an_4_.AutoSize = True
        Me._Lab_an_4_.Location = New System.Drawing.Point(397, 213)
        Me._Lab_an_4_.Name = "_Lab_an_4_"
        Me._Lab_an_4_.Size = New System.Drawing.Size(56, 18)
        Me._Lab_an_4_.TabIndex = 86
        Me._Lab_an_4_.Text = "Label1"
        '
        '_Lab_an_3_
        '
        Me._Lab_an_3_.AutoSize = True
        Me._Lab_an_3_.Location = New System.Drawing.Point(397, 181)
        Me._Lab_an_3_.Name = "_Lab_an_3_"
        Me._Lab_an_3_.Size = New System.Drawing.Size(56, 18)
        Me._Lab_an_3_.TabIndex = 85
        Me._Lab_an_3_.Text = "Label1"
        '
        '_Lab_an_2_
        '
        Me._Lab_an_2_.AutoSize = True
        Me._Lab_an_2_.Location = New System.Drawing.Point(397, 155)
        Me._Lab_an_2_.Name = "_Lab_an_2_"
        Me._Lab_an_2_.Size = New System.Drawing.Size(56, 18)
        Me._Lab_an_2_.TabIndex = 84
        Me._Lab_an_2_.Text = "Label1"
        '
        '_Lab_an_1_
        '
        Me._Lab_an_1_.AutoSize = True
        Me._Lab_an_1_.Location = New System.Drawing.Point(397, 113)
        Me._Lab_an_1_.Name = "_Lab_an_1_"
        Me._Lab_an_1_.Size = New System.Drawing.Size(56, 18)
        Me._Lab_an_1_.TabIndex = 83
        Me._Lab_an_1_.Text = "Label1"
        '
        '_Lab_an_0_
        '
        Me._Lab_an_0_.AutoSize = True
        Me._Lab_an_0_.Location = New System.Drawing.Point(397, 79)
        Me._Lab_an_0_.Name = "_Lab_an_0_"
        Me._Lab_an_0_.Size = New System.Drawing.Size(56, 18)
        Me._Lab_an_0_.TabIndex = 82
        Me._Lab_an_0_.Text = "Label1"
        '
        '_L7_5_
        '
        Me._L7_5_.AutoSize = True
        Me._L7_5_.Location = New System.Drawing.Point(8, 232)
        Me._L7_5_.Name = "_L7_5_"
        Me._L7_5_.Size = New System.Drawing.Size(56, 18)
        Me._L7_5_.TabIndex = 81
        Me._L7_5_.Text = "Label1"
        '
        '_L7_1_
        '
        Me._L7_1_.AutoSize = True
        Me._L7_1_.Location = New System.Drawing.Point(8, 102)
        Me._L7_1_.Name = "_L7_1_"
        Me._L7_1_.Size = New System.Drawing.Size(56, 18)
        Me._L7_1_.TabIndex = 80
        Me._L7_1_.Text = "Label1"
        '
        '_L7_4_
        '
        Me._L7_4_.AutoSize = True
        Me._L7_4_.Location = New System.Drawing.Point(8, 203)
        Me._L7_4_.Name = "_L7_4_"
        Me._L7_4_.Size = New System.Drawing.Size(56, 18)
        Me._L7_4_.TabIndex = 79
        Me._L7_4_.Text = "Label1"
        '
        '_L7_3_
        '
        Me._L7_3_.AutoSize = True
        Me._L7_3_.Location = New System.Drawing.Point(8, 174)
        Me._L7_3_.Name = "_L7_3_"
        Me._L7_3_.Size = New System.Drawing.Size(56, 18)
        Me._L7_3_.TabIndex = 78
        Me._L7_3_.Text = "Label1"
        '
        '_L7_2_
        '
        Me._L7_2_.AutoSize = True
        Me._L7_2_.Location = New System.Drawing.Point(8, 137)
        Me._L7_2_.Name = "_L7_2_"
        Me._L7_2_.Size = New System.Drawing.Size(56, 18)
        Me._L7_2_.TabIndex = 77
        Me._L7_2_.Text = "Label1"
        '
        '_L7_0_
        '
        Me._L7_0_.AutoSize = True
        Me._L7_0_.Location = New System.Drawing.Point(8, 70)
        Me._L7_0_.Name = "_L7_0_"
        Me._L7_0_.Size = New System.Drawing.Size(56, 18)
        Me._L7_0_.TabIndex = 76
        Me._L7_0_.Text = "Label1"
        '
        '_distr_5
        '
        Me._distr_5.BackColor = System.Drawing.SystemColors.Control
        Me._distr_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_5.Location = New System.Drawing.Point(1315, 175)
        Me._distr_5.Name = "_distr_5"
        Me._distr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_5.Size = New System.Drawing.Size(24, 19)
        Me._distr_5.TabIndex = 47
        Me._distr_5.UseVisualStyleBackColor = False
        Me._distr_5.Visible = False
        '
        'txt_x6
        '
        Me.txt_x6.AcceptsReturn = True
        Me.txt_x6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x6.Location = New System.Drawing.Point(1618, 232)
        Me.txt_x6.MaxLength = 0
        Me.txt_x6.Name = "txt_x6"
        Me.txt_x6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x6.Size = New System.Drawing.Size(41, 26)
        Me.txt_x6.TabIndex = 18
        '
        'txt_a6
        '
        Me.txt_a6.AcceptsReturn = True
        Me.txt_a6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a6.Location = New System.Drawing.Point(618, 232)
        Me.txt_a6.MaxLength = 0
        Me.txt_a6.Name = "txt_a6"
        Me.txt_a6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a6.Size = New System.Drawing.Size(84, 26)
        Me.txt_a6.TabIndex = 12
        Me.txt_a6.Text = "1"
        '
        'txt_f6
        '
        Me.txt_f6.AcceptsReturn = True
        Me.txt_f6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f6.Location = New System.Drawing.Point(301, 228)
        Me.txt_f6.MaxLength = 0
        Me.txt_f6.Name = "txt_f6"
        Me.txt_f6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f6.Size = New System.Drawing.Size(88, 26)
        Me.txt_f6.TabIndex = 6
        Me.txt_f6.Text = "1"
        '
        'y1d
        '
        Me.y1d.AcceptsReturn = True
        Me.y1d.BackColor = System.Drawing.SystemColors.Window
        Me.y1d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.y1d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1d.ForeColor = System.Drawing.SystemColors.WindowText
        Me.y1d.Location = New System.Drawing.Point(1347, 273)
        Me.y1d.MaxLength = 0
        Me.y1d.Name = "y1d"
        Me.y1d.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.y1d.Size = New System.Drawing.Size(42, 26)
        Me.y1d.TabIndex = 20
        Me.y1d.Visible = False
        '
        'yd
        '
        Me.yd.AcceptsReturn = True
        Me.yd.BackColor = System.Drawing.SystemColors.Window
        Me.yd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.yd.Location = New System.Drawing.Point(1261, 275)
        Me.yd.MaxLength = 0
        Me.yd.Name = "yd"
        Me.yd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yd.Size = New System.Drawing.Size(78, 26)
        Me.yd.TabIndex = 19
        Me.yd.Visible = False
        '
        'tcal
        '
        Me.tcal.BackColor = System.Drawing.SystemColors.Control
        Me.tcal.Cursor = System.Windows.Forms.Cursors.Default
        Me.tcal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcal.ForeColor = System.Drawing.Color.Red
        Me.tcal.Location = New System.Drawing.Point(955, 202)
        Me.tcal.Name = "tcal"
        Me.tcal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tcal.Size = New System.Drawing.Size(186, 49)
        Me.tcal.TabIndex = 21
        Me.tcal.Text = "&Calculate"
        Me.tcal.UseVisualStyleBackColor = False
        Me.tcal.Visible = False
        '
        '_distr_4
        '
        Me._distr_4.BackColor = System.Drawing.SystemColors.Control
        Me._distr_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_4.Location = New System.Drawing.Point(1246, 142)
        Me._distr_4.Name = "_distr_4"
        Me._distr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_4.Size = New System.Drawing.Size(24, 19)
        Me._distr_4.TabIndex = 37
        Me._distr_4.UseVisualStyleBackColor = False
        Me._distr_4.Visible = False
        '
        '_distr_3
        '
        Me._distr_3.BackColor = System.Drawing.SystemColors.Control
        Me._distr_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_3.Location = New System.Drawing.Point(1246, 275)
        Me._distr_3.Name = "_distr_3"
        Me._distr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_3.Size = New System.Drawing.Size(23, 19)
        Me._distr_3.TabIndex = 36
        Me._distr_3.UseVisualStyleBackColor = False
        Me._distr_3.Visible = False
        '
        'txt_x5
        '
        Me.txt_x5.AcceptsReturn = True
        Me.txt_x5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x5.Location = New System.Drawing.Point(1618, 200)
        Me.txt_x5.MaxLength = 0
        Me.txt_x5.Name = "txt_x5"
        Me.txt_x5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x5.Size = New System.Drawing.Size(41, 26)
        Me.txt_x5.TabIndex = 17
        '
        'txt_a5
        '
        Me.txt_a5.AcceptsReturn = True
        Me.txt_a5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a5.Location = New System.Drawing.Point(618, 205)
        Me.txt_a5.MaxLength = 0
        Me.txt_a5.Name = "txt_a5"
        Me.txt_a5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a5.Size = New System.Drawing.Size(84, 26)
        Me.txt_a5.TabIndex = 11
        Me.txt_a5.Text = "1"
        '
        'txt_f5
        '
        Me.txt_f5.AcceptsReturn = True
        Me.txt_f5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f5.Location = New System.Drawing.Point(301, 199)
        Me.txt_f5.MaxLength = 0
        Me.txt_f5.Name = "txt_f5"
        Me.txt_f5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f5.Size = New System.Drawing.Size(88, 26)
        Me.txt_f5.TabIndex = 5
        Me.txt_f5.Text = "1"
        '
        'txt_x4
        '
        Me.txt_x4.AcceptsReturn = True
        Me.txt_x4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x4.Location = New System.Drawing.Point(1618, 165)
        Me.txt_x4.MaxLength = 0
        Me.txt_x4.Name = "txt_x4"
        Me.txt_x4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x4.Size = New System.Drawing.Size(41, 26)
        Me.txt_x4.TabIndex = 16
        '
        'txt_a4
        '
        Me.txt_a4.AcceptsReturn = True
        Me.txt_a4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a4.Location = New System.Drawing.Point(618, 172)
        Me.txt_a4.MaxLength = 0
        Me.txt_a4.Name = "txt_a4"
        Me.txt_a4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a4.Size = New System.Drawing.Size(84, 26)
        Me.txt_a4.TabIndex = 10
        Me.txt_a4.Text = "1"
        '
        'txt_f4
        '
        Me.txt_f4.AcceptsReturn = True
        Me.txt_f4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f4.Location = New System.Drawing.Point(301, 167)
        Me.txt_f4.MaxLength = 0
        Me.txt_f4.Name = "txt_f4"
        Me.txt_f4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f4.Size = New System.Drawing.Size(88, 26)
        Me.txt_f4.TabIndex = 4
        Me.txt_f4.Text = "1"
        '
        'txt_x3
        '
        Me.txt_x3.AcceptsReturn = True
        Me.txt_x3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x3.Location = New System.Drawing.Point(978, 151)
        Me.txt_x3.MaxLength = 0
        Me.txt_x3.Name = "txt_x3"
        Me.txt_x3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x3.Size = New System.Drawing.Size(91, 26)
        Me.txt_x3.TabIndex = 15
        Me.txt_x3.Text = "1"
        '
        'txt_a3
        '
        Me.txt_a3.AcceptsReturn = True
        Me.txt_a3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a3.Location = New System.Drawing.Point(618, 137)
        Me.txt_a3.MaxLength = 0
        Me.txt_a3.Name = "txt_a3"
        Me.txt_a3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a3.Size = New System.Drawing.Size(84, 26)
        Me.txt_a3.TabIndex = 9
        Me.txt_a3.Text = "1"
        '
        'txt_f3
        '
        Me.txt_f3.AcceptsReturn = True
        Me.txt_f3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f3.Location = New System.Drawing.Point(301, 136)
        Me.txt_f3.MaxLength = 0
        Me.txt_f3.Name = "txt_f3"
        Me.txt_f3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f3.Size = New System.Drawing.Size(88, 26)
        Me.txt_f3.TabIndex = 3
        Me.txt_f3.Text = "1"
        '
        'txt_x2
        '
        Me.txt_x2.AcceptsReturn = True
        Me.txt_x2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x2.Location = New System.Drawing.Point(978, 115)
        Me.txt_x2.MaxLength = 0
        Me.txt_x2.Name = "txt_x2"
        Me.txt_x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x2.Size = New System.Drawing.Size(91, 26)
        Me.txt_x2.TabIndex = 14
        Me.txt_x2.Text = "1"
        '
        'txt_a2
        '
        Me.txt_a2.AcceptsReturn = True
        Me.txt_a2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a2.Location = New System.Drawing.Point(618, 107)
        Me.txt_a2.MaxLength = 0
        Me.txt_a2.Name = "txt_a2"
        Me.txt_a2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a2.Size = New System.Drawing.Size(84, 26)
        Me.txt_a2.TabIndex = 8
        Me.txt_a2.Text = "1"
        '
        'txt_f2
        '
        Me.txt_f2.AcceptsReturn = True
        Me.txt_f2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f2.Location = New System.Drawing.Point(301, 104)
        Me.txt_f2.MaxLength = 0
        Me.txt_f2.Name = "txt_f2"
        Me.txt_f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f2.Size = New System.Drawing.Size(88, 26)
        Me.txt_f2.TabIndex = 2
        Me.txt_f2.Text = "1"
        '
        'txt_x1
        '
        Me.txt_x1.AcceptsReturn = True
        Me.txt_x1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x1.Location = New System.Drawing.Point(978, 80)
        Me.txt_x1.MaxLength = 0
        Me.txt_x1.Name = "txt_x1"
        Me.txt_x1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x1.Size = New System.Drawing.Size(91, 26)
        Me.txt_x1.TabIndex = 13
        Me.txt_x1.Text = "1"
        '
        'txt_a1
        '
        Me.txt_a1.AcceptsReturn = True
        Me.txt_a1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a1.Location = New System.Drawing.Point(618, 73)
        Me.txt_a1.MaxLength = 0
        Me.txt_a1.Name = "txt_a1"
        Me.txt_a1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a1.Size = New System.Drawing.Size(84, 26)
        Me.txt_a1.TabIndex = 7
        Me.txt_a1.Text = "1"
        '
        'txt_f1
        '
        Me.txt_f1.AcceptsReturn = True
        Me.txt_f1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f1.Location = New System.Drawing.Point(301, 73)
        Me.txt_f1.MaxLength = 0
        Me.txt_f1.Name = "txt_f1"
        Me.txt_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f1.Size = New System.Drawing.Size(88, 26)
        Me.txt_f1.TabIndex = 1
        Me.txt_f1.Text = "1"
        '
        '_dis_x_5
        '
        Me._dis_x_5.BackColor = System.Drawing.SystemColors.Window
        Me._dis_x_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_5.ForeColor = System.Drawing.Color.Blue
        Me._dis_x_5.Location = New System.Drawing.Point(702, 247)
        Me._dis_x_5.Name = "_dis_x_5"
        Me._dis_x_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_5.Size = New System.Drawing.Size(130, 29)
        Me._dis_x_5.TabIndex = 59
        Me._dis_x_5.Text = "x 6 ="
        '
        '_dis_x_4
        '
        Me._dis_x_4.BackColor = System.Drawing.SystemColors.Window
        Me._dis_x_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_4.ForeColor = System.Drawing.Color.Blue
        Me._dis_x_4.Location = New System.Drawing.Point(702, 216)
        Me._dis_x_4.Name = "_dis_x_4"
        Me._dis_x_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_4.Size = New System.Drawing.Size(130, 30)
        Me._dis_x_4.TabIndex = 58
        Me._dis_x_4.Text = "x 5 ="
        '
        '_dis_x_3
        '
        Me._dis_x_3.BackColor = System.Drawing.SystemColors.Window
        Me._dis_x_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_3.ForeColor = System.Drawing.Color.Blue
        Me._dis_x_3.Location = New System.Drawing.Point(702, 183)
        Me._dis_x_3.Name = "_dis_x_3"
        Me._dis_x_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_3.Size = New System.Drawing.Size(130, 29)
        Me._dis_x_3.TabIndex = 57
        Me._dis_x_3.Text = "x 4 ="
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(1347, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(183, 22)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Lengths (m)"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(1427, 273)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(103, 27)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "y1  ="
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(1397, 275)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(41, 30)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "y  = "
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Window
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(1202, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(67, 32)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Distributed Load"
        Me.Label15.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Window
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(397, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(277, 32)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Angle, A, (Degrees)"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Window
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(710, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(226, 27)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Distance, x, (m)"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Window
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(3, 34)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(149, 29)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Forces"
        '
        'P_cal
        '
        Me.P_cal.ForeColor = System.Drawing.Color.Red
        Me.P_cal.Location = New System.Drawing.Point(1589, 238)
        Me.P_cal.Name = "P_cal"
        Me.P_cal.Size = New System.Drawing.Size(46, 56)
        Me.P_cal.TabIndex = 21
        Me.P_cal.Text = "&Calculate"
        Me.P_cal.Visible = False
        '
        'TextBox_equ10
        '
        Me.TextBox_equ10.Location = New System.Drawing.Point(712, 357)
        Me.TextBox_equ10.Name = "TextBox_equ10"
        Me.TextBox_equ10.Size = New System.Drawing.Size(226, 26)
        Me.TextBox_equ10.TabIndex = 19
        Me.TextBox_equ10.Text = "9"
        '
        'lab_equname
        '
        Me.lab_equname.ForeColor = System.Drawing.Color.Red
        Me.lab_equname.Location = New System.Drawing.Point(13, 6)
        Me.lab_equname.Name = "lab_equname"
        Me.lab_equname.Size = New System.Drawing.Size(1536, 38)
        Me.lab_equname.TabIndex = 22
        Me.lab_equname.Text = "Default Equation Name"
        '
        'TextBox_equ9
        '
        Me.TextBox_equ9.Location = New System.Drawing.Point(712, 326)
        Me.TextBox_equ9.Name = "TextBox_equ9"
        Me.TextBox_equ9.Size = New System.Drawing.Size(224, 26)
        Me.TextBox_equ9.TabIndex = 18
        Me.TextBox_equ9.Text = "8"
        '
        'TextBox_equ4
        '
        Me.TextBox_equ4.Location = New System.Drawing.Point(717, 158)
        Me.TextBox_equ4.Name = "TextBox_equ4"
        Me.TextBox_equ4.Size = New System.Drawing.Size(221, 26)
        Me.TextBox_equ4.TabIndex = 13
        Me.TextBox_equ4.Text = "3"
        '
        'TextBox_equ8
        '
        Me.TextBox_equ8.Location = New System.Drawing.Point(712, 291)
        Me.TextBox_equ8.Name = "TextBox_equ8"
        Me.TextBox_equ8.Size = New System.Drawing.Size(224, 26)
        Me.TextBox_equ8.TabIndex = 17
        Me.TextBox_equ8.Text = "7"
        '
        'TextBox_equ5
        '
        Me.TextBox_equ5.Location = New System.Drawing.Point(717, 193)
        Me.TextBox_equ5.Name = "TextBox_equ5"
        Me.TextBox_equ5.Size = New System.Drawing.Size(219, 26)
        Me.TextBox_equ5.TabIndex = 14
        Me.TextBox_equ5.Text = "4"
        '
        'TextBox_equ7
        '
        Me.TextBox_equ7.Location = New System.Drawing.Point(714, 259)
        Me.TextBox_equ7.Name = "TextBox_equ7"
        Me.TextBox_equ7.Size = New System.Drawing.Size(222, 26)
        Me.TextBox_equ7.TabIndex = 16
        Me.TextBox_equ7.Text = "6"
        '
        'TextBox_equ1
        '
        Me.TextBox_equ1.Location = New System.Drawing.Point(717, 60)
        Me.TextBox_equ1.Name = "TextBox_equ1"
        Me.TextBox_equ1.Size = New System.Drawing.Size(221, 26)
        Me.TextBox_equ1.TabIndex = 10
        Me.TextBox_equ1.Text = "1"
        '
        'TextBox_equ6
        '
        Me.TextBox_equ6.Location = New System.Drawing.Point(714, 224)
        Me.TextBox_equ6.Name = "TextBox_equ6"
        Me.TextBox_equ6.Size = New System.Drawing.Size(222, 26)
        Me.TextBox_equ6.TabIndex = 15
        Me.TextBox_equ6.Text = "5"
        '
        'TextBox_equ2
        '
        Me.TextBox_equ2.Location = New System.Drawing.Point(717, 92)
        Me.TextBox_equ2.Name = "TextBox_equ2"
        Me.TextBox_equ2.Size = New System.Drawing.Size(221, 26)
        Me.TextBox_equ2.TabIndex = 11
        Me.TextBox_equ2.Text = "1"
        '
        'TextBox_equ3
        '
        Me.TextBox_equ3.Location = New System.Drawing.Point(717, 123)
        Me.TextBox_equ3.Name = "TextBox_equ3"
        Me.TextBox_equ3.Size = New System.Drawing.Size(221, 26)
        Me.TextBox_equ3.TabIndex = 12
        Me.TextBox_equ3.Text = "2"
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.AutoScroll = True
        Me.SplitContainer7.Panel1.Controls.Add(Me.picbox_equations)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.AutoScroll = True
        Me.SplitContainer7.Panel2.Controls.Add(Me.lbtitleresults)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_131)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_71)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_121)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_111)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_61)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_51)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_101)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_91)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_41)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_31)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_81)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_21)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_prs_71)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_ans_11)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lab_solution1)
        Me.SplitContainer7.Size = New System.Drawing.Size(944, 1080)
        Me.SplitContainer7.SplitterDistance = 426
        Me.SplitContainer7.TabIndex = 23
        '
        'picbox_equations
        '
        Me.picbox_equations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picbox_equations.Location = New System.Drawing.Point(0, 0)
        Me.picbox_equations.Name = "picbox_equations"
        Me.picbox_equations.Size = New System.Drawing.Size(422, 1076)
        Me.picbox_equations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picbox_equations.TabIndex = 20
        Me.picbox_equations.TabStop = False
        '
        'lbtitleresults
        '
        Me.lbtitleresults.BackColor = System.Drawing.SystemColors.Window
        Me.lbtitleresults.ForeColor = System.Drawing.Color.Red
        Me.lbtitleresults.Location = New System.Drawing.Point(3, 1)
        Me.lbtitleresults.Name = "lbtitleresults"
        Me.lbtitleresults.Size = New System.Drawing.Size(423, 25)
        Me.lbtitleresults.TabIndex = 29
        Me.lbtitleresults.Text = "Results :"
        '
        'lab_ans_prs_131
        '
        Me.lab_ans_prs_131.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_131.AutoSize = True
        Me.lab_ans_prs_131.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_131.Location = New System.Drawing.Point(32437, 384)
        Me.lab_ans_prs_131.Name = "lab_ans_prs_131"
        Me.lab_ans_prs_131.Size = New System.Drawing.Size(66, 20)
        Me.lab_ans_prs_131.TabIndex = 28
        Me.lab_ans_prs_131.Text = "Label12"
        '
        'lab_ans_71
        '
        Me.lab_ans_71.AutoSize = True
        Me.lab_ans_71.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_71.Location = New System.Drawing.Point(3, 380)
        Me.lab_ans_71.Name = "lab_ans_71"
        Me.lab_ans_71.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_71.TabIndex = 27
        Me.lab_ans_71.Text = "Label7"
        '
        'lab_ans_prs_121
        '
        Me.lab_ans_prs_121.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_121.AutoSize = True
        Me.lab_ans_prs_121.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_121.Location = New System.Drawing.Point(32437, 348)
        Me.lab_ans_prs_121.Name = "lab_ans_prs_121"
        Me.lab_ans_prs_121.Size = New System.Drawing.Size(66, 20)
        Me.lab_ans_prs_121.TabIndex = 26
        Me.lab_ans_prs_121.Text = "Label12"
        '
        'lab_ans_prs_111
        '
        Me.lab_ans_prs_111.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_111.AutoSize = True
        Me.lab_ans_prs_111.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_111.Location = New System.Drawing.Point(32437, 310)
        Me.lab_ans_prs_111.Name = "lab_ans_prs_111"
        Me.lab_ans_prs_111.Size = New System.Drawing.Size(66, 20)
    End Sub

End Class
