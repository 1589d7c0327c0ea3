Imports System.Media
Imports System.Windows.Forms
Imports System.ComponentModel
Imports WMPLib
Imports Microsoft.VisualBasic
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Drawing.Printing
Imports System.IO
Imports System.IO.DriveInfo
Imports System.Resources
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports AxWMPLib



Partial Public Class MainForm

    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Product Details"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(731, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Product List"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(634, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(221, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Search products in group"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(634, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Select Food Group"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(286, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 20)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Select Data File "
        '
        'btn_clear
        '
        Me.btn_clear.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_clear.ImageKey = "delete.png"
        Me.btn_clear.ImageList = Me.ImageList2
        Me.btn_clear.Location = New System.Drawing.Point(571, 101)
        Me.btn_clear.Name = "btn_clear"
        Me.btn_clear.Size = New System.Drawing.Size(53, 35)
        Me.btn_clear.TabIndex = 7
        Me.btn_clear.UseVisualStyleBackColor = False
        '
        'btnsearch
        '
        Me.btnsearch.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsearch.ImageKey = "search.png"
        Me.btnsearch.ImageList = Me.ImageList2
        Me.btnsearch.Location = New System.Drawing.Point(509, 101)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.Size = New System.Drawing.Size(53, 35)
        Me.btnsearch.TabIndex = 6
        Me.btnsearch.UseVisualStyleBackColor = False
        '
        'txtsearch
        '
        Me.txtsearch.Location = New System.Drawing.Point(13, 101)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(485, 26)
        Me.txtsearch.TabIndex = 5
        Me.txtsearch.Text = "Search Group ......"
        '
        'Listdata
        '
        Me.Listdata.FormattingEnabled = True
        Me.Listdata.HorizontalScrollbar = True
        Me.Listdata.ItemHeight = 20
        Me.Listdata.Location = New System.Drawing.Point(13, 353)
        Me.Listdata.Name = "Listdata"
        Me.Listdata.ScrollAlwaysVisible = True
        Me.Listdata.Size = New System.Drawing.Size(709, 284)
        Me.Listdata.TabIndex = 4
        '
        'cmdfilterby
        '
        Me.cmdfilterby.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdfilterby.FormattingEnabled = True
        Me.cmdfilterby.Location = New System.Drawing.Point(13, 60)
        Me.cmdfilterby.Name = "cmdfilterby"
        Me.cmdfilterby.Size = New System.Drawing.Size(611, 28)
        Me.cmdfilterby.TabIndex = 3
        '
        'lstitems
        '
        Me.lstitems.FormattingEnabled = True
        Me.lstitems.HorizontalScrollbar = True
        Me.lstitems.ItemHeight = 20
        Me.lstitems.Location = New System.Drawing.Point(13, 143)
        Me.lstitems.Name = "lstitems"
        Me.lstitems.ScrollAlwaysVisible = True
        Me.lstitems.Size = New System.Drawing.Size(709, 204)
        Me.lstitems.TabIndex = 2
        '
        'cmddatafile
        '
        Me.cmddatafile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmddatafile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmddatafile.FormattingEnabled = True
        Me.cmddatafile.Items.AddRange(New Object() {"USA Data", "Australia/New Zealand Data"})
        Me.cmddatafile.Location = New System.Drawing.Point(13, 20)
        Me.cmddatafile.Name = "cmddatafile"
        Me.cmddatafile.Size = New System.Drawing.Size(264, 28)
        Me.cmddatafile.TabIndex = 0
        Me.cmddatafile.Text = "USA Data"
        '
        'Tabenumbers
        '
        Me.Tabenumbers.Controls.Add(Me.Button2)
        Me.Tabenumbers.Controls.Add(Me.Label6)
        Me.Tabenumbers.Controls.Add(Me.Label16)
        Me.Tabenumbers.Controls.Add(Me.Label59)
        Me.Tabenumbers.Controls.Add(Me.Label77)
        Me.Tabenumbers.Controls.Add(Me.btn_clear_enums)
        Me.Tabenumbers.Controls.Add(Me.btn_search_enums)
        Me.Tabenumbers.Controls.Add(Me.txtsearch_enums)
        Me.Tabenumbers.Controls.Add(Me.lstenums_data)
        Me.Tabenumbers.Controls.Add(Me.cmb_enumbers_grps)
        Me.Tabenumbers.Controls.Add(Me.lstenums)
        Me.Tabenumbers.Location = New System.Drawing.Point(4, 32)
        Me.Tabenumbers.Name = "Tabenumbers"
        Me.Tabenumbers.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabenumbers.Size = New System.Drawing.Size(1287, 562)
        Me.Tabenumbers.TabIndex = 18
        Me.Tabenumbers.Text = "Enumbers"
        Me.Tabenumbers.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.ImageIndex = 64
        Me.Button2.ImageList = Me.ImageList2
        Me.Button2.Location = New System.Drawing.Point(727, 356)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 35)
        Me.Button2.TabIndex = 25
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(723, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 20)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Product Details"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(723, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 20)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Product List"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(626, 52)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(221, 20)
        Me.Label59.TabIndex = 22
        Me.Label59.Text = "Search products in group"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(388, 11)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(166, 20)
        Me.Label77.TabIndex = 21
        Me.Label77.Text = "Select Food Group"
        '
        'btn_clear_enums
        '
        Me.btn_clear_enums.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_clear_enums.ImageKey = "delete.png"
        Me.btn_clear_enums.ImageList = Me.ImageList2
        Me.btn_clear_enums.Location = New System.Drawing.Point(563, 52)
        Me.btn_clear_enums.Name = "btn_clear_enums"
        Me.btn_clear_enums.Size = New System.Drawing.Size(53, 35)
        Me.btn_clear_enums.TabIndex = 19
        Me.btn_clear_enums.UseVisualStyleBackColor = False
        '
        'btn_search_enums
        '
        Me.btn_search_enums.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_search_enums.ImageKey = "search.png"
        Me.btn_search_enums.ImageList = Me.ImageList2
        Me.btn_search_enums.Location = New System.Drawing.Point(501, 52)
        Me.btn_search_enums.Name = "btn_search_enums"
        Me.btn_search_enums.Size = New System.Drawing.Size(53, 35)
        Me.btn_search_enums.TabIndex = 18
        Me.btn_search_enums.UseVisualStyleBackColor = False
        '
        'txtsearch_enums
        '
        Me.txtsearch_enums.Location = New System.Drawing.Point(5, 52)
        Me.txtsearch_enums.Name = "txtsearch_enums"
        Me.txtsearch_enums.Size = New System.Drawing.Size(485, 26)
        Me.txtsearch_enums.TabIndex = 17
        Me.txtsearch_enums.Text = "Search Group ......"
        '
        'lstenums_data
        '
        Me.lstenums_data.FormattingEnabled = True
        Me.lstenums_data.HorizontalScrollbar = True
        Me.lstenums_data.ItemHeight = 20
        Me.lstenums_data.Location = New System.Drawing.Point(6, 304)
        Me.lstenums_data.Name = "lstenums_data"
        Me.lstenums_data.ScrollAlwaysVisible = True
        Me.lstenums_data.Size = New System.Drawing.Size(709, 284)
        Me.lstenums_data.TabIndex = 16
        '
        'cmb_enumbers_grps
        '
        Me.cmb_enumbers_grps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_enumbers_grps.FormattingEnabled = True
        Me.cmb_enumbers_grps.Items.AddRange(New Object() {"Antioxidants", "Colours", "Preservatives", "Sweeteners,Emulsifiers..", "Others"})
        Me.cmb_enumbers_grps.Location = New System.Drawing.Point(5, 11)
        Me.cmb_enumbers_grps.Name = "cmb_enumbers_grps"
        Me.cmb_enumbers_grps.Size = New System.Drawing.Size(374, 28)
        Me.cmb_enumbers_grps.TabIndex = 15
        Me.cmb_enumbers_grps.Text = "Antioxidants"
        '
        'lstenums
        '
        Me.lstenums.FormattingEnabled = True
        Me.lstenums.HorizontalScrollbar = True
        Me.lstenums.ItemHeight = 20
        Me.lstenums.Location = New System.Drawing.Point(5, 94)
        Me.lstenums.Name = "lstenums"
        Me.lstenums.ScrollAlwaysVisible = True
        Me.lstenums.Size = New System.Drawing.Size(709, 204)
        Me.lstenums.TabIndex = 14
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteCustomSource.AddRange(New String() {"#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$"})
        Me.ComboBox1.Items.AddRange(New Object() {"IWXZ-UJ##CHLOR", "YH#$12GH", "908765342", "WXZ-AMMONUIM", "STRUCTURE", "89#GHSALT", "NUCLEAR", "WXZ-CARBON", "GRAPHITE", "11CHEMXYZ3", "SUGAR", "WXZ-CHEESE", "CHLORINE", "ALCOHOL", "NOtestfghy", "WXZ-ATOMS1234@#XX -150", "CARBON1", "1011-SEALLTE-WXZ", "YESOKAY", "98#$THGFD", "KJHDM345", "WXZ-OKLMH234", "FINKJDNC", "OKLM456##", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###-310", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$-360", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11", "FAD1100-00E", "DF--E11-011F1", "xxx#$FAD11011FF@##", "101XX#$FAD11011FD#$", "&*@@@@#1FAD11011D", "@#@##@#FAD01011F1", "#$#$#@#$#11D11011FF", "@##$$#FAD1101100@#", "@#$##FAD11111FF@#$", "@#$#@F00011011FF@$#", "@##$#AAD1101111@#$", "@#$#@-##FAD11000FF@", "@#$@###@DDD11011FF", "FFF1101100@#$#@@###", "FAD11111AA@#$#@##11", "F10110-11FB@#$#@@##3", "EED11011-11ertee#$%$#$", "FAD1100-00EGFD@#$##@#", "DF--E11-011F1@#$#@##$", "TAD-T11-011$DDF-0101-660", "TYT-X$#-4456110-11-670", "0103-$%#-4567-101110-680"})
        Me.ComboBox1.Location = New System.Drawing.Point(794, 42)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(83, 28)
        Me.ComboBox1.TabIndex = 56
        Me.ComboBox1.Text = "ComboBox1"
        Me.ComboBox1.Visible = False
        '
        'SplitContainermain
        '
        Me.SplitContainermain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.SplitContainermain.Location = New System.Drawing.Point(0, 42)
        Me.SplitContainermain.Name = "SplitContainermain"
        Me.SplitContainermain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainermain.Panel1
        '
        Me.SplitContainermain.Panel1.Controls.Add(Me.SplitContainertreeviewinstru)
        '
        'SplitContainermain.Panel2
        '
        Me.SplitContainermain.Panel2.Controls.Add(Me.tabmain)
        Me.SplitContainermain.Size = New System.Drawing.Size(1295, 707)
        Me.SplitContainermain.SplitterDistance = 105
        Me.SplitContainermain.TabIndex = 57
        '
        'SplitContainertreeviewinstru
        '
        Me.SplitContainertreeviewinstru.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainertreeviewinstru.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainertreeviewinstru.Name = "SplitContainertreeviewinstru"
        '
        'SplitContainertreeviewinstru.Panel1
        '
        Me.SplitContainertreeviewinstru.Panel1.Controls.Add(Me.treeView1)
        '
        'SplitContainertreeviewinstru.Panel2
        '
        Me.SplitContainertreeviewinstru.Panel2.Controls.Add(Me.rtxt_instr)
        Me.SplitContainertreeviewinstru.Size = New System.Drawing.Size(1295, 105)
        Me.SplitContainertreeviewinstru.SplitterDistance = 761
        Me.SplitContainertreeviewinstru.TabIndex = 26
        '
        'timburning
        '
        Me.timburning.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.HelpToolStripMenuItem1, Me.SettingsToolStripMenuItem, Me.AboutToolStripMenuItem1, Me.ToolStripMenuItemandroid, Me.AudioToolsToolStripMenuItem, Me.cmdmlists, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem10, Me.webmenugoforward, Me.menuwebsearch, Me.menuwebgo, Me.menuwebrefresh, Me.ToolStripMenuhome, Me.menuwebstop, Me.WebPageToolStripMenuItem, Me.LbsurcitystatToolStripMenuItem, Me.mnuencrptstatus})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(1295, 37)
        Me.MenuStrip1.TabIndex = 60
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitProgramToolStripMenuItem})
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(32, 33)
        Me.ExitToolStripMenuItem.ToolTipText = "Exit the Program"
        '
        'QuitProgramToolStripMenuItem
        '
        Me.QuitProgramToolStripMenuItem.Name = "QuitProgramToolStripMenuItem"
        Me.QuitProgramToolStripMenuItem.Size = New System.Drawing.Size(205, 30)
        Me.QuitProgramToolStripMenuItem.Text = "&Quit program"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.SymbolsUsedToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Image = CType(resources.GetObject("HelpToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(32, 33)
        Me.HelpToolStripMenuItem1.ToolTipText = "Help Options"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(209, 30)
        Me.ToolStripMenuItem11.Text = "&Disk help"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(209, 30)
        Me.ToolStripMenuItem12.Text = "&Online help"
        '
        'SymbolsUsedToolStripMenuItem
        '
        Me.SymbolsUsedToolStripMenuItem.Name = "SymbolsUsedToolStripMenuItem"
        Me.SymbolsUsedToolStripMenuItem.Size = New System.Drawing.Size(209, 30)
        Me.SymbolsUsedToolStripMenuItem.Text = "&Symbols Used"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(32, 33)
        Me.SettingsToolStripMenuItem.ToolTipText = "View/Alter Program Settings"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.AndroidToolStripMenuItem})
        Me.AboutToolStripMenuItem1.Image = CType(resources.GetObject("AboutToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(32, 33)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.AndroidToolStripMenuItem1})
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(164, 30)
        Me.ToolStripMenuItem15.Text = "&Web site"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(166, 30)
        Me.ToolStripMenuItem16.Text = "&Home"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(166, 30)
        Me.ToolStripMenuItem17.Text = "&Products"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(166, 30)
        Me.ToolStripMenuItem18.Text = "&Support"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(166, 30)
        Me.ToolStripMenuItem19.Text = "P&urchase"
        '
        'AndroidToolStripMenuItem1
        '
        Me.AndroidToolStripMenuItem1.Name = "AndroidToolStripMenuItem1"
        Me.AndroidToolStripMenuItem1.Size = New System.Drawing.Size(166, 30)
        Me.AndroidToolStripMenuItem1.Text = "&Android"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(164, 30)
        Me.ToolStripMenuItem20.Text = "&Unlock"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(164, 30)
        Me.ToolStripMenuItem21.Text = "a&Bout"
        '
        'AndroidToolStripMenuItem
        '
        Me.AndroidToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoogleAppStoreToolStripMenuItem, Me.AmazonAppStoreToolStripMenuItem})
        Me.AndroidToolStripMenuItem.Name = "AndroidToolStripMenuItem"
        Me.AndroidToolStripMenuItem.Size = New System.Drawing.Size(164, 30)
        Me.AndroidToolStripMenuItem.Text = "Android"
        '
        'GoogleAppStoreToolStripMenuItem
        '
        Me.GoogleAppStoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChemMathsDroidToolStripMenuItem, Me.UnitsConvertToolStripMenuItem1, Me.EngineerToolsToolStripMenuItem1, Me.HealthMaintainToolStripMenuItem1, Me.NutritionHealthToolStripMenuItem1, Me.LottoRandomNumberToolStripMenuItem1, Me.ChemDataToolStripMenuItem1})
        Me.GoogleAppStoreToolStripMenuItem.Name = "GoogleAppStoreToolStripMenuItem"
        Me.GoogleAppStoreToolStripMenuItem.Size = New System.Drawing.Size(237, 30)
        Me.GoogleAppStoreToolStripMenuItem.Text = "GoogleAppStore"
        '
        'ChemMathsDroidToolStripMenuItem
        '
        Me.ChemMathsDroidToolStripMenuItem.Name = "ChemMathsDroidToolStripMenuItem"
        Me.ChemMathsDroidToolStripMenuItem.Size = New System.Drawing.Size(281, 30)
        Me.ChemMathsDroidToolStripMenuItem.Text = "ChemMathsDroid"
        '
        'UnitsConvertToolStripMenuItem1
        '
        Me.UnitsConvertToolStripMenuItem1.Name = "UnitsConvertToolStripMenuItem1"
        Me.UnitsConvertToolStripMenuItem1.Size = New System.Drawing.Size(281, 30)
        Me.UnitsConvertToolStripMenuItem1.Text = "Units Convert"
        '
        'EngineerToolsToolStripMenuItem1
        '
        Me.EngineerToolsToolStripMenuItem1.Name = "EngineerToolsToolStripMenuItem1"
        Me.EngineerToolsToolStripMenuItem1.Size = New System.Drawing.Size(281, 30)
        Me.EngineerToolsToolStripMenuItem1.Text = "EngineerTools"
        '
        'HealthMaintainToolStripMenuItem1
        '
        Me.HealthMaintainToolStripMenuItem1.Name = "HealthMaintainToolStripMenuItem1"
        Me.HealthMaintainToolStripMenuItem1.Size = New System.Drawing.Size(281, 30)
        Me.HealthMaintainToolStripMenuItem1.Text = "Health Maintain"
        '
        'NutritionHealthToolStripMenuItem1
        '
        Me.NutritionHealthToolStripMenuItem1.Name = "NutritionHealthToolStripMenuItem1"
        Me.NutritionHealthToolStripMenuItem1.Size = New System.Drawing.Size(281, 30)
        Me.NutritionHealthToolStripMenuItem1.Text = "Nutrition & Health"
        '
        'LottoRandomNumberToolStripMenuItem1
        '
        Me.LottoRandomNumberToolStripMenuItem1.Name = "LottoRandomNumberToolStripMenuItem1"
        Me.LottoRandomNumberToolStripMenuItem1.Size = New System.Drawing.Size(281, 30)
        Me.LottoRandomNumberToolStripMenuItem1.Text = "Lotto Random Number"
        '
        'ChemDataToolStripMenuItem1
        '
        Me.ChemDataToolStripMenuItem1.Name = "ChemDataToolStripMenuItem1"
        Me.ChemDataToolStripMenuItem1.Size = New System.Drawing.Size(281, 30)
        Me.ChemDataToolStripMenuItem1.Text = "ChemData"
        '
        'AmazonAppStoreToolStripMenuItem
        '
        Me.AmazonAppStoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChemMathsDroidToolStripMenuItem1, Me.UnitsConvertToolStripMenuItem, Me.EngineerToolsToolStripMenuItem, Me.HealthMaintainToolStripMenuItem, Me.NutritionHealthToolStripMenuItem, Me.LottoRandomNumberToolStripMenuItem, Me.ChemDataToolStripMenuItem})
        Me.AmazonAppStoreToolStripMenuItem.Name = "AmazonAppStoreToolStripMenuItem"
        Me.AmazonAppStoreToolStripMenuItem.Size = New System.Drawing.Size(237, 30)
        Me.AmazonAppStoreToolStripMenuItem.Text = "AmazonAppStore"
        '
        'ChemMathsDroidToolStripMenuItem1
        '
        Me.ChemMathsDroidToolStripMenuItem1.Name = "ChemMathsDroidToolStripMenuItem1"
        Me.ChemMathsDroidToolStripMenuItem1.Size = New System.Drawing.Size(281, 30)
        Me.ChemMathsDroidToolStripMenuItem1.Text = "ChemMathsDroid"
        '
        'UnitsConvertToolStripMenuItem
        '
        Me.UnitsConvertToolStripMenuItem.Name = "UnitsConvertToolStripMenuItem"
        Me.UnitsConvertToolStripMenuItem.Size = New System.Drawing.Size(281, 30)
        Me.UnitsConvertToolStripMenuItem.Text = "Units Convert"
        '
        'EngineerToolsToolStripMenuItem
        '
        Me.EngineerToolsToolStripMenuItem.Name = "EngineerToolsToolStripMenuItem"
        Me.EngineerToolsToolStripMenuItem.Size = New System.Drawing.Size(281, 30)
        Me.EngineerToolsToolStripMenuItem.Text = "EngineerTools"
        '
        'HealthMaintainToolStripMenuItem
        '
        Me.HealthMaintainToolStripMenuItem.Name = "HealthMaintainToolStripMenuItem"
        Me.HealthMaintainToolStripMenuItem.Size = New System.Drawing.Size(281, 30)
        Me.HealthMaintainToolStripMenuItem.Text = "Health Maintain"
        '
        'NutritionHealthToolStripMenuItem
        '
        Me.NutritionHealthToolStripMenuItem.Name = "NutritionHealthToolStripMenuItem"
        Me.NutritionHealthToolStripMenuItem.Size = New System.Drawing.Size(281, 30)
        Me.NutritionHealthToolStripMenuItem.Text = "Nutrition & Health"
        '
        'LottoRandomNumberToolStripMenuItem
        '
        Me.LottoRandomNumberToolStripMenuItem.Name = "LottoRandomNumberToolStripMenuItem"
        Me.LottoRandomNumberToolStripMenuItem.Size = New System.Drawing.Size(281, 30)
        Me.LottoRandomNumberToolStripMenuItem.Text = "Lotto Random Number"
        '
        'ChemDataToolStripMenuItem
        '
        Me.ChemDataToolStripMenuItem.Name = "ChemDataToolStripMenuItem"
        Me.ChemDataToolStripMenuItem.Size = New System.Drawing.Size(281, 30)
        Me.ChemDataToolStripMenuItem.Text = "ChemData"
        '
        'ToolStripMenuItemandroid
        '
        Me.ToolStripMenuItemandroid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem39, Me.ToolStripMenuItem50, Me.AndroidAppsToolStripMenuItem})
        Me.ToolStripMenuItemandroid.Image = CType(resources.GetObject("ToolStripMenuItemandroid.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemandroid.Name = "ToolStripMenuItemandroid"
        Me.ToolStripMenuItemandroid.Size = New System.Drawing.Size(32, 33)
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem48, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem49})
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(237, 30)
        Me.ToolStripMenuItem39.Text = "GoogleAppStore"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem43.Text = "ChemMathsDroid"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem44.Text = "Units Convert"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem45.Text = "EngineerTools"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem48.Text = "Lotto Random Number"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem46.Text = "Health Maintain"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem47.Text = "Nutrition & Health"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem49.Text = "ChemData"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57})
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(237, 30)
        Me.ToolStripMenuItem50.Text = "AmazonAppStore"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem51.Text = "ChemMathsDroid"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem52.Text = "Units Convert"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem53.Text = "EngineerTools"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem54.Text = "Lotto Random Number"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem55.Text = "Health Maintain"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem56.Text = "Nutrition & Health"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(281, 30)
        Me.ToolStripMenuItem57.Text = "ChemData"
        '
        'AndroidAppsToolStripMenuItem
        '
        Me.AndroidAppsToolStripMenuItem.Name = "AndroidAppsToolStripMenuItem"
        Me.AndroidAppsToolStripMenuItem.Size = New System.Drawing.Size(237, 30)
        Me.AndroidAppsToolStripMenuItem.Text = "AndroidApps"
        '
        'AudioToolsToolStripMenuItem
        '
        Me.AudioToolsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AudioToolsToolStripMenuItem.Enabled = False
        Me.AudioToolsToolStripMenuItem.Name = "AudioToolsToolStripMenuItem"
        Me.AudioToolsToolStripMenuItem.Size = New System.Drawing.Size(12, 33)
        Me.AudioToolsToolStripMenuItem.Text = "Tools"
        Me.AudioToolsToolStripMenuItem.ToolTipText = "Display settings dialog."
        Me.AudioToolsToolStripMenuItem.Visible = False
        '
        'cmdmlists
        '
        Me.cmdmlists.AutoToolTip = True
        Me.cmdmlists.Enabled = False
        Me.cmdmlists.Name = "cmdmlists"
        Me.cmdmlists.Size = New System.Drawing.Size(256, 33)
        Me.cmdmlists.ToolTipText = "Displays any Music Playlists, Media tab."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpFilesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Enabled = False
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(12, 33)
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.HelpToolStripMenuItem.Visible = False
        '
        'HelpFilesToolStripMenuItem
        '
        Me.HelpFilesToolStripMenuItem.Name = "HelpFilesToolStripMenuItem"
        Me.HelpFilesToolStripMenuItem.Size = New System.Drawing.Size(172, 30)
        Me.HelpFilesToolStripMenuItem.Text = "Help Files"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(172, 30)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(12, 33)
        Me.ToolStripMenuItem10.Text = "<<"
        Me.ToolStripMenuItem10.ToolTipText = "Go Previous Page"
        '
        'webmenugoforward
        '
        Me.webmenugoforward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.webmenugoforward.Name = "webmenugoforward"
        Me.webmenugoforward.Size = New System.Drawing.Size(12, 33)
        Me.webmenugoforward.Text = ">>"
        Me.webmenugoforward.ToolTipText = "Go Next page"
        '
        'menuwebsearch
        '
        Me.menuwebsearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.menuwebsearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.menuwebsearch.Name = "menuwebsearch"
        Me.menuwebsearch.Size = New System.Drawing.Size(335, 33)
        Me.menuwebsearch.Text = "Web Search"
        Me.menuwebsearch.ToolTipText = "Enter a Web address or search item."
        '
        'menuwebgo
        '
        Me.menuwebgo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menuwebgo.Name = "menuwebgo"
        Me.menuwebgo.Size = New System.Drawing.Size(12, 33)
        Me.menuwebgo.Text = "->"
        Me.menuwebgo.ToolTipText = "Go to Web page"
        '
        'menuwebrefresh
        '
        Me.menuwebrefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menuwebrefresh.Name = "menuwebrefresh"
        Me.menuwebrefresh.Size = New System.Drawing.Size(12, 33)
        Me.menuwebrefresh.Text = "Refresh"
        Me.menuwebrefresh.ToolTipText = "Refresh Web page"
        '
        'ToolStripMenuhome
        '
        Me.ToolStripMenuhome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuhome.Name = "ToolStripMenuhome"
    End Sub
End Class
