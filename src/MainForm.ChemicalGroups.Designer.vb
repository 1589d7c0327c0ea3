Partial Class MainForm

    Private Sub InitializeComponentPart5()
        '
        'lab_ans_prs_111
        '
        Me.lab_ans_prs_111.TabIndex = 25
        Me.lab_ans_prs_111.Text = "Label11"
        '
        'lab_ans_61
        '
        Me.lab_ans_61.AutoSize = True
        Me.lab_ans_61.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_61.Location = New System.Drawing.Point(3, 338)
        Me.lab_ans_61.Name = "lab_ans_61"
        Me.lab_ans_61.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_61.TabIndex = 24
        Me.lab_ans_61.Text = "Label6"
        '
        'lab_ans_51
        '
        Me.lab_ans_51.AutoSize = True
        Me.lab_ans_51.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_51.Location = New System.Drawing.Point(3, 300)
        Me.lab_ans_51.Name = "lab_ans_51"
        Me.lab_ans_51.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_51.TabIndex = 23
        Me.lab_ans_51.Text = "Label5"
        '
        'lab_ans_prs_101
        '
        Me.lab_ans_prs_101.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_101.AutoSize = True
        Me.lab_ans_prs_101.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_101.Location = New System.Drawing.Point(32437, 262)
        Me.lab_ans_prs_101.Name = "lab_ans_prs_101"
        Me.lab_ans_prs_101.Size = New System.Drawing.Size(66, 20)
        Me.lab_ans_prs_101.TabIndex = 22
        Me.lab_ans_prs_101.Text = "Label10"
        '
        'lab_ans_prs_91
        '
        Me.lab_ans_prs_91.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_91.AutoSize = True
        Me.lab_ans_prs_91.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_91.Location = New System.Drawing.Point(32437, 215)
        Me.lab_ans_prs_91.Name = "lab_ans_prs_91"
        Me.lab_ans_prs_91.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_prs_91.TabIndex = 21
        Me.lab_ans_prs_91.Text = "Label9"
        '
        'lab_ans_41
        '
        Me.lab_ans_41.AutoSize = True
        Me.lab_ans_41.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_41.Location = New System.Drawing.Point(3, 251)
        Me.lab_ans_41.Name = "lab_ans_41"
        Me.lab_ans_41.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_41.TabIndex = 20
        Me.lab_ans_41.Text = "Label4"
        '
        'lab_ans_31
        '
        Me.lab_ans_31.AutoSize = True
        Me.lab_ans_31.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_31.Location = New System.Drawing.Point(3, 205)
        Me.lab_ans_31.Name = "lab_ans_31"
        Me.lab_ans_31.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_31.TabIndex = 19
        Me.lab_ans_31.Text = "Label3"
        '
        'lab_ans_prs_81
        '
        Me.lab_ans_prs_81.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_81.AutoSize = True
        Me.lab_ans_prs_81.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_81.Location = New System.Drawing.Point(32437, 161)
        Me.lab_ans_prs_81.Name = "lab_ans_prs_81"
        Me.lab_ans_prs_81.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_prs_81.TabIndex = 18
        Me.lab_ans_prs_81.Text = "Label8"
        '
        'lab_ans_21
        '
        Me.lab_ans_21.AutoSize = True
        Me.lab_ans_21.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_21.Location = New System.Drawing.Point(3, 151)
        Me.lab_ans_21.Name = "lab_ans_21"
        Me.lab_ans_21.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_21.TabIndex = 17
        Me.lab_ans_21.Text = "Label2"
        '
        'lab_ans_prs_71
        '
        Me.lab_ans_prs_71.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lab_ans_prs_71.AutoSize = True
        Me.lab_ans_prs_71.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_prs_71.Location = New System.Drawing.Point(32437, 110)
        Me.lab_ans_prs_71.Name = "lab_ans_prs_71"
        Me.lab_ans_prs_71.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_prs_71.TabIndex = 16
        Me.lab_ans_prs_71.Text = "Label7"
        '
        'lab_ans_11
        '
        Me.lab_ans_11.AutoSize = True
        Me.lab_ans_11.BackColor = System.Drawing.SystemColors.Window
        Me.lab_ans_11.Location = New System.Drawing.Point(3, 99)
        Me.lab_ans_11.Name = "lab_ans_11"
        Me.lab_ans_11.Size = New System.Drawing.Size(57, 20)
        Me.lab_ans_11.TabIndex = 15
        Me.lab_ans_11.Text = "Label1"
        '
        'lab_solution1
        '
        Me.lab_solution1.AutoSize = True
        Me.lab_solution1.BackColor = System.Drawing.SystemColors.Window
        Me.lab_solution1.Location = New System.Drawing.Point(3, 41)
        Me.lab_solution1.Name = "lab_solution1"
        Me.lab_solution1.Size = New System.Drawing.Size(57, 20)
        Me.lab_solution1.TabIndex = 14
        Me.lab_solution1.Text = "Label1"
        '
        'rtxt_instr
        '
        Me.rtxt_instr.BackColor = System.Drawing.SystemColors.Window
        Me.rtxt_instr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtxt_instr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtxt_instr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxt_instr.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxt_instr.Location = New System.Drawing.Point(0, 0)
        Me.rtxt_instr.Name = "rtxt_instr"
        Me.rtxt_instr.Size = New System.Drawing.Size(530, 105)
        Me.rtxt_instr.TabIndex = 25
        Me.rtxt_instr.Text = ""
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteCustomSource.AddRange(New String() {"#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        Me.ComboBox2.Items.AddRange(New Object() {"#12378654", "9876y3423", "testing", "ok", "next item", "good", "234rthok", "GOOD", "9876PO09I", "OKTOGO", "FORGET IT", "NO GOD", "653345ERERFDFGGHH", "NOGOD23", "987612##$", "&HJKGR123455", "IUJ##CHLOR", "YH#$12GH", "908765342", "AMMONUIM", "STRUCTURE", "PLASTIC1234", "ADMSDF123", "##FGHTRE$$", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        Me.ComboBox2.Location = New System.Drawing.Point(778, 129)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(83, 28)
        Me.ComboBox2.TabIndex = 44
        Me.ComboBox2.Text = "ComboBox2"
        Me.ComboBox2.Visible = False
        '
        'cmbdatalist
        '
        Me.cmbdatalist.Enabled = False
        Me.cmbdatalist.Items.AddRange(New Object() {"xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        Me.cmbdatalist.Location = New System.Drawing.Point(794, 91)
        Me.cmbdatalist.Name = "cmbdatalist"
        Me.cmbdatalist.Size = New System.Drawing.Size(88, 28)
        Me.cmbdatalist.TabIndex = 49
        Me.cmbdatalist.Text = "datalist"
        Me.cmbdatalist.Visible = False
        '
        'Processapps
        '
        Me.Processapps.StartInfo.Domain = ""
        Me.Processapps.StartInfo.LoadUserProfile = False
        Me.Processapps.StartInfo.Password = Nothing
        Me.Processapps.StartInfo.StandardErrorEncoding = Nothing
        Me.Processapps.StartInfo.StandardOutputEncoding = Nothing
        Me.Processapps.StartInfo.UserName = ""
        Me.Processapps.SynchronizingObject = Me
        '
        'Processhelp
        '
        Me.Processhelp.StartInfo.Domain = ""
        Me.Processhelp.StartInfo.LoadUserProfile = False
        Me.Processhelp.StartInfo.Password = Nothing
        Me.Processhelp.StartInfo.StandardErrorEncoding = Nothing
        Me.Processhelp.StartInfo.StandardOutputEncoding = Nothing
        Me.Processhelp.StartInfo.UserName = ""
        Me.Processhelp.SynchronizingObject = Me
        '
        'tabmain
        '
        Me.tabmain.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tabmain.Controls.Add(Me.Tabunits)
        Me.tabmain.Controls.Add(Me.Tabequations)
        Me.tabmain.Controls.Add(Me.tabperiodic)
        Me.tabmain.Controls.Add(Me.tabmediaweb)
        Me.tabmain.Controls.Add(Me.TabWebPage)
        Me.tabmain.Controls.Add(Me.tabprosim)
        Me.tabmain.Controls.Add(Me.tabchemdesigner)
        Me.tabmain.Controls.Add(Me.TabPgraphs)
        Me.tabmain.Controls.Add(Me.Tabnutrition)
        Me.tabmain.Controls.Add(Me.Tabenumbers)
        Me.tabmain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabmain.Location = New System.Drawing.Point(0, 0)
        Me.tabmain.Name = "tabmain"
        Me.tabmain.SelectedIndex = 0
        Me.tabmain.ShowToolTips = True
        Me.tabmain.Size = New System.Drawing.Size(1295, 598)
        Me.tabmain.TabIndex = 55
        '
        'Tabunits
        '
        Me.Tabunits.AutoScroll = True
        Me.Tabunits.Controls.Add(Me.pan_datafiles)
        Me.Tabunits.Controls.Add(Me.impan)
        Me.Tabunits.Controls.Add(Me.GroupBox2)
        Me.Tabunits.Controls.Add(Me.grpbox_chemical)
        Me.Tabunits.Controls.Add(Me.GroupBox3)
        Me.Tabunits.Controls.Add(Me.panel_unit)
        Me.Tabunits.Location = New System.Drawing.Point(4, 32)
        Me.Tabunits.Name = "Tabunits"
        Me.Tabunits.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabunits.Size = New System.Drawing.Size(1287, 562)
        Me.Tabunits.TabIndex = 0
        Me.Tabunits.Text = "Main Functions"
        Me.Tabunits.ToolTipText = "Allows Units Conversions between various predefined Unitss."
        Me.Tabunits.UseVisualStyleBackColor = True
        '
        'pan_datafiles
        '
        Me.pan_datafiles.AutoScroll = True
        Me.pan_datafiles.Controls.Add(Me.SplitContainer6)
        Me.pan_datafiles.Location = New System.Drawing.Point(1581, 193)
        Me.pan_datafiles.Name = "pan_datafiles"
        Me.pan_datafiles.Size = New System.Drawing.Size(105, 165)
        Me.pan_datafiles.TabIndex = 55
        Me.pan_datafiles.Visible = False
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.grpdatagrid)
        Me.SplitContainer6.Panel1.Controls.Add(Me.lbFileDescription)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.DataGridViewData)
        Me.SplitContainer6.Size = New System.Drawing.Size(105, 165)
        Me.SplitContainer6.SplitterDistance = 36
        Me.SplitContainer6.TabIndex = 56
        '
        'grpdatagrid
        '
        Me.grpdatagrid.Controls.Add(Me.Label97)
        Me.grpdatagrid.Controls.Add(Me.Label86)
        Me.grpdatagrid.Controls.Add(Me.btnDataGrid)
        Me.grpdatagrid.Controls.Add(Me.numColumns)
        Me.grpdatagrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpdatagrid.Location = New System.Drawing.Point(0, 0)
        Me.grpdatagrid.Name = "grpdatagrid"
        Me.grpdatagrid.Size = New System.Drawing.Size(105, 99)
        Me.grpdatagrid.TabIndex = 54
        Me.grpdatagrid.TabStop = False
        Me.grpdatagrid.Text = "Dimensions of New DataGrid"
        Me.grpdatagrid.Visible = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(739, 23)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(325, 20)
        Me.Label97.TabIndex = 4
        Me.Label97.Text = "Note : The first row is the column header row."
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 34)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(160, 20)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "Enter No. of Columns"
        '
        'btnDataGrid
        '
        Me.btnDataGrid.Location = New System.Drawing.Point(507, 23)
        Me.btnDataGrid.Name = "btnDataGrid"
        Me.btnDataGrid.Size = New System.Drawing.Size(184, 43)
        Me.btnDataGrid.TabIndex = 2
        Me.btnDataGrid.Text = "Apply"
        Me.btnDataGrid.UseVisualStyleBackColor = True
        '
        'numColumns
        '
        Me.numColumns.Location = New System.Drawing.Point(270, 32)
        Me.numColumns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numColumns.Name = "numColumns"
        Me.numColumns.Size = New System.Drawing.Size(74, 26)
        Me.numColumns.TabIndex = 0
        Me.numColumns.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbFileDescription
        '
        Me.lbFileDescription.AutoSize = True
        Me.lbFileDescription.Location = New System.Drawing.Point(6, 77)
        Me.lbFileDescription.Name = "lbFileDescription"
        Me.lbFileDescription.Size = New System.Drawing.Size(75, 20)
        Me.lbFileDescription.TabIndex = 55
        Me.lbFileDescription.Text = "Label100"
        Me.lbFileDescription.Visible = False
        '
        'DataGridViewData
        '
        Me.DataGridViewData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2})
        Me.DataGridViewData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewData.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewData.Name = "DataGridViewData"
        Me.DataGridViewData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridViewData.RowTemplate.Height = 24
        Me.DataGridViewData.Size = New System.Drawing.Size(105, 125)
        Me.DataGridViewData.TabIndex = 53
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'impan
        '
        Me.impan.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.impan.AutoScroll = True
        Me.impan.Controls.Add(Me.pb1)
        Me.impan.Location = New System.Drawing.Point(1654, 525)
        Me.impan.Name = "impan"
        Me.impan.Size = New System.Drawing.Size(55, 124)
        Me.impan.TabIndex = 46
        Me.impan.Visible = False
        '
        'pb1
        '
        Me.pb1.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.pb1.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.pb1.Location = New System.Drawing.Point(21, 28)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(1089, 633)
        Me.pb1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb1.TabIndex = 0
        Me.pb1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.Panel1_grpbx2)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(64, 312)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Group_box_2"
        Me.GroupBox2.Visible = False
        '
        'Panel1_grpbx2
        '
        Me.Panel1_grpbx2.AutoScroll = True
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_8)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_6)
        Me.Panel1_grpbx2.Controls.Add(Me.Label106)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_5)
        Me.Panel1_grpbx2.Controls.Add(Me.lbinstru_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_13)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_7)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc5)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_3)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_21)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_2)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_17)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_1)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_7)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_6)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_12)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_5)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc4)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_11)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_3)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_2)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_10)
        Me.Panel1_grpbx2.Controls.Add(Me.btn_chem_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc3)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_20)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_19)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc2)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_18)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_16)
        Me.Panel1_grpbx2.Controls.Add(Me.lbc1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_15)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_14)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_3)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_9)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_4)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_ans_8)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_2)
        Me.Panel1_grpbx2.Controls.Add(Me.txt_chem_3)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_1)
        Me.Panel1_grpbx2.Controls.Add(Me.lab_chem_name_2)
        Me.Panel1_grpbx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1_grpbx2.Location = New System.Drawing.Point(3, 22)
        Me.Panel1_grpbx2.Name = "Panel1_grpbx2"
        Me.Panel1_grpbx2.Size = New System.Drawing.Size(58, 287)
        Me.Panel1_grpbx2.TabIndex = 97
        '
        'btn_chem_8
        '
        Me.btn_chem_8.ForeColor = System.Drawing.Color.Red
        Me.btn_chem_8.Location = New System.Drawing.Point(1000, 124)
        Me.btn_chem_8.Name = "btn_chem_8"
        Me.btn_chem_8.Size = New System.Drawing.Size(117, 40)
        Me.btn_chem_8.TabIndex = 49
        Me.btn_chem_8.Text = "&Calculate"
        Me.btn_chem_8.Visible = False
        '
        'lab_chem_ans_6
        '
        Me.lab_chem_ans_6.Location = New System.Drawing.Point(163, 294)
        Me.lab_chem_ans_6.Name = "lab_chem_ans_6"
        Me.lab_chem_ans_6.Size = New System.Drawing.Size(64, 29)
        Me.lab_chem_ans_6.TabIndex = 60
        Me.lab_chem_ans_6.Text = "0"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.SystemColors.Window
        Me.Label106.ForeColor = System.Drawing.Color.Red
        Me.Label106.Location = New System.Drawing.Point(472, 162)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(133, 25)
        Me.Label106.TabIndex = 96
        Me.Label106.Text = "Results :"
        '
        'lab_chem_ans_5
        '
        Me.lab_chem_ans_5.Location = New System.Drawing.Point(163, 241)
        Me.lab_chem_ans_5.Name = "lab_chem_ans_5"
        Me.lab_chem_ans_5.Size = New System.Drawing.Size(64, 29)
        Me.lab_chem_ans_5.TabIndex = 59
        Me.lab_chem_ans_5.Text = "0"
        '
        'lbinstru_1
        '
        Me.lbinstru_1.AutoEllipsis = True
        Me.lbinstru_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinstru_1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbinstru_1.Location = New System.Drawing.Point(472, 320)
        Me.lbinstru_1.Name = "lbinstru_1"
        Me.lbinstru_1.Size = New System.Drawing.Size(677, 199)
        Me.lbinstru_1.TabIndex = 79
        Me.lbinstru_1.Text = "Label11"
        '
        'lab_chem_ans_4
        '
        Me.lab_chem_ans_4.Location = New System.Drawing.Point(160, 189)
        Me.lab_chem_ans_4.Name = "lab_chem_ans_4"
        Me.lab_chem_ans_4.Size = New System.Drawing.Size(64, 29)
        Me.lab_chem_ans_4.TabIndex = 58
        Me.lab_chem_ans_4.Text = "0"
        '
        'lab_chem_ans_13
        '
        Me.lab_chem_ans_13.Location = New System.Drawing.Point(235, 294)
        Me.lab_chem_ans_13.Name = "lab_chem_ans_13"
        Me.lab_chem_ans_13.Size = New System.Drawing.Size(82, 29)
        Me.lab_chem_ans_13.TabIndex = 74
        Me.lab_chem_ans_13.Text = "0"
        '
        'lab_chem_ans_7
        '
        Me.lab_chem_ans_7.Location = New System.Drawing.Point(160, 349)
        Me.lab_chem_ans_7.Name = "lab_chem_ans_7"
        Me.lab_chem_ans_7.Size = New System.Drawing.Size(64, 30)
        Me.lab_chem_ans_7.TabIndex = 55
        Me.lab_chem_ans_7.Text = "0"
        '
        'lbc5
        '
        Me.lbc5.AutoSize = True
        Me.lbc5.BackColor = System.Drawing.SystemColors.Window
        Me.lbc5.Location = New System.Drawing.Point(19, 425)
        Me.lbc5.Name = "lbc5"
        Me.lbc5.Size = New System.Drawing.Size(57, 20)
        Me.lbc5.TabIndex = 90
        Me.lbc5.Text = "Label5"
        '
        'lab_chem_ans_3
        '
        Me.lab_chem_ans_3.Location = New System.Drawing.Point(160, 133)
        Me.lab_chem_ans_3.Name = "lab_chem_ans_3"
        Me.lab_chem_ans_3.Size = New System.Drawing.Size(64, 29)
        Me.lab_chem_ans_3.TabIndex = 54
        Me.lab_chem_ans_3.Text = "0"
        '
        'lab_chem_ans_21
        '
        Me.lab_chem_ans_21.Location = New System.Drawing.Point(323, 346)
        Me.lab_chem_ans_21.Name = "lab_chem_ans_21"
        Me.lab_chem_ans_21.Size = New System.Drawing.Size(111, 30)
        Me.lab_chem_ans_21.TabIndex = 73
        Me.lab_chem_ans_21.Text = "0"
        '
        'lab_chem_ans_2
        '
        Me.lab_chem_ans_2.Location = New System.Drawing.Point(160, 72)
        Me.lab_chem_ans_2.Name = "lab_chem_ans_2"
        Me.lab_chem_ans_2.Size = New System.Drawing.Size(64, 30)
        Me.lab_chem_ans_2.TabIndex = 53
        Me.lab_chem_ans_2.Text = "0"
        '
        'lab_chem_ans_17
        '
        Me.lab_chem_ans_17.Location = New System.Drawing.Point(323, 133)
        Me.lab_chem_ans_17.Name = "lab_chem_ans_17"
        Me.lab_chem_ans_17.Size = New System.Drawing.Size(112, 29)
        Me.lab_chem_ans_17.TabIndex = 72
        Me.lab_chem_ans_17.Text = "0"
        '
        'lab_chem_ans_1
        '
        Me.lab_chem_ans_1.Location = New System.Drawing.Point(162, 16)
        Me.lab_chem_ans_1.Name = "lab_chem_ans_1"
        Me.lab_chem_ans_1.Size = New System.Drawing.Size(64, 29)
        Me.lab_chem_ans_1.TabIndex = 52
        Me.lab_chem_ans_1.Text = "0"
        '
        'btn_chem_7
        '
        Me.btn_chem_7.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_7.Location = New System.Drawing.Point(3, 332)
        Me.btn_chem_7.Name = "btn_chem_7"
        Me.btn_chem_7.Size = New System.Drawing.Size(155, 52)
        Me.btn_chem_7.TabIndex = 48
        Me.btn_chem_7.Text = "&Miscell."
        '
        'btn_chem_6
        '
        Me.btn_chem_6.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_6.Location = New System.Drawing.Point(3, 276)
        Me.btn_chem_6.Name = "btn_chem_6"
        Me.btn_chem_6.Size = New System.Drawing.Size(155, 51)
        Me.btn_chem_6.TabIndex = 47
        Me.btn_chem_6.Text = "&Sulphur"
        '
        'lab_chem_ans_12
        '
        Me.lab_chem_ans_12.Location = New System.Drawing.Point(235, 243)
        Me.lab_chem_ans_12.Name = "lab_chem_ans_12"
        Me.lab_chem_ans_12.Size = New System.Drawing.Size(82, 27)
        Me.lab_chem_ans_12.TabIndex = 71
        Me.lab_chem_ans_12.Text = "0"
        '
        'btn_chem_5
        '
        Me.btn_chem_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_5.Location = New System.Drawing.Point(3, 224)
        Me.btn_chem_5.Name = "btn_chem_5"
        Me.btn_chem_5.Size = New System.Drawing.Size(155, 49)
        Me.btn_chem_5.TabIndex = 46
        Me.btn_chem_5.Text = "n&Itrogen"
        '
        'lbc4
        '
        Me.lbc4.AutoSize = True
        Me.lbc4.BackColor = System.Drawing.SystemColors.Window
        Me.lbc4.Location = New System.Drawing.Point(19, 392)
        Me.lbc4.Name = "lbc4"
        Me.lbc4.Size = New System.Drawing.Size(57, 20)
        Me.lbc4.TabIndex = 87
        Me.lbc4.Text = "Label4"
        '
        'btn_chem_4
        '
        Me.btn_chem_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_4.Location = New System.Drawing.Point(3, 168)
        Me.btn_chem_4.Name = "btn_chem_4"
        Me.btn_chem_4.Size = New System.Drawing.Size(155, 51)
        Me.btn_chem_4.TabIndex = 45
        Me.btn_chem_4.Text = "&Oxygen"
        '
        'lab_chem_ans_11
        '
        Me.lab_chem_ans_11.Location = New System.Drawing.Point(234, 190)
        Me.lab_chem_ans_11.Name = "lab_chem_ans_11"
        Me.lab_chem_ans_11.Size = New System.Drawing.Size(83, 29)
        Me.lab_chem_ans_11.TabIndex = 70
        Me.lab_chem_ans_11.Text = "0"
        '
        'btn_chem_3
        '
        Me.btn_chem_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_3.Location = New System.Drawing.Point(3, 114)
        Me.btn_chem_3.Name = "btn_chem_3"
        Me.btn_chem_3.Size = New System.Drawing.Size(155, 53)
        Me.btn_chem_3.TabIndex = 44
        Me.btn_chem_3.Text = "&Halogen"
        '
        'btn_chem_2
        '
        Me.btn_chem_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_2.Location = New System.Drawing.Point(3, 61)
        Me.btn_chem_2.Name = "btn_chem_2"
        Me.btn_chem_2.Size = New System.Drawing.Size(155, 50)
        Me.btn_chem_2.TabIndex = 43
        Me.btn_chem_2.Text = "&Ring "
        '
        'lab_chem_ans_10
        '
        Me.lab_chem_ans_10.Location = New System.Drawing.Point(234, 134)
        Me.lab_chem_ans_10.Name = "lab_chem_ans_10"
        Me.lab_chem_ans_10.Size = New System.Drawing.Size(83, 30)
        Me.lab_chem_ans_10.TabIndex = 69
        Me.lab_chem_ans_10.Text = "0"
        '
        'btn_chem_1
        '
        Me.btn_chem_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_chem_1.Location = New System.Drawing.Point(3, 9)
        Me.btn_chem_1.Name = "btn_chem_1"
        Me.btn_chem_1.Size = New System.Drawing.Size(155, 52)
        Me.btn_chem_1.TabIndex = 42
        Me.btn_chem_1.Text = "&Non-ring"
        '
        'lbc3
        '
        Me.lbc3.AutoSize = True
        Me.lbc3.BackColor = System.Drawing.SystemColors.Window
        Me.lbc3.Location = New System.Drawing.Point(472, 275)
        Me.lbc3.Name = "lbc3"
        Me.lbc3.Size = New System.Drawing.Size(57, 20)
        Me.lbc3.TabIndex = 86
        Me.lbc3.Text = "Label3"
        '
        'lab_chem_ans_20
        '
        Me.lab_chem_ans_20.Location = New System.Drawing.Point(323, 294)
        Me.lab_chem_ans_20.Name = "lab_chem_ans_20"
        Me.lab_chem_ans_20.Size = New System.Drawing.Size(111, 29)
        Me.lab_chem_ans_20.TabIndex = 68
        Me.lab_chem_ans_20.Text = "0"
        '
        'lab_chem_ans_19
        '
        Me.lab_chem_ans_19.Location = New System.Drawing.Point(323, 241)
        Me.lab_chem_ans_19.Name = "lab_chem_ans_19"
        Me.lab_chem_ans_19.Size = New System.Drawing.Size(112, 29)
        Me.lab_chem_ans_19.TabIndex = 67
        Me.lab_chem_ans_19.Text = "0"
        '
        'lbc2
        '
        Me.lbc2.AutoSize = True
        Me.lbc2.BackColor = System.Drawing.SystemColors.Window
        Me.lbc2.Location = New System.Drawing.Point(472, 237)
        Me.lbc2.Name = "lbc2"
        Me.lbc2.Size = New System.Drawing.Size(57, 20)
        Me.lbc2.TabIndex = 84
        Me.lbc2.Text = "Label2"
        '
        'lab_chem_ans_18
        '
        Me.lab_chem_ans_18.Location = New System.Drawing.Point(323, 189)
        Me.lab_chem_ans_18.Name = "lab_chem_ans_18"
        Me.lab_chem_ans_18.Size = New System.Drawing.Size(112, 29)
        Me.lab_chem_ans_18.TabIndex = 66
        Me.lab_chem_ans_18.Text = "0"
        '
        'lab_chem_ans_16
        '
        Me.lab_chem_ans_16.Location = New System.Drawing.Point(323, 72)
        Me.lab_chem_ans_16.Name = "lab_chem_ans_16"
        Me.lab_chem_ans_16.Size = New System.Drawing.Size(111, 29)
        Me.lab_chem_ans_16.TabIndex = 65
        Me.lab_chem_ans_16.Text = "0"
        '
        'lbc1
        '
        Me.lbc1.AutoSize = True
        Me.lbc1.BackColor = System.Drawing.SystemColors.Window
        Me.lbc1.Location = New System.Drawing.Point(472, 197)
        Me.lbc1.Name = "lbc1"
        Me.lbc1.Size = New System.Drawing.Size(57, 20)
        Me.lbc1.TabIndex = 82
        Me.lbc1.Text = "Label1"
        '
        'lab_chem_ans_15
        '
        Me.lab_chem_ans_15.Location = New System.Drawing.Point(323, 16)
        Me.lab_chem_ans_15.Name = "lab_chem_ans_15"
        Me.lab_chem_ans_15.Size = New System.Drawing.Size(111, 29)
        Me.lab_chem_ans_15.TabIndex = 64
        Me.lab_chem_ans_15.Text = "0"
        '
        'lab_chem_ans_14
        '
        Me.lab_chem_ans_14.Location = New System.Drawing.Point(232, 349)
        Me.lab_chem_ans_14.Name = "lab_chem_ans_14"
        Me.lab_chem_ans_14.Size = New System.Drawing.Size(83, 30)
        Me.lab_chem_ans_14.TabIndex = 63
        Me.lab_chem_ans_14.Text = "0"
        '
        'lab_chem_name_4
        '
        Me.lab_chem_name_4.Location = New System.Drawing.Point(472, 124)
        Me.lab_chem_name_4.Name = "lab_chem_name_4"
        Me.lab_chem_name_4.Size = New System.Drawing.Size(362, 29)
        Me.lab_chem_name_4.TabIndex = 78
        Me.lab_chem_name_4.Text = "Label8"
        '
        'lab_chem_name_3
        '
        Me.lab_chem_name_3.Location = New System.Drawing.Point(472, 89)
        Me.lab_chem_name_3.Name = "lab_chem_name_3"
        Me.lab_chem_name_3.Size = New System.Drawing.Size(365, 29)
        Me.lab_chem_name_3.TabIndex = 77
        Me.lab_chem_name_3.Text = "Label7"
        '
        'txt_chem_1
        '
        Me.txt_chem_1.Location = New System.Drawing.Point(909, 19)
        Me.txt_chem_1.Name = "txt_chem_1"
        Me.txt_chem_1.Size = New System.Drawing.Size(78, 26)
        Me.txt_chem_1.TabIndex = 50
        '
        'lab_chem_ans_9
        '
        Me.lab_chem_ans_9.Location = New System.Drawing.Point(232, 72)
        Me.lab_chem_ans_9.Name = "lab_chem_ans_9"
        Me.lab_chem_ans_9.Size = New System.Drawing.Size(83, 29)
        Me.lab_chem_ans_9.TabIndex = 57
        Me.lab_chem_ans_9.Text = "0"
        '
        'txt_chem_4
        '
        Me.txt_chem_4.Location = New System.Drawing.Point(909, 129)
        Me.txt_chem_4.Name = "txt_chem_4"
        Me.txt_chem_4.Size = New System.Drawing.Size(78, 26)
        Me.txt_chem_4.TabIndex = 76
        '
        'lab_chem_ans_8
        '
        Me.lab_chem_ans_8.Location = New System.Drawing.Point(232, 19)
        Me.lab_chem_ans_8.Name = "lab_chem_ans_8"
        Me.lab_chem_ans_8.Size = New System.Drawing.Size(83, 29)
        Me.lab_chem_ans_8.TabIndex = 56
        Me.lab_chem_ans_8.Text = "0"
        '
        'txt_chem_2
        '
        Me.txt_chem_2.Location = New System.Drawing.Point(909, 54)
        Me.txt_chem_2.Name = "txt_chem_2"
        Me.txt_chem_2.Size = New System.Drawing.Size(78, 26)
        Me.txt_chem_2.TabIndex = 51
        '
        'txt_chem_3
        '
        Me.txt_chem_3.Location = New System.Drawing.Point(909, 94)
        Me.txt_chem_3.Name = "txt_chem_3"
        Me.txt_chem_3.Size = New System.Drawing.Size(78, 26)
        Me.txt_chem_3.TabIndex = 75
        '
        'lab_chem_name_1
        '
        Me.lab_chem_name_1.Location = New System.Drawing.Point(472, 13)
        Me.lab_chem_name_1.Name = "lab_chem_name_1"
        Me.lab_chem_name_1.Size = New System.Drawing.Size(370, 29)
        Me.lab_chem_name_1.TabIndex = 61
        Me.lab_chem_name_1.Text = "Label7"
        '
        'lab_chem_name_2
        '
        Me.lab_chem_name_2.Location = New System.Drawing.Point(472, 51)
        Me.lab_chem_name_2.Name = "lab_chem_name_2"
        Me.lab_chem_name_2.Size = New System.Drawing.Size(368, 29)
        Me.lab_chem_name_2.TabIndex = 62
        Me.lab_chem_name_2.Text = "Label8"
        '
        'grpbox_chemical
        '
        Me.grpbox_chemical.BackColor = System.Drawing.SystemColors.Window
        Me.grpbox_chemical.Controls.Add(Me.Panel1)
        Me.grpbox_chemical.Location = New System.Drawing.Point(1544, 365)
        Me.grpbox_chemical.Name = "grpbox_chemical"
        Me.grpbox_chemical.Size = New System.Drawing.Size(150, 87)
        Me.grpbox_chemical.TabIndex = 33
        Me.grpbox_chemical.TabStop = False
        Me.grpbox_chemical.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.btn_apply)
        Me.Panel1.Controls.Add(Me.vptemp)
        Me.Panel1.Controls.Add(Me.ptemp)
        Me.Panel1.Controls.Add(Me.cname)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.chem_lab_9)
        Me.Panel1.Controls.Add(Me.chem_lab_10)
        Me.Panel1.Controls.Add(Me.chem_lab_11)
        Me.Panel1.Controls.Add(Me.chem_lab_12)
        Me.Panel1.Controls.Add(Me.chem_lab_13)
        Me.Panel1.Controls.Add(Me.chem_lab_14)
        Me.Panel1.Controls.Add(Me.chem_lab_15)
        Me.Panel1.Controls.Add(Me.chem_lab_5)
        Me.Panel1.Controls.Add(Me.chem_lab_6)
        Me.Panel1.Controls.Add(Me.chem_lab_7)
        Me.Panel1.Controls.Add(Me.chem_lab_8)
        Me.Panel1.Controls.Add(Me.chem_lab_3)
        Me.Panel1.Controls.Add(Me.chem_lab_4)
        Me.Panel1.Controls.Add(Me.chem_lab_2)
        Me.Panel1.Controls.Add(Me.chem_lab_1)
        Me.Panel1.Controls.Add(Me.chem_lab_name)
        Me.Panel1.Controls.Add(Me.Combox_dataload)
        Me.Panel1.Controls.Add(Me.chem_lab_16)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(144, 62)
        Me.Panel1.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(718, 403)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(583, 82)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Adjust Temp. to recalculate Heat. Capacity & Viscosity.Auto calculate on number ch" & _
            "ange.Note viscosity temperature range."
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Location = New System.Drawing.Point(720, 536)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(475, 34)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "VP Temp. (between min & max values above) (K) "
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(722, 494)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(228, 42)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "Heat Temp. (K)"
        '
        'btn_apply
        '
        Me.btn_apply.ForeColor = System.Drawing.Color.Red
        Me.btn_apply.Location = New System.Drawing.Point(1211, 16)
        Me.btn_apply.Name = "btn_apply"
        Me.btn_apply.Size = New System.Drawing.Size(40, 40)
        Me.btn_apply.TabIndex = 89
        Me.btn_apply.Text = "&Apply"
        Me.btn_apply.Visible = False
        '
        'vptemp
        '
        Me.vptemp.Location = New System.Drawing.Point(1203, 533)
        Me.vptemp.Name = "vptemp"
        Me.vptemp.Size = New System.Drawing.Size(72, 26)
        Me.vptemp.TabIndex = 88
        '
        'ptemp
        '
        Me.ptemp.Location = New System.Drawing.Point(1011, 498)
        Me.ptemp.Name = "ptemp"
        Me.ptemp.Size = New System.Drawing.Size(74, 26)
        Me.ptemp.TabIndex = 87
        Me.ptemp.Text = "298"
        '
        'cname
        '
        Me.cname.ForeColor = System.Drawing.Color.MediumBlue
        Me.cname.Location = New System.Drawing.Point(13, 61)
        Me.cname.Name = "cname"
        Me.cname.Size = New System.Drawing.Size(464, 22)
        Me.cname.TabIndex = 86
        Me.cname.Text = "Label8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1206, 367)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 20)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Label7"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(1206, 320)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 20)
        Me.Label23.TabIndex = 83
        Me.Label23.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label24.Location = New System.Drawing.Point(1206, 265)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 20)
        Me.Label24.TabIndex = 82
        Me.Label24.Text = "Label24"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(1206, 210)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 20)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(1206, 162)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 20)
        Me.Label26.TabIndex = 80
        Me.Label26.Text = "Label26"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(1206, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 20)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "Label27"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(499, 571)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(650, 31)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "Label28"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(499, 509)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 20)
        Me.Label29.TabIndex = 77
        Me.Label29.Text = "Label29"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(499, 455)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 20)
        Me.Label30.TabIndex = 76
        Me.Label30.Text = "Label30"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(499, 403)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(66, 20)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "Label31"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(499, 355)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 20)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "Label32"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(499, 301)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(66, 20)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "Label33"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(499, 248)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(66, 20)
        Me.Label34.TabIndex = 72
        Me.Label34.Text = "Label34"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
    End Sub

End Class
