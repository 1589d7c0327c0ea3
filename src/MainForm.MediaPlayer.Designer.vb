Partial Public Class MainForm

    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'li
        '
        Me.li.Size = New System.Drawing.Size(59, 51)
        Me.li.TabIndex = 169
        Me.li.Text = " 3     Li"
        Me.li.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tabmediaweb
        '
        Me.tabmediaweb.Controls.Add(Me.TabControl1)
        Me.tabmediaweb.Location = New System.Drawing.Point(4, 32)
        Me.tabmediaweb.Name = "tabmediaweb"
        Me.tabmediaweb.Size = New System.Drawing.Size(1287, 562)
        Me.tabmediaweb.TabIndex = 10
        Me.tabmediaweb.Text = "Media"
        Me.tabmediaweb.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.tabmedia)
        Me.TabControl1.Controls.Add(Me.tabrip)
        Me.TabControl1.Controls.Add(Me.tabburn)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1287, 562)
        Me.TabControl1.TabIndex = 7
        '
        'tabmedia
        '
        Me.tabmedia.Controls.Add(Me.SplitContainer1)
        Me.tabmedia.Location = New System.Drawing.Point(4, 32)
        Me.tabmedia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabmedia.Name = "tabmedia"
        Me.tabmedia.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabmedia.Size = New System.Drawing.Size(1279, 526)
        Me.tabmedia.TabIndex = 0
        Me.tabmedia.Text = "MediaPlayer"
        Me.tabmedia.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 2)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.panvidcontrols)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1273, 522)
        Me.SplitContainer1.SplitterDistance = 427
        Me.SplitContainer1.TabIndex = 5
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AllowDrop = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer4)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AllowDrop = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.lstmusicplay)
        Me.SplitContainer2.Size = New System.Drawing.Size(427, 522)
        Me.SplitContainer2.SplitterDistance = 251
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.mnuaudiovideoopts)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.treenetwork)
        Me.SplitContainer4.Size = New System.Drawing.Size(427, 251)
        Me.SplitContainer4.SplitterDistance = 36
        Me.SplitContainer4.SplitterWidth = 5
        Me.SplitContainer4.TabIndex = 2
        '
        'mnuaudiovideoopts
        '
        Me.mnuaudiovideoopts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mnuaudiovideoopts.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnuaudiovideoopts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripbtnopen, Me.ToolStripbtnexplorer, Me.ToolStripBtnswitch, Me.ToolStripBtnimportcdrom, Me.ToolStripmnusettings, Me.ToolStripBtnadditem, Me.ToolStripBtnrefreshview, Me.ToolStripBtnremoveitem, Me.ToolStripBtnAddtoPlayNow, Me.ToolStripbtnclearmusiclist, Me.ToolStripbtnsearchdrives, Me.ToolStripBtnmusiclistmenu, Me.menupbar})
        Me.mnuaudiovideoopts.Location = New System.Drawing.Point(0, 0)
        Me.mnuaudiovideoopts.Name = "mnuaudiovideoopts"
        Me.mnuaudiovideoopts.Size = New System.Drawing.Size(427, 36)
        Me.mnuaudiovideoopts.TabIndex = 1
        Me.mnuaudiovideoopts.Text = "ToolStrip1"
        '
        'ToolStripbtnopen
        '
        Me.ToolStripbtnopen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnopen.Image = CType(resources.GetObject("ToolStripbtnopen.Image"), System.Drawing.Image)
        Me.ToolStripbtnopen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnopen.Name = "ToolStripbtnopen"
        Me.ToolStripbtnopen.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripbtnopen.Text = "file"
        Me.ToolStripbtnopen.ToolTipText = "Open file"
        '
        'ToolStripbtnexplorer
        '
        Me.ToolStripbtnexplorer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnexplorer.Image = CType(resources.GetObject("ToolStripbtnexplorer.Image"), System.Drawing.Image)
        Me.ToolStripbtnexplorer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnexplorer.Name = "ToolStripbtnexplorer"
        Me.ToolStripbtnexplorer.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripbtnexplorer.Text = "Open Explorer"
        '
        'ToolStripBtnswitch
        '
        Me.ToolStripBtnswitch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnswitch.Image = CType(resources.GetObject("ToolStripBtnswitch.Image"), System.Drawing.Image)
        Me.ToolStripBtnswitch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnswitch.Name = "ToolStripBtnswitch"
        Me.ToolStripBtnswitch.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripBtnswitch.Text = "Switch Web/Media"
        '
        'ToolStripBtnimportcdrom
        '
        Me.ToolStripBtnimportcdrom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnimportcdrom.Image = CType(resources.GetObject("ToolStripBtnimportcdrom.Image"), System.Drawing.Image)
        Me.ToolStripBtnimportcdrom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnimportcdrom.Name = "ToolStripBtnimportcdrom"
        Me.ToolStripBtnimportcdrom.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripBtnimportcdrom.Text = "ImportCDRom"
        '
        'ToolStripmnusettings
        '
        Me.ToolStripmnusettings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripmnusettings.Image = CType(resources.GetObject("ToolStripmnusettings.Image"), System.Drawing.Image)
        Me.ToolStripmnusettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripmnusettings.Name = "ToolStripmnusettings"
        Me.ToolStripmnusettings.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripmnusettings.Text = "Settings"
        '
        'ToolStripBtnadditem
        '
        Me.ToolStripBtnadditem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnadditem.Image = CType(resources.GetObject("ToolStripBtnadditem.Image"), System.Drawing.Image)
        Me.ToolStripBtnadditem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnadditem.Name = "ToolStripBtnadditem"
        Me.ToolStripBtnadditem.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripBtnadditem.Text = "Add Item to Selection"
        '
        'ToolStripBtnrefreshview
        '
        Me.ToolStripBtnrefreshview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnrefreshview.Image = CType(resources.GetObject("ToolStripBtnrefreshview.Image"), System.Drawing.Image)
        Me.ToolStripBtnrefreshview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnrefreshview.Name = "ToolStripBtnrefreshview"
        Me.ToolStripBtnrefreshview.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripBtnrefreshview.Text = "Refresh View"
        '
        'ToolStripBtnremoveitem
        '
        Me.ToolStripBtnremoveitem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnremoveitem.Image = CType(resources.GetObject("ToolStripBtnremoveitem.Image"), System.Drawing.Image)
        Me.ToolStripBtnremoveitem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnremoveitem.Name = "ToolStripBtnremoveitem"
        Me.ToolStripBtnremoveitem.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripBtnremoveitem.Text = "Remove Item"
        '
        'ToolStripBtnAddtoPlayNow
        '
        Me.ToolStripBtnAddtoPlayNow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnAddtoPlayNow.Image = CType(resources.GetObject("ToolStripBtnAddtoPlayNow.Image"), System.Drawing.Image)
        Me.ToolStripBtnAddtoPlayNow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnAddtoPlayNow.Name = "ToolStripBtnAddtoPlayNow"
        Me.ToolStripBtnAddtoPlayNow.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripBtnAddtoPlayNow.Text = "Add to Playlist Now"
        '
        'ToolStripbtnclearmusiclist
        '
        Me.ToolStripbtnclearmusiclist.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnclearmusiclist.Image = CType(resources.GetObject("ToolStripbtnclearmusiclist.Image"), System.Drawing.Image)
        Me.ToolStripbtnclearmusiclist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnclearmusiclist.Name = "ToolStripbtnclearmusiclist"
        Me.ToolStripbtnclearmusiclist.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripbtnclearmusiclist.Text = "Clear MusicList View"
        '
        'ToolStripbtnsearchdrives
        '
        Me.ToolStripbtnsearchdrives.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnsearchdrives.Image = CType(resources.GetObject("ToolStripbtnsearchdrives.Image"), System.Drawing.Image)
        Me.ToolStripbtnsearchdrives.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnsearchdrives.Name = "ToolStripbtnsearchdrives"
        Me.ToolStripbtnsearchdrives.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripbtnsearchdrives.Text = "Search Drives"
        Me.ToolStripbtnsearchdrives.Visible = False
        '
        'ToolStripBtnmusiclistmenu
        '
        Me.ToolStripBtnmusiclistmenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnmusiclistmenu.Image = CType(resources.GetObject("ToolStripBtnmusiclistmenu.Image"), System.Drawing.Image)
        Me.ToolStripBtnmusiclistmenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnmusiclistmenu.Name = "ToolStripBtnmusiclistmenu"
        Me.ToolStripBtnmusiclistmenu.Size = New System.Drawing.Size(24, 33)
        Me.ToolStripBtnmusiclistmenu.Text = "ToolStripButton1"
        Me.ToolStripBtnmusiclistmenu.ToolTipText = "Music List Options"
        '
        'menupbar
        '
        Me.menupbar.Name = "menupbar"
        Me.menupbar.Size = New System.Drawing.Size(136, 33)
        Me.menupbar.Visible = False
        '
        'treenetwork
        '
        Me.treenetwork.AllowDrop = True
        Me.treenetwork.ContextMenuStrip = Me.mnudiskfolder
        Me.treenetwork.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treenetwork.ImageIndex = 0
        Me.treenetwork.ImageList = Me.imageList1
        Me.treenetwork.Indent = 20
        Me.treenetwork.LabelEdit = True
        Me.treenetwork.Location = New System.Drawing.Point(0, 0)
        Me.treenetwork.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.treenetwork.Name = "treenetwork"
        Me.treenetwork.SelectedImageIndex = 0
        Me.treenetwork.Size = New System.Drawing.Size(427, 210)
        Me.treenetwork.TabIndex = 0
        '
        'mnudiskfolder
        '
        Me.mnudiskfolder.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnudiskfolder.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowsExploreToolStripMenuItem, Me.AddFilesToPlayToolStripMenuItem, Me.RefreshViewToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripadditem, Me.AddSubItemToolStripMenuItem, Me.ToolStripSeparator9, Me.ToolStripremoveitem, Me.ToolStripSeparator16, Me.ToolStripMenuItemswwebmedia, Me.LaunchInWebrowserToolStripMenuItem})
        Me.mnudiskfolder.Name = "mnudiskfolder"
        Me.mnudiskfolder.Size = New System.Drawing.Size(259, 262)
        '
        'WindowsExploreToolStripMenuItem
        '
        Me.WindowsExploreToolStripMenuItem.Name = "WindowsExploreToolStripMenuItem"
        Me.WindowsExploreToolStripMenuItem.Size = New System.Drawing.Size(258, 30)
        Me.WindowsExploreToolStripMenuItem.Text = "&Windows Explorer"
        '
        'AddFilesToPlayToolStripMenuItem
        '
        Me.AddFilesToPlayToolStripMenuItem.Name = "AddFilesToPlayToolStripMenuItem"
        Me.AddFilesToPlayToolStripMenuItem.Size = New System.Drawing.Size(258, 30)
        Me.AddFilesToPlayToolStripMenuItem.Text = "Add Files to Play Now"
        '
        'RefreshViewToolStripMenuItem
        '
        Me.RefreshViewToolStripMenuItem.Name = "RefreshViewToolStripMenuItem"
        Me.RefreshViewToolStripMenuItem.Size = New System.Drawing.Size(258, 30)
        Me.RefreshViewToolStripMenuItem.Text = "Refresh View"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripadditem
        '
        Me.ToolStripadditem.Name = "ToolStripadditem"
        Me.ToolStripadditem.Size = New System.Drawing.Size(258, 30)
        Me.ToolStripadditem.Text = "Add Item"
        '
        'AddSubItemToolStripMenuItem
        '
        Me.AddSubItemToolStripMenuItem.Name = "AddSubItemToolStripMenuItem"
        Me.AddSubItemToolStripMenuItem.Size = New System.Drawing.Size(258, 30)
        Me.AddSubItemToolStripMenuItem.Text = "Add Sub Item"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripremoveitem
        '
        Me.ToolStripremoveitem.Name = "ToolStripremoveitem"
        Me.ToolStripremoveitem.Size = New System.Drawing.Size(258, 30)
        Me.ToolStripremoveitem.Text = "Remove Item"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItemswwebmedia
        '
        Me.ToolStripMenuItemswwebmedia.Name = "ToolStripMenuItemswwebmedia"
        Me.ToolStripMenuItemswwebmedia.Size = New System.Drawing.Size(258, 30)
        Me.ToolStripMenuItemswwebmedia.Text = "Switch Web/Media"
        '
        'LaunchInWebrowserToolStripMenuItem
        '
        Me.LaunchInWebrowserToolStripMenuItem.Name = "LaunchInWebrowserToolStripMenuItem"
        Me.LaunchInWebrowserToolStripMenuItem.Size = New System.Drawing.Size(258, 30)
        Me.LaunchInWebrowserToolStripMenuItem.Text = "LaunchWebrowser"
        '
        'lstmusicplay
        '
        Me.lstmusicplay.AllowDrop = True
        Me.lstmusicplay.BackColor = System.Drawing.Color.NavajoWhite
        Me.lstmusicplay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colfileName, Me.collength, Me.colLocation, Me.coltype, Me.colsize, Me.colalbum, Me.colrate, Me.coldateacc, Me.coldatemod, Me.colrating})
        Me.lstmusicplay.ContextMenuStrip = Me.mnuplaylistview
        Me.lstmusicplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstmusicplay.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstmusicplay.FullRowSelect = True
        Me.lstmusicplay.GridLines = True
        Me.lstmusicplay.HideSelection = False
        Me.lstmusicplay.Location = New System.Drawing.Point(0, 0)
        Me.lstmusicplay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lstmusicplay.Name = "lstmusicplay"
        Me.lstmusicplay.Size = New System.Drawing.Size(427, 267)
        Me.lstmusicplay.TabIndex = 1
        Me.lstmusicplay.UseCompatibleStateImageBehavior = False
        '
        'colfileName
        '
        Me.colfileName.Text = "File Name"
        '
        'collength
        '
        Me.collength.DisplayIndex = 3
        Me.collength.Text = "Length"
        '
        'colLocation
        '
        Me.colLocation.Text = "Type"
        '
        'coltype
        '
        Me.coltype.DisplayIndex = 1
        Me.coltype.Text = "Location"
        '
        'colsize
        '
        Me.colsize.Text = "Size"
        '
        'colalbum
        '
        Me.colalbum.Text = "Album"
        '
        'colrate
        '
        Me.colrate.Text = "Rate"
        '
        'coldateacc
        '
        Me.coldateacc.Text = "Date Accessed"
        '
        'coldatemod
        '
        Me.coldatemod.Text = "Date Modified"
        '
        'colrating
        '
        Me.colrating.Text = "Rating"
        '
        'mnuplaylistview
        '
        Me.mnuplaylistview.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnuplaylistview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.PlaySelectedToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem2, Me.ToolStripSeparator2, Me.ToolStripMenuItem5, Me.ToolStripSeparator6, Me.ClearStripMenuItem10, Me.ToolStripSeparator7, Me.statsStripMenuItem11})
        Me.mnuplaylistview.Name = "mnuplaylistview"
        Me.mnuplaylistview.Size = New System.Drawing.Size(244, 208)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(243, 30)
        Me.ToolStripMenuItem1.Text = "Play All"
        '
        'PlaySelectedToolStripMenuItem
        '
        Me.PlaySelectedToolStripMenuItem.Name = "PlaySelectedToolStripMenuItem"
        Me.PlaySelectedToolStripMenuItem.Size = New System.Drawing.Size(243, 30)
        Me.PlaySelectedToolStripMenuItem.Text = "Play Selected "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(240, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(243, 30)
        Me.ToolStripMenuItem2.Text = "MusicList"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripMenuItem6.Text = "Play MusicList"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripMenuItem3.Text = "Add To List"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripMenuItem4.Text = "Save List"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(240, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromPlayToolStripMenuItem, Me.FromMusicListToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(243, 30)
        Me.ToolStripMenuItem5.Text = "Remove Selected"
        '
        'FromPlayToolStripMenuItem
        '
        Me.FromPlayToolStripMenuItem.Name = "FromPlayToolStripMenuItem"
        Me.FromPlayToolStripMenuItem.Size = New System.Drawing.Size(215, 30)
        Me.FromPlayToolStripMenuItem.Text = "From Play"
        '
        'FromMusicListToolStripMenuItem
        '
        Me.FromMusicListToolStripMenuItem.Name = "FromMusicListToolStripMenuItem"
        Me.FromMusicListToolStripMenuItem.Size = New System.Drawing.Size(215, 30)
        Me.FromMusicListToolStripMenuItem.Text = "From MusicList"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(240, 6)
        '
        'ClearStripMenuItem10
        '
        Me.ClearStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YesClearToolStripMenuItem})
        Me.ClearStripMenuItem10.Name = "ClearStripMenuItem10"
        Me.ClearStripMenuItem10.Size = New System.Drawing.Size(243, 30)
        Me.ClearStripMenuItem10.Text = "ClearNowPlayingList"
        '
        'YesClearToolStripMenuItem
        '
        Me.YesClearToolStripMenuItem.Name = "YesClearToolStripMenuItem"
        Me.YesClearToolStripMenuItem.Size = New System.Drawing.Size(165, 30)
        Me.YesClearToolStripMenuItem.Text = "Yes Clear"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(240, 6)
        '
        'statsStripMenuItem11
        '
        Me.statsStripMenuItem11.Name = "statsStripMenuItem11"
        Me.statsStripMenuItem11.Size = New System.Drawing.Size(243, 30)
        Me.statsStripMenuItem11.Text = "Stats"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.ContextMenuStrip = Me.webbrowsercontmenu
        Me.WebBrowser2.Location = New System.Drawing.Point(136, 121)
        Me.WebBrowser2.Margin = New System.Windows.Forms.Padding(4)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(27, 25)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(43, 37)
        Me.WebBrowser2.TabIndex = 10
        Me.WebBrowser2.Url = New System.Uri("https://homepage.example/", System.UriKind.Absolute)
        Me.WebBrowser2.Visible = False
        '
        'webbrowsercontmenu
        '
        Me.webbrowsercontmenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.webbrowsercontmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenInNewTabToolStripMenuItem, Me.AddToFavsToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.mnuprintdialog, Me.SaveAsToolStripMenuItem, Me.CopyToolStripMenuItem, Me.mnupagecache, Me.ViewSourceToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.BackToolStripMenuItem})
        Me.webbrowsercontmenu.Name = "webbrowsercontmenu"
        Me.webbrowsercontmenu.Size = New System.Drawing.Size(220, 364)
        '
        'OpenInNewTabToolStripMenuItem
        '
        Me.OpenInNewTabToolStripMenuItem.Name = "OpenInNewTabToolStripMenuItem"
        Me.OpenInNewTabToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.OpenInNewTabToolStripMenuItem.Text = "Open in New Tab"
        '
        'AddToFavsToolStripMenuItem
        '
        Me.AddToFavsToolStripMenuItem.Name = "AddToFavsToolStripMenuItem"
        Me.AddToFavsToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.AddToFavsToolStripMenuItem.Text = "Add to Favs"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'mnuprintdialog
        '
        Me.mnuprintdialog.Name = "mnuprintdialog"
        Me.mnuprintdialog.Size = New System.Drawing.Size(219, 30)
        Me.mnuprintdialog.Text = "Printdialog"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.SaveAsToolStripMenuItem.Text = "Save as"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnucopyweb, Me.mnupasteweb, Me.mnucutweb})
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.CopyToolStripMenuItem.Text = "Edit"
        '
        'mnucopyweb
        '
        Me.mnucopyweb.Name = "mnucopyweb"
        Me.mnucopyweb.Size = New System.Drawing.Size(138, 30)
        Me.mnucopyweb.Text = "Copy"
        '
        'mnupasteweb
        '
        Me.mnupasteweb.Name = "mnupasteweb"
        Me.mnupasteweb.Size = New System.Drawing.Size(138, 30)
        Me.mnupasteweb.Text = "Paste"
        '
        'mnucutweb
        '
        Me.mnucutweb.Name = "mnucutweb"
        Me.mnucutweb.Size = New System.Drawing.Size(138, 30)
        Me.mnucutweb.Text = "Cut"
        '
        'mnupagecache
        '
        Me.mnupagecache.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUseCachePage, Me.mnuRegainPageAgain, Me.mnuRegainIfExpired})
        Me.mnupagecache.Name = "mnupagecache"
        Me.mnupagecache.Size = New System.Drawing.Size(219, 30)
        Me.mnupagecache.Text = "CachePage"
        '
        'mnuUseCachePage
        '
        Me.mnuUseCachePage.Name = "mnuUseCachePage"
        Me.mnuUseCachePage.Size = New System.Drawing.Size(237, 30)
        Me.mnuUseCachePage.Text = "UseCachePage"
        '
        'mnuRegainPageAgain
        '
        Me.mnuRegainPageAgain.Name = "mnuRegainPageAgain"
        Me.mnuRegainPageAgain.Size = New System.Drawing.Size(237, 30)
        Me.mnuRegainPageAgain.Text = "ReGetPageAgain"
        '
        'mnuRegainIfExpired
        '
        Me.mnuRegainIfExpired.Name = "mnuRegainIfExpired"
        Me.mnuRegainIfExpired.Size = New System.Drawing.Size(237, 30)
        Me.mnuRegainIfExpired.Text = "ReGetExpiredOnly"
        '
        'ViewSourceToolStripMenuItem
        '
        Me.ViewSourceToolStripMenuItem.Name = "ViewSourceToolStripMenuItem"
        Me.ViewSourceToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.ViewSourceToolStripMenuItem.Text = "View Source"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.BackToolStripMenuItem.Text = "Back"
        '
        'panvidcontrols
        '
        Me.panvidcontrols.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panvidcontrols.BackColor = System.Drawing.Color.White
        Me.panvidcontrols.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panvidcontrols.Controls.Add(Me.toolstripav)
        Me.panvidcontrols.Controls.Add(Me.labtracktotaltime)
        Me.panvidcontrols.Controls.Add(Me.balupdown)
        Me.panvidcontrols.Controls.Add(Me.labtimeprogress)
        Me.panvidcontrols.Controls.Add(Me.labtrack)
        Me.panvidcontrols.Controls.Add(Me.Lbbalance)
        Me.panvidcontrols.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panvidcontrols.Location = New System.Drawing.Point(0, 439)
        Me.panvidcontrols.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.panvidcontrols.Name = "panvidcontrols"
        Me.panvidcontrols.Size = New System.Drawing.Size(842, 83)
        Me.panvidcontrols.TabIndex = 9
        '
        'toolstripav
        '
        Me.toolstripav.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.toolstripav.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.toolstripav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripavstop, Me.ToolStripavplay, Me.ToolStripPB1, Me.ToolStripavrr, Me.ToolStripavr, Me.ToolStripavf, Me.ToolStripavff, Me.ToolStripavrandom, Me.ToolStripavcplay, Me.ToolStriparwind, Me.ToolStripavmute, Me.ToolStripavopts, Me.ToolStripPBvolume, Me.ToolStripstatuslb})
        Me.toolstripav.Location = New System.Drawing.Point(0, 40)
        Me.toolstripav.Name = "toolstripav"
        Me.toolstripav.Size = New System.Drawing.Size(838, 39)
        Me.toolstripav.TabIndex = 11
        Me.toolstripav.Text = "ToolStrip1"
        '
        'ToolStripavstop
        '
        Me.ToolStripavstop.BackColor = System.Drawing.Color.White
        Me.ToolStripavstop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavstop.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripavstop.Image = CType(resources.GetObject("ToolStripavstop.Image"), System.Drawing.Image)
        Me.ToolStripavstop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavstop.Name = "ToolStripavstop"
        Me.ToolStripavstop.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavstop.Text = "ToolStripButton1"
        Me.ToolStripavstop.ToolTipText = "Stop playing"
        '
        'ToolStripavplay
        '
        Me.ToolStripavplay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavplay.Image = CType(resources.GetObject("ToolStripavplay.Image"), System.Drawing.Image)
        Me.ToolStripavplay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavplay.Name = "ToolStripavplay"
        Me.ToolStripavplay.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavplay.ToolTipText = "Play Media"
        '
        'ToolStripPB1
        '
        Me.ToolStripPB1.ForeColor = System.Drawing.Color.LawnGreen
        Me.ToolStripPB1.MarqueeAnimationSpeed = 1000
        Me.ToolStripPB1.Name = "ToolStripPB1"
        Me.ToolStripPB1.Size = New System.Drawing.Size(214, 36)
        Me.ToolStripPB1.Step = 1
        Me.ToolStripPB1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ToolStripPB1.ToolTipText = "Playing portion."
        '
        'ToolStripavrr
        '
        Me.ToolStripavrr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavrr.Image = CType(resources.GetObject("ToolStripavrr.Image"), System.Drawing.Image)
        Me.ToolStripavrr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavrr.Name = "ToolStripavrr"
        Me.ToolStripavrr.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavrr.Text = "ToolStripButton3"
        Me.ToolStripavrr.ToolTipText = "Fast Reverse"
        '
        'ToolStripavr
        '
        Me.ToolStripavr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavr.Image = CType(resources.GetObject("ToolStripavr.Image"), System.Drawing.Image)
        Me.ToolStripavr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavr.Name = "ToolStripavr"
        Me.ToolStripavr.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavr.Text = "ToolStripButton4"
        Me.ToolStripavr.ToolTipText = "Previous Track"
        '
        'ToolStripavf
        '
        Me.ToolStripavf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavf.Image = CType(resources.GetObject("ToolStripavf.Image"), System.Drawing.Image)
        Me.ToolStripavf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavf.Name = "ToolStripavf"
        Me.ToolStripavf.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavf.Text = "ToolStripButton5"
        Me.ToolStripavf.ToolTipText = "Next Track"
        '
        'ToolStripavff
        '
        Me.ToolStripavff.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavff.Image = CType(resources.GetObject("ToolStripavff.Image"), System.Drawing.Image)
        Me.ToolStripavff.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavff.Name = "ToolStripavff"
        Me.ToolStripavff.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavff.Text = "ToolStripButton6"
        Me.ToolStripavff.ToolTipText = "Fast Forward Track"
        '
        'ToolStripavrandom
        '
        Me.ToolStripavrandom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavrandom.Image = CType(resources.GetObject("ToolStripavrandom.Image"), System.Drawing.Image)
        Me.ToolStripavrandom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavrandom.Name = "ToolStripavrandom"
        Me.ToolStripavrandom.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavrandom.Text = "ToolStripButton7"
        Me.ToolStripavrandom.ToolTipText = "Random play"
        '
        'ToolStripavcplay
        '
        Me.ToolStripavcplay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavcplay.Image = CType(resources.GetObject("ToolStripavcplay.Image"), System.Drawing.Image)
        Me.ToolStripavcplay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavcplay.Name = "ToolStripavcplay"
        Me.ToolStripavcplay.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavcplay.Text = "ToolStripButton8"
        Me.ToolStripavcplay.ToolTipText = "Continuous play"
        '
        'ToolStriparwind
        '
        Me.ToolStriparwind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStriparwind.Image = CType(resources.GetObject("ToolStriparwind.Image"), System.Drawing.Image)
        Me.ToolStriparwind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStriparwind.Name = "ToolStriparwind"
        Me.ToolStriparwind.Size = New System.Drawing.Size(24, 36)
        Me.ToolStriparwind.Text = "ToolStripButton9"
        Me.ToolStriparwind.ToolTipText = "Rewind to start"
        '
        'ToolStripavmute
        '
        Me.ToolStripavmute.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavmute.Image = CType(resources.GetObject("ToolStripavmute.Image"), System.Drawing.Image)
        Me.ToolStripavmute.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavmute.Name = "ToolStripavmute"
        Me.ToolStripavmute.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavmute.Text = "ToolStripButton10"
        Me.ToolStripavmute.ToolTipText = "Mute Volume"
        '
        'ToolStripavopts
        '
        Me.ToolStripavopts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripavopts.Image = CType(resources.GetObject("ToolStripavopts.Image"), System.Drawing.Image)
        Me.ToolStripavopts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripavopts.Name = "ToolStripavopts"
        Me.ToolStripavopts.Size = New System.Drawing.Size(24, 36)
        Me.ToolStripavopts.Text = "Options"
        '
        'ToolStripPBvolume
        '
        Me.ToolStripPBvolume.AutoToolTip = True
        Me.ToolStripPBvolume.ForeColor = System.Drawing.Color.Aquamarine
        Me.ToolStripPBvolume.Name = "ToolStripPBvolume"
        Me.ToolStripPBvolume.Size = New System.Drawing.Size(80, 36)
        Me.ToolStripPBvolume.Step = 2
        Me.ToolStripPBvolume.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ToolStripPBvolume.ToolTipText = "Volume"
        '
        'ToolStripstatuslb
        '
        Me.ToolStripstatuslb.Name = "ToolStripstatuslb"
        Me.ToolStripstatuslb.Size = New System.Drawing.Size(130, 36)
        Me.ToolStripstatuslb.Text = "Player Status .. "
        '
        'labtracktotaltime
        '
        Me.labtracktotaltime.AutoSize = True
        Me.labtracktotaltime.BackColor = System.Drawing.Color.White
        Me.labtracktotaltime.Location = New System.Drawing.Point(170, 15)
        Me.labtracktotaltime.Name = "labtracktotaltime"
        Me.labtracktotaltime.Size = New System.Drawing.Size(0, 20)
        Me.labtracktotaltime.TabIndex = 8
        '
        'balupdown
        '
        Me.balupdown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.balupdown.BackColor = System.Drawing.Color.White
        Me.balupdown.Location = New System.Drawing.Point(773, 9)
        Me.balupdown.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.balupdown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.balupdown.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.balupdown.Name = "balupdown"
        Me.balupdown.Size = New System.Drawing.Size(61, 26)
        Me.balupdown.TabIndex = 22
        '
        'labtimeprogress
        '
        Me.labtimeprogress.AutoSize = True
        Me.labtimeprogress.BackColor = System.Drawing.Color.White
        Me.labtimeprogress.Location = New System.Drawing.Point(3, 15)
        Me.labtimeprogress.Name = "labtimeprogress"
        Me.labtimeprogress.Size = New System.Drawing.Size(0, 20)
        Me.labtimeprogress.TabIndex = 7
        '
        'labtrack
        '
        Me.labtrack.AutoSize = True
        Me.labtrack.BackColor = System.Drawing.Color.White
        Me.labtrack.Location = New System.Drawing.Point(286, 15)
        Me.labtrack.Name = "labtrack"
        Me.labtrack.Size = New System.Drawing.Size(0, 20)
        Me.labtrack.TabIndex = 6
        '
        'Lbbalance
        '
        Me.Lbbalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbbalance.AutoSize = True
        Me.Lbbalance.BackColor = System.Drawing.Color.White
        Me.Lbbalance.Location = New System.Drawing.Point(722, 9)
        Me.Lbbalance.Name = "Lbbalance"
        Me.Lbbalance.Size = New System.Drawing.Size(39, 20)
        Me.Lbbalance.TabIndex = 20
        Me.Lbbalance.Text = "L+R"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.AllowDrop = True
        Me.AxWindowsMediaPlayer1.ContextMenuStrip = Me.mnumediaplayer
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(238, 114)
        Me.AxWindowsMediaPlayer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(15, 13)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        '
        'mnumediaplayer
        '
        Me.mnumediaplayer.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnumediaplayer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayToolStripMenuItem1, Me.StopToolStripMenuItem, Me.ToolStripSeparator3, Me.pcontrolsStripMenuItem7, Me.frevStripMenuItem7, Me.forwStripMenuItem7, Me.ToolStripMenuItem7, Me.ToolStripMenuItem9, Me.ToolStripSeparator4, Me.ZoomToolStripMenuItem, Me.ToolStripSeparator5, Me.ToolStripMenuItem8, Me.ToolStripSeparator17, Me.ToolStripMnuItemswitchwebmedia})
        Me.mnumediaplayer.Name = "mnumediaplayer"
        Me.mnumediaplayer.Size = New System.Drawing.Size(233, 328)
        '
        'PlayToolStripMenuItem1
        '
        Me.PlayToolStripMenuItem1.Name = "PlayToolStripMenuItem1"
        Me.PlayToolStripMenuItem1.Size = New System.Drawing.Size(232, 30)
        Me.PlayToolStripMenuItem1.Text = "Play"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(232, 30)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(229, 6)
        '
        'pcontrolsStripMenuItem7
        '
        Me.pcontrolsStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.nextStripMenuItem7, Me.prevStripMenuItem7, Me.cplayStripMenuItem7, Me.rwindStripMenuItem7, Me.randStripMenuItem7})
        Me.pcontrolsStripMenuItem7.Name = "pcontrolsStripMenuItem7"
        Me.pcontrolsStripMenuItem7.Size = New System.Drawing.Size(232, 30)
        Me.pcontrolsStripMenuItem7.Text = "Controls"
        '
        'nextStripMenuItem7
        '
        Me.nextStripMenuItem7.Name = "nextStripMenuItem7"
        Me.nextStripMenuItem7.Size = New System.Drawing.Size(163, 30)
        Me.nextStripMenuItem7.Text = "next"
        '
        'prevStripMenuItem7
        '
        Me.prevStripMenuItem7.Name = "prevStripMenuItem7"
        Me.prevStripMenuItem7.Size = New System.Drawing.Size(163, 30)
        Me.prevStripMenuItem7.Text = "Previous"
        '
        'cplayStripMenuItem7
        '
        Me.cplayStripMenuItem7.Name = "cplayStripMenuItem7"
        Me.cplayStripMenuItem7.Size = New System.Drawing.Size(163, 30)
        Me.cplayStripMenuItem7.Text = "Cplay"
        '
        'rwindStripMenuItem7
        '
        Me.rwindStripMenuItem7.Name = "rwindStripMenuItem7"
        Me.rwindStripMenuItem7.Size = New System.Drawing.Size(163, 30)
        Me.rwindStripMenuItem7.Text = "rewind"
        '
        'randStripMenuItem7
        '
        Me.randStripMenuItem7.Name = "randStripMenuItem7"
        Me.randStripMenuItem7.Size = New System.Drawing.Size(163, 30)
        Me.randStripMenuItem7.Text = "random"
        '
        'frevStripMenuItem7
        '
        Me.frevStripMenuItem7.Name = "frevStripMenuItem7"
        Me.frevStripMenuItem7.Size = New System.Drawing.Size(232, 30)
        Me.frevStripMenuItem7.Text = "<<"
        '
        'forwStripMenuItem7
        '
        Me.forwStripMenuItem7.Name = "forwStripMenuItem7"
        Me.forwStripMenuItem7.Size = New System.Drawing.Size(232, 30)
        Me.forwStripMenuItem7.Text = ">>"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(232, 30)
        Me.ToolStripMenuItem7.Text = "mute"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(232, 30)
        Me.ToolStripMenuItem9.Text = "settings"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(229, 6)
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(232, 30)
        Me.ZoomToolStripMenuItem.Text = "Full Screen"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(229, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(232, 30)
        Me.ToolStripMenuItem8.Text = "stats"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(229, 6)
        '
        'ToolStripMnuItemswitchwebmedia
        '
        Me.ToolStripMnuItemswitchwebmedia.Name = "ToolStripMnuItemswitchwebmedia"
        Me.ToolStripMnuItemswitchwebmedia.Size = New System.Drawing.Size(232, 30)
        Me.ToolStripMnuItemswitchwebmedia.Text = "Switch Web/Media"
        '
        'tabrip
        '
        Me.tabrip.AutoScroll = True
        Me.tabrip.Controls.Add(Me.ToolStriprip)
        Me.tabrip.Controls.Add(Me.lboverallprog)
        Me.tabrip.Controls.Add(Me.txtripprogress)
        Me.tabrip.Controls.Add(Me.chkvbr)
        Me.tabrip.Controls.Add(Me.tbquality)
        Me.tabrip.Controls.Add(Me.tbbitrate)
        Me.tabrip.Controls.Add(Me.gpbxencoder)
        Me.tabrip.Controls.Add(Me.treedrives)
        Me.tabrip.Controls.Add(Me.txtQuality)
        Me.tabrip.Controls.Add(Me.cmdqualityrate)
        Me.tabrip.Controls.Add(Me.Label40)
        Me.tabrip.Controls.Add(Me.cmdbitrate)
        Me.tabrip.Controls.Add(Me.Label41)
        Me.tabrip.Controls.Add(Me.Label50)
        Me.tabrip.Controls.Add(Me.Label100)
        Me.tabrip.Controls.Add(Me.cmdmusformat)
        Me.tabrip.Controls.Add(Me.cmdcodec)
        Me.tabrip.Controls.Add(Me.cmdencoder)
        Me.tabrip.Controls.Add(Me.Button10)
        Me.tabrip.Controls.Add(Me.Label101)
        Me.tabrip.Controls.Add(Me.Button11)
        Me.tabrip.Controls.Add(Me.pbtrackrip)
        Me.tabrip.Controls.Add(Me.lbrip1)
        Me.tabrip.Controls.Add(Me.lbpro1)
        Me.tabrip.Controls.Add(Me.lbrip011)
        Me.tabrip.Controls.Add(Me.progriping)
        Me.tabrip.Controls.Add(Me.btnselfolder)
        Me.tabrip.Controls.Add(Me.txtsavelocation)
        Me.tabrip.Controls.Add(Me.labriplocation)
        Me.tabrip.Controls.Add(Me.vwriptrackslist)
        Me.tabrip.Location = New System.Drawing.Point(4, 32)
        Me.tabrip.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabrip.Name = "tabrip"
        Me.tabrip.Size = New System.Drawing.Size(1279, 526)
        Me.tabrip.TabIndex = 3
        Me.tabrip.Text = "Rip CD"
        Me.tabrip.UseVisualStyleBackColor = True
        '
        'ToolStriprip
        '
        Me.ToolStriprip.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ToolStriprip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStriprip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabellbdrive, Me.ToolStripcmdcdrom, Me.ToolStripBtngetfiles, Me.ToolStripBtnselectallfiles, Me.ToolStripBtnclearallselected, Me.ToolStripBtnclearlistfiles, Me.ToolStripBtnripfiles, Me.ToolStripSeparator14, Me.ToolStripBtnstopripping, Me.lbstatusrip})
        Me.ToolStriprip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStriprip.Name = "ToolStriprip"
        Me.ToolStriprip.Size = New System.Drawing.Size(1463, 33)
        Me.ToolStriprip.TabIndex = 44
        Me.ToolStriprip.Text = "ToolStrip2"
        '
        'ToolStripLabellbdrive
        '
        Me.ToolStripLabellbdrive.Name = "ToolStripLabellbdrive"
        Me.ToolStripLabellbdrive.Size = New System.Drawing.Size(132, 30)
        Me.ToolStripLabellbdrive.Text = "Select a Drive : "
        Me.ToolStripLabellbdrive.ToolTipText = "Select a Drive to rip CD files from...."
        '
        'ToolStripcmdcdrom
        '
        Me.ToolStripcmdcdrom.Name = "ToolStripcmdcdrom"
        Me.ToolStripcmdcdrom.Size = New System.Drawing.Size(215, 33)
        '
        'ToolStripBtngetfiles
        '
        Me.ToolStripBtngetfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtngetfiles.Image = CType(resources.GetObject("ToolStripBtngetfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtngetfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtngetfiles.Name = "ToolStripBtngetfiles"
        Me.ToolStripBtngetfiles.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtngetfiles.Text = "ToolStripButton1"
        Me.ToolStripBtngetfiles.ToolTipText = "Load files from CDRom"
        '
        'ToolStripBtnselectallfiles
        '
        Me.ToolStripBtnselectallfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnselectallfiles.Image = CType(resources.GetObject("ToolStripBtnselectallfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnselectallfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnselectallfiles.Name = "ToolStripBtnselectallfiles"
        Me.ToolStripBtnselectallfiles.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnselectallfiles.Text = "ToolStripButton1"
        Me.ToolStripBtnselectallfiles.ToolTipText = "Select all files to RIP."
        '
        'ToolStripBtnclearallselected
        '
        Me.ToolStripBtnclearallselected.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnclearallselected.Image = CType(resources.GetObject("ToolStripBtnclearallselected.Image"), System.Drawing.Image)
        Me.ToolStripBtnclearallselected.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnclearallselected.Name = "ToolStripBtnclearallselected"
        Me.ToolStripBtnclearallselected.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnclearallselected.Text = "ToolStripButton1"
        Me.ToolStripBtnclearallselected.ToolTipText = "Unselected all selected files frombeing RIP."
        '
        'ToolStripBtnclearlistfiles
        '
        Me.ToolStripBtnclearlistfiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnclearlistfiles.Image = CType(resources.GetObject("ToolStripBtnclearlistfiles.Image"), System.Drawing.Image)
        Me.ToolStripBtnclearlistfiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnclearlistfiles.Name = "ToolStripBtnclearlistfiles"
        Me.ToolStripBtnclearlistfiles.Size = New System.Drawing.Size(24, 30)
        Me.ToolStripBtnclearlistfiles.Text = "ToolStripButton1"
    End Sub
End Class
