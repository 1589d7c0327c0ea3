Imports WMPLib

Imports System.Threading

Imports System.Media
Imports System.Drawing.Printing

Imports System.Runtime.InteropServices

Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Security

Partial Public Class MainForm

    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim ChartArea32 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend32 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series32 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint249 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 1.0R)
        Dim DataPoint250 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 2.0R)
        Dim DataPoint251 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 3.0R)
        Me.colflowout.HeaderText = "Flow Out"
        Me.colflowout.Name = "colflowout"
        Me.colflowout.ReadOnly = True
        Me.colflowout1.HeaderText = "Flow Out 1"
        Me.colflowout1.Name = "colflowout1"
        Me.colflowout1.ReadOnly = True
        Me.coltotvolume.HeaderText = "Total Volume"
        Me.coltotvolume.Name = "coltotvolume"
        Me.coltotvolume.ReadOnly = True
        Me.colpervolume.HeaderText = "% Volume"
        Me.colpervolume.Name = "colpervolume"
        Me.colpervolume.ReadOnly = True
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.lbcurrenttime, Me.ToolStripStatusLabel3, Me.lbendtime, Me.ToolStripStatusLabel2, Me.ldstarttime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 340)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(1287, 30)
        Me.StatusStrip1.TabIndex = 17
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripStatusLabel1.Text = "Start Time :"
        '
        'lbcurrenttime
        '
        Me.lbcurrenttime.Name = "lbcurrenttime"
        Me.lbcurrenttime.Size = New System.Drawing.Size(0, 25)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(194, 25)
        Me.ToolStripStatusLabel3.Text = "Elapsed Time (minutes)"
        '
        'lbendtime
        '
        Me.lbendtime.Name = "lbendtime"
        Me.lbendtime.Size = New System.Drawing.Size(0, 25)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(94, 25)
        Me.ToolStripStatusLabel2.Text = "End Time :"
        '
        'ldstarttime
        '
        Me.ldstarttime.Name = "ldstarttime"
        Me.ldstarttime.Size = New System.Drawing.Size(0, 25)
        '
        'txttyping
        '
        Me.txttyping.AllowDrop = True
        Me.txttyping.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txttyping.Location = New System.Drawing.Point(529, 133)
        Me.txttyping.Margin = New System.Windows.Forms.Padding(4)
        Me.txttyping.Multiline = True
        Me.txttyping.Name = "txttyping"
        Me.txttyping.Size = New System.Drawing.Size(226, 38)
        Me.txttyping.TabIndex = 16
        Me.txttyping.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1savedesign, Me.ToolStripButton2OpenDesign, Me.ToolStripButton1NewDesign, Me.btnstartgo, Me.ToolStripButton1stop, Me.btnsettingsgo, Me.ToolStripDropDownButton1, Me.ToolStripLabel1, Me.ToolStripTextBox1processtime, Me.ToolStripButton2cleareverything, Me.ToolStripSeparator26, Me.ToolStripButton1print, Me.ToolStripButton1printpreview, Me.btnclearprosimselbox})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1287, 31)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1savedesign
        '
        Me.ToolStripButton1savedesign.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1savedesign.Image = CType(resources.GetObject("ToolStripButton1savedesign.Image"), System.Drawing.Image)
        Me.ToolStripButton1savedesign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1savedesign.Name = "ToolStripButton1savedesign"
        Me.ToolStripButton1savedesign.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton1savedesign.Text = "Save Design"
        Me.ToolStripButton1savedesign.ToolTipText = "Save Design"
        '
        'ToolStripButton2OpenDesign
        '
        Me.ToolStripButton2OpenDesign.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2OpenDesign.Image = CType(resources.GetObject("ToolStripButton2OpenDesign.Image"), System.Drawing.Image)
        Me.ToolStripButton2OpenDesign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2OpenDesign.Name = "ToolStripButton2OpenDesign"
        Me.ToolStripButton2OpenDesign.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton2OpenDesign.Text = "Open Design"
        Me.ToolStripButton2OpenDesign.ToolTipText = "Open Design"
        '
        'ToolStripButton1NewDesign
        '
        Me.ToolStripButton1NewDesign.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1NewDesign.Image = CType(resources.GetObject("ToolStripButton1NewDesign.Image"), System.Drawing.Image)
        Me.ToolStripButton1NewDesign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1NewDesign.Name = "ToolStripButton1NewDesign"
        Me.ToolStripButton1NewDesign.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton1NewDesign.Text = "New Item"
        Me.ToolStripButton1NewDesign.ToolTipText = "Add New Row to Grid"
        '
        'btnstartgo
        '
        Me.btnstartgo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnstartgo.Image = CType(resources.GetObject("btnstartgo.Image"), System.Drawing.Image)
        Me.btnstartgo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnstartgo.Name = "btnstartgo"
        Me.btnstartgo.Size = New System.Drawing.Size(24, 28)
        Me.btnstartgo.Text = "Start Process"
        '
        'ToolStripButton1stop
        '
        Me.ToolStripButton1stop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1stop.Image = CType(resources.GetObject("ToolStripButton1stop.Image"), System.Drawing.Image)
        Me.ToolStripButton1stop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1stop.Name = "ToolStripButton1stop"
        Me.ToolStripButton1stop.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton1stop.Text = "Stop Process"
        Me.ToolStripButton1stop.ToolTipText = "Stop Process"
        '
        'btnsettingsgo
        '
        Me.btnsettingsgo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnsettingsgo.Image = CType(resources.GetObject("btnsettingsgo.Image"), System.Drawing.Image)
        Me.btnsettingsgo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnsettingsgo.Name = "btnsettingsgo"
        Me.btnsettingsgo.Size = New System.Drawing.Size(24, 28)
        Me.btnsettingsgo.Text = "Settings"
        Me.btnsettingsgo.ToolTipText = "Display Settings"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LineToolStripMenuItem, Me.SquareToolStripMenuItem, Me.CircleToolStripMenuItem, Me.ColorToolStripMenuItem, Me.TextToolStripMenuItem, Me.DeleteToolStripMenuItemprosim, Me.SelectToolToolStripMenuItem, Me.LineStyleToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(38, 28)
        Me.ToolStripDropDownButton1.Text = "Tools"
        Me.ToolStripDropDownButton1.ToolTipText = "Tools/Draw Items"
        '
        'LineToolStripMenuItem
        '
        Me.LineToolStripMenuItem.Name = "LineToolStripMenuItem"
        Me.LineToolStripMenuItem.Size = New System.Drawing.Size(268, 30)
        Me.LineToolStripMenuItem.Text = "Draw Line"
        Me.LineToolStripMenuItem.ToolTipText = "Draw Line"
        '
        'SquareToolStripMenuItem
        '
        Me.SquareToolStripMenuItem.Name = "SquareToolStripMenuItem"
        Me.SquareToolStripMenuItem.Size = New System.Drawing.Size(268, 30)
        Me.SquareToolStripMenuItem.Text = "Draw Square"
        Me.SquareToolStripMenuItem.ToolTipText = "Draw Square"
        '
        'CircleToolStripMenuItem
        '
        Me.CircleToolStripMenuItem.Name = "CircleToolStripMenuItem"
        Me.CircleToolStripMenuItem.Size = New System.Drawing.Size(268, 30)
        Me.CircleToolStripMenuItem.Text = "Draw Circle"
        Me.CircleToolStripMenuItem.ToolTipText = "Draw Circle"
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem"
        Me.ColorToolStripMenuItem.Size = New System.Drawing.Size(268, 30)
        Me.ColorToolStripMenuItem.Text = "Color"
        '
        'TextToolStripMenuItem
        '
        Me.TextToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTextToolStripMenuItem, Me.TextFontColourToolStripMenuItem})
        Me.TextToolStripMenuItem.Name = "TextToolStripMenuItem"
        Me.TextToolStripMenuItem.Size = New System.Drawing.Size(268, 30)
        Me.TextToolStripMenuItem.Text = "Insert New Text"
        Me.TextToolStripMenuItem.ToolTipText = "Insert New Text"
        '
        'AddTextToolStripMenuItem
        '
        Me.AddTextToolStripMenuItem.Name = "AddTextToolStripMenuItem"
        Me.AddTextToolStripMenuItem.Size = New System.Drawing.Size(227, 30)
        Me.AddTextToolStripMenuItem.Text = "Add Text"
        '
        'TextFontColourToolStripMenuItem
        '
        Me.TextFontColourToolStripMenuItem.Name = "TextFontColourToolStripMenuItem"
        Me.TextFontColourToolStripMenuItem.Size = New System.Drawing.Size(227, 30)
        Me.TextFontColourToolStripMenuItem.Text = "Text Font/Colour"
        '
        'DeleteToolStripMenuItemprosim
        '
        Me.DeleteToolStripMenuItemprosim.Name = "DeleteToolStripMenuItemprosim"
        Me.DeleteToolStripMenuItemprosim.Size = New System.Drawing.Size(268, 30)
        Me.DeleteToolStripMenuItemprosim.Text = "Delete Selected Items"
        Me.DeleteToolStripMenuItemprosim.ToolTipText = "Delete Selected Items"
        '
        'SelectToolToolStripMenuItem
        '
        Me.SelectToolToolStripMenuItem.Name = "SelectToolToolStripMenuItem"
        Me.SelectToolToolStripMenuItem.Size = New System.Drawing.Size(268, 30)
        Me.SelectToolToolStripMenuItem.Text = "Select Items to Delete"
        '
        'LineStyleToolStripMenuItem
        '
        Me.LineStyleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatternToolStripMenuItem, Me.StartCapToolStripMenuItem, Me.EndCapToolStripMenuItem, Me.WidthToolStripMenuItem})
        Me.LineStyleToolStripMenuItem.Name = "LineStyleToolStripMenuItem"
        Me.LineStyleToolStripMenuItem.Size = New System.Drawing.Size(268, 30)
        Me.LineStyleToolStripMenuItem.Text = "Line Style"
        '
        'PatternToolStripMenuItem
        '
        Me.PatternToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DashToolStripMenuItem, Me.DashDotToolStripMenuItem, Me.DashDotDotToolStripMenuItem, Me.DotToolStripMenuItem, Me.SolidToolStripMenuItem})
        Me.PatternToolStripMenuItem.Name = "PatternToolStripMenuItem"
        Me.PatternToolStripMenuItem.Size = New System.Drawing.Size(168, 30)
        Me.PatternToolStripMenuItem.Text = "Pattern"
        '
        'DashToolStripMenuItem
        '
        Me.DashToolStripMenuItem.Name = "DashToolStripMenuItem"
        Me.DashToolStripMenuItem.Size = New System.Drawing.Size(196, 30)
        Me.DashToolStripMenuItem.Text = "Dash"
        '
        'DashDotToolStripMenuItem
        '
        Me.DashDotToolStripMenuItem.Name = "DashDotToolStripMenuItem"
        Me.DashDotToolStripMenuItem.Size = New System.Drawing.Size(196, 30)
        Me.DashDotToolStripMenuItem.Text = "DashDot"
        '
        'DashDotDotToolStripMenuItem
        '
        Me.DashDotDotToolStripMenuItem.Name = "DashDotDotToolStripMenuItem"
        Me.DashDotDotToolStripMenuItem.Size = New System.Drawing.Size(196, 30)
        Me.DashDotDotToolStripMenuItem.Text = "DashDotDot"
        '
        'DotToolStripMenuItem
        '
        Me.DotToolStripMenuItem.Name = "DotToolStripMenuItem"
        Me.DotToolStripMenuItem.Size = New System.Drawing.Size(196, 30)
        Me.DotToolStripMenuItem.Text = "Dot"
        '
        'SolidToolStripMenuItem
        '
        Me.SolidToolStripMenuItem.Name = "SolidToolStripMenuItem"
        Me.SolidToolStripMenuItem.Size = New System.Drawing.Size(196, 30)
        Me.SolidToolStripMenuItem.Text = "Solid"
        '
        'StartCapToolStripMenuItem
        '
        Me.StartCapToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RoundAnchorSTToolStripMenuItem, Me.ArrowAnchorSTToolStripMenuItem, Me.NoneToolStripMenuItem})
        Me.StartCapToolStripMenuItem.Name = "StartCapToolStripMenuItem"
        Me.StartCapToolStripMenuItem.Size = New System.Drawing.Size(168, 30)
        Me.StartCapToolStripMenuItem.Text = "Start Cap"
        '
        'RoundAnchorSTToolStripMenuItem
        '
        Me.RoundAnchorSTToolStripMenuItem.Name = "RoundAnchorSTToolStripMenuItem"
        Me.RoundAnchorSTToolStripMenuItem.Size = New System.Drawing.Size(224, 30)
        Me.RoundAnchorSTToolStripMenuItem.Text = "RoundAnchorST"
        '
        'ArrowAnchorSTToolStripMenuItem
        '
        Me.ArrowAnchorSTToolStripMenuItem.Name = "ArrowAnchorSTToolStripMenuItem"
        Me.ArrowAnchorSTToolStripMenuItem.Size = New System.Drawing.Size(224, 30)
        Me.ArrowAnchorSTToolStripMenuItem.Text = "ArrowAnchorST"
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Size = New System.Drawing.Size(224, 30)
        Me.NoneToolStripMenuItem.Text = "None"
        '
        'EndCapToolStripMenuItem
        '
        Me.EndCapToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RoundAnchorENToolStripMenuItem, Me.ArrowAnchorToolStripMenuItem, Me.NoneToolStripMenuItem1})
        Me.EndCapToolStripMenuItem.Name = "EndCapToolStripMenuItem"
        Me.EndCapToolStripMenuItem.Size = New System.Drawing.Size(168, 30)
        Me.EndCapToolStripMenuItem.Text = "End Cap"
        '
        'RoundAnchorENToolStripMenuItem
        '
        Me.RoundAnchorENToolStripMenuItem.Name = "RoundAnchorENToolStripMenuItem"
        Me.RoundAnchorENToolStripMenuItem.Size = New System.Drawing.Size(227, 30)
        Me.RoundAnchorENToolStripMenuItem.Text = "RoundAnchorEN"
        '
        'ArrowAnchorToolStripMenuItem
        '
        Me.ArrowAnchorToolStripMenuItem.Name = "ArrowAnchorToolStripMenuItem"
        Me.ArrowAnchorToolStripMenuItem.Size = New System.Drawing.Size(227, 30)
        Me.ArrowAnchorToolStripMenuItem.Text = "ArrowAnchor"
        '
        'NoneToolStripMenuItem1
        '
        Me.NoneToolStripMenuItem1.Name = "NoneToolStripMenuItem1"
        Me.NoneToolStripMenuItem1.Size = New System.Drawing.Size(227, 30)
        Me.NoneToolStripMenuItem1.Text = "None"
        '
        'WidthToolStripMenuItem
        '
        Me.WidthToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStriplinewidthprosim})
        Me.WidthToolStripMenuItem.Name = "WidthToolStripMenuItem"
        Me.WidthToolStripMenuItem.Size = New System.Drawing.Size(168, 30)
        Me.WidthToolStripMenuItem.Text = "Width"
        '
        'ToolStriplinewidthprosim
        '
        Me.ToolStriplinewidthprosim.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ToolStriplinewidthprosim.Name = "ToolStriplinewidthprosim"
        Me.ToolStriplinewidthprosim.Size = New System.Drawing.Size(121, 33)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(164, 28)
        Me.ToolStripLabel1.Text = "Process Time (min.)"
        Me.ToolStripLabel1.ToolTipText = "Process Time (min.)"
        '
        'ToolStripTextBox1processtime
        '
        Me.ToolStripTextBox1processtime.Name = "ToolStripTextBox1processtime"
        Me.ToolStripTextBox1processtime.Size = New System.Drawing.Size(132, 31)
        Me.ToolStripTextBox1processtime.Text = "10"
        Me.ToolStripTextBox1processtime.ToolTipText = "Enter a Processing time in minutes."
        '
        'ToolStripButton2cleareverything
        '
        Me.ToolStripButton2cleareverything.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2cleareverything.Image = CType(resources.GetObject("ToolStripButton2cleareverything.Image"), System.Drawing.Image)
        Me.ToolStripButton2cleareverything.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2cleareverything.Name = "ToolStripButton2cleareverything"
        Me.ToolStripButton2cleareverything.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton2cleareverything.Text = "Clear Everything"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripButton1print
        '
        Me.ToolStripButton1print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1print.Image = CType(resources.GetObject("ToolStripButton1print.Image"), System.Drawing.Image)
        Me.ToolStripButton1print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1print.Name = "ToolStripButton1print"
        Me.ToolStripButton1print.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton1print.Text = "Print"
        '
        'ToolStripButton1printpreview
        '
        Me.ToolStripButton1printpreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1printpreview.Image = CType(resources.GetObject("ToolStripButton1printpreview.Image"), System.Drawing.Image)
        Me.ToolStripButton1printpreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1printpreview.Name = "ToolStripButton1printpreview"
        Me.ToolStripButton1printpreview.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton1printpreview.Text = "Print Preview"
        '
        'btnclearprosimselbox
        '
        Me.btnclearprosimselbox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnclearprosimselbox.Image = CType(resources.GetObject("btnclearprosimselbox.Image"), System.Drawing.Image)
        Me.btnclearprosimselbox.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnclearprosimselbox.Name = "btnclearprosimselbox"
        Me.btnclearprosimselbox.Size = New System.Drawing.Size(24, 28)
        Me.btnclearprosimselbox.Text = "Clear Selection Box"
        '
        'tabchemdesigner
        '
        Me.tabchemdesigner.Controls.Add(Me.txchemtyping)
        Me.tabchemdesigner.Controls.Add(Me.ToolStrip2)
        Me.tabchemdesigner.Location = New System.Drawing.Point(4, 32)
        Me.tabchemdesigner.Name = "tabchemdesigner"
        Me.tabchemdesigner.Size = New System.Drawing.Size(1287, 562)
        Me.tabchemdesigner.TabIndex = 14
        Me.tabchemdesigner.Text = "ChemDesigner"
        Me.tabchemdesigner.UseVisualStyleBackColor = True
        '
        'txchemtyping
        '
        Me.txchemtyping.AllowDrop = True
        Me.txchemtyping.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txchemtyping.Location = New System.Drawing.Point(529, 272)
        Me.txchemtyping.Margin = New System.Windows.Forms.Padding(4)
        Me.txchemtyping.Multiline = True
        Me.txchemtyping.Name = "txchemtyping"
        Me.txchemtyping.Size = New System.Drawing.Size(226, 38)
        Me.txchemtyping.TabIndex = 17
        Me.txchemtyping.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2chemnew, Me.ToolStripButton3chemopen, Me.SaveToolStripMenuItem, Me.ToolStripSplitButton2, Me.ToolStripSplitButton3cheminsert, Me.Printchemdes, Me.Printpreviewchemdes, Me.btnclearselectionchem})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1287, 27)
        Me.ToolStrip2.TabIndex = 2
        Me.ToolStrip2.Text = "Select Tool"
        '
        'ToolStripButton2chemnew
        '
        Me.ToolStripButton2chemnew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2chemnew.Image = CType(resources.GetObject("ToolStripButton2chemnew.Image"), System.Drawing.Image)
        Me.ToolStripButton2chemnew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2chemnew.Name = "ToolStripButton2chemnew"
        Me.ToolStripButton2chemnew.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2chemnew.Text = "New Design"
        '
        'ToolStripButton3chemopen
        '
        Me.ToolStripButton3chemopen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3chemopen.Image = CType(resources.GetObject("ToolStripButton3chemopen.Image"), System.Drawing.Image)
        Me.ToolStripButton3chemopen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3chemopen.Name = "ToolStripButton3chemopen"
        Me.ToolStripButton3chemopen.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton3chemopen.Text = "Open File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(24, 24)
        Me.SaveToolStripMenuItem.Text = "Save File"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItems1, Me.ClearScreenToolStripMenuItems1, Me.SelectToolToolStripMenuItem1})
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(41, 24)
        Me.ToolStripSplitButton2.Text = "Editing Tools"
        '
        'DeleteToolStripMenuItems1
        '
        Me.DeleteToolStripMenuItems1.Name = "DeleteToolStripMenuItems1"
        Me.DeleteToolStripMenuItems1.Size = New System.Drawing.Size(192, 30)
        Me.DeleteToolStripMenuItems1.Text = "Delete"
        '
        'ClearScreenToolStripMenuItems1
        '
        Me.ClearScreenToolStripMenuItems1.Name = "ClearScreenToolStripMenuItems1"
        Me.ClearScreenToolStripMenuItems1.Size = New System.Drawing.Size(192, 30)
        Me.ClearScreenToolStripMenuItems1.Text = "Clear Screen"
        '
        'SelectToolToolStripMenuItem1
        '
        Me.SelectToolToolStripMenuItem1.Name = "SelectToolToolStripMenuItem1"
        Me.SelectToolToolStripMenuItem1.Size = New System.Drawing.Size(192, 30)
        Me.SelectToolToolStripMenuItem1.Text = "Select Tool"
        '
        'ToolStripSplitButton3cheminsert
        '
        Me.ToolStripSplitButton3cheminsert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton3cheminsert.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StructuresToolStripMenuItem, Me.CompoundsToolStripMenuItem, Me.SymbolsToolStripMenuItem, Me.ImageToolStripMenuItem, Me.TextToolStripMenuItem1, Me.DrawToolStripMenuItem, Me.ToolStripMenuItem39linestyle})
        Me.ToolStripSplitButton3cheminsert.Image = CType(resources.GetObject("ToolStripSplitButton3cheminsert.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton3cheminsert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3cheminsert.Name = "ToolStripSplitButton3cheminsert"
        Me.ToolStripSplitButton3cheminsert.Size = New System.Drawing.Size(41, 24)
        Me.ToolStripSplitButton3cheminsert.Text = "Insert Item"
        '
        'StructuresToolStripMenuItem
        '
        Me.StructuresToolStripMenuItem.Name = "StructuresToolStripMenuItem"
        Me.StructuresToolStripMenuItem.Size = New System.Drawing.Size(195, 30)
        Me.StructuresToolStripMenuItem.Text = "Structures"
        '
        'CompoundsToolStripMenuItem
        '
        Me.CompoundsToolStripMenuItem.Name = "CompoundsToolStripMenuItem"
        Me.CompoundsToolStripMenuItem.Size = New System.Drawing.Size(195, 30)
        Me.CompoundsToolStripMenuItem.Text = "Compounds"
        '
        'SymbolsToolStripMenuItem
        '
        Me.SymbolsToolStripMenuItem.Name = "SymbolsToolStripMenuItem"
        Me.SymbolsToolStripMenuItem.Size = New System.Drawing.Size(195, 30)
        Me.SymbolsToolStripMenuItem.Text = "Symbols"
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.Size = New System.Drawing.Size(195, 30)
        Me.ImageToolStripMenuItem.Text = "Image"
        '
        'TextToolStripMenuItem1
        '
        Me.TextToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTextToolStripMenuItem1, Me.FontToolStripMenuItem1})
        Me.TextToolStripMenuItem1.Name = "TextToolStripMenuItem1"
        Me.TextToolStripMenuItem1.Size = New System.Drawing.Size(195, 30)
        Me.TextToolStripMenuItem1.Text = "Text"
        '
        'AddTextToolStripMenuItem1
        '
        Me.AddTextToolStripMenuItem1.Name = "AddTextToolStripMenuItem1"
        Me.AddTextToolStripMenuItem1.Size = New System.Drawing.Size(165, 30)
        Me.AddTextToolStripMenuItem1.Text = "Add Text"
        '
        'FontToolStripMenuItem1
        '
        Me.FontToolStripMenuItem1.Name = "FontToolStripMenuItem1"
        Me.FontToolStripMenuItem1.Size = New System.Drawing.Size(165, 30)
        Me.FontToolStripMenuItem1.Text = "Font"
        '
        'DrawToolStripMenuItem
        '
        Me.DrawToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LineToolStripMenuItem1, Me.SquareToolStripMenuItem1, Me.CircleToolStripMenuItem1, Me.ColourToolStripMenuItemchem1})
        Me.DrawToolStripMenuItem.Name = "DrawToolStripMenuItem"
        Me.DrawToolStripMenuItem.Size = New System.Drawing.Size(195, 30)
        Me.DrawToolStripMenuItem.Text = "Draw"
        '
        'LineToolStripMenuItem1
        '
        Me.LineToolStripMenuItem1.Name = "LineToolStripMenuItem1"
        Me.LineToolStripMenuItem1.Size = New System.Drawing.Size(151, 30)
        Me.LineToolStripMenuItem1.Text = "Line"
        '
        'SquareToolStripMenuItem1
        '
        Me.SquareToolStripMenuItem1.Name = "SquareToolStripMenuItem1"
        Me.SquareToolStripMenuItem1.Size = New System.Drawing.Size(151, 30)
        Me.SquareToolStripMenuItem1.Text = "Square"
        '
        'CircleToolStripMenuItem1
        '
        Me.CircleToolStripMenuItem1.Name = "CircleToolStripMenuItem1"
        Me.CircleToolStripMenuItem1.Size = New System.Drawing.Size(151, 30)
        Me.CircleToolStripMenuItem1.Text = "Circle"
        '
        'ColourToolStripMenuItemchem1
        '
        Me.ColourToolStripMenuItemchem1.Name = "ColourToolStripMenuItemchem1"
        Me.ColourToolStripMenuItemchem1.Size = New System.Drawing.Size(151, 30)
        Me.ColourToolStripMenuItemchem1.Text = "Colour"
        '
        'ToolStripMenuItem39linestyle
        '
        Me.ToolStripMenuItem39linestyle.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem39Patternchem, Me.ToolStripMenuItem39startcapchem, Me.ToolStripMenuItem39endcapchem, Me.ToolStripMenuItem39withchem})
        Me.ToolStripMenuItem39linestyle.Name = "ToolStripMenuItem39linestyle"
        Me.ToolStripMenuItem39linestyle.Size = New System.Drawing.Size(195, 30)
        Me.ToolStripMenuItem39linestyle.Text = "Line Style"
        '
        'ToolStripMenuItem39Patternchem
        '
        Me.ToolStripMenuItem39Patternchem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem39dashchem, Me.ToolStripMenuItem39dashdotchem, Me.ToolStripMenuItem39dashdotdotchem, Me.ToolStripMenuItem39dotchem, Me.ToolStripMenuItem39solidchem})
        Me.ToolStripMenuItem39Patternchem.Name = "ToolStripMenuItem39Patternchem"
        Me.ToolStripMenuItem39Patternchem.Size = New System.Drawing.Size(168, 30)
        Me.ToolStripMenuItem39Patternchem.Text = "Pattern"
        '
        'ToolStripMenuItem39dashchem
        '
        Me.ToolStripMenuItem39dashchem.Name = "ToolStripMenuItem39dashchem"
        Me.ToolStripMenuItem39dashchem.Size = New System.Drawing.Size(196, 30)
        Me.ToolStripMenuItem39dashchem.Text = "Dash"
        '
        'ToolStripMenuItem39dashdotchem
        '
        Me.ToolStripMenuItem39dashdotchem.Name = "ToolStripMenuItem39dashdotchem"
        Me.ToolStripMenuItem39dashdotchem.Size = New System.Drawing.Size(196, 30)
        Me.ToolStripMenuItem39dashdotchem.Text = "DashDot"
        '
        'ToolStripMenuItem39dashdotdotchem
        '
        Me.ToolStripMenuItem39dashdotdotchem.Name = "ToolStripMenuItem39dashdotdotchem"
        Me.ToolStripMenuItem39dashdotdotchem.Size = New System.Drawing.Size(196, 30)
        Me.ToolStripMenuItem39dashdotdotchem.Text = "DashDotDot"
        '
        'ToolStripMenuItem39dotchem
        '
        Me.ToolStripMenuItem39dotchem.Name = "ToolStripMenuItem39dotchem"
        Me.ToolStripMenuItem39dotchem.Size = New System.Drawing.Size(196, 30)
        Me.ToolStripMenuItem39dotchem.Text = "Dot"
        '
        'ToolStripMenuItem39solidchem
        '
        Me.ToolStripMenuItem39solidchem.Name = "ToolStripMenuItem39solidchem"
        Me.ToolStripMenuItem39solidchem.Size = New System.Drawing.Size(196, 30)
        Me.ToolStripMenuItem39solidchem.Text = "Solid"
        '
        'ToolStripMenuItem39startcapchem
        '
        Me.ToolStripMenuItem39startcapchem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RoundAnchorStartchem, Me.ArrowAnchorStartchem, Me.nonechem})
        Me.ToolStripMenuItem39startcapchem.Name = "ToolStripMenuItem39startcapchem"
        Me.ToolStripMenuItem39startcapchem.Size = New System.Drawing.Size(168, 30)
        Me.ToolStripMenuItem39startcapchem.Text = "Start Cap"
        '
        'RoundAnchorStartchem
        '
        Me.RoundAnchorStartchem.Name = "RoundAnchorStartchem"
        Me.RoundAnchorStartchem.Size = New System.Drawing.Size(247, 30)
        Me.RoundAnchorStartchem.Text = "RoundAnchorStart"
        '
        'ArrowAnchorStartchem
        '
        Me.ArrowAnchorStartchem.Name = "ArrowAnchorStartchem"
        Me.ArrowAnchorStartchem.Size = New System.Drawing.Size(247, 30)
        Me.ArrowAnchorStartchem.Text = "Arrow Anchor Start"
        '
        'nonechem
        '
        Me.nonechem.Name = "nonechem"
        Me.nonechem.Size = New System.Drawing.Size(247, 30)
        Me.nonechem.Text = "None"
        '
        'ToolStripMenuItem39endcapchem
        '
        Me.ToolStripMenuItem39endcapchem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RoundAnchorEndchem, Me.ArrowAnchorEndchem, Me.noneendchem})
        Me.ToolStripMenuItem39endcapchem.Name = "ToolStripMenuItem39endcapchem"
        Me.ToolStripMenuItem39endcapchem.Size = New System.Drawing.Size(168, 30)
        Me.ToolStripMenuItem39endcapchem.Text = "End Cap"
        '
        'RoundAnchorEndchem
        '
        Me.RoundAnchorEndchem.Name = "RoundAnchorEndchem"
        Me.RoundAnchorEndchem.Size = New System.Drawing.Size(245, 30)
        Me.RoundAnchorEndchem.Text = "Round Anchor End"
        '
        'ArrowAnchorEndchem
        '
        Me.ArrowAnchorEndchem.Name = "ArrowAnchorEndchem"
        Me.ArrowAnchorEndchem.Size = New System.Drawing.Size(245, 30)
        Me.ArrowAnchorEndchem.Text = "Arrow Anchor End"
        '
        'noneendchem
        '
        Me.noneendchem.Name = "noneendchem"
        Me.noneendchem.Size = New System.Drawing.Size(245, 30)
        Me.noneendchem.Text = "None End"
        '
        'ToolStripMenuItem39withchem
        '
        Me.ToolStripMenuItem39withchem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.widthlinechem})
        Me.ToolStripMenuItem39withchem.Name = "ToolStripMenuItem39withchem"
        Me.ToolStripMenuItem39withchem.Size = New System.Drawing.Size(168, 30)
        Me.ToolStripMenuItem39withchem.Text = "Width"
        '
        'widthlinechem
        '
        Me.widthlinechem.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.widthlinechem.Name = "widthlinechem"
        Me.widthlinechem.Size = New System.Drawing.Size(121, 33)
        Me.widthlinechem.Text = "1"
        '
        'Printchemdes
        '
        Me.Printchemdes.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Printchemdes.Image = CType(resources.GetObject("Printchemdes.Image"), System.Drawing.Image)
        Me.Printchemdes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Printchemdes.Name = "Printchemdes"
        Me.Printchemdes.Size = New System.Drawing.Size(24, 24)
        Me.Printchemdes.Text = "Print Design"
        '
        'Printpreviewchemdes
        '
        Me.Printpreviewchemdes.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Printpreviewchemdes.Image = CType(resources.GetObject("Printpreviewchemdes.Image"), System.Drawing.Image)
        Me.Printpreviewchemdes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Printpreviewchemdes.Name = "Printpreviewchemdes"
        Me.Printpreviewchemdes.Size = New System.Drawing.Size(24, 24)
        Me.Printpreviewchemdes.Text = "Print Preview"
        '
        'btnclearselectionchem
        '
        Me.btnclearselectionchem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnclearselectionchem.Image = CType(resources.GetObject("btnclearselectionchem.Image"), System.Drawing.Image)
        Me.btnclearselectionchem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnclearselectionchem.Name = "btnclearselectionchem"
        Me.btnclearselectionchem.Size = New System.Drawing.Size(24, 24)
        Me.btnclearselectionchem.Text = "Clear Selection"
        Me.btnclearselectionchem.ToolTipText = "Clear Selection Box"
        '
        'TabPgraphs
        '
        Me.TabPgraphs.Controls.Add(Me.PChart1)
        Me.TabPgraphs.Controls.Add(Me.ToolStrip3graphs)
        Me.TabPgraphs.Location = New System.Drawing.Point(4, 32)
        Me.TabPgraphs.Name = "TabPgraphs"
        Me.TabPgraphs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPgraphs.Size = New System.Drawing.Size(1287, 562)
        Me.TabPgraphs.TabIndex = 15
        Me.TabPgraphs.Text = "Graphs"
        Me.TabPgraphs.UseVisualStyleBackColor = True
        '
        'PChart1
        '
        Me.PChart1.AllowDrop = True
        ChartArea32.CursorX.IsUserEnabled = True
        ChartArea32.CursorX.IsUserSelectionEnabled = True
        ChartArea32.CursorY.IsUserEnabled = True
        ChartArea32.CursorY.IsUserSelectionEnabled = True
        ChartArea32.Name = "ChartArea1"
        Me.PChart1.ChartAreas.Add(ChartArea32)
        Me.PChart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend32.Name = "Legend1"
        Me.PChart1.Legends.Add(Legend32)
        Me.PChart1.Location = New System.Drawing.Point(3, 30)
        Me.PChart1.Name = "PChart1"
        Series32.ChartArea = "ChartArea1"
        Series32.Legend = "Legend1"
        Series32.Name = "Series1"
        Series32.Points.Add(DataPoint249)
        Series32.Points.Add(DataPoint250)
        Series32.Points.Add(DataPoint251)
        Me.PChart1.Series.Add(Series32)
        Me.PChart1.Size = New System.Drawing.Size(1281, 529)
        Me.PChart1.SuppressExceptions = True
        Me.PChart1.TabIndex = 9
        Me.PChart1.Text = "Chart1"
        '
        'ToolStrip3graphs
        '
        Me.ToolStrip3graphs.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip3graphs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3savegraph, Me.ToolStripButton2opengraph, Me.ToolStripButton2copygraph, Me.ToolStripButton2pastegraph, Me.ToolStripSplitButton3toolsgraph, Me.ToolStripButton2printgraph, Me.ToolStripButton1graphprintpreview, Me.ToolStripButton2Settingsgraph, Me.ToolStripButton2graphprintpage, Me.ToolStripButton2newgraph})
        Me.ToolStrip3graphs.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip3graphs.Name = "ToolStrip3graphs"
        Me.ToolStrip3graphs.Size = New System.Drawing.Size(1281, 27)
        Me.ToolStrip3graphs.TabIndex = 8
        Me.ToolStrip3graphs.Text = "ToolStrip3"
        '
        'ToolStripButton3savegraph
        '
        Me.ToolStripButton3savegraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3savegraph.Image = CType(resources.GetObject("ToolStripButton3savegraph.Image"), System.Drawing.Image)
        Me.ToolStripButton3savegraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3savegraph.Name = "ToolStripButton3savegraph"
        Me.ToolStripButton3savegraph.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton3savegraph.Text = "Save Graph"
        '
        'ToolStripButton2opengraph
        '
        Me.ToolStripButton2opengraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2opengraph.Image = CType(resources.GetObject("ToolStripButton2opengraph.Image"), System.Drawing.Image)
        Me.ToolStripButton2opengraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2opengraph.Name = "ToolStripButton2opengraph"
        Me.ToolStripButton2opengraph.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2opengraph.Text = "Open File"
        '
        'ToolStripButton2copygraph
        '
        Me.ToolStripButton2copygraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2copygraph.Image = CType(resources.GetObject("ToolStripButton2copygraph.Image"), System.Drawing.Image)
        Me.ToolStripButton2copygraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2copygraph.Name = "ToolStripButton2copygraph"
        Me.ToolStripButton2copygraph.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2copygraph.Text = "Copy Graph"
        Me.ToolStripButton2copygraph.ToolTipText = "Save as Image"
        '
        'ToolStripButton2pastegraph
        '
        Me.ToolStripButton2pastegraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2pastegraph.Image = CType(resources.GetObject("ToolStripButton2pastegraph.Image"), System.Drawing.Image)
        Me.ToolStripButton2pastegraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2pastegraph.Name = "ToolStripButton2pastegraph"
        Me.ToolStripButton2pastegraph.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2pastegraph.Text = "Paste Data Graph"
        '
        'ToolStripSplitButton3toolsgraph
        '
        Me.ToolStripSplitButton3toolsgraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton3toolsgraph.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem, Me.SeriesdataToolStripMenuItem})
        Me.ToolStripSplitButton3toolsgraph.Image = CType(resources.GetObject("ToolStripSplitButton3toolsgraph.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton3toolsgraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3toolsgraph.Name = "ToolStripSplitButton3toolsgraph"
        Me.ToolStripSplitButton3toolsgraph.Size = New System.Drawing.Size(41, 24)
        Me.ToolStripSplitButton3toolsgraph.Text = "Tools"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(184, 30)
        Me.DataToolStripMenuItem.Text = "Data"
        '
        'SeriesdataToolStripMenuItem
        '
        Me.SeriesdataToolStripMenuItem.Name = "SeriesdataToolStripMenuItem"
        Me.SeriesdataToolStripMenuItem.Size = New System.Drawing.Size(184, 30)
        Me.SeriesdataToolStripMenuItem.Text = "Series Data"
        '
        'ToolStripButton2printgraph
        '
        Me.ToolStripButton2printgraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2printgraph.Image = CType(resources.GetObject("ToolStripButton2printgraph.Image"), System.Drawing.Image)
        Me.ToolStripButton2printgraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2printgraph.Name = "ToolStripButton2printgraph"
        Me.ToolStripButton2printgraph.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2printgraph.Text = "Print Graph"
        '
        'ToolStripButton1graphprintpreview
        '
        Me.ToolStripButton1graphprintpreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1graphprintpreview.Image = CType(resources.GetObject("ToolStripButton1graphprintpreview.Image"), System.Drawing.Image)
        Me.ToolStripButton1graphprintpreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1graphprintpreview.Name = "ToolStripButton1graphprintpreview"
        Me.ToolStripButton1graphprintpreview.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton1graphprintpreview.Text = "ToolStripButton1"
        Me.ToolStripButton1graphprintpreview.ToolTipText = "Print Preview Graph"
        '
        'ToolStripButton2Settingsgraph
        '
        Me.ToolStripButton2Settingsgraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2Settingsgraph.Image = CType(resources.GetObject("ToolStripButton2Settingsgraph.Image"), System.Drawing.Image)
        Me.ToolStripButton2Settingsgraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2Settingsgraph.Name = "ToolStripButton2Settingsgraph"
        Me.ToolStripButton2Settingsgraph.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2Settingsgraph.Text = "Graph Data\Settings"
        '
        'ToolStripButton2graphprintpage
        '
        Me.ToolStripButton2graphprintpage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2graphprintpage.Image = CType(resources.GetObject("ToolStripButton2graphprintpage.Image"), System.Drawing.Image)
        Me.ToolStripButton2graphprintpage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2graphprintpage.Name = "ToolStripButton2graphprintpage"
        Me.ToolStripButton2graphprintpage.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2graphprintpage.Text = "Setup Print Page"
        '
        'ToolStripButton2newgraph
        '
        Me.ToolStripButton2newgraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2newgraph.Image = CType(resources.GetObject("ToolStripButton2newgraph.Image"), System.Drawing.Image)
        Me.ToolStripButton2newgraph.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2newgraph.Name = "ToolStripButton2newgraph"
        Me.ToolStripButton2newgraph.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2newgraph.Text = "New Graph"
        '
        'Tabnutrition
        '
        Me.Tabnutrition.Controls.Add(Me.btn_copy_clipb)
        Me.Tabnutrition.Controls.Add(Me.Label5)
        Me.Tabnutrition.Controls.Add(Me.Label4)
        Me.Tabnutrition.Controls.Add(Me.Label3)
        Me.Tabnutrition.Controls.Add(Me.Label2)
        Me.Tabnutrition.Controls.Add(Me.Label1)
        Me.Tabnutrition.Controls.Add(Me.btn_clear)
        Me.Tabnutrition.Controls.Add(Me.btnsearch)
        Me.Tabnutrition.Controls.Add(Me.txtsearch)
        Me.Tabnutrition.Controls.Add(Me.Listdata)
        Me.Tabnutrition.Controls.Add(Me.cmdfilterby)
        Me.Tabnutrition.Controls.Add(Me.lstitems)
        Me.Tabnutrition.Controls.Add(Me.cmddatafile)
        Me.Tabnutrition.Location = New System.Drawing.Point(4, 32)
        Me.Tabnutrition.Name = "Tabnutrition"
        Me.Tabnutrition.Size = New System.Drawing.Size(1287, 562)
        Me.Tabnutrition.TabIndex = 17
        Me.Tabnutrition.Text = "Nutrition"
        Me.Tabnutrition.UseVisualStyleBackColor = True
        '
        'btn_copy_clipb
        '
        Me.btn_copy_clipb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn_copy_clipb.ImageIndex = 64
        Me.btn_copy_clipb.ImageList = Me.ImageList2
        Me.btn_copy_clipb.Location = New System.Drawing.Point(725, 392)
        Me.btn_copy_clipb.Name = "btn_copy_clipb"
        Me.btn_copy_clipb.Size = New System.Drawing.Size(50, 35)
        Me.btn_copy_clipb.TabIndex = 22
        Me.btn_copy_clipb.UseVisualStyleBackColor = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "eject.png")
        Me.ImageList2.Images.SetKeyName(1, "end.png")
        Me.ImageList2.Images.SetKeyName(2, "fast_forward.png")
        Me.ImageList2.Images.SetKeyName(3, "pause.png")
        Me.ImageList2.Images.SetKeyName(4, "play.png")
        Me.ImageList2.Images.SetKeyName(5, "record.png")
        Me.ImageList2.Images.SetKeyName(6, "repeat.png")
        Me.ImageList2.Images.SetKeyName(7, "rewind.png")
        Me.ImageList2.Images.SetKeyName(8, "shuffle.png")
        Me.ImageList2.Images.SetKeyName(9, "skip_to_start.png")
        Me.ImageList2.Images.SetKeyName(10, "stop.png")
        Me.ImageList2.Images.SetKeyName(11, "megafone.png")
        Me.ImageList2.Images.SetKeyName(12, "megafone2.png")
        Me.ImageList2.Images.SetKeyName(13, "signal_horn.png")
        Me.ImageList2.Images.SetKeyName(14, "settings.png")
        Me.ImageList2.Images.SetKeyName(15, "filing_cabinet.png")
        Me.ImageList2.Images.SetKeyName(16, "music.png")
        Me.ImageList2.Images.SetKeyName(17, "internet.png")
        Me.ImageList2.Images.SetKeyName(18, "plus.png")
        Me.ImageList2.Images.SetKeyName(19, "folder.png")
        Me.ImageList2.Images.SetKeyName(20, "add_folder.png")
        Me.ImageList2.Images.SetKeyName(21, "hdd.png")
        Me.ImageList2.Images.SetKeyName(22, "address_book.png")
        Me.ImageList2.Images.SetKeyName(23, "bookmark.png")
        Me.ImageList2.Images.SetKeyName(24, "calculator.png")
        Me.ImageList2.Images.SetKeyName(25, "download.png")
        Me.ImageList2.Images.SetKeyName(26, "search.png")
        Me.ImageList2.Images.SetKeyName(27, "settings.png")
        Me.ImageList2.Images.SetKeyName(28, "settings2.png")
        Me.ImageList2.Images.SetKeyName(29, "sinchronize.png")
        Me.ImageList2.Images.SetKeyName(30, "unlock.png")
        Me.ImageList2.Images.SetKeyName(31, "upload.png")
        Me.ImageList2.Images.SetKeyName(32, "empty_trash.png")
        Me.ImageList2.Images.SetKeyName(33, "full_trash.png")
        Me.ImageList2.Images.SetKeyName(34, "globe.png")
        Me.ImageList2.Images.SetKeyName(35, "home.png")
        Me.ImageList2.Images.SetKeyName(36, "info.png")
        Me.ImageList2.Images.SetKeyName(37, "key.png")
        Me.ImageList2.Images.SetKeyName(38, "like.png")
        Me.ImageList2.Images.SetKeyName(39, "down.png")
        Me.ImageList2.Images.SetKeyName(40, "down_circular.png")
        Me.ImageList2.Images.SetKeyName(41, "left.png")
        Me.ImageList2.Images.SetKeyName(42, "left_circular.png")
        Me.ImageList2.Images.SetKeyName(43, "right.png")
        Me.ImageList2.Images.SetKeyName(44, "right_circular.png")
        Me.ImageList2.Images.SetKeyName(45, "up.png")
        Me.ImageList2.Images.SetKeyName(46, "up_circular.png")
        Me.ImageList2.Images.SetKeyName(47, "delete.png")
        Me.ImageList2.Images.SetKeyName(48, "lock.png")
        Me.ImageList2.Images.SetKeyName(49, "add_file.png")
        Me.ImageList2.Images.SetKeyName(50, "add_link.png")
        Me.ImageList2.Images.SetKeyName(51, "add_list.png")
        Me.ImageList2.Images.SetKeyName(52, "delete_link.png")
        Me.ImageList2.Images.SetKeyName(53, "burn.png")
        Me.ImageList2.Images.SetKeyName(54, "documents.png")
        Me.ImageList2.Images.SetKeyName(55, "downloads.png")
        Me.ImageList2.Images.SetKeyName(56, "likes.png")
        Me.ImageList2.Images.SetKeyName(57, "movies.png")
        Me.ImageList2.Images.SetKeyName(58, "music.png")
        Me.ImageList2.Images.SetKeyName(59, "pictures.png")
        Me.ImageList2.Images.SetKeyName(60, "user.png")
        Me.ImageList2.Images.SetKeyName(61, "idea.png")
        Me.ImageList2.Images.SetKeyName(62, "attach.png")
        Me.ImageList2.Images.SetKeyName(63, "cllipboard.png")
        Me.ImageList2.Images.SetKeyName(64, "copy.png")
        Me.ImageList2.Images.SetKeyName(65, "cut.png")
        Me.ImageList2.Images.SetKeyName(66, "delete.png")
        Me.ImageList2.Images.SetKeyName(67, "edit.png")
        Me.ImageList2.Images.SetKeyName(68, "erase.png")
        Me.ImageList2.Images.SetKeyName(69, "music_conductor.png")
        Me.ImageList2.Images.SetKeyName(70, "thumbs_down.png")
        Me.ImageList2.Images.SetKeyName(71, "thumbs_up.png")
        Me.ImageList2.Images.SetKeyName(72, "checkout.png")
        Me.ImageList2.Images.SetKeyName(73, "music_record.png")
        Me.ImageList2.Images.SetKeyName(74, "logout.png")
        Me.ImageList2.Images.SetKeyName(75, "product.png")
        Me.ImageList2.Images.SetKeyName(76, "save_as.png")
        Me.ImageList2.Images.SetKeyName(77, "canceln.png")
        Me.ImageList2.Images.SetKeyName(78, "checknums.png")
        Me.ImageList2.Images.SetKeyName(79, "fff.png")
        Me.ImageList2.Images.SetKeyName(80, "ffr.png")
        Me.ImageList2.Images.SetKeyName(81, "icon-156756_640.png")
        Me.ImageList2.Images.SetKeyName(82, "icon-156760_640.png")
        Me.ImageList2.Images.SetKeyName(83, "musvid.jpg")
        Me.ImageList2.Images.SetKeyName(84, "mute.png")
        Me.ImageList2.Images.SetKeyName(85, "open.png")
        Me.ImageList2.Images.SetKeyName(86, "playnew.png")
        Me.ImageList2.Images.SetKeyName(87, "refresh1.png")
        Me.ImageList2.Images.SetKeyName(88, "ssettings.png")
        Me.ImageList2.Images.SetKeyName(89, "trashcan2.png")
        Me.ImageList2.Images.SetKeyName(90, "wfile.png")
        Me.ImageList2.Images.SetKeyName(91, "prosimupdated.ico")
        Me.ImageList2.Images.SetKeyName(92, "chemmathsupdated.ico")
        Me.ImageList2.Images.SetKeyName(93, "datapro_updated.ico")
        Me.ImageList2.Images.SetKeyName(94, "equationsproupdated.ico")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(728, 351)
    End Sub

End Class
