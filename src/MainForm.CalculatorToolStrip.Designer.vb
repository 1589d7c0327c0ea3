Partial Public Class MainForm
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.btnejectcd = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnfileexplorer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnselectallfilestburn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnremovefiles = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnclearfilelist = New System.Windows.Forms.ToolStripButton
        Me.lbfilesizes = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripBtnchkfilesize = New System.Windows.Forms.ToolStripButton
        Me.ToolStripbtnburnselectedburn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripBtnstopburn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.btnerasecd = New System.Windows.Forms.ToolStripButton
        Me.lbstatusburn = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripbtnrefresh = New System.Windows.Forms.ToolStripButton
        Me.lstvwburn = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.grpcdtypeburn = New System.Windows.Forms.GroupBox
        Me.radaudio = New System.Windows.Forms.RadioButton
        Me.raddata = New System.Windows.Forms.RadioButton
        Me.txtcdvolume = New System.Windows.Forms.TextBox
        Me.ProgressBarfilespercentage = New System.Windows.Forms.ProgressBar
        Me.lbcdromname = New System.Windows.Forms.Label
        Me.lbfilesburnpercentage = New System.Windows.Forms.Label
        Me.lbtotalspace = New System.Windows.Forms.Label
        Me.lbfreespace = New System.Windows.Forms.Label
        Me.progburnbar = New System.Windows.Forms.ProgressBar
        Me.lbsizeblank = New System.Windows.Forms.Label
        Me.lbspacerqd = New System.Windows.Forms.Label
        Me.lbdrivetime = New System.Windows.Forms.Label
        Me.TabWebPage = New System.Windows.Forms.TabPage
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.Treewebview = New System.Windows.Forms.TreeView
        Me.webcontmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemopenctab = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemOpenNewtab = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.AddCurrentWebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateNewMainEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddSubNodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemiefavs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemWritetoiefavs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.tabprosim = New System.Windows.Forms.TabPage
        Me.Splitprosim = New System.Windows.Forms.SplitContainer
        Me.grddata = New System.Windows.Forms.DataGridView
        Me.colitemname = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colitemnumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coliteminput = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colItemInput1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colitemoutput1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colitemoutput2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colvesselvolume = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colvesselperoverfill = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coltxtmanualvalue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colmanual = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colopenpercent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coltime = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.coltimetxt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coltxttimeopenper = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.collevel = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.coltanknumber = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colvessflowoutpercent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colcrtlvalve = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colcrtlvalveno = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colproport = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colhlevel = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.collowlevel = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colhighpercentage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colouthighpercent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Collowpercentage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coloutlowpercent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colflowin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colflowin1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colflowout = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colflowout1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coltotvolume = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colpervolume = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbcurrenttime = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbendtime = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ldstarttime = New System.Windows.Forms.ToolStripStatusLabel
        Me.txttyping = New System.Windows.Forms.TextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1savedesign = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2OpenDesign = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1NewDesign = New System.Windows.Forms.ToolStripButton
        Me.btnstartgo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1stop = New System.Windows.Forms.ToolStripButton
        Me.btnsettingsgo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.LineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SquareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CircleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextFontColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItemprosim = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LineStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatternToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DashDotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DashDotDotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SolidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartCapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RoundAnchorSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrowAnchorSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndCapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RoundAnchorENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrowAnchorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoneToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStriplinewidthprosim = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1processtime = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton2cleareverything = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1print = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1printpreview = New System.Windows.Forms.ToolStripButton
        Me.btnclearprosimselbox = New System.Windows.Forms.ToolStripButton
        Me.tabchemdesigner = New System.Windows.Forms.TabPage
        Me.txchemtyping = New System.Windows.Forms.TextBox
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton2chemnew = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3chemopen = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton
        Me.DeleteToolStripMenuItems1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearScreenToolStripMenuItems1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectToolToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButton3cheminsert = New System.Windows.Forms.ToolStripSplitButton
        Me.StructuresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SymbolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddTextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DrawToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SquareToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CircleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourToolStripMenuItemchem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39linestyle = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39Patternchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39dashchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39dashdotchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39dashdotdotchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39dotchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39solidchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39startcapchem = New System.Windows.Forms.ToolStripMenuItem
        Me.RoundAnchorStartchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrowAnchorStartchem = New System.Windows.Forms.ToolStripMenuItem
        Me.nonechem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39endcapchem = New System.Windows.Forms.ToolStripMenuItem
        Me.RoundAnchorEndchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrowAnchorEndchem = New System.Windows.Forms.ToolStripMenuItem
        Me.noneendchem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39withchem = New System.Windows.Forms.ToolStripMenuItem
        Me.widthlinechem = New System.Windows.Forms.ToolStripComboBox
        Me.Printchemdes = New System.Windows.Forms.ToolStripButton
        Me.Printpreviewchemdes = New System.Windows.Forms.ToolStripButton
        Me.btnclearselectionchem = New System.Windows.Forms.ToolStripButton
        Me.TabPgraphs = New System.Windows.Forms.TabPage
        Me.PChart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.ToolStrip3graphs = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3savegraph = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2opengraph = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2copygraph = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2pastegraph = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSplitButton3toolsgraph = New System.Windows.Forms.ToolStripSplitButton
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SeriesdataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton2printgraph = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1graphprintpreview = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2Settingsgraph = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2graphprintpage = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2newgraph = New System.Windows.Forms.ToolStripButton
        Me.Tabnutrition = New System.Windows.Forms.TabPage
        Me.btn_copy_clipb = New System.Windows.Forms.Button
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_clear = New System.Windows.Forms.Button
        Me.btnsearch = New System.Windows.Forms.Button
        Me.txtsearch = New System.Windows.Forms.TextBox
        Me.Listdata = New System.Windows.Forms.ListBox
        Me.cmdfilterby = New System.Windows.Forms.ComboBox
        Me.lstitems = New System.Windows.Forms.ListBox
        Me.cmddatafile = New System.Windows.Forms.ComboBox
        Me.Tabenumbers = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.btn_clear_enums = New System.Windows.Forms.Button
        Me.btn_search_enums = New System.Windows.Forms.Button
        Me.txtsearch_enums = New System.Windows.Forms.TextBox
        Me.lstenums_data = New System.Windows.Forms.ListBox
        Me.cmb_enumbers_grps = New System.Windows.Forms.ComboBox
        Me.lstenums = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.SplitContainermain = New System.Windows.Forms.SplitContainer
        Me.SplitContainertreeviewinstru = New System.Windows.Forms.SplitContainer
        Me.timburning = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuitProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.SymbolsUsedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.AndroidToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.AndroidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoogleAppStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChemMathsDroidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnitsConvertToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EngineerToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HealthMaintainToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NutritionHealthToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LottoRandomNumberToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ChemDataToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AmazonAppStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChemMathsDroidToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UnitsConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EngineerToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HealthMaintainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NutritionHealthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LottoRandomNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChemDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemandroid = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem
        Me.AndroidAppsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AudioToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdmlists = New System.Windows.Forms.ToolStripComboBox
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.webmenugoforward = New System.Windows.Forms.ToolStripMenuItem
        Me.menuwebsearch = New System.Windows.Forms.ToolStripTextBox
        Me.menuwebgo = New System.Windows.Forms.ToolStripMenuItem
        Me.menuwebrefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuhome = New System.Windows.Forms.ToolStripMenuItem
        Me.menuwebstop = New System.Windows.Forms.ToolStripMenuItem
        Me.WebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LbsurcitystatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuencrptstatus = New System.Windows.Forms.ToolStripMenuItem
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.timeripping = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.timermenu = New System.Windows.Forms.Timer(Me.components)
        Me.timmusic = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ContMStripmusiclist = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Tprosim = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.panel_unit.SuspendLayout()
        Me.ToolStripcalculator.SuspendLayout()
        Me.panel_equations.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.Frame2_truss.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.picbox_equations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabmain.SuspendLayout()
        Me.Tabunits.SuspendLayout()
        Me.pan_datafiles.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.grpdatagrid.SuspendLayout()
        CType(Me.numColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.impan.SuspendLayout()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1_grpbx2.SuspendLayout()
        Me.grpbox_chemical.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Tabequations.SuspendLayout()
        Me.pan_heat.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.pbStreams, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cdilution.SuspendLayout()
        Me.redilutionf.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.massoutf.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer11.Panel1.SuspendLayout()
        Me.SplitContainer11.Panel2.SuspendLayout()
        Me.SplitContainer11.SuspendLayout()
        CType(Me.PBHBal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        CType(Me.molgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.unitf.SuspendLayout()
        Me.Frammol.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.tabperiodic.SuspendLayout()
        Me.tabmediaweb.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabmedia.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.mnuaudiovideoopts.SuspendLayout()
        Me.mnudiskfolder.SuspendLayout()
        Me.mnuplaylistview.SuspendLayout()
        Me.webbrowsercontmenu.SuspendLayout()
        Me.panvidcontrols.SuspendLayout()
        Me.toolstripav.SuspendLayout()
        CType(Me.balupdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnumediaplayer.SuspendLayout()
        Me.tabrip.SuspendLayout()
        Me.ToolStriprip.SuspendLayout()
        CType(Me.tbquality, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbbitrate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbxencoder.SuspendLayout()
        Me.tabburn.SuspendLayout()
        Me.ContextMenuStripburn.SuspendLayout()
        Me.ToolStripburn.SuspendLayout()
        Me.grpcdtypeburn.SuspendLayout()
        Me.TabWebPage.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.webcontmenu.SuspendLayout()
        Me.tabprosim.SuspendLayout()
        CType(Me.Splitprosim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Splitprosim.Panel1.SuspendLayout()
        Me.Splitprosim.Panel2.SuspendLayout()
        Me.Splitprosim.SuspendLayout()
        CType(Me.grddata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.tabchemdesigner.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPgraphs.SuspendLayout()
        CType(Me.PChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3graphs.SuspendLayout()
        Me.Tabnutrition.SuspendLayout()
        Me.Tabenumbers.SuspendLayout()
        CType(Me.SplitContainermain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainermain.Panel1.SuspendLayout()
        Me.SplitContainermain.Panel2.SuspendLayout()
        Me.SplitContainermain.SuspendLayout()
        CType(Me.SplitContainertreeviewinstru, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainertreeviewinstru.Panel1.SuspendLayout()
        Me.SplitContainertreeviewinstru.Panel2.SuspendLayout()
        Me.SplitContainertreeviewinstru.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContMStripmusiclist.SuspendLayout()
        Me.SuspendLayout()
        '
        'treeView1
        '
        Me.treeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeView1.Location = New System.Drawing.Point(0, 0)
        Me.treeView1.Name = "treeView1"
        Me.treeView1.Size = New System.Drawing.Size(761, 105)
        Me.treeView1.TabIndex = 0
        Me.treeView1.Visible = False
        '
        'panel_unit
        '
        Me.panel_unit.AutoScroll = True
        Me.panel_unit.BackColor = System.Drawing.Color.White
        Me.panel_unit.Controls.Add(Me.Lab_add_unit)
        Me.panel_unit.Controls.Add(Me.btnrestore)
        Me.panel_unit.Controls.Add(Me.ToolStripcalculator)
        Me.panel_unit.Controls.Add(Me._Number_7)
        Me.panel_unit.Controls.Add(Me._Number_8)
        Me.panel_unit.Controls.Add(Me._Number_9)
        Me.panel_unit.Controls.Add(Me.Button26)
        Me.panel_unit.Controls.Add(Me.CancelEntry)
        Me.panel_unit.Controls.Add(Me._Number_4)
        Me.panel_unit.Controls.Add(Me._Number_5)
        Me.panel_unit.Controls.Add(Me._Number_6)
        Me.panel_unit.Controls.Add(Me.Button27)
        Me.panel_unit.Controls.Add(Me.Button28)
        Me.panel_unit.Controls.Add(Me._Number_1)
        Me.panel_unit.Controls.Add(Me._Number_2)
        Me.panel_unit.Controls.Add(Me._Number_3)
        Me.panel_unit.Controls.Add(Me.Button29)
        Me.panel_unit.Controls.Add(Me.Button30)
        Me.panel_unit.Controls.Add(Me._Number_0)
        Me.panel_unit.Controls.Add(Me.Decimal_Renamed)
        Me.panel_unit.Controls.Add(Me.calc_Operator_4)
        Me.panel_unit.Controls.Add(Me.Button13)
        Me.panel_unit.Controls.Add(Me.ccpi)
        Me.panel_unit.Controls.Add(Me.Button14)
        Me.panel_unit.Controls.Add(Me.Button15)
        Me.panel_unit.Controls.Add(Me.Button16)
        Me.panel_unit.Controls.Add(Me.btninv)
        Me.panel_unit.Controls.Add(Me.Button18)
        Me.panel_unit.Controls.Add(Me.Button19)
        Me.panel_unit.Controls.Add(Me.btntanx)
        Me.panel_unit.Controls.Add(Me.dalton)
        Me.panel_unit.Controls.Add(Me.curie_const)
        Me.panel_unit.Controls.Add(Me.btnratio)
        Me.panel_unit.Controls.Add(Me.bohrcon)
        Me.panel_unit.Controls.Add(Me.rybergcon)
        Me.panel_unit.Controls.Add(Me.volmcon)
        Me.panel_unit.Controls.Add(Me.boltcon)
        Me.panel_unit.Controls.Add(Me.pmeacon)
        Me.panel_unit.Controls.Add(Me.mprocon)
        Me.panel_unit.Controls.Add(Me.remecon)
        Me.panel_unit.Controls.Add(Me.facon)
        Me.panel_unit.Controls.Add(Me.mve)
        Me.panel_unit.Controls.Add(Me.gav)
        Me.panel_unit.Controls.Add(Me.kn)
        Me.panel_unit.Controls.Add(Me.rgas)
        Me.panel_unit.Controls.Add(Me.planke)
        Me.panel_unit.Controls.Add(Me.epson)
        Me.panel_unit.Controls.Add(Me.cme)
        Me.panel_unit.Controls.Add(Me.btnce)
        Me.panel_unit.Controls.Add(Me.cav)
        Me.panel_unit.Controls.Add(Me.lght)
        Me.panel_unit.Controls.Add(Me.Button22)
        Me.panel_unit.Controls.Add(Me.Button23)
        Me.panel_unit.Controls.Add(Me.grav)
        Me.panel_unit.Controls.Add(Me.btncosx)
        Me.panel_unit.Controls.Add(Me.btnsinx)
        Me.panel_unit.Controls.Add(Me.Label108)
        Me.panel_unit.Controls.Add(Me.Line2)
        Me.panel_unit.Controls.Add(Me.Line1)
        Me.panel_unit.Controls.Add(Me.richcalcdisplay)
        Me.panel_unit.Controls.Add(Me.inv)
        Me.panel_unit.Controls.Add(Me.hyp)
        Me.panel_unit.Controls.Add(Me.shlight)
        Me.panel_unit.Controls.Add(Me.lrad)
        Me.panel_unit.Controls.Add(Me.ldeg)
        Me.panel_unit.Controls.Add(Me.lmem)
        Me.panel_unit.Controls.Add(Me.lb_rev_rslt)
        Me.panel_unit.Controls.Add(Me.lb_reverse)
        Me.panel_unit.Controls.Add(Me.btnbackuppath)
        Me.panel_unit.Controls.Add(Me.btnimportexport)
        Me.panel_unit.Controls.Add(Me.btncancel)
        Me.panel_unit.Controls.Add(Me.btnrefresh_unitc)
        Me.panel_unit.Controls.Add(Me.btnrefresh_unitg)
        Me.panel_unit.Controls.Add(Me.lab_unitgroup)
        Me.panel_unit.Controls.Add(Me.lab_unitsconvert)
        Me.panel_unit.Controls.Add(Me.lab_entconvert)
        Me.panel_unit.Controls.Add(Me.labunitconvert)
        Me.panel_unit.Controls.Add(Me.btn_calcresults)
        Me.panel_unit.Controls.Add(Me.lab_valueconvert)
        Me.panel_unit.Controls.Add(Me.btndelete1)
        Me.panel_unit.Controls.Add(Me.btndelete)
        Me.panel_unit.Controls.Add(Me.lab_resultsln)
        Me.panel_unit.Controls.Add(Me.lab_resulttxt)
        Me.panel_unit.Controls.Add(Me.txtconvert)
        Me.panel_unit.Controls.Add(Me.lab_disuntconv)
        Me.panel_unit.Controls.Add(Me.cmb_unitslist1)
        Me.panel_unit.Controls.Add(Me.cmd_unitsgroupadd)
        Me.panel_unit.Controls.Add(Me.lab_title)
        Me.panel_unit.Controls.Add(Me.txt_unitvalue)
        Me.panel_unit.Controls.Add(Me.cmb_covertlist)
        Me.panel_unit.Location = New System.Drawing.Point(101, 16)
        Me.panel_unit.Name = "panel_unit"
        Me.panel_unit.Size = New System.Drawing.Size(1299, 574)
        Me.panel_unit.TabIndex = 28
        '
        'Lab_add_unit
        '
        Me.Lab_add_unit.AutoSize = True
        Me.Lab_add_unit.ForeColor = System.Drawing.Color.Red
        Me.Lab_add_unit.Location = New System.Drawing.Point(354, 303)
        Me.Lab_add_unit.Name = "Lab_add_unit"
        Me.Lab_add_unit.Size = New System.Drawing.Size(104, 20)
        Me.Lab_add_unit.TabIndex = 243
        Me.Lab_add_unit.Text = "Unit Updated"
        Me.Lab_add_unit.Visible = False
        '
        'btnrestore
        '
        Me.btnrestore.AutoSize = True
        Me.btnrestore.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnrestore.ImageIndex = 40
        Me.btnrestore.ImageList = Me.imageList1
        Me.btnrestore.Location = New System.Drawing.Point(546, 326)
        Me.btnrestore.Name = "btnrestore"
        Me.btnrestore.Size = New System.Drawing.Size(41, 41)
        Me.btnrestore.TabIndex = 242
        Me.btnrestore.UseVisualStyleBackColor = True
        Me.btnrestore.Visible = False
        '
        'imageList1
        '
        Me.imageList1.ImageStream = CType(resources.GetObject("imageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.imageList1.Images.SetKeyName(0, "003-folder_1.gif")
        Me.imageList1.Images.SetKeyName(1, "001-doc.gif")
        Me.imageList1.Images.SetKeyName(2, "burn.png")
        Me.imageList1.Images.SetKeyName(3, "documents.png")
        Me.imageList1.Images.SetKeyName(4, "downloads.png")
        Me.imageList1.Images.SetKeyName(5, "internet.png")
        Me.imageList1.Images.SetKeyName(6, "likes.png")
        Me.imageList1.Images.SetKeyName(7, "movies.png")
        Me.imageList1.Images.SetKeyName(8, "music.png")
        Me.imageList1.Images.SetKeyName(9, "pictures.png")
        Me.imageList1.Images.SetKeyName(10, "user.png")
        Me.imageList1.Images.SetKeyName(11, "ai.png")
        Me.imageList1.Images.SetKeyName(12, "avi.png")
        Me.imageList1.Images.SetKeyName(13, "dll.png")
        Me.imageList1.Images.SetKeyName(14, "dmg.png")
        Me.imageList1.Images.SetKeyName(15, "excel.png")
        Me.imageList1.Images.SetKeyName(16, "exe.png")
        Me.imageList1.Images.SetKeyName(17, "flv.png")
        Me.imageList1.Images.SetKeyName(18, "gif.png")
        Me.imageList1.Images.SetKeyName(19, "jpg.png")
        Me.imageList1.Images.SetKeyName(20, "mov.png")
        Me.imageList1.Images.SetKeyName(21, "mpg.png")
        Me.imageList1.Images.SetKeyName(22, "pdf.png")
        Me.imageList1.Images.SetKeyName(23, "png.png")
        Me.imageList1.Images.SetKeyName(24, "powerpoint.png")
        Me.imageList1.Images.SetKeyName(25, "psd.png")
        Me.imageList1.Images.SetKeyName(26, "rar.png")
        Me.imageList1.Images.SetKeyName(27, "scv.png")
        Me.imageList1.Images.SetKeyName(28, "wma.png")
        Me.imageList1.Images.SetKeyName(29, "word.png")
        Me.imageList1.Images.SetKeyName(30, "zip.png")
        Me.imageList1.Images.SetKeyName(31, "file.png")
        Me.imageList1.Images.SetKeyName(32, "folder.png")
        Me.imageList1.Images.SetKeyName(33, "newrec.9.png")
        Me.imageList1.Images.SetKeyName(34, "save_as.9.png")
        Me.imageList1.Images.SetKeyName(35, "user_addn.9.png")
        Me.imageList1.Images.SetKeyName(36, "view_one.9.png")
        Me.imageList1.Images.SetKeyName(37, "delete2.png")
        Me.imageList1.Images.SetKeyName(38, "delete1.png")
        Me.imageList1.Images.SetKeyName(39, "addaddress.png")
        Me.imageList1.Images.SetKeyName(40, "restore.png")
        '
        'ToolStripcalculator
        '
        Me.ToolStripcalculator.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripcalculator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripcalculator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtncopycalc, Me.ToolStripBtnpastecalc, Me.ToolStripSplitbtnops, Me.ToolStripSplitBtncnts})
        Me.ToolStripcalculator.Location = New System.Drawing.Point(930, 9)
        Me.ToolStripcalculator.Name = "ToolStripcalculator"
        Me.ToolStripcalculator.Size = New System.Drawing.Size(142, 27)
        Me.ToolStripcalculator.TabIndex = 241
        Me.ToolStripcalculator.Text = "ToolStrip1"
        '
        'ToolStripBtncopycalc
        '
        Me.ToolStripBtncopycalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtncopycalc.Image = CType(resources.GetObject("ToolStripBtncopycalc.Image"), System.Drawing.Image)
        Me.ToolStripBtncopycalc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtncopycalc.Name = "ToolStripBtncopycalc"
        Me.ToolStripBtncopycalc.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripBtncopycalc.Text = "Copy"
        '
        'ToolStripBtnpastecalc
        '
        Me.ToolStripBtnpastecalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnpastecalc.Image = CType(resources.GetObject("ToolStripBtnpastecalc.Image"), System.Drawing.Image)
        Me.ToolStripBtnpastecalc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnpastecalc.Name = "ToolStripBtnpastecalc"
        Me.ToolStripBtnpastecalc.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripBtnpastecalc.Text = "Paste"
        '
        'ToolStripSplitbtnops
        '
        Me.ToolStripSplitbtnops.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitbtnops.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DegToolStripMenuItem, Me.HypToolStripMenuItem, Me.RadToolStripMenuItem, Me.OperationsToolStripMenuItem})
        Me.ToolStripSplitbtnops.Image = CType(resources.GetObject("ToolStripSplitbtnops.Image"), System.Drawing.Image)
        Me.ToolStripSplitbtnops.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitbtnops.Name = "ToolStripSplitbtnops"
        Me.ToolStripSplitbtnops.Size = New System.Drawing.Size(41, 24)
        Me.ToolStripSplitbtnops.Text = "Operations/settings"
        '
        'DegToolStripMenuItem
        '
        Me.DegToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DegToolStripMenuItem1, Me.HypToolStripMenuItem1, Me.RadToolStripMenuItem1})
        Me.DegToolStripMenuItem.Name = "DegToolStripMenuItem"
        Me.DegToolStripMenuItem.Size = New System.Drawing.Size(184, 30)
        Me.DegToolStripMenuItem.Text = "Mode"
        '
        'DegToolStripMenuItem1
        '
        Me.DegToolStripMenuItem1.Name = "DegToolStripMenuItem1"
        Me.DegToolStripMenuItem1.Size = New System.Drawing.Size(129, 30)
        Me.DegToolStripMenuItem1.Text = "Deg"
        '
        'HypToolStripMenuItem1
        '
        Me.HypToolStripMenuItem1.Name = "HypToolStripMenuItem1"
        Me.HypToolStripMenuItem1.Size = New System.Drawing.Size(129, 30)
        Me.HypToolStripMenuItem1.Text = "Hyp"
        '
        'RadToolStripMenuItem1
        '
        Me.RadToolStripMenuItem1.Name = "RadToolStripMenuItem1"
        Me.RadToolStripMenuItem1.Size = New System.Drawing.Size(129, 30)
        Me.RadToolStripMenuItem1.Text = "Rad"
        '
        'HypToolStripMenuItem
        '
        Me.HypToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SqrtToolStripMenuItem, Me.SqrToolStripMenuItem, Me.YxToolStripMenuItem})
        Me.HypToolStripMenuItem.Name = "HypToolStripMenuItem"
        Me.HypToolStripMenuItem.Size = New System.Drawing.Size(184, 30)
        Me.HypToolStripMenuItem.Text = "Sci"
        '
        'SqrtToolStripMenuItem
        '
        Me.SqrtToolStripMenuItem.Name = "SqrtToolStripMenuItem"
        Me.SqrtToolStripMenuItem.Size = New System.Drawing.Size(129, 30)
        Me.SqrtToolStripMenuItem.Text = "Sqrt"
        '
        'SqrToolStripMenuItem
        '
        Me.SqrToolStripMenuItem.Name = "SqrToolStripMenuItem"
        Me.SqrToolStripMenuItem.Size = New System.Drawing.Size(129, 30)
        Me.SqrToolStripMenuItem.Text = "Sqr"
        '
        'YxToolStripMenuItem
        '
        Me.YxToolStripMenuItem.Name = "YxToolStripMenuItem"
        Me.YxToolStripMenuItem.Size = New System.Drawing.Size(129, 30)
        Me.YxToolStripMenuItem.Text = "y^x"
        '
        'RadToolStripMenuItem
        '
        Me.RadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem23, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37})
        Me.RadToolStripMenuItem.Name = "RadToolStripMenuItem"
        Me.RadToolStripMenuItem.Size = New System.Drawing.Size(184, 30)
        Me.RadToolStripMenuItem.Text = "Numbers"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem14.Text = "0"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem23.Text = "1"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem28.Text = "2"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem29.Text = "3"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem30.Text = "4"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem33.Text = "5"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem34.Text = "6"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem35.Text = "7"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem36.Text = "8"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripMenuItem37.Text = "9"
        '
        'OperationsToolStripMenuItem
        '
        Me.OperationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem38, Me.ToolStripMenuItem13, Me.ToolStripMenuItem40, Me.XToolStripMenuItem, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42})
        Me.OperationsToolStripMenuItem.Name = "OperationsToolStripMenuItem"
        Me.OperationsToolStripMenuItem.Size = New System.Drawing.Size(184, 30)
        Me.OperationsToolStripMenuItem.Text = "Operations"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(108, 30)
        Me.ToolStripMenuItem38.Text = "+"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(105, 6)
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(108, 30)
        Me.ToolStripMenuItem40.Text = " -"
        '
        'XToolStripMenuItem
        '
        Me.XToolStripMenuItem.Name = "XToolStripMenuItem"
        Me.XToolStripMenuItem.Size = New System.Drawing.Size(108, 30)
        Me.XToolStripMenuItem.Text = "x"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(108, 30)
        Me.ToolStripMenuItem41.Text = "/"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(108, 30)
        Me.ToolStripMenuItem42.Text = "="
        '
        'ToolStripSplitBtncnts
        '
        Me.ToolStripSplitBtncnts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitBtncnts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtomicMassToolStripMenuItem, Me.AVogadrosNumberToolStripMenuItem, Me.BoHrRadiusToolStripMenuItem, Me.BohrMagnetonToolStripMenuItem, Me.BoltzmannConstantToolStripMenuItem, Me.CurieConstantToolStripMenuItem, Me.ElectronComptonWavelengthToolStripMenuItem, Me.EleCtronMagneticMomentToolStripMenuItem, Me.ElementaryChargeToolStripMenuItem, Me.ELectronMassToolStripMenuItem, Me.ElecTronToolStripMenuItem, Me.DeuteriumAtomMassToolStripMenuItem, Me.FaradayConstantToolStripMenuItem, Me.HEliumAtomMassToolStripMenuItem, Me.HydrogenAtomMassToolStripMenuItem, Me.GravitationalConstantToolStripMenuItem, Me.GraVitationToolStripMenuItem, Me.MUronToolStripMenuItem, Me.MoreToolStripMenuItem, Me.More1ToolStripMenuItem})
        Me.ToolStripSplitBtncnts.Image = CType(resources.GetObject("ToolStripSplitBtncnts.Image"), System.Drawing.Image)
        Me.ToolStripSplitBtncnts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitBtncnts.Name = "ToolStripSplitBtncnts"
        Me.ToolStripSplitBtncnts.Size = New System.Drawing.Size(41, 24)
        Me.ToolStripSplitBtncnts.Text = "Further Constants"
        '
        'AtomicMassToolStripMenuItem
        '
        Me.AtomicMassToolStripMenuItem.Name = "AtomicMassToolStripMenuItem"
        Me.AtomicMassToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.AtomicMassToolStripMenuItem.Text = "&Atomic mass"
        '
        'AVogadrosNumberToolStripMenuItem
        '
        Me.AVogadrosNumberToolStripMenuItem.Name = "AVogadrosNumberToolStripMenuItem"
        Me.AVogadrosNumberToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.AVogadrosNumberToolStripMenuItem.Text = "a&Vogadros number"
        '
        'BoHrRadiusToolStripMenuItem
        '
        Me.BoHrRadiusToolStripMenuItem.Name = "BoHrRadiusToolStripMenuItem"
        Me.BoHrRadiusToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.BoHrRadiusToolStripMenuItem.Text = "bo&Hr radius"
        '
        'BohrMagnetonToolStripMenuItem
        '
        Me.BohrMagnetonToolStripMenuItem.Name = "BohrMagnetonToolStripMenuItem"
        Me.BohrMagnetonToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.BohrMagnetonToolStripMenuItem.Text = "&Bohr magneton"
        '
        'BoltzmannConstantToolStripMenuItem
        '
        Me.BoltzmannConstantToolStripMenuItem.Name = "BoltzmannConstantToolStripMenuItem"
        Me.BoltzmannConstantToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.BoltzmannConstantToolStripMenuItem.Text = "&Boltzmann constant"
        '
        'CurieConstantToolStripMenuItem
        '
        Me.CurieConstantToolStripMenuItem.Name = "CurieConstantToolStripMenuItem"
        Me.CurieConstantToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.CurieConstantToolStripMenuItem.Text = "&Curie constant"
        '
        'ElectronComptonWavelengthToolStripMenuItem
        '
        Me.ElectronComptonWavelengthToolStripMenuItem.Name = "ElectronComptonWavelengthToolStripMenuItem"
        Me.ElectronComptonWavelengthToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.ElectronComptonWavelengthToolStripMenuItem.Text = "e&lectron compton wavelength"
        '
        'EleCtronMagneticMomentToolStripMenuItem
        '
        Me.EleCtronMagneticMomentToolStripMenuItem.Name = "EleCtronMagneticMomentToolStripMenuItem"
        Me.EleCtronMagneticMomentToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.EleCtronMagneticMomentToolStripMenuItem.Text = "ele&Ctron magnetic moment"
        '
        'ElementaryChargeToolStripMenuItem
        '
        Me.ElementaryChargeToolStripMenuItem.Name = "ElementaryChargeToolStripMenuItem"
        Me.ElementaryChargeToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.ElementaryChargeToolStripMenuItem.Text = "&Elementary charge"
        '
        'ELectronMassToolStripMenuItem
        '
        Me.ELectronMassToolStripMenuItem.Name = "ELectronMassToolStripMenuItem"
        Me.ELectronMassToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.ELectronMassToolStripMenuItem.Text = "e&Lectron mass"
        '
        'ElecTronToolStripMenuItem
        '
        Me.ElecTronToolStripMenuItem.Name = "ElecTronToolStripMenuItem"
        Me.ElecTronToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.ElecTronToolStripMenuItem.Text = "elec&Tron"
        '
        'DeuteriumAtomMassToolStripMenuItem
        '
        Me.DeuteriumAtomMassToolStripMenuItem.Name = "DeuteriumAtomMassToolStripMenuItem"
        Me.DeuteriumAtomMassToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.DeuteriumAtomMassToolStripMenuItem.Text = "&Deuterium atom mass"
        '
        'FaradayConstantToolStripMenuItem
        '
        Me.FaradayConstantToolStripMenuItem.Name = "FaradayConstantToolStripMenuItem"
        Me.FaradayConstantToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.FaradayConstantToolStripMenuItem.Text = "&Faraday constant"
        '
        'HEliumAtomMassToolStripMenuItem
        '
        Me.HEliumAtomMassToolStripMenuItem.Name = "HEliumAtomMassToolStripMenuItem"
        Me.HEliumAtomMassToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.HEliumAtomMassToolStripMenuItem.Text = "h&Elium atom mass"
        '
        'HydrogenAtomMassToolStripMenuItem
        '
        Me.HydrogenAtomMassToolStripMenuItem.Name = "HydrogenAtomMassToolStripMenuItem"
        Me.HydrogenAtomMassToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.HydrogenAtomMassToolStripMenuItem.Text = "&Hydrogen atom Mass"
        '
        'GravitationalConstantToolStripMenuItem
        '
        Me.GravitationalConstantToolStripMenuItem.Name = "GravitationalConstantToolStripMenuItem"
        Me.GravitationalConstantToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.GravitationalConstantToolStripMenuItem.Text = "&Gravitational constant"
        '
        'GraVitationToolStripMenuItem
        '
        Me.GraVitationToolStripMenuItem.Name = "GraVitationToolStripMenuItem"
        Me.GraVitationToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.GraVitationToolStripMenuItem.Text = "gra&Vitation"
        '
        'MUronToolStripMenuItem
        '
        Me.MUronToolStripMenuItem.Name = "MUronToolStripMenuItem"
        Me.MUronToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.MUronToolStripMenuItem.Text = "m&Uron"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MolarVolumeToolStripMenuItem, Me.NuclearMagnetonToolStripMenuItem, Me.NeutronMassToolStripMenuItem, Me.ProtonMassToolStripMenuItem, Me.PeRmeabilityConstantToolStripMenuItem, Me.RydbergConstantToolStripMenuItem, Me.SpeedOfLightToolStripMenuItem, Me.PermIttivityConstantToolStripMenuItem, Me.UNiversalGasConstantToolStripMenuItem, Me.StefanbotlzmanConstantToolStripMenuItem})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.MoreToolStripMenuItem.Text = "more"
        '
        'MolarVolumeToolStripMenuItem
        '
        Me.MolarVolumeToolStripMenuItem.Name = "MolarVolumeToolStripMenuItem"
        Me.MolarVolumeToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.MolarVolumeToolStripMenuItem.Text = "&Molar volume"
        '
        'NuclearMagnetonToolStripMenuItem
        '
        Me.NuclearMagnetonToolStripMenuItem.Name = "NuclearMagnetonToolStripMenuItem"
    End Sub

End Class
