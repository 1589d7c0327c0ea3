Partial Class MainForm

    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'ToolStripBtnclearlistfiles
        '
        Me.ToolStripBtnclearlistfiles.ToolTipText = "Clear the list of all files to be RIPPED."
        '
        'ToolStripBtnripfiles
        '
        Me.ToolStripBtnripfiles.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripBtnripfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnripfiles.Image = CType(resources.GetObject("ToolStripBtnripfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnripfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnripfiles.Name = "ToolStripBtnripfiles"
        Me.ToolStripBtnripfiles.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnripfiles.Text = "ToolStripButton1"
        Me.ToolStripBtnripfiles.ToolTipText = "Proceed to Rip files ...."
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripBtnstopripping
        '
        Me.ToolStripBtnstopripping.BackColor = System.Drawing.Color.Red
        Me.ToolStripBtnstopripping.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnstopripping.Image = CType(resources.GetObject("ToolStripBtnstopripping.Image"), System.Drawing.Image)
        Me.ToolStripBtnstopripping.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnstopripping.Name = "ToolStripBtnstopripping"
        Me.ToolStripBtnstopripping.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnstopripping.Text = "ToolStripButton1"
        Me.ToolStripBtnstopripping.ToolTipText = "Stop the ripping process .... "
        '
        'lbstatusrip
        '
        Me.lbstatusrip.Name = "lbstatusrip"
        Me.lbstatusrip.Size = New System.Drawing.Size(0, 30)
        Me.lbstatusrip.ToolTipText = "Displays status of ripping .... "
        '
        'lboverallprog
        '
        Me.lboverallprog.AutoSize = True
        Me.lboverallprog.Location = New System.Drawing.Point(1101, 292)
        Me.lboverallprog.Name = "lboverallprog"
        Me.lboverallprog.Size = New System.Drawing.Size(18, 20)
        Me.lboverallprog.TabIndex = 41
        Me.lboverallprog.Text = "0"
        '
        'txtripprogress
        '
        Me.txtripprogress.AutoSize = True
        Me.txtripprogress.Location = New System.Drawing.Point(1230, 153)
        Me.txtripprogress.Name = "txtripprogress"
        Me.txtripprogress.Size = New System.Drawing.Size(18, 20)
        Me.txtripprogress.TabIndex = 40
        Me.txtripprogress.Text = "0"
        '
        'chkvbr
        '
        Me.chkvbr.AutoSize = True
        Me.chkvbr.Enabled = False
        Me.chkvbr.Location = New System.Drawing.Point(854, 437)
        Me.chkvbr.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkvbr.Name = "chkvbr"
        Me.chkvbr.Size = New System.Drawing.Size(69, 24)
        Me.chkvbr.TabIndex = 39
        Me.chkvbr.Text = "VBR"
        Me.chkvbr.UseVisualStyleBackColor = True
        Me.chkvbr.Visible = False
        '
        'tbquality
        '
        Me.tbquality.AutoSize = False
        Me.tbquality.Enabled = False
        Me.tbquality.Location = New System.Drawing.Point(699, 535)
        Me.tbquality.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbquality.Name = "tbquality"
        Me.tbquality.Size = New System.Drawing.Size(74, 41)
        Me.tbquality.TabIndex = 38
        Me.tbquality.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbquality.Visible = False
        '
        'tbbitrate
        '
        Me.tbbitrate.AutoSize = False
        Me.tbbitrate.Enabled = False
        Me.tbbitrate.Location = New System.Drawing.Point(806, 393)
        Me.tbbitrate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tbbitrate.Name = "tbbitrate"
        Me.tbbitrate.Size = New System.Drawing.Size(77, 41)
        Me.tbbitrate.TabIndex = 37
        Me.tbbitrate.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbbitrate.Visible = False
        '
        'gpbxencoder
        '
        Me.gpbxencoder.Controls.Add(Me.radoptmed)
        Me.gpbxencoder.Controls.Add(Me.radoptwav)
        Me.gpbxencoder.Controls.Add(Me.radoptlame)
        Me.gpbxencoder.Enabled = False
        Me.gpbxencoder.Location = New System.Drawing.Point(1190, 441)
        Me.gpbxencoder.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gpbxencoder.Name = "gpbxencoder"
        Me.gpbxencoder.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gpbxencoder.Size = New System.Drawing.Size(64, 82)
        Me.gpbxencoder.TabIndex = 36
        Me.gpbxencoder.TabStop = False
        Me.gpbxencoder.Text = "Select Encoder"
        Me.gpbxencoder.Visible = False
        '
        'radoptmed
        '
        Me.radoptmed.AutoSize = True
        Me.radoptmed.Location = New System.Drawing.Point(410, 29)
        Me.radoptmed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.radoptmed.Name = "radoptmed"
        Me.radoptmed.Size = New System.Drawing.Size(77, 24)
        Me.radoptmed.TabIndex = 2
        Me.radoptmed.TabStop = True
        Me.radoptmed.Text = "Media"
        Me.radoptmed.UseVisualStyleBackColor = False
        '
        'radoptwav
        '
        Me.radoptwav.AutoSize = True
        Me.radoptwav.Location = New System.Drawing.Point(187, 28)
        Me.radoptwav.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.radoptwav.Name = "radoptwav"
        Me.radoptwav.Size = New System.Drawing.Size(71, 24)
        Me.radoptwav.TabIndex = 1
        Me.radoptwav.TabStop = True
        Me.radoptwav.Text = "WAV"
        Me.radoptwav.UseVisualStyleBackColor = True
        '
        'radoptlame
        '
        Me.radoptlame.AutoSize = True
        Me.radoptlame.Location = New System.Drawing.Point(10, 28)
        Me.radoptlame.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.radoptlame.Name = "radoptlame"
        Me.radoptlame.Size = New System.Drawing.Size(110, 24)
        Me.radoptlame.TabIndex = 0
        Me.radoptlame.TabStop = True
        Me.radoptlame.Text = "Lame MP3"
        Me.radoptlame.UseVisualStyleBackColor = True
        '
        'treedrives
        '
        Me.treedrives.Enabled = False
        Me.treedrives.Location = New System.Drawing.Point(813, 590)
        Me.treedrives.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.treedrives.Name = "treedrives"
        Me.treedrives.Size = New System.Drawing.Size(408, 28)
        Me.treedrives.TabIndex = 35
        Me.treedrives.Visible = False
        '
        'txtQuality
        '
        Me.txtQuality.AutoSize = True
        Me.txtQuality.Enabled = False
        Me.txtQuality.Location = New System.Drawing.Point(1406, 726)
        Me.txtQuality.Name = "txtQuality"
        Me.txtQuality.Size = New System.Drawing.Size(57, 20)
        Me.txtQuality.TabIndex = 34
        Me.txtQuality.Text = "Quality"
        Me.txtQuality.Visible = False
        '
        'cmdqualityrate
        '
        Me.cmdqualityrate.Enabled = False
        Me.cmdqualityrate.FormattingEnabled = True
        Me.cmdqualityrate.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmdqualityrate.Location = New System.Drawing.Point(1262, 547)
        Me.cmdqualityrate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdqualityrate.Name = "cmdqualityrate"
        Me.cmdqualityrate.Size = New System.Drawing.Size(63, 28)
        Me.cmdqualityrate.TabIndex = 33
        Me.cmdqualityrate.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Enabled = False
        Me.Label40.Location = New System.Drawing.Point(722, 396)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 20)
        Me.Label40.TabIndex = 32
        Me.Label40.Text = "Bit Rate"
        Me.Label40.Visible = False
        '
        'cmdbitrate
        '
        Me.cmdbitrate.Enabled = False
        Me.cmdbitrate.FormattingEnabled = True
        Me.cmdbitrate.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cmdbitrate.Location = New System.Drawing.Point(917, 393)
        Me.cmdbitrate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdbitrate.Name = "cmdbitrate"
        Me.cmdbitrate.Size = New System.Drawing.Size(62, 28)
        Me.cmdbitrate.TabIndex = 31
        Me.cmdbitrate.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Enabled = False
        Me.Label41.Location = New System.Drawing.Point(754, 485)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 20)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Format"
        Me.Label41.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Enabled = False
        Me.Label50.Location = New System.Drawing.Point(733, 441)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 20)
        Me.Label50.TabIndex = 29
        Me.Label50.Text = "Codec"
        Me.Label50.Visible = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(1067, 441)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(98, 20)
        Me.Label100.TabIndex = 28
        Me.Label100.Text = "File Encoder"
        Me.Label100.Visible = False
        '
        'cmdmusformat
        '
        Me.cmdmusformat.Enabled = False
        Me.cmdmusformat.FormattingEnabled = True
        Me.cmdmusformat.Location = New System.Drawing.Point(949, 479)
        Me.cmdmusformat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdmusformat.Name = "cmdmusformat"
        Me.cmdmusformat.Size = New System.Drawing.Size(69, 28)
        Me.cmdmusformat.TabIndex = 21
        Me.cmdmusformat.Visible = False
        '
        'cmdcodec
        '
        Me.cmdcodec.FormattingEnabled = True
        Me.cmdcodec.Location = New System.Drawing.Point(949, 431)
        Me.cmdcodec.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdcodec.Name = "cmdcodec"
        Me.cmdcodec.Size = New System.Drawing.Size(69, 28)
        Me.cmdcodec.TabIndex = 20
        Me.cmdcodec.Visible = False
        '
        'cmdencoder
        '
        Me.cmdencoder.Enabled = False
        Me.cmdencoder.FormattingEnabled = True
        Me.cmdencoder.Items.AddRange(New Object() {"PCM WAV", "Lame MP3", "Windows Media Audio", "Ogg Vorbis"})
        Me.cmdencoder.Location = New System.Drawing.Point(1133, 471)
        Me.cmdencoder.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdencoder.Name = "cmdencoder"
        Me.cmdencoder.Size = New System.Drawing.Size(48, 28)
        Me.cmdencoder.TabIndex = 19
        Me.cmdencoder.Visible = False
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(1085, 554)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 31)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "Explorer"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Enabled = False
        Me.Label101.Location = New System.Drawing.Point(824, 557)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(119, 20)
        Me.Label101.TabIndex = 17
        Me.Label101.Text = "Select Location"
        Me.Label101.Visible = False
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(1022, 554)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(53, 31)
        Me.Button11.TabIndex = 16
        Me.Button11.Text = "...."
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        '
        'pbtrackrip
        '
        Me.pbtrackrip.Location = New System.Drawing.Point(699, 191)
        Me.pbtrackrip.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pbtrackrip.Name = "pbtrackrip"
        Me.pbtrackrip.Size = New System.Drawing.Size(627, 30)
        Me.pbtrackrip.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbtrackrip.TabIndex = 15
        '
        'lbrip1
        '
        Me.lbrip1.AutoSize = True
        Me.lbrip1.Location = New System.Drawing.Point(693, 153)
        Me.lbrip1.Name = "lbrip1"
        Me.lbrip1.Size = New System.Drawing.Size(43, 20)
        Me.lbrip1.TabIndex = 14
        Me.lbrip1.Text = "Time"
        '
        'lbpro1
        '
        Me.lbpro1.AutoSize = True
        Me.lbpro1.Location = New System.Drawing.Point(747, 292)
        Me.lbpro1.Name = "lbpro1"
        Me.lbpro1.Size = New System.Drawing.Size(182, 20)
        Me.lbpro1.TabIndex = 12
        Me.lbpro1.Text = "Overall Ripping Progress"
        '
        'lbrip011
        '
        Me.lbrip011.AutoSize = True
        Me.lbrip011.Location = New System.Drawing.Point(669, 96)
        Me.lbrip011.Name = "lbrip011"
        Me.lbrip011.Size = New System.Drawing.Size(181, 20)
        Me.lbrip011.TabIndex = 11
        Me.lbrip011.Text = "Track Ripping Progress :"
        '
        'progriping
        '
        Me.progriping.Location = New System.Drawing.Point(699, 243)
        Me.progriping.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.progriping.Name = "progriping"
        Me.progriping.Size = New System.Drawing.Size(627, 29)
        Me.progriping.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progriping.TabIndex = 10
        '
        'btnselfolder
        '
        Me.btnselfolder.Enabled = False
        Me.btnselfolder.Location = New System.Drawing.Point(1234, 393)
        Me.btnselfolder.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnselfolder.Name = "btnselfolder"
        Me.btnselfolder.Size = New System.Drawing.Size(35, 29)
        Me.btnselfolder.TabIndex = 8
        Me.btnselfolder.Text = "...."
        Me.btnselfolder.UseVisualStyleBackColor = True
        Me.btnselfolder.Visible = False
        '
        'txtsavelocation
        '
        Me.txtsavelocation.Enabled = False
        Me.txtsavelocation.Location = New System.Drawing.Point(1142, 393)
        Me.txtsavelocation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtsavelocation.Name = "txtsavelocation"
        Me.txtsavelocation.Size = New System.Drawing.Size(80, 26)
        Me.txtsavelocation.TabIndex = 7
        Me.txtsavelocation.Visible = False
        '
        'labriplocation
        '
        Me.labriplocation.AutoSize = True
        Me.labriplocation.Enabled = False
        Me.labriplocation.Location = New System.Drawing.Point(989, 396)
        Me.labriplocation.Name = "labriplocation"
        Me.labriplocation.Size = New System.Drawing.Size(110, 20)
        Me.labriplocation.TabIndex = 6
        Me.labriplocation.Text = "Save Location"
        Me.labriplocation.Visible = False
        '
        'vwriptrackslist
        '
        Me.vwriptrackslist.AllowDrop = True
        Me.vwriptrackslist.CheckBoxes = True
        Me.vwriptrackslist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colchkrip, Me.coltrackname, Me.coltpye, Me.colfext, Me.coltag, Me.colgood, Me.colstyle})
        Me.vwriptrackslist.Location = New System.Drawing.Point(18, 96)
        Me.vwriptrackslist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.vwriptrackslist.Name = "vwriptrackslist"
        Me.vwriptrackslist.Size = New System.Drawing.Size(630, 483)
        Me.vwriptrackslist.TabIndex = 3
        Me.vwriptrackslist.UseCompatibleStateImageBehavior = False
        '
        'colchkrip
        '
        Me.colchkrip.Text = "Rip"
        '
        'coltrackname
        '
        Me.coltrackname.Text = "Track Name"
        '
        'coltpye
        '
        Me.coltpye.Text = "Duration"
        '
        'colfext
        '
        Me.colfext.Text = "Artist"
        '
        'coltag
        '
        Me.coltag.Text = "Genre"
        '
        'colgood
        '
        Me.colgood.Text = "Rating"
        '
        'colstyle
        '
        Me.colstyle.Text = "Style"
        '
        'tabburn
        '
        Me.tabburn.AutoScroll = True
        Me.tabburn.Controls.Add(Me.lbdiscspacewarning)
        Me.tabburn.Controls.Add(Me.Label103)
        Me.tabburn.Controls.Add(Me.Label102)
        Me.tabburn.Controls.Add(Me.Label104)
        Me.tabburn.Controls.Add(Me.treeburn)
        Me.tabburn.Controls.Add(Me.lbfilesize)
        Me.tabburn.Controls.Add(Me.ToolStripburn)
        Me.tabburn.Controls.Add(Me.lstvwburn)
        Me.tabburn.Controls.Add(Me.grpcdtypeburn)
        Me.tabburn.Controls.Add(Me.txtcdvolume)
        Me.tabburn.Controls.Add(Me.ProgressBarfilespercentage)
        Me.tabburn.Controls.Add(Me.lbcdromname)
        Me.tabburn.Controls.Add(Me.lbfilesburnpercentage)
        Me.tabburn.Controls.Add(Me.lbtotalspace)
        Me.tabburn.Controls.Add(Me.lbfreespace)
        Me.tabburn.Controls.Add(Me.progburnbar)
        Me.tabburn.Controls.Add(Me.lbsizeblank)
        Me.tabburn.Controls.Add(Me.lbspacerqd)
        Me.tabburn.Controls.Add(Me.lbdrivetime)
        Me.tabburn.Location = New System.Drawing.Point(4, 32)
        Me.tabburn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabburn.Name = "tabburn"
        Me.tabburn.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabburn.Size = New System.Drawing.Size(1279, 526)
        Me.tabburn.TabIndex = 1
        Me.tabburn.Text = "Burn"
        Me.tabburn.UseVisualStyleBackColor = True
        '
        'lbdiscspacewarning
        '
        Me.lbdiscspacewarning.AutoSize = True
        Me.lbdiscspacewarning.Location = New System.Drawing.Point(170, 574)
        Me.lbdiscspacewarning.Name = "lbdiscspacewarning"
        Me.lbdiscspacewarning.Size = New System.Drawing.Size(0, 20)
        Me.lbdiscspacewarning.TabIndex = 52
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(11, 167)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(122, 20)
        Me.Label103.TabIndex = 49
        Me.Label103.Text = "Explore Window"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(525, 167)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(103, 20)
        Me.Label102.TabIndex = 50
        Me.Label102.Text = "Burn Window"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(14, 38)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(597, 20)
        Me.Label104.TabIndex = 48
        Me.Label104.Text = "Drag files from the explore window to the burn window or use separate file manage" &
    "r."
        '
        'treeburn
        '
        Me.treeburn.ContextMenuStrip = Me.ContextMenuStripburn
        Me.treeburn.ImageIndex = 0
        Me.treeburn.ImageList = Me.imageList1
        Me.treeburn.Location = New System.Drawing.Point(13, 199)
        Me.treeburn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.treeburn.Name = "treeburn"
        Me.treeburn.SelectedImageIndex = 0
        Me.treeburn.Size = New System.Drawing.Size(505, 291)
        Me.treeburn.TabIndex = 36
        '
        'ContextMenuStripburn
        '
        Me.ContextMenuStripburn.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStripburn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveToBurnViewToolStripMenuItem, Me.FilesizeToolStripMenuItem, Me.FileExplorerToolStripMenuItem})
        Me.ContextMenuStripburn.Name = "ContextMenuStripburn"
        Me.ContextMenuStripburn.Size = New System.Drawing.Size(234, 94)
        '
        'MoveToBurnViewToolStripMenuItem
        '
        Me.MoveToBurnViewToolStripMenuItem.Name = "MoveToBurnViewToolStripMenuItem"
        Me.MoveToBurnViewToolStripMenuItem.Size = New System.Drawing.Size(233, 30)
        Me.MoveToBurnViewToolStripMenuItem.Text = "Move to burn view"
        '
        'FilesizeToolStripMenuItem
        '
        Me.FilesizeToolStripMenuItem.Name = "FilesizeToolStripMenuItem"
        Me.FilesizeToolStripMenuItem.Size = New System.Drawing.Size(233, 30)
        Me.FilesizeToolStripMenuItem.Text = "Filesize"
        '
        'FileExplorerToolStripMenuItem
        '
        Me.FileExplorerToolStripMenuItem.Name = "FileExplorerToolStripMenuItem"
        Me.FileExplorerToolStripMenuItem.Size = New System.Drawing.Size(233, 30)
        Me.FileExplorerToolStripMenuItem.Text = "File Explorer"
        '
        'lbfilesize
        '
        Me.lbfilesize.AutoSize = True
        Me.lbfilesize.Location = New System.Drawing.Point(19, 564)
        Me.lbfilesize.Name = "lbfilesize"
        Me.lbfilesize.Size = New System.Drawing.Size(116, 20)
        Me.lbfilesize.TabIndex = 51
        Me.lbfilesize.Text = "Total File Size :"
        '
        'ToolStripburn
        '
        Me.ToolStripburn.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripburn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStriplbDrive, Me.ToolStripcmdburncd, Me.btnejectcd, Me.ToolStripBtnfileexplorer, Me.ToolStripBtnselectallfilestburn, Me.ToolStripBtnremovefiles, Me.ToolStripBtnclearfilelist, Me.lbfilesizes, Me.ToolStripBtnchkfilesize, Me.ToolStripbtnburnselectedburn, Me.ToolStripSeparator18, Me.ToolStripBtnstopburn, Me.ToolStripSeparator15, Me.ToolStripSeparator19, Me.ToolStripSeparator20, Me.ToolStripSeparator21, Me.btnerasecd, Me.lbstatusburn, Me.ToolStripbtnrefresh})
        Me.ToolStripburn.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripburn.Location = New System.Drawing.Point(3, 2)
        Me.ToolStripburn.Name = "ToolStripburn"
        Me.ToolStripburn.Size = New System.Drawing.Size(1247, 33)
        Me.ToolStripburn.TabIndex = 40
        Me.ToolStripburn.Text = "ToolStrip1"
        '
        'ToolStriplbDrive
        '
        Me.ToolStriplbDrive.Name = "ToolStriplbDrive"
        Me.ToolStriplbDrive.Size = New System.Drawing.Size(113, 30)
        Me.ToolStriplbDrive.Text = "Select Drive :"
        '
        'ToolStripcmdburncd
        '
        Me.ToolStripcmdburncd.Name = "ToolStripcmdburncd"
        Me.ToolStripcmdburncd.Size = New System.Drawing.Size(161, 33)
        '
        'btnejectcd
        '
        Me.btnejectcd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnejectcd.Image = CType(resources.GetObject("btnejectcd.Image"), System.Drawing.Image)
        Me.btnejectcd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnejectcd.Name = "btnejectcd"
        Me.btnejectcd.Size = New System.Drawing.Size(24, 30)
        Me.btnejectcd.Text = "ToolStripButton1"
        Me.btnejectcd.ToolTipText = "Open/Close CDrom Drive"
        '
        'ToolStripBtnfileexplorer
        '
        Me.ToolStripBtnfileexplorer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnfileexplorer.Image = CType(resources.GetObject("ToolStripBtnfileexplorer.Image"), System.Drawing.Image)
        Me.ToolStripBtnfileexplorer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnfileexplorer.Name = "ToolStripBtnfileexplorer"
        Me.ToolStripBtnfileexplorer.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnfileexplorer.Text = "ToolStripButton1"
        Me.ToolStripBtnfileexplorer.ToolTipText = "Open File Explorer"
        '
        'ToolStripBtnselectallfilestburn
        '
        Me.ToolStripBtnselectallfilestburn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnselectallfilestburn.Image = CType(resources.GetObject("ToolStripBtnselectallfilestburn.Image"), System.Drawing.Image)
        Me.ToolStripBtnselectallfilestburn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnselectallfilestburn.Name = "ToolStripBtnselectallfilestburn"
        Me.ToolStripBtnselectallfilestburn.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnselectallfilestburn.Text = "Select all files to burn"
        '
        'ToolStripBtnremovefiles
        '
        Me.ToolStripBtnremovefiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnremovefiles.Image = CType(resources.GetObject("ToolStripBtnremovefiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnremovefiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnremovefiles.Name = "ToolStripBtnremovefiles"
        Me.ToolStripBtnremovefiles.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnremovefiles.Text = "Remove selected files from burning."
        '
        'ToolStripBtnclearfilelist
        '
        Me.ToolStripBtnclearfilelist.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnclearfilelist.Image = CType(resources.GetObject("ToolStripBtnclearfilelist.Image"), System.Drawing.Image)
        Me.ToolStripBtnclearfilelist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnclearfilelist.Name = "ToolStripBtnclearfilelist"
        Me.ToolStripBtnclearfilelist.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnclearfilelist.Text = "ToolStripButton4"
        Me.ToolStripBtnclearfilelist.ToolTipText = "Clear files list to be burned."
        '
        'lbfilesizes
        '
        Me.lbfilesizes.Name = "lbfilesizes"
        Me.lbfilesizes.Size = New System.Drawing.Size(137, 30)
        Me.lbfilesizes.Text = "Total File Size :- "
        '
        'ToolStripBtnchkfilesize
        '
        Me.ToolStripBtnchkfilesize.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnchkfilesize.Image = CType(resources.GetObject("ToolStripBtnchkfilesize.Image"), System.Drawing.Image)
        Me.ToolStripBtnchkfilesize.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnchkfilesize.Name = "ToolStripBtnchkfilesize"
        Me.ToolStripBtnchkfilesize.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnchkfilesize.Text = "ToolStripButton5"
        Me.ToolStripBtnchkfilesize.ToolTipText = "Check File size to Burn ...."
        '
        'ToolStripbtnburnselectedburn
        '
        Me.ToolStripbtnburnselectedburn.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripbtnburnselectedburn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnburnselectedburn.Image = CType(resources.GetObject("ToolStripbtnburnselectedburn.Image"), System.Drawing.Image)
        Me.ToolStripbtnburnselectedburn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnburnselectedburn.Name = "ToolStripbtnburnselectedburn"
        Me.ToolStripbtnburnselectedburn.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripbtnburnselectedburn.Text = "ToolStripButton6"
        Me.ToolStripbtnburnselectedburn.ToolTipText = "Start the Burn Process .... "
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripBtnstopburn
        '
        Me.ToolStripBtnstopburn.BackColor = System.Drawing.Color.Red
        Me.ToolStripBtnstopburn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnstopburn.Image = CType(resources.GetObject("ToolStripBtnstopburn.Image"), System.Drawing.Image)
        Me.ToolStripBtnstopburn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnstopburn.Name = "ToolStripBtnstopburn"
        Me.ToolStripBtnstopburn.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnstopburn.Text = "ToolStripButton1"
        Me.ToolStripBtnstopburn.ToolTipText = "Stop the Burn Process !"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 33)
        '
        'btnerasecd
        '
        Me.btnerasecd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnerasecd.Image = CType(resources.GetObject("btnerasecd.Image"), System.Drawing.Image)
        Me.btnerasecd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnerasecd.Name = "btnerasecd"
        Me.btnerasecd.Size = New System.Drawing.Size(24, 30)
        Me.btnerasecd.Text = "ToolStripButton1"
        Me.btnerasecd.ToolTipText = "Erase CDRom"
        '
        'lbstatusburn
        '
        Me.lbstatusburn.Name = "lbstatusburn"
        Me.lbstatusburn.Size = New System.Drawing.Size(60, 30)
        Me.lbstatusburn.Text = "Status"
        Me.lbstatusburn.ToolTipText = "Burning Status"
        '
        'ToolStripbtnrefresh
        '
        Me.ToolStripbtnrefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnrefresh.Enabled = False
        Me.ToolStripbtnrefresh.Image = CType(resources.GetObject("ToolStripbtnrefresh.Image"), System.Drawing.Image)
        Me.ToolStripbtnrefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnrefresh.Name = "ToolStripbtnrefresh"
        Me.ToolStripbtnrefresh.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripbtnrefresh.Text = "ToolStripButton1"
        Me.ToolStripbtnrefresh.Visible = False
        '
        'lstvwburn
        '
        Me.lstvwburn.AllowDrop = True
        Me.lstvwburn.CheckBoxes = True
        Me.lstvwburn.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lstvwburn.FullRowSelect = True
        Me.lstvwburn.Location = New System.Drawing.Point(528, 199)
        Me.lstvwburn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lstvwburn.Name = "lstvwburn"
        Me.lstvwburn.Size = New System.Drawing.Size(499, 291)
        Me.lstvwburn.TabIndex = 37
        Me.lstvwburn.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "File Name"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Location"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "FileType"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Size"
        '
        'grpcdtypeburn
        '
        Me.grpcdtypeburn.AutoSize = True
        Me.grpcdtypeburn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpcdtypeburn.Controls.Add(Me.radaudio)
        Me.grpcdtypeburn.Controls.Add(Me.raddata)
        Me.grpcdtypeburn.Location = New System.Drawing.Point(776, 91)
        Me.grpcdtypeburn.Margin = New System.Windows.Forms.Padding(4)
        Me.grpcdtypeburn.Name = "grpcdtypeburn"
        Me.grpcdtypeburn.Padding = New System.Windows.Forms.Padding(4)
        Me.grpcdtypeburn.Size = New System.Drawing.Size(238, 93)
        Me.grpcdtypeburn.TabIndex = 26
        Me.grpcdtypeburn.TabStop = False
        Me.grpcdtypeburn.Text = "Type of CDRom Format"
        '
        'radaudio
        '
        Me.radaudio.AutoSize = True
        Me.radaudio.Location = New System.Drawing.Point(155, 42)
        Me.radaudio.Margin = New System.Windows.Forms.Padding(4)
        Me.radaudio.Name = "radaudio"
        Me.radaudio.Size = New System.Drawing.Size(75, 24)
        Me.radaudio.TabIndex = 1
        Me.radaudio.Text = "Audio"
        Me.radaudio.UseVisualStyleBackColor = True
        '
        'raddata
        '
        Me.raddata.AutoSize = True
        Me.raddata.Checked = True
        Me.raddata.Location = New System.Drawing.Point(27, 42)
        Me.raddata.Margin = New System.Windows.Forms.Padding(4)
        Me.raddata.Name = "raddata"
        Me.raddata.Size = New System.Drawing.Size(69, 24)
        Me.raddata.TabIndex = 0
        Me.raddata.TabStop = True
        Me.raddata.Text = "Data"
        Me.raddata.UseVisualStyleBackColor = True
        '
        'txtcdvolume
        '
        Me.txtcdvolume.Location = New System.Drawing.Point(394, 110)
        Me.txtcdvolume.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcdvolume.Name = "txtcdvolume"
        Me.txtcdvolume.Size = New System.Drawing.Size(251, 26)
        Me.txtcdvolume.TabIndex = 24
        '
        'ProgressBarfilespercentage
        '
        Me.ProgressBarfilespercentage.Location = New System.Drawing.Point(13, 640)
        Me.ProgressBarfilespercentage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBarfilespercentage.Name = "ProgressBarfilespercentage"
        Me.ProgressBarfilespercentage.Size = New System.Drawing.Size(502, 29)
        Me.ProgressBarfilespercentage.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarfilespercentage.TabIndex = 47
        '
        'lbcdromname
        '
        Me.lbcdromname.AutoSize = True
        Me.lbcdromname.Location = New System.Drawing.Point(10, 110)
        Me.lbcdromname.Name = "lbcdromname"
        Me.lbcdromname.Size = New System.Drawing.Size(223, 20)
        Me.lbcdromname.TabIndex = 25
        Me.lbcdromname.Text = "Enter a Volume Name for CD :"
        '
        'lbfilesburnpercentage
        '
        Me.lbfilesburnpercentage.AutoSize = True
        Me.lbfilesburnpercentage.Location = New System.Drawing.Point(14, 615)
        Me.lbfilesburnpercentage.Name = "lbfilesburnpercentage"
        Me.lbfilesburnpercentage.Size = New System.Drawing.Size(272, 20)
        Me.lbfilesburnpercentage.TabIndex = 44
        Me.lbfilesburnpercentage.Text = "Percentage Disc Used  (max : 100%):"
        '
        'lbtotalspace
        '
        Me.lbtotalspace.AutoSize = True
        Me.lbtotalspace.Location = New System.Drawing.Point(638, 564)
        Me.lbtotalspace.Name = "lbtotalspace"
        Me.lbtotalspace.Size = New System.Drawing.Size(151, 20)
        Me.lbtotalspace.TabIndex = 28
        Me.lbtotalspace.Text = "Total Space (Byes) :"
        '
        'lbfreespace
        '
        Me.lbfreespace.AutoSize = True
        Me.lbfreespace.Location = New System.Drawing.Point(638, 503)
        Me.lbfreespace.Name = "lbfreespace"
        Me.lbfreespace.Size = New System.Drawing.Size(154, 20)
        Me.lbfreespace.TabIndex = 27
        Me.lbfreespace.Text = "Free Space (Bytes) :"
        '
        'progburnbar
        '
        Me.progburnbar.Location = New System.Drawing.Point(645, 640)
        Me.progburnbar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.progburnbar.Name = "progburnbar"
        Me.progburnbar.Size = New System.Drawing.Size(441, 29)
        Me.progburnbar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progburnbar.TabIndex = 16
        '
        'lbsizeblank
        '
        Me.lbsizeblank.AutoSize = True
        Me.lbsizeblank.Location = New System.Drawing.Point(349, 503)
        Me.lbsizeblank.Name = "lbsizeblank"
        Me.lbsizeblank.Size = New System.Drawing.Size(60, 20)
        Me.lbsizeblank.TabIndex = 22
        Me.lbsizeblank.Text = "blank ?"
        '
        'lbspacerqd
        '
        Me.lbspacerqd.AutoSize = True
        Me.lbspacerqd.Location = New System.Drawing.Point(642, 615)
        Me.lbspacerqd.Name = "lbspacerqd"
        Me.lbspacerqd.Size = New System.Drawing.Size(142, 20)
        Me.lbspacerqd.TabIndex = 23
        Me.lbspacerqd.Text = "Burning Progess  : "
        '
        'lbdrivetime
        '
        Me.lbdrivetime.AutoSize = True
        Me.lbdrivetime.Location = New System.Drawing.Point(11, 503)
        Me.lbdrivetime.Name = "lbdrivetime"
        Me.lbdrivetime.Size = New System.Drawing.Size(134, 20)
        Me.lbdrivetime.TabIndex = 21
        Me.lbdrivetime.Text = "Storage Time (s) :"
        '
        'TabWebPage
        '
        Me.TabWebPage.Controls.Add(Me.SplitContainer5)
        Me.TabWebPage.Location = New System.Drawing.Point(4, 32)
        Me.TabWebPage.Name = "TabWebPage"
        Me.TabWebPage.Size = New System.Drawing.Size(1287, 562)
        Me.TabWebPage.TabIndex = 11
        Me.TabWebPage.Text = "Web"
        Me.TabWebPage.UseVisualStyleBackColor = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Treewebview)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.WebBrowser1)
        Me.SplitContainer5.Size = New System.Drawing.Size(1287, 562)
        Me.SplitContainer5.SplitterDistance = 247
        Me.SplitContainer5.TabIndex = 3
        '
        'Treewebview
        '
        Me.Treewebview.AllowDrop = True
        Me.Treewebview.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Treewebview.ContextMenuStrip = Me.webcontmenu
        Me.Treewebview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Treewebview.LabelEdit = True
        Me.Treewebview.Location = New System.Drawing.Point(0, 0)
        Me.Treewebview.Margin = New System.Windows.Forms.Padding(4)
        Me.Treewebview.Name = "Treewebview"
        Me.Treewebview.Size = New System.Drawing.Size(243, 558)
        Me.Treewebview.TabIndex = 2
        '
        'webcontmenu
        '
        Me.webcontmenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.webcontmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemopenctab, Me.ToolStripMenuItemOpenNewtab, Me.ToolStripSeparator10, Me.AddCurrentWebPageToolStripMenuItem, Me.CreateNewMainEntryToolStripMenuItem, Me.AddSubNodeToolStripMenuItem, Me.ToolStripSeparator11, Me.ToolStripMenuItemiefavs, Me.ToolStripSeparator13, Me.ToolStripMenuItemWritetoiefavs, Me.ToolStripSeparator12, Me.DeleteToolStripMenuItem})
        Me.webcontmenu.Name = "webcontmenu"
        Me.webcontmenu.Size = New System.Drawing.Size(266, 268)
        '
        'ToolStripMenuItemopenctab
        '
        Me.ToolStripMenuItemopenctab.Name = "ToolStripMenuItemopenctab"
        Me.ToolStripMenuItemopenctab.Size = New System.Drawing.Size(265, 30)
        Me.ToolStripMenuItemopenctab.Text = "Open Current Tab"
        '
        'ToolStripMenuItemOpenNewtab
        '
        Me.ToolStripMenuItemOpenNewtab.Name = "ToolStripMenuItemOpenNewtab"
        Me.ToolStripMenuItemOpenNewtab.Size = New System.Drawing.Size(265, 30)
        Me.ToolStripMenuItemOpenNewtab.Text = "Open New Tab"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(262, 6)
        '
        'AddCurrentWebPageToolStripMenuItem
        '
        Me.AddCurrentWebPageToolStripMenuItem.Name = "AddCurrentWebPageToolStripMenuItem"
        Me.AddCurrentWebPageToolStripMenuItem.Size = New System.Drawing.Size(265, 30)
        Me.AddCurrentWebPageToolStripMenuItem.Text = "Add Current Web Page"
        '
        'CreateNewMainEntryToolStripMenuItem
        '
        Me.CreateNewMainEntryToolStripMenuItem.Name = "CreateNewMainEntryToolStripMenuItem"
        Me.CreateNewMainEntryToolStripMenuItem.Size = New System.Drawing.Size(265, 30)
        Me.CreateNewMainEntryToolStripMenuItem.Text = "Add New Node"
        '
        'AddSubNodeToolStripMenuItem
        '
        Me.AddSubNodeToolStripMenuItem.Name = "AddSubNodeToolStripMenuItem"
        Me.AddSubNodeToolStripMenuItem.Size = New System.Drawing.Size(265, 30)
        Me.AddSubNodeToolStripMenuItem.Text = "Add Sub Node"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(262, 6)
        '
        'ToolStripMenuItemiefavs
        '
        Me.ToolStripMenuItemiefavs.Name = "ToolStripMenuItemiefavs"
        Me.ToolStripMenuItemiefavs.Size = New System.Drawing.Size(265, 30)
        Me.ToolStripMenuItemiefavs.Text = "Add IE Favorites"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(262, 6)
        '
        'ToolStripMenuItemWritetoiefavs
        '
        Me.ToolStripMenuItemWritetoiefavs.Name = "ToolStripMenuItemWritetoiefavs"
        Me.ToolStripMenuItemWritetoiefavs.Size = New System.Drawing.Size(265, 30)
        Me.ToolStripMenuItemWritetoiefavs.Text = "Write to IE Favs"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(262, 6)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(265, 30)
        Me.DeleteToolStripMenuItem.Text = "Delete Item"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.ContextMenuStrip = Me.webbrowsercontmenu
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1032, 558)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Url = New System.Uri("https://homepage.example", System.UriKind.Absolute)
        '
        'tabprosim
        '
        Me.tabprosim.AllowDrop = True
        Me.tabprosim.Controls.Add(Me.Splitprosim)
        Me.tabprosim.Controls.Add(Me.ToolStrip1)
        Me.tabprosim.Location = New System.Drawing.Point(4, 32)
        Me.tabprosim.Name = "tabprosim"
        Me.tabprosim.Size = New System.Drawing.Size(1287, 562)
        Me.tabprosim.TabIndex = 13
        Me.tabprosim.Text = "Prosim"
        Me.tabprosim.UseVisualStyleBackColor = True
        '
        'Splitprosim
        '
        Me.Splitprosim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Splitprosim.Location = New System.Drawing.Point(0, 31)
        Me.Splitprosim.Name = "Splitprosim"
        Me.Splitprosim.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Splitprosim.Panel1
        '
        Me.Splitprosim.Panel1.Controls.Add(Me.grddata)
        '
        'Splitprosim.Panel2
        '
        Me.Splitprosim.Panel2.AllowDrop = True
        Me.Splitprosim.Panel2.Controls.Add(Me.StatusStrip1)
        Me.Splitprosim.Panel2.Controls.Add(Me.txttyping)
        Me.Splitprosim.Size = New System.Drawing.Size(1287, 531)
        Me.Splitprosim.SplitterDistance = 157
        Me.Splitprosim.TabIndex = 3
        '
        'grddata
        '
        Me.grddata.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grddata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grddata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colitemname, Me.colitemnumber, Me.coliteminput, Me.colItemInput1, Me.colitemoutput1, Me.colitemoutput2, Me.colvesselvolume, Me.colvesselperoverfill, Me.coltxtmanualvalue, Me.colmanual, Me.colopenpercent, Me.coltime, Me.coltimetxt, Me.coltxttimeopenper, Me.collevel, Me.coltanknumber, Me.colvessflowoutpercent, Me.colcrtlvalve, Me.colcrtlvalveno, Me.colproport, Me.colhlevel, Me.collowlevel, Me.colhighpercentage, Me.colouthighpercent, Me.Collowpercentage, Me.Coloutlowpercent, Me.colflowin, Me.colflowin1, Me.colflowout, Me.colflowout1, Me.coltotvolume, Me.colpervolume})
        Me.grddata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grddata.Location = New System.Drawing.Point(0, 0)
        Me.grddata.Margin = New System.Windows.Forms.Padding(4)
        Me.grddata.Name = "grddata"
        Me.grddata.Size = New System.Drawing.Size(1287, 157)
        Me.grddata.TabIndex = 13
        '
        'colitemname
        '
        Me.colitemname.HeaderText = "Item Name"
        Me.colitemname.Items.AddRange(New Object() {"Flowmeter", "Pump", "Vessel", "Two Way Valve", "Three Way Valve"})
        Me.colitemname.Name = "colitemname"
        Me.colitemname.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colitemname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colitemnumber
        '
        Me.colitemnumber.HeaderText = "Item Number"
        Me.colitemnumber.Name = "colitemnumber"
        Me.colitemnumber.ReadOnly = True
        '
        'coliteminput
        '
        Me.coliteminput.HeaderText = "Item Input"
        Me.coliteminput.Name = "coliteminput"
        '
        'colItemInput1
        '
        Me.colItemInput1.HeaderText = "Item Input1"
        Me.colItemInput1.Name = "colItemInput1"
        '
        'colitemoutput1
        '
        Me.colitemoutput1.HeaderText = "Item Output1"
        Me.colitemoutput1.Name = "colitemoutput1"
        '
        'colitemoutput2
        '
        Me.colitemoutput2.HeaderText = "Item Output2"
        Me.colitemoutput2.Name = "colitemoutput2"
        Me.colitemoutput2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colitemoutput2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colvesselvolume
        '
        Me.colvesselvolume.HeaderText = "Vessel Total Volume"
        Me.colvesselvolume.Name = "colvesselvolume"
        '
        'colvesselperoverfill
        '
        Me.colvesselperoverfill.HeaderText = "Vessel Overfill %"
        Me.colvesselperoverfill.Name = "colvesselperoverfill"
        '
        'coltxtmanualvalue
        '
        Me.coltxtmanualvalue.HeaderText = "Manual Flow"
        Me.coltxtmanualvalue.Name = "coltxtmanualvalue"
        '
        'colmanual
        '
        Me.colmanual.HeaderText = "Manual"
        Me.colmanual.Name = "colmanual"
        '
        'colopenpercent
        '
        Me.colopenpercent.HeaderText = "Manual Open %"
        Me.colopenpercent.Name = "colopenpercent"
        '
        'coltime
        '
        Me.coltime.HeaderText = "Time"
        Me.coltime.Name = "coltime"
        '
        'coltimetxt
        '
        Me.coltimetxt.HeaderText = "Time(min)"
        Me.coltimetxt.Name = "coltimetxt"
        '
        'coltxttimeopenper
        '
        Me.coltxttimeopenper.HeaderText = "Time Open %"
        Me.coltxttimeopenper.Name = "coltxttimeopenper"
        '
        'collevel
        '
        Me.collevel.HeaderText = "Level Tank"
        Me.collevel.Name = "collevel"
        '
        'coltanknumber
        '
        Me.coltanknumber.HeaderText = "Vessel Number"
        Me.coltanknumber.Name = "coltanknumber"
        '
        'colvessflowoutpercent
        '
        Me.colvessflowoutpercent.HeaderText = "Vessel level Open %"
        Me.colvessflowoutpercent.Name = "colvessflowoutpercent"
        '
        'colcrtlvalve
        '
        Me.colcrtlvalve.HeaderText = "Valve Control"
        Me.colcrtlvalve.Name = "colcrtlvalve"
        '
        'colcrtlvalveno
        '
        Me.colcrtlvalveno.HeaderText = "Valve Number"
        Me.colcrtlvalveno.Name = "colcrtlvalveno"
        '
        'colproport
        '
        Me.colproport.HeaderText = "Proportional"
        Me.colproport.Name = "colproport"
        '
        'colhlevel
        '
        Me.colhlevel.HeaderText = "High Level"
        Me.colhlevel.Name = "colhlevel"
        '
        'collowlevel
        '
        Me.collowlevel.HeaderText = "Low Level"
        Me.collowlevel.Name = "collowlevel"
        '
        'colhighpercentage
        '
        Me.colhighpercentage.HeaderText = "High Level %"
        Me.colhighpercentage.Name = "colhighpercentage"
        '
        'colouthighpercent
        '
        Me.colouthighpercent.HeaderText = "Output High Level %"
        Me.colouthighpercent.Name = "colouthighpercent"
        '
        'Collowpercentage
        '
        Me.Collowpercentage.HeaderText = "Low Level %"
        Me.Collowpercentage.Name = "Collowpercentage"
        '
        'Coloutlowpercent
        '
        Me.Coloutlowpercent.HeaderText = "Output Low Level %"
        Me.Coloutlowpercent.Name = "Coloutlowpercent"
        '
        'colflowin
        '
        Me.colflowin.HeaderText = "Flow in"
        Me.colflowin.Name = "colflowin"
        Me.colflowin.ReadOnly = True
        '
        'colflowin1
        '
        Me.colflowin1.HeaderText = "Flow in 1"
        Me.colflowin1.Name = "colflowin1"
        Me.colflowin1.ReadOnly = True
    End Sub


End Class
