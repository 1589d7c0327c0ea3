Partial Class MainForm

    Private Sub InitializeComponentPart10()

        Label83.Size = New System.Drawing.Size(54, 23)
        Label83.TabIndex = 310
        '
        'Label84
        '
        Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label84.Cursor = System.Windows.Forms.Cursors.Default
        Label84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Label84.Location = New System.Drawing.Point(434, 155)
        Label84.Name = "Label84"
        Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label84.Size = New System.Drawing.Size(54, 23)
        Label84.TabIndex = 309
        '
        'Line15
        '
        Line15.BackColor = System.Drawing.SystemColors.WindowText
        Line15.Location = New System.Drawing.Point(627, 332)
        Line15.Name = "Line15"
        Line15.Size = New System.Drawing.Size(2, 13)
        Line15.TabIndex = 317
        '
        'Label85
        '
        Label85.BackColor = System.Drawing.SystemColors.Window
        Label85.Cursor = System.Windows.Forms.Cursors.Default
        Label85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Label85.Location = New System.Drawing.Point(757, 300)
        Label85.Name = "Label85"
        Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label85.Size = New System.Drawing.Size(41, 26)
        Label85.TabIndex = 308
        Label85.Text = "IIB"
        '
        'Label87
        '
        Label87.BackColor = System.Drawing.SystemColors.Window
        Label87.Cursor = System.Windows.Forms.Cursors.Default
        Label87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Label87.Location = New System.Drawing.Point(710, 300)
        Label87.Name = "Label87"
        Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label87.Size = New System.Drawing.Size(42, 26)
        Label87.TabIndex = 307
        Label87.Text = "IB"
        '
        'Label88
        '
        Label88.BackColor = System.Drawing.SystemColors.Window
        Label88.Cursor = System.Windows.Forms.Cursors.Default
        Label88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Label88.Location = New System.Drawing.Point(602, 308)
        Label88.Name = "Label88"
        Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label88.Size = New System.Drawing.Size(41, 27)
        Label88.TabIndex = 306
        Label88.Text = "VIIIB"
        '
        'Label89
        '
        Label89.BackColor = System.Drawing.SystemColors.Window
        Label89.Cursor = System.Windows.Forms.Cursors.Default
        Label89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Label89.Location = New System.Drawing.Point(477, 308)
        Label89.Name = "Label89"
        Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label89.Size = New System.Drawing.Size(41, 25)
        Label89.TabIndex = 305
        Label89.Text = "VIIB"
        '
        'Label90
        '
        Label90.BackColor = System.Drawing.SystemColors.Window
        Label90.Cursor = System.Windows.Forms.Cursors.Default
        Label90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Label90.Location = New System.Drawing.Point(421, 308)
        Label90.Name = "Label90"
        Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label90.Size = New System.Drawing.Size(41, 25)
        Label90.TabIndex = 304
        Label90.Text = "VIB"
        '
        'Label91
        '
        Label91.BackColor = System.Drawing.SystemColors.Window
        Label91.Cursor = System.Windows.Forms.Cursors.Default
        Label91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Label91.Location = New System.Drawing.Point(365, 308)
        Label91.Name = "Label91"
        Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label91.Size = New System.Drawing.Size(29, 25)
        Label91.TabIndex = 303
        Label91.Text = "VB"
        '
        'Label92
        '
        Label92.BackColor = System.Drawing.SystemColors.Window
        Label92.Cursor = System.Windows.Forms.Cursors.Default
        Label92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Label92.Location = New System.Drawing.Point(309, 308)
        Label92.Name = "Label92"
        Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label92.Size = New System.Drawing.Size(41, 25)
        Label92.TabIndex = 302
        Label92.Text = "IVB"
        '
        'Label93
        '
        Label93.BackColor = System.Drawing.SystemColors.Window
        Label93.Cursor = System.Windows.Forms.Cursors.Default
        Label93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Label93.Location = New System.Drawing.Point(253, 308)
        Label93.Name = "Label93"
        Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label93.Size = New System.Drawing.Size(41, 25)
        Label93.TabIndex = 301
        Label93.Text = "IIIB"
        '
        'Line13
        '
        Line13.BackColor = System.Drawing.SystemColors.WindowText
        Line13.Location = New System.Drawing.Point(674, 278)
        Line13.Name = "Line13"
        Line13.Size = New System.Drawing.Size(102, 1)
        Line13.TabIndex = 319
        '
        'Line12
        '
        Line12.BackColor = System.Drawing.SystemColors.WindowText
        Line12.Location = New System.Drawing.Point(246, 278)
        Line12.Name = "Line12"
        Line12.Size = New System.Drawing.Size(226, 1)
        Line12.TabIndex = 320
        '
        'Line11
        '
        Line11.BackColor = System.Drawing.SystemColors.WindowText
        Line11.Location = New System.Drawing.Point(850, 607)
        Line11.Name = "Line11"
        Line11.Size = New System.Drawing.Size(289, 0)
        Line11.TabIndex = 321
        '
        'Line10
        '
        Line10.BackColor = System.Drawing.SystemColors.WindowText
        Line10.Location = New System.Drawing.Point(302, 607)
        Line10.Name = "Line10"
        Line10.Size = New System.Drawing.Size(240, 0)
        Line10.TabIndex = 322
        '
        'Line9
        '
        Line9.BackColor = System.Drawing.SystemColors.WindowText
        Line9.Location = New System.Drawing.Point(1027, 459)
        Line9.Name = "Line9"
        Line9.Size = New System.Drawing.Size(2, 50)
        Line9.TabIndex = 323
        '
        'Line8
        '
        Line8.BackColor = System.Drawing.SystemColors.WindowText
        Line8.Location = New System.Drawing.Point(973, 459)
        Line8.Name = "Line8"
        Line8.Size = New System.Drawing.Size(54, 1)
        Line8.TabIndex = 324
        '
        'Line7
        '
        Line7.BackColor = System.Drawing.SystemColors.WindowText
        Line7.Location = New System.Drawing.Point(973, 408)
        Line7.Name = "Line7"
        Line7.Size = New System.Drawing.Size(0, 52)
        Line7.TabIndex = 325
        '
        'Line6
        '
        Line6.BackColor = System.Drawing.SystemColors.WindowText
        Line6.Location = New System.Drawing.Point(915, 408)
        Line6.Name = "Line6"
        Line6.Size = New System.Drawing.Size(58, 3)
        Line6.TabIndex = 326
        '
        'Line5
        '
        Line5.BackColor = System.Drawing.SystemColors.WindowText
        Line5.Location = New System.Drawing.Point(915, 358)
        Line5.Name = "Line5"
        Line5.Size = New System.Drawing.Size(2, 53)
        Line5.TabIndex = 327
        '
        'Line4
        '
        Line4.BackColor = System.Drawing.SystemColors.WindowText
        Line4.Location = New System.Drawing.Point(861, 358)
        Line4.Name = "Line4"
        Line4.Size = New System.Drawing.Size(54, 2)
        Line4.TabIndex = 328
        '
        'Line3
        '
        Line3.BackColor = System.Drawing.SystemColors.WindowText
        Line3.Location = New System.Drawing.Point(861, 308)
        Line3.Name = "Line3"
        Line3.Size = New System.Drawing.Size(0, 52)
        Line3.TabIndex = 329
        '
        'Label94
        '
        Label94.BackColor = System.Drawing.SystemColors.WindowText
        Label94.Location = New System.Drawing.Point(803, 308)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(58, 0)
        Label94.TabIndex = 330
        '
        'Label95
        '
        Label95.BackColor = System.Drawing.SystemColors.WindowText
        Label95.Location = New System.Drawing.Point(803, 259)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(2, 49)
        Label95.TabIndex = 331
        '
        '_Label121_13
        '
        _Label121_13.BackColor = System.Drawing.SystemColors.Window
        _Label121_13.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_13.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_13.Location = New System.Drawing.Point(995, 152)
        _Label121_13.Name = "_Label121_13"
        _Label121_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_13.Size = New System.Drawing.Size(146, 34)
        _Label121_13.TabIndex = 239
        _Label121_13.Text = "Noble gases"
        '
        '_Label121_12
        '
        _Label121_12.BackColor = System.Drawing.SystemColors.Window
        _Label121_12.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_12.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_12.Location = New System.Drawing.Point(608, 155)
        _Label121_12.Name = "_Label121_12"
        _Label121_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_12.Size = New System.Drawing.Size(149, 35)
        _Label121_12.TabIndex = 228
        _Label121_12.Text = "Metals"
        '
        '_Label121_11
        '
        _Label121_11.BackColor = System.Drawing.SystemColors.Window
        _Label121_11.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_11.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_11.Location = New System.Drawing.Point(29, 678)
        _Label121_11.Name = "_Label121_11"
        _Label121_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_11.Size = New System.Drawing.Size(264, 40)
        _Label121_11.TabIndex = 194
        _Label121_11.Text = "Actinise series"
        '
        '_Label121_10
        '
        _Label121_10.BackColor = System.Drawing.SystemColors.Window
        _Label121_10.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_10.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_10.Location = New System.Drawing.Point(18, 626)
        _Label121_10.Name = "_Label121_10"
        _Label121_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_10.Size = New System.Drawing.Size(275, 42)
        _Label121_10.TabIndex = 195
        _Label121_10.Text = "Lanthanide series"
        '
        '_Label121_9
        '
        _Label121_9.BackColor = System.Drawing.SystemColors.Window
        _Label121_9.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_9.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_9.Location = New System.Drawing.Point(128, 124)
        _Label121_9.Name = "_Label121_9"
        _Label121_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_9.Size = New System.Drawing.Size(166, 43)
        _Label121_9.TabIndex = 202
        _Label121_9.Text = "Alkali metals"
        '
        '_Label121_8
        '
        _Label121_8.BackColor = System.Drawing.SystemColors.Window
        _Label121_8.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_8.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_8.Location = New System.Drawing.Point(526, 592)
        _Label121_8.Name = "_Label121_8"
        _Label121_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_8.Size = New System.Drawing.Size(384, 31)
        _Label121_8.TabIndex = 299
        _Label121_8.Text = "Inner transition metals"
        '
        '_Label121_7
        '
        _Label121_7.BackColor = System.Drawing.SystemColors.Window
        _Label121_7.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_7.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_7.Location = New System.Drawing.Point(475, 266)
        _Label121_7.Name = "_Label121_7"
        _Label121_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_7.Size = New System.Drawing.Size(197, 34)
        _Label121_7.TabIndex = 298
        _Label121_7.Text = "Transition  metals"
        '
        '_Label121_6
        '
        _Label121_6.BackColor = System.Drawing.SystemColors.Window
        _Label121_6.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_6.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_6.Location = New System.Drawing.Point(109, 526)
        _Label121_6.Name = "_Label121_6"
        _Label121_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_6.Size = New System.Drawing.Size(13, 24)
        _Label121_6.TabIndex = 297
        _Label121_6.Text = "7"
        '
        '_Label121_5
        '
        _Label121_5.BackColor = System.Drawing.SystemColors.Window
        _Label121_5.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_5.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_5.Location = New System.Drawing.Point(114, 475)
        _Label121_5.Name = "_Label121_5"
        _Label121_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_5.Size = New System.Drawing.Size(17, 25)
        _Label121_5.TabIndex = 296
        _Label121_5.Text = "6"
        '
        '_Label121_4
        '
        _Label121_4.BackColor = System.Drawing.SystemColors.Window
        _Label121_4.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_4.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_4.Location = New System.Drawing.Point(109, 425)
        _Label121_4.Name = "_Label121_4"
        _Label121_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_4.Size = New System.Drawing.Size(22, 27)
        _Label121_4.TabIndex = 295
        _Label121_4.Text = "5"
        '
        '_Label121_3
        '
        _Label121_3.BackColor = System.Drawing.SystemColors.Window
        _Label121_3.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_3.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_3.Location = New System.Drawing.Point(109, 365)
        _Label121_3.Name = "_Label121_3"
        _Label121_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_3.Size = New System.Drawing.Size(17, 27)
        _Label121_3.TabIndex = 294
        _Label121_3.Text = "4"
        '
        '_Label121_2
        '
        _Label121_2.BackColor = System.Drawing.SystemColors.Window
        _Label121_2.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_2.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_2.Location = New System.Drawing.Point(109, 324)
        _Label121_2.Name = "_Label121_2"
        _Label121_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_2.Size = New System.Drawing.Size(17, 25)
        _Label121_2.TabIndex = 293
        _Label121_2.Text = "3"
        '
        '_Label121_1
        '
        _Label121_1.BackColor = System.Drawing.SystemColors.Window
        _Label121_1.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_1.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_1.Location = New System.Drawing.Point(109, 279)
        _Label121_1.Name = "_Label121_1"
        _Label121_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_1.Size = New System.Drawing.Size(17, 25)
        _Label121_1.TabIndex = 292
        _Label121_1.Text = "2"
        '
        'Label129
        '
        Label129.BackColor = System.Drawing.SystemColors.Window
        Label129.Cursor = System.Windows.Forms.Cursors.Default
        Label129.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Label129.Location = New System.Drawing.Point(1102, 183)
        Label129.Name = "Label129"
        Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label129.Size = New System.Drawing.Size(15, 25)
        Label129.TabIndex = 290
        Label129.Text = "O"
        '
        'Label128
        '
        Label128.BackColor = System.Drawing.SystemColors.Window
        Label128.Cursor = System.Windows.Forms.Cursors.Default
        Label128.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Label128.Location = New System.Drawing.Point(1037, 224)
        Label128.Name = "Label128"
        Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label128.Size = New System.Drawing.Size(41, 26)
        Label128.TabIndex = 289
        Label128.Text = "VIIA"
        '
        'Label127
        '
        Label127.BackColor = System.Drawing.SystemColors.Window
        Label127.Cursor = System.Windows.Forms.Cursors.Default
        Label127.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Label127.Location = New System.Drawing.Point(981, 224)
        Label127.Name = "Label127"
        Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label127.Size = New System.Drawing.Size(41, 26)
        Label127.TabIndex = 288
        Label127.Text = "VIA"
        '
        'Label126
        '
        Label126.BackColor = System.Drawing.SystemColors.Window
        Label126.Cursor = System.Windows.Forms.Cursors.Default
        Label126.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Label126.Location = New System.Drawing.Point(925, 224)
        Label126.Name = "Label126"
        Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label126.Size = New System.Drawing.Size(41, 26)
        Label126.TabIndex = 287
        Label126.Text = "VA"
        '
        'Label125
        '
        Label125.BackColor = System.Drawing.SystemColors.Window
        Label125.Cursor = System.Windows.Forms.Cursors.Default
        Label125.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Label125.Location = New System.Drawing.Point(869, 224)
        Label125.Name = "Label125"
        Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label125.Size = New System.Drawing.Size(41, 26)
        Label125.TabIndex = 286
        Label125.Text = "IVA"
        '
        'Label124
        '
        Label124.BackColor = System.Drawing.SystemColors.Window
        Label124.Cursor = System.Windows.Forms.Cursors.Default
        Label124.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Label124.Location = New System.Drawing.Point(813, 224)
        Label124.Name = "Label124"
        Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label124.Size = New System.Drawing.Size(41, 26)
        Label124.TabIndex = 285
        Label124.Text = "IIIA"
        '
        'Label123
        '
        Label123.BackColor = System.Drawing.SystemColors.Window
        Label123.Cursor = System.Windows.Forms.Cursors.Default
        Label123.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Label123.Location = New System.Drawing.Point(189, 232)
        Label123.Name = "Label123"
        Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label123.Size = New System.Drawing.Size(40, 27)
        Label123.TabIndex = 284
        Label123.Text = "IIA"
        '
        'Label122
        '
        Label122.BackColor = System.Drawing.SystemColors.Window
        Label122.Cursor = System.Windows.Forms.Cursors.Default
        Label122.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Label122.Location = New System.Drawing.Point(146, 183)
        Label122.Name = "Label122"
        Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label122.Size = New System.Drawing.Size(41, 25)
        Label122.TabIndex = 283
        Label122.Text = "IA"
        '
        '_Label121_0
        '
        _Label121_0.BackColor = System.Drawing.SystemColors.Window
        _Label121_0.Cursor = System.Windows.Forms.Cursors.Default
        _Label121_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label121_0.ForeColor = System.Drawing.SystemColors.ControlText
        _Label121_0.Location = New System.Drawing.Point(109, 228)
        _Label121_0.Name = "_Label121_0"
        _Label121_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label121_0.Size = New System.Drawing.Size(16, 25)
        _Label121_0.TabIndex = 282
        _Label121_0.Text = "1"
        '
        'he
        '
        he.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        he.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        he.Cursor = System.Windows.Forms.Cursors.Default
        he.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        he.ForeColor = System.Drawing.SystemColors.ControlText
        he.Location = New System.Drawing.Point(1085, 208)
        he.Name = "he"
        he.RightToLeft = System.Windows.Forms.RightToLeft.No
        he.Size = New System.Drawing.Size(57, 52)
        he.TabIndex = 281
        he.Text = "  2    He"
        he.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'H
        '
        H.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        H.Cursor = System.Windows.Forms.Cursors.Default
        H.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        H.ForeColor = System.Drawing.SystemColors.ControlText
        H.Location = New System.Drawing.Point(131, 216)
        H.Name = "H"
        H.RightToLeft = System.Windows.Forms.RightToLeft.No
        H.Size = New System.Drawing.Size(56, 44)
        H.TabIndex = 280
        H.Text = " 1      H"
        H.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lr
        '
        lr.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        lr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lr.Cursor = System.Windows.Forms.Cursors.Default
        lr.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lr.ForeColor = System.Drawing.SystemColors.ControlText
        lr.Location = New System.Drawing.Point(1082, 671)
        lr.Name = "lr"
        lr.RightToLeft = System.Windows.Forms.RightToLeft.No
        lr.Size = New System.Drawing.Size(57, 52)
        lr.TabIndex = 279
        lr.Text = "103   Lr"
        lr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lu
        '
        lu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        lu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lu.Cursor = System.Windows.Forms.Cursors.Default
        lu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lu.ForeColor = System.Drawing.SystemColors.ControlText
        lu.Location = New System.Drawing.Point(1082, 623)
        lu.Name = "lu"
        lu.RightToLeft = System.Windows.Forms.RightToLeft.No
        lu.Size = New System.Drawing.Size(57, 51)
        lu.TabIndex = 278
        lu.Text = "71    Lu"
        lu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'no
        '
        no.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        no.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        no.Cursor = System.Windows.Forms.Cursors.Default
        no.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        no.ForeColor = System.Drawing.SystemColors.ControlText
        no.Location = New System.Drawing.Point(1027, 671)
        no.Name = "no"
        no.RightToLeft = System.Windows.Forms.RightToLeft.No
        no.Size = New System.Drawing.Size(59, 52)
        no.TabIndex = 277
        no.Text = "102    No"
        no.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'md
        '
        md.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        md.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        md.Cursor = System.Windows.Forms.Cursors.Default
        md.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        md.ForeColor = System.Drawing.SystemColors.ControlText
        md.Location = New System.Drawing.Point(970, 671)
        md.Name = "md"
        md.RightToLeft = System.Windows.Forms.RightToLeft.No
        md.Size = New System.Drawing.Size(59, 52)
        md.TabIndex = 276
        md.Text = "101    Md"
        md.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'yb
        '
        yb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        yb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        yb.Cursor = System.Windows.Forms.Cursors.Default
        yb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        yb.ForeColor = System.Drawing.SystemColors.ControlText
        yb.Location = New System.Drawing.Point(1027, 623)
        yb.Name = "yb"
        yb.RightToLeft = System.Windows.Forms.RightToLeft.No
        yb.Size = New System.Drawing.Size(59, 51)
        yb.TabIndex = 275
        yb.Text = "70     Yb"
        yb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tm
        '
        tm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        tm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        tm.Cursor = System.Windows.Forms.Cursors.Default
        tm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tm.ForeColor = System.Drawing.SystemColors.ControlText
        tm.Location = New System.Drawing.Point(970, 623)
        tm.Name = "tm"
        tm.RightToLeft = System.Windows.Forms.RightToLeft.No
        tm.Size = New System.Drawing.Size(57, 51)
        tm.TabIndex = 274
        tm.Text = "69   Tm"
        tm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ac
        '
        ac.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ac.Cursor = System.Windows.Forms.Cursors.Default
        ac.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ac.ForeColor = System.Drawing.SystemColors.ControlText
        ac.Location = New System.Drawing.Point(301, 671)
        ac.Name = "ac"
        ac.RightToLeft = System.Windows.Forms.RightToLeft.No
        ac.Size = New System.Drawing.Size(57, 52)
        ac.TabIndex = 273
        ac.Text = " 89    Ac"
        ac.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fm
        '
        fm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        fm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        fm.Cursor = System.Windows.Forms.Cursors.Default
        fm.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fm.ForeColor = System.Drawing.SystemColors.ControlText
        fm.Location = New System.Drawing.Point(915, 671)
        fm.Name = "fm"
        fm.RightToLeft = System.Windows.Forms.RightToLeft.No
        fm.Size = New System.Drawing.Size(58, 52)
        fm.TabIndex = 272
        fm.Text = "100    Fm"
        fm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'es1
        '
        es1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        es1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        es1.Cursor = System.Windows.Forms.Cursors.Default
        es1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        es1.ForeColor = System.Drawing.SystemColors.ControlText
        es1.Location = New System.Drawing.Point(859, 671)
        es1.Name = "es1"
        es1.RightToLeft = System.Windows.Forms.RightToLeft.No
        es1.Size = New System.Drawing.Size(58, 52)
        es1.TabIndex = 271
        es1.Text = "99     Es"
        es1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'er
        '
        er.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        er.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        er.Cursor = System.Windows.Forms.Cursors.Default
        er.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        er.ForeColor = System.Drawing.SystemColors.ControlText
        er.Location = New System.Drawing.Point(915, 623)
        er.Name = "er"
        er.RightToLeft = System.Windows.Forms.RightToLeft.No
        er.Size = New System.Drawing.Size(58, 51)
        er.TabIndex = 270
        er.Text = "68     Er"
        er.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ho
        '
        ho.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ho.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ho.Cursor = System.Windows.Forms.Cursors.Default
        ho.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ho.ForeColor = System.Drawing.SystemColors.ControlText
        ho.Location = New System.Drawing.Point(859, 623)
        ho.Name = "ho"
        ho.RightToLeft = System.Windows.Forms.RightToLeft.No
        ho.Size = New System.Drawing.Size(58, 51)
        ho.TabIndex = 269
        ho.Text = "67    Ho"
        ho.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cf
        '
        cf.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        cf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        cf.Cursor = System.Windows.Forms.Cursors.Default
        cf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cf.ForeColor = System.Drawing.SystemColors.ControlText
        cf.Location = New System.Drawing.Point(802, 671)
        cf.Name = "cf"
        cf.RightToLeft = System.Windows.Forms.RightToLeft.No
        cf.Size = New System.Drawing.Size(59, 52)
        cf.TabIndex = 268
        cf.Text = "98   Cf"
        cf.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bk
        '
        bk.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        bk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        bk.Cursor = System.Windows.Forms.Cursors.Default
        bk.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        bk.ForeColor = System.Drawing.SystemColors.ControlText
        bk.Location = New System.Drawing.Point(747, 671)
        bk.Name = "bk"
        bk.RightToLeft = System.Windows.Forms.RightToLeft.No
        bk.Size = New System.Drawing.Size(58, 52)
        bk.TabIndex = 267
        bk.Text = "97    Bk"
        bk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dy
        '
        dy.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        dy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        dy.Cursor = System.Windows.Forms.Cursors.Default
        dy.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dy.ForeColor = System.Drawing.SystemColors.ControlText
        dy.Location = New System.Drawing.Point(802, 623)
        dy.Name = "dy"
        dy.RightToLeft = System.Windows.Forms.RightToLeft.No
        dy.Size = New System.Drawing.Size(59, 51)
        dy.TabIndex = 266
        dy.Text = "66    Dy"
        dy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tb
        '
        tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        tb.Cursor = System.Windows.Forms.Cursors.Default
        tb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tb.ForeColor = System.Drawing.SystemColors.ControlText
        tb.Location = New System.Drawing.Point(747, 623)
        tb.Name = "tb"
        tb.RightToLeft = System.Windows.Forms.RightToLeft.No
        tb.Size = New System.Drawing.Size(58, 51)
        tb.TabIndex = 265
        tb.Text = "65   Tb"
        tb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cm
        '
        cm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        cm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        cm.Cursor = System.Windows.Forms.Cursors.Default
        cm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cm.ForeColor = System.Drawing.SystemColors.ControlText
        cm.Location = New System.Drawing.Point(690, 671)
        cm.Name = "cm"
        cm.RightToLeft = System.Windows.Forms.RightToLeft.No
        cm.Size = New System.Drawing.Size(59, 52)
        cm.TabIndex = 264
        cm.Text = " 96     Cm"
        cm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'am
        '
        am.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        am.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        am.Cursor = System.Windows.Forms.Cursors.Default
        am.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        am.ForeColor = System.Drawing.SystemColors.ControlText
        am.Location = New System.Drawing.Point(635, 671)
        am.Name = "am"
        am.RightToLeft = System.Windows.Forms.RightToLeft.No
        am.Size = New System.Drawing.Size(59, 52)
        am.TabIndex = 263
        am.Text = "95     Am"
        am.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'gd
        '
        gd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        gd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        gd.Cursor = System.Windows.Forms.Cursors.Default
        gd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gd.ForeColor = System.Drawing.SystemColors.ControlText
        gd.Location = New System.Drawing.Point(690, 623)
        gd.Name = "gd"
        gd.RightToLeft = System.Windows.Forms.RightToLeft.No
        gd.Size = New System.Drawing.Size(59, 54)
        gd.TabIndex = 262
        gd.Text = " 64    Gd"
        gd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'eu
        '
        eu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        eu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        eu.Cursor = System.Windows.Forms.Cursors.Default
        eu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eu.ForeColor = System.Drawing.SystemColors.ControlText
        eu.Location = New System.Drawing.Point(635, 623)
        eu.Name = "eu"
        eu.RightToLeft = System.Windows.Forms.RightToLeft.No
        eu.Size = New System.Drawing.Size(59, 51)
        eu.TabIndex = 261
        eu.Text = "63    Eu"
        eu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pu
        '
        pu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        pu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        pu.Cursor = System.Windows.Forms.Cursors.Default
        pu.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pu.ForeColor = System.Drawing.SystemColors.ControlText
        pu.Location = New System.Drawing.Point(579, 671)
        pu.Name = "pu"
        pu.RightToLeft = System.Windows.Forms.RightToLeft.No
        pu.Size = New System.Drawing.Size(58, 52)
        pu.TabIndex = 260
        pu.Text = "94    Pu"
        pu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'np
        '
        np.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        np.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        np.Cursor = System.Windows.Forms.Cursors.Default
        np.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        np.ForeColor = System.Drawing.SystemColors.ControlText
        np.Location = New System.Drawing.Point(522, 671)
        np.Name = "np"
        np.RightToLeft = System.Windows.Forms.RightToLeft.No
        np.Size = New System.Drawing.Size(57, 52)
        np.TabIndex = 259
        np.Text = " 93    Np"
        np.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'sm
        '
        sm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        sm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        sm.Cursor = System.Windows.Forms.Cursors.Default
        sm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sm.ForeColor = System.Drawing.SystemColors.ControlText
        sm.Location = New System.Drawing.Point(579, 623)
        sm.Name = "sm"
        sm.RightToLeft = System.Windows.Forms.RightToLeft.No
        sm.Size = New System.Drawing.Size(58, 51)
        sm.TabIndex = 258
        sm.Text = " 62    Sm"
        sm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pm
        '
        pm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        pm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        pm.Cursor = System.Windows.Forms.Cursors.Default
        pm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pm.ForeColor = System.Drawing.SystemColors.ControlText
        pm.Location = New System.Drawing.Point(522, 623)
        pm.Name = "pm"
        pm.RightToLeft = System.Windows.Forms.RightToLeft.No
        pm.Size = New System.Drawing.Size(57, 51)
        pm.TabIndex = 257
        pm.Text = " 61    Pm"
        pm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'u
        '
        u.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        u.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        u.Cursor = System.Windows.Forms.Cursors.Default
        u.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        u.ForeColor = System.Drawing.SystemColors.ControlText
        u.Location = New System.Drawing.Point(467, 671)
        u.Name = "u"
        u.RightToLeft = System.Windows.Forms.RightToLeft.No
        u.Size = New System.Drawing.Size(59, 52)
        u.TabIndex = 256
        u.Text = " 92    U"
        u.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pa
        '
        pa.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        pa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        pa.Cursor = System.Windows.Forms.Cursors.Default
        pa.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pa.ForeColor = System.Drawing.SystemColors.ControlText
        pa.Location = New System.Drawing.Point(410, 671)
        pa.Name = "pa"
        pa.RightToLeft = System.Windows.Forms.RightToLeft.No
        pa.Size = New System.Drawing.Size(59, 52)
        pa.TabIndex = 255
        pa.Text = "91  Pa"
        pa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Nd
        '
        Nd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Nd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Nd.Cursor = System.Windows.Forms.Cursors.Default
        Nd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Nd.ForeColor = System.Drawing.SystemColors.ControlText
        Nd.Location = New System.Drawing.Point(467, 623)
        Nd.Name = "Nd"
        Nd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Nd.Size = New System.Drawing.Size(58, 54)
        Nd.TabIndex = 254
        Nd.Text = "60    Nd"
        Nd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pr
        '
        pr.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        pr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        pr.Cursor = System.Windows.Forms.Cursors.Default
        pr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pr.ForeColor = System.Drawing.SystemColors.ControlText
        pr.Location = New System.Drawing.Point(410, 623)
        pr.Name = "pr"
        pr.RightToLeft = System.Windows.Forms.RightToLeft.No
        pr.Size = New System.Drawing.Size(59, 54)
        pr.TabIndex = 253
        pr.Text = " 59    Pr"
        pr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'th
        '
        th.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        th.Cursor = System.Windows.Forms.Cursors.Default
        th.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        th.ForeColor = System.Drawing.SystemColors.ControlText
        th.Location = New System.Drawing.Point(355, 671)
        th.Name = "th"
        th.RightToLeft = System.Windows.Forms.RightToLeft.No
        th.Size = New System.Drawing.Size(59, 52)
        th.TabIndex = 252
        th.Text = " 90    Th"
        th.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ce
        '
        ce.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ce.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ce.Cursor = System.Windows.Forms.Cursors.Default
        ce.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ce.ForeColor = System.Drawing.SystemColors.ControlText
        ce.Location = New System.Drawing.Point(355, 623)
        ce.Name = "ce"
        ce.RightToLeft = System.Windows.Forms.RightToLeft.No
        ce.Size = New System.Drawing.Size(59, 54)
        ce.TabIndex = 251
        ce.Text = " 58    Ce"
        ce.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'la
        '
        la.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        la.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        la.Cursor = System.Windows.Forms.Cursors.Default
        la.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        la.ForeColor = System.Drawing.SystemColors.ControlText
        la.Location = New System.Drawing.Point(301, 623)
        la.Name = "la"
        la.RightToLeft = System.Windows.Forms.RightToLeft.No
        la.Size = New System.Drawing.Size(57, 54)
        la.TabIndex = 250
        la.Text = " 57    La"
        la.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rn
        '
        rn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        rn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        rn.Cursor = System.Windows.Forms.Cursors.Default
        rn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rn.ForeColor = System.Drawing.SystemColors.ControlText
        rn.Location = New System.Drawing.Point(1085, 459)
        rn.Name = "rn"
        rn.RightToLeft = System.Windows.Forms.RightToLeft.No
        rn.Size = New System.Drawing.Size(57, 53)
        rn.TabIndex = 249
        rn.Text = "86    Rn"
        rn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'at
        '
        at.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        at.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        at.Cursor = System.Windows.Forms.Cursors.Default
        at.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        at.ForeColor = System.Drawing.SystemColors.ControlText
        at.Location = New System.Drawing.Point(1027, 459)
        at.Name = "at"
        at.RightToLeft = System.Windows.Forms.RightToLeft.No
        at.Size = New System.Drawing.Size(61, 53)
        at.TabIndex = 248
        at.Text = " 85    At"
        at.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'xe
        '
        xe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        xe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        xe.Cursor = System.Windows.Forms.Cursors.Default
        xe.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        xe.ForeColor = System.Drawing.SystemColors.ControlText
        xe.Location = New System.Drawing.Point(1085, 408)
        xe.Name = "xe"
        xe.RightToLeft = System.Windows.Forms.RightToLeft.No
        xe.Size = New System.Drawing.Size(57, 52)
        xe.TabIndex = 247
        xe.Text = " 54    Xe"
        xe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'l
        '
        l.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        l.Cursor = System.Windows.Forms.Cursors.Default
        l.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        l.ForeColor = System.Drawing.SystemColors.ControlText
        l.Location = New System.Drawing.Point(1027, 408)
        l.Name = "l"
        l.RightToLeft = System.Windows.Forms.RightToLeft.No
        l.Size = New System.Drawing.Size(59, 52)
        l.TabIndex = 246
        l.Text = " 53    I"
        l.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'kr
        '
        kr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        kr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        kr.Cursor = System.Windows.Forms.Cursors.Default
        kr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
