<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form
    Implements WMPLib.IWMPCdrom

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.treeView1 = New System.Windows.Forms.TreeView()
        Me.panel_unit = New System.Windows.Forms.Panel()
        Me.Lab_add_unit = New System.Windows.Forms.Label()
        Me.btnrestore = New System.Windows.Forms.Button()
        Me.imageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStripcalculator = New System.Windows.Forms.ToolStrip()
        Me.ToolStripBtncopycalc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnpastecalc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitbtnops = New System.Windows.Forms.ToolStripSplitButton()
        Me.DegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DegToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HypToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HypToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SqrtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SqrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitBtncnts = New System.Windows.Forms.ToolStripSplitButton()
        Me.AtomicMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AVogadrosNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoHrRadiusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BohrMagnetonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoltzmannConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurieConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElectronComptonWavelengthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EleCtronMagneticMomentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElementaryChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ELectronMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElecTronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeuteriumAtomMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaradayConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HEliumAtomMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HydrogenAtomMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GravitationalConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraVitationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MUronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MolarVolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuclearMagnetonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeutronMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProtonMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeRmeabilityConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RydbergConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeedOfLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PermIttivityConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UNiversalGasConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StefanbotlzmanConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.More1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProtonMagneticMomentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RatiOProtonToElectronMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlancKConstantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._Number_7 = New System.Windows.Forms.Button()
        Me._Number_8 = New System.Windows.Forms.Button()
        Me._Number_9 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.CancelEntry = New System.Windows.Forms.Button()
        Me._Number_4 = New System.Windows.Forms.Button()
        Me._Number_5 = New System.Windows.Forms.Button()
        Me._Number_6 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me._Number_1 = New System.Windows.Forms.Button()
        Me._Number_2 = New System.Windows.Forms.Button()
        Me._Number_3 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me._Number_0 = New System.Windows.Forms.Button()
        Me.Decimal_Renamed = New System.Windows.Forms.Button()
        Me.calc_Operator_4 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.ccpi = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.btninv = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.btntanx = New System.Windows.Forms.Button()
        Me.dalton = New System.Windows.Forms.Button()
        Me.curie_const = New System.Windows.Forms.Button()
        Me.btnratio = New System.Windows.Forms.Button()
        Me.bohrcon = New System.Windows.Forms.Button()
        Me.rybergcon = New System.Windows.Forms.Button()
        Me.volmcon = New System.Windows.Forms.Button()
        Me.boltcon = New System.Windows.Forms.Button()
        Me.pmeacon = New System.Windows.Forms.Button()
        Me.mprocon = New System.Windows.Forms.Button()
        Me.remecon = New System.Windows.Forms.Button()
        Me.facon = New System.Windows.Forms.Button()
        Me.mve = New System.Windows.Forms.Button()
        Me.gav = New System.Windows.Forms.Button()
        Me.kn = New System.Windows.Forms.Button()
        Me.rgas = New System.Windows.Forms.Button()
        Me.planke = New System.Windows.Forms.Button()
        Me.epson = New System.Windows.Forms.Button()
        Me.cme = New System.Windows.Forms.Button()
        Me.btnce = New System.Windows.Forms.Button()
        Me.cav = New System.Windows.Forms.Button()
        Me.lght = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.grav = New System.Windows.Forms.Button()
        Me.btncosx = New System.Windows.Forms.Button()
        Me.btnsinx = New System.Windows.Forms.Button()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.richcalcdisplay = New System.Windows.Forms.RichTextBox()
        Me.inv = New System.Windows.Forms.Label()
        Me.hyp = New System.Windows.Forms.Label()
        Me.shlight = New System.Windows.Forms.Label()
        Me.lrad = New System.Windows.Forms.Label()
        Me.ldeg = New System.Windows.Forms.Label()
        Me.lmem = New System.Windows.Forms.Label()
        Me.lb_rev_rslt = New System.Windows.Forms.Label()
        Me.lb_reverse = New System.Windows.Forms.Label()
        Me.btnbackuppath = New System.Windows.Forms.Button()
        Me.btnimportexport = New System.Windows.Forms.Button()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.btnrefresh_unitc = New System.Windows.Forms.Button()
        Me.btnrefresh_unitg = New System.Windows.Forms.Button()
        Me.lab_unitgroup = New System.Windows.Forms.Label()
        Me.lab_unitsconvert = New System.Windows.Forms.Label()
        Me.lab_entconvert = New System.Windows.Forms.Label()
        Me.labunitconvert = New System.Windows.Forms.Label()
        Me.btn_calcresults = New System.Windows.Forms.Button()
        Me.lab_valueconvert = New System.Windows.Forms.Label()
        Me.btndelete1 = New System.Windows.Forms.Button()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.lab_resultsln = New System.Windows.Forms.Label()
        Me.lab_resulttxt = New System.Windows.Forms.Label()
        Me.txtconvert = New System.Windows.Forms.TextBox()
        Me.lab_disuntconv = New System.Windows.Forms.Label()
        Me.cmb_unitslist1 = New System.Windows.Forms.ComboBox()
        Me.cmd_unitsgroupadd = New System.Windows.Forms.ComboBox()
        Me.lab_title = New System.Windows.Forms.Label()
        Me.txt_unitvalue = New System.Windows.Forms.TextBox()
        Me.cmb_covertlist = New System.Windows.Forms.ComboBox()
        Me.panel_equations = New System.Windows.Forms.Panel()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.Lab_equs10 = New System.Windows.Forms.Label()
        Me.Lab_equs9 = New System.Windows.Forms.Label()
        Me.Lab_equs8 = New System.Windows.Forms.Label()
        Me.Lab_equs7 = New System.Windows.Forms.Label()
        Me.Lab_equs6 = New System.Windows.Forms.Label()
        Me.Lab_equs5 = New System.Windows.Forms.Label()
        Me.Lab_equs4 = New System.Windows.Forms.Label()
        Me.Lab_equs3 = New System.Windows.Forms.Label()
        Me.Lab_equs2 = New System.Windows.Forms.Label()
        Me.Lab_equs1 = New System.Windows.Forms.Label()
        Me.Frame2_truss = New System.Windows.Forms.GroupBox()
        Me._dis_x_2_ = New System.Windows.Forms.Label()
        Me._dis_x_1_ = New System.Windows.Forms.Label()
        Me._dis_x_0_ = New System.Windows.Forms.Label()
        Me._Lab_an_5_ = New System.Windows.Forms.Label()
        Me._Lab_an_4_ = New System.Windows.Forms.Label()
        Me._Lab_an_3_ = New System.Windows.Forms.Label()
        Me._Lab_an_2_ = New System.Windows.Forms.Label()
        Me._Lab_an_1_ = New System.Windows.Forms.Label()
        Me._Lab_an_0_ = New System.Windows.Forms.Label()
        Me._L7_5_ = New System.Windows.Forms.Label()
        Me._L7_1_ = New System.Windows.Forms.Label()
        Me._L7_4_ = New System.Windows.Forms.Label()
        Me._L7_3_ = New System.Windows.Forms.Label()
        Me._L7_2_ = New System.Windows.Forms.Label()
        Me._L7_0_ = New System.Windows.Forms.Label()
        Me._distr_5 = New System.Windows.Forms.CheckBox()
        Me.txt_x6 = New System.Windows.Forms.TextBox()
        Me.txt_a6 = New System.Windows.Forms.TextBox()
        Me.txt_f6 = New System.Windows.Forms.TextBox()
        Me.y1d = New System.Windows.Forms.TextBox()
        Me.yd = New System.Windows.Forms.TextBox()
        Me.tcal = New System.Windows.Forms.Button()
        Me._distr_4 = New System.Windows.Forms.CheckBox()
        Me._distr_3 = New System.Windows.Forms.CheckBox()
        Me.txt_x5 = New System.Windows.Forms.TextBox()
        Me.txt_a5 = New System.Windows.Forms.TextBox()
        Me.txt_f5 = New System.Windows.Forms.TextBox()
        Me.txt_x4 = New System.Windows.Forms.TextBox()
        Me.txt_a4 = New System.Windows.Forms.TextBox()
        Me.txt_f4 = New System.Windows.Forms.TextBox()
        Me.txt_x3 = New System.Windows.Forms.TextBox()
        Me.txt_a3 = New System.Windows.Forms.TextBox()
        Me.txt_f3 = New System.Windows.Forms.TextBox()
        Me.txt_x2 = New System.Windows.Forms.TextBox()
        Me.txt_a2 = New System.Windows.Forms.TextBox()
        Me.txt_f2 = New System.Windows.Forms.TextBox()
        Me.txt_x1 = New System.Windows.Forms.TextBox()
        Me.txt_a1 = New System.Windows.Forms.TextBox()
        Me.txt_f1 = New System.Windows.Forms.TextBox()
        Me._dis_x_5 = New System.Windows.Forms.Label()
        Me._dis_x_4 = New System.Windows.Forms.Label()
        Me._dis_x_3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.P_cal = New System.Windows.Forms.Button()
        Me.TextBox_equ10 = New System.Windows.Forms.TextBox()
        Me.lab_equname = New System.Windows.Forms.Label()
        Me.TextBox_equ9 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ4 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ8 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ5 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ7 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ1 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ6 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ2 = New System.Windows.Forms.TextBox()
        Me.TextBox_equ3 = New System.Windows.Forms.TextBox()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.picbox_equations = New System.Windows.Forms.PictureBox()
        Me.lbtitleresults = New System.Windows.Forms.Label()
        Me.lab_ans_prs_131 = New System.Windows.Forms.Label()
        Me.lab_ans_71 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_121 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_111 = New System.Windows.Forms.Label()
        Me.lab_ans_61 = New System.Windows.Forms.Label()
        Me.lab_ans_51 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_101 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_91 = New System.Windows.Forms.Label()
        Me.lab_ans_41 = New System.Windows.Forms.Label()
        Me.lab_ans_31 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_81 = New System.Windows.Forms.Label()
        Me.lab_ans_21 = New System.Windows.Forms.Label()
        Me.lab_ans_prs_71 = New System.Windows.Forms.Label()
        Me.lab_ans_11 = New System.Windows.Forms.Label()
        Me.lab_solution1 = New System.Windows.Forms.Label()
        Me.rtxt_instr = New System.Windows.Forms.RichTextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.dlgfile = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.cmbdatalist = New System.Windows.Forms.ComboBox()
        Me.Processapps = New System.Diagnostics.Process()
        Me.Processhelp = New System.Diagnostics.Process()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.tabmain = New System.Windows.Forms.TabControl()
        Me.Tabunits = New System.Windows.Forms.TabPage()
        Me.pan_datafiles = New System.Windows.Forms.Panel()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.grpdatagrid = New System.Windows.Forms.GroupBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.btnDataGrid = New System.Windows.Forms.Button()
        Me.numColumns = New System.Windows.Forms.NumericUpDown()
        Me.lbFileDescription = New System.Windows.Forms.Label()
        Me.DataGridViewData = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.impan = New System.Windows.Forms.Panel()
        Me.pb1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel1_grpbx2 = New System.Windows.Forms.Panel()
        Me.btn_chem_8 = New System.Windows.Forms.Button()
        Me.lab_chem_ans_6 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_5 = New System.Windows.Forms.Label()
        Me.lbinstru_1 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_4 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_13 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_7 = New System.Windows.Forms.Label()
        Me.lbc5 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_3 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_21 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_2 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_17 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_1 = New System.Windows.Forms.Label()
        Me.btn_chem_7 = New System.Windows.Forms.Button()
        Me.btn_chem_6 = New System.Windows.Forms.Button()
        Me.lab_chem_ans_12 = New System.Windows.Forms.Label()
        Me.btn_chem_5 = New System.Windows.Forms.Button()
        Me.lbc4 = New System.Windows.Forms.Label()
        Me.btn_chem_4 = New System.Windows.Forms.Button()
        Me.lab_chem_ans_11 = New System.Windows.Forms.Label()
        Me.btn_chem_3 = New System.Windows.Forms.Button()
        Me.btn_chem_2 = New System.Windows.Forms.Button()
        Me.lab_chem_ans_10 = New System.Windows.Forms.Label()
        Me.btn_chem_1 = New System.Windows.Forms.Button()
        Me.lbc3 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_20 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_19 = New System.Windows.Forms.Label()
        Me.lbc2 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_18 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_16 = New System.Windows.Forms.Label()
        Me.lbc1 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_15 = New System.Windows.Forms.Label()
        Me.lab_chem_ans_14 = New System.Windows.Forms.Label()
        Me.lab_chem_name_4 = New System.Windows.Forms.Label()
        Me.lab_chem_name_3 = New System.Windows.Forms.Label()
        Me.txt_chem_1 = New System.Windows.Forms.TextBox()
        Me.lab_chem_ans_9 = New System.Windows.Forms.Label()
        Me.txt_chem_4 = New System.Windows.Forms.TextBox()
        Me.lab_chem_ans_8 = New System.Windows.Forms.Label()
        Me.txt_chem_2 = New System.Windows.Forms.TextBox()
        Me.txt_chem_3 = New System.Windows.Forms.TextBox()
        Me.lab_chem_name_1 = New System.Windows.Forms.Label()
        Me.lab_chem_name_2 = New System.Windows.Forms.Label()
        Me.grpbox_chemical = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btn_apply = New System.Windows.Forms.Button()
        Me.vptemp = New System.Windows.Forms.TextBox()
        Me.ptemp = New System.Windows.Forms.TextBox()
        Me.cname = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.chem_lab_9 = New System.Windows.Forms.Label()
        Me.chem_lab_10 = New System.Windows.Forms.Label()
        Me.chem_lab_11 = New System.Windows.Forms.Label()
        Me.chem_lab_12 = New System.Windows.Forms.Label()
        Me.chem_lab_13 = New System.Windows.Forms.Label()
        Me.chem_lab_14 = New System.Windows.Forms.Label()
        Me.chem_lab_15 = New System.Windows.Forms.Label()
        Me.chem_lab_5 = New System.Windows.Forms.Label()
        Me.chem_lab_6 = New System.Windows.Forms.Label()
        Me.chem_lab_7 = New System.Windows.Forms.Label()
        Me.chem_lab_8 = New System.Windows.Forms.Label()
        Me.chem_lab_3 = New System.Windows.Forms.Label()
        Me.chem_lab_4 = New System.Windows.Forms.Label()
        Me.chem_lab_2 = New System.Windows.Forms.Label()
        Me.chem_lab_1 = New System.Windows.Forms.Label()
        Me.chem_lab_name = New System.Windows.Forms.Label()
        Me.Combox_dataload = New System.Windows.Forms.ComboBox()
        Me.chem_lab_16 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbcc4 = New System.Windows.Forms.Label()
        Me.lbcc3 = New System.Windows.Forms.Label()
        Me.lbcc2 = New System.Windows.Forms.Label()
        Me.lbcc1 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbinstru_2 = New System.Windows.Forms.Label()
        Me.tbox_molw = New System.Windows.Forms.TextBox()
        Me.lab_32 = New System.Windows.Forms.Label()
        Me.lab_31 = New System.Windows.Forms.Label()
        Me.lab_30 = New System.Windows.Forms.Label()
        Me.lab_29 = New System.Windows.Forms.Label()
        Me.lab_28 = New System.Windows.Forms.Label()
        Me.lab_27 = New System.Windows.Forms.Label()
        Me.Lab_26 = New System.Windows.Forms.Label()
        Me.Lab_25 = New System.Windows.Forms.Label()
        Me.Lab_24 = New System.Windows.Forms.Label()
        Me.Lab_23 = New System.Windows.Forms.Label()
        Me.Lab_22 = New System.Windows.Forms.Label()
        Me.Lab_21 = New System.Windows.Forms.Label()
        Me.Lab_20 = New System.Windows.Forms.Label()
        Me.Lab_19 = New System.Windows.Forms.Label()
        Me.Lab_18 = New System.Windows.Forms.Label()
        Me.Lab_17 = New System.Windows.Forms.Label()
        Me.Lab_16 = New System.Windows.Forms.Label()
        Me.Lab_15 = New System.Windows.Forms.Label()
        Me.Lab_14 = New System.Windows.Forms.Label()
        Me.Lab_13 = New System.Windows.Forms.Label()
        Me.Lab_11 = New System.Windows.Forms.Label()
        Me.Lab_10 = New System.Windows.Forms.Label()
        Me.Lab_8 = New System.Windows.Forms.Label()
        Me.Lab_7 = New System.Windows.Forms.Label()
        Me.Lab_6 = New System.Windows.Forms.Label()
        Me.Lab_5 = New System.Windows.Forms.Label()
        Me.Lab_4 = New System.Windows.Forms.Label()
        Me.Lab_3 = New System.Windows.Forms.Label()
        Me.Lab_2 = New System.Windows.Forms.Label()
        Me.Lab_1 = New System.Windows.Forms.Label()
        Me.btn_apply1 = New System.Windows.Forms.Button()
        Me.tbox_sd = New System.Windows.Forms.TextBox()
        Me.tbox_id = New System.Windows.Forms.TextBox()
        Me.tbox_24 = New System.Windows.Forms.TextBox()
        Me.tbox_23 = New System.Windows.Forms.TextBox()
        Me.tbox_22 = New System.Windows.Forms.TextBox()
        Me.tbox_21 = New System.Windows.Forms.TextBox()
        Me.tbox_20 = New System.Windows.Forms.TextBox()
        Me.tbox_19 = New System.Windows.Forms.TextBox()
        Me.tbox_18 = New System.Windows.Forms.TextBox()
        Me.tbox_17 = New System.Windows.Forms.TextBox()
        Me.tbox_16 = New System.Windows.Forms.TextBox()
        Me.tbox_15 = New System.Windows.Forms.TextBox()
        Me.tbox_14 = New System.Windows.Forms.TextBox()
        Me.tbox_13 = New System.Windows.Forms.TextBox()
        Me.tbox_12 = New System.Windows.Forms.TextBox()
        Me.tbox_11 = New System.Windows.Forms.TextBox()
        Me.tbox_10 = New System.Windows.Forms.TextBox()
        Me.tbox_9 = New System.Windows.Forms.TextBox()
        Me.tbox_8 = New System.Windows.Forms.TextBox()
        Me.tbox_7 = New System.Windows.Forms.TextBox()
        Me.tbox_6 = New System.Windows.Forms.TextBox()
        Me.Tbox_5 = New System.Windows.Forms.TextBox()
        Me.TBox_4 = New System.Windows.Forms.TextBox()
        Me.tbox_3 = New System.Windows.Forms.TextBox()
        Me.tbox_2 = New System.Windows.Forms.TextBox()
        Me.tbox_1 = New System.Windows.Forms.TextBox()
        Me.Tabequations = New System.Windows.Forms.TabPage()
        Me.pan_heat = New System.Windows.Forms.Panel()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.pbStreams = New System.Windows.Forms.PictureBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cdilution = New System.Windows.Forms.GroupBox()
        Me._stream_info_1 = New System.Windows.Forms.TextBox()
        Me.redilutionf = New System.Windows.Forms.GroupBox()
        Me._stream_info_5 = New System.Windows.Forms.TextBox()
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me._stream_info_0 = New System.Windows.Forms.TextBox()
        Me.dresults = New System.Windows.Forms.Button()
        Me.massoutf = New System.Windows.Forms.GroupBox()
        Me._stream_info_4 = New System.Windows.Forms.TextBox()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me._stream_info_2 = New System.Windows.Forms.TextBox()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me._stream_info_3 = New System.Windows.Forms.TextBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.per_sub_2_str1 = New System.Windows.Forms.TextBox()
        Me.per_sub2_str2 = New System.Windows.Forms.TextBox()
        Me.per_sub2_str3 = New System.Windows.Forms.TextBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer()
        Me.Temp_change = New System.Windows.Forms.TextBox()
        Me.fstreams = New System.Windows.Forms.TextBox()
        Me.PBHBal1 = New System.Windows.Forms.PictureBox()
        Me.pchange = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me._Text5_3 = New System.Windows.Forms.TextBox()
        Me.ncomp = New System.Windows.Forms.TextBox()
        Me._Text5_4 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me._Text5_5 = New System.Windows.Forms.TextBox()
        Me.h_change = New System.Windows.Forms.Button()
        Me._Text5_6 = New System.Windows.Forms.TextBox()
        Me._Text5_2 = New System.Windows.Forms.TextBox()
        Me._Text5_7 = New System.Windows.Forms.TextBox()
        Me._Label8_0 = New System.Windows.Forms.Label()
        Me._Text5_8 = New System.Windows.Forms.TextBox()
        Me._Text5_1 = New System.Windows.Forms.TextBox()
        Me._Text5_9 = New System.Windows.Forms.TextBox()
        Me._Label7_0 = New System.Windows.Forms.Label()
        Me._Text5_10 = New System.Windows.Forms.TextBox()
        Me.prod_comp = New System.Windows.Forms.Button()
        Me._Text5_11 = New System.Windows.Forms.TextBox()
        Me.com_name = New System.Windows.Forms.TextBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.en_okay = New System.Windows.Forms.Button()
        Me.pstreams = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.en_print = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.next_comp = New System.Windows.Forms.Button()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me.n_num_lab = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me._Label10_1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.nstream = New System.Windows.Forms.Label()
        Me.DataGridHeat = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.molgrid = New System.Windows.Forms.DataGridView()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.unitf = New System.Windows.Forms.GroupBox()
        Me.weights = New System.Windows.Forms.RadioButton()
        Me.volume = New System.Windows.Forms.RadioButton()
        Me.massv = New System.Windows.Forms.RadioButton()
        Me.massmol = New System.Windows.Forms.RadioButton()
        Me.Frammol = New System.Windows.Forms.GroupBox()
        Me.compn = New System.Windows.Forms.TextBox()
        Me.mol_okay = New System.Windows.Forms.Button()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.ptable = New System.Windows.Forms.Button()
        Me.mol_clear = New System.Windows.Forms.Button()
        Me.comp_name = New System.Windows.Forms.TextBox()
        Me._data_1_0 = New System.Windows.Forms.TextBox()
        Me._data_1_1 = New System.Windows.Forms.TextBox()
        Me._data_1_2 = New System.Windows.Forms.TextBox()
        Me._data_1_3 = New System.Windows.Forms.TextBox()
        Me._data_1_4 = New System.Windows.Forms.TextBox()
        Me.mol_print = New System.Windows.Forms.Button()
        Me.mol_save = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me._data_label_0 = New System.Windows.Forms.Label()
        Me._data_label_1 = New System.Windows.Forms.Label()
        Me._data_label_2 = New System.Windows.Forms.Label()
        Me._data_label_3 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.f_text = New System.Windows.Forms.TextBox()
        Me.tops_text = New System.Windows.Forms.TextBox()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.R_flux = New System.Windows.Forms.TextBox()
        Me.bots_text = New System.Windows.Forms.TextBox()
        Me.Rel_vol = New System.Windows.Forms.TextBox()
        Me.rel_strip = New System.Windows.Forms.TextBox()
        Me.Line40 = New System.Windows.Forms.Label()
        Me.Line39 = New System.Windows.Forms.Label()
        Me.Line38 = New System.Windows.Forms.Label()
        Me.Line37 = New System.Windows.Forms.Label()
        Me.Line36 = New System.Windows.Forms.Label()
        Me.Line35 = New System.Windows.Forms.Label()
        Me.Line34 = New System.Windows.Forms.Label()
        Me.Line33 = New System.Windows.Forms.Label()
        Me.Line32 = New System.Windows.Forms.Label()
        Me.Line31 = New System.Windows.Forms.Label()
        Me.Line30 = New System.Windows.Forms.Label()
        Me.Line29 = New System.Windows.Forms.Label()
        Me.Line28 = New System.Windows.Forms.Label()
        Me.Line27 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me._Label8_2 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Rect_num = New System.Windows.Forms.Label()
        Me.strip_num = New System.Windows.Forms.Label()
        Me.txtsmoker = New System.Windows.Forms.Label()
        Me._Label8_1 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option3 = New System.Windows.Forms.RadioButton()
        Me.Option4 = New System.Windows.Forms.RadioButton()
        Me.amol = New System.Windows.Forms.TextBox()
        Me.ch1 = New System.Windows.Forms.TextBox()
        Me.bmol = New System.Windows.Forms.TextBox()
        Me.ch2 = New System.Windows.Forms.TextBox()
        Me.cmol = New System.Windows.Forms.TextBox()
        Me.ch3 = New System.Windows.Forms.TextBox()
        Me.dmol = New System.Windows.Forms.TextBox()
        Me.ch4 = New System.Windows.Forms.TextBox()
        Me.ch1m = New System.Windows.Forms.TextBox()
        Me.ch1mw = New System.Windows.Forms.TextBox()
        Me.ch2m = New System.Windows.Forms.TextBox()
        Me.ch2mw = New System.Windows.Forms.TextBox()
        Me.ch3m = New System.Windows.Forms.TextBox()
        Me.ch3mw = New System.Windows.Forms.TextBox()
        Me.ch4m = New System.Windows.Forms.TextBox()
        Me.ch4mw = New System.Windows.Forms.TextBox()
        Me.acon = New System.Windows.Forms.TextBox()
        Me.bcon = New System.Windows.Forms.TextBox()
        Me.ccon = New System.Windows.Forms.TextBox()
        Me.mmswap = New System.Windows.Forms.CheckBox()
        Me.vch1 = New System.Windows.Forms.TextBox()
        Me.vch2 = New System.Windows.Forms.TextBox()
        Me.vch3 = New System.Windows.Forms.TextBox()
        Me.calch = New System.Windows.Forms.Button()
        Me._Label9_5 = New System.Windows.Forms.Label()
        Me._Label9_1 = New System.Windows.Forms.Label()
        Me._Label9_2 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Line1_2 = New System.Windows.Forms.Label()
        Me.Line44 = New System.Windows.Forms.Label()
        Me.Line43 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me._Label7_5 = New System.Windows.Forms.Label()
        Me._Label8_7 = New System.Windows.Forms.Label()
        Me._Label10_0 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._Label8_6 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._Label8_5 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._Label8_3 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me._Label8_4 = New System.Windows.Forms.Label()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Line42 = New System.Windows.Forms.Label()
        Me.Line41 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me._Line1_1 = New System.Windows.Forms.Label()
        Me.tabperiodic = New System.Windows.Forms.TabPage()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.lbuuo = New System.Windows.Forms.Label()
        Me.lbuus = New System.Windows.Forms.Label()
        Me.lblv = New System.Windows.Forms.Label()
        Me.lbuup = New System.Windows.Forms.Label()
        Me.lbfl = New System.Windows.Forms.Label()
        Me.lbuut = New System.Windows.Forms.Label()
        Me.lbw = New System.Windows.Forms.Label()
        Me.lbsb = New System.Windows.Forms.Label()
        Me.lbpsi = New System.Windows.Forms.Label()
        Me.uub = New System.Windows.Forms.Label()
        Me.unn = New System.Windows.Forms.Label()
        Me.uun = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Line15 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Line13 = New System.Windows.Forms.Label()
        Me.Line12 = New System.Windows.Forms.Label()
        Me.Line11 = New System.Windows.Forms.Label()
        Me.Line10 = New System.Windows.Forms.Label()
        Me.Line9 = New System.Windows.Forms.Label()
        Me.Line8 = New System.Windows.Forms.Label()
        Me.Line7 = New System.Windows.Forms.Label()
        Me.Line6 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me._Label121_13 = New System.Windows.Forms.Label()
        Me._Label121_12 = New System.Windows.Forms.Label()
        Me._Label121_11 = New System.Windows.Forms.Label()
        Me._Label121_10 = New System.Windows.Forms.Label()
        Me._Label121_9 = New System.Windows.Forms.Label()
        Me._Label121_8 = New System.Windows.Forms.Label()
        Me._Label121_7 = New System.Windows.Forms.Label()
        Me._Label121_6 = New System.Windows.Forms.Label()
        Me._Label121_5 = New System.Windows.Forms.Label()
        Me._Label121_4 = New System.Windows.Forms.Label()
        Me._Label121_3 = New System.Windows.Forms.Label()
        Me._Label121_2 = New System.Windows.Forms.Label()
        Me._Label121_1 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me._Label121_0 = New System.Windows.Forms.Label()
        Me.he = New System.Windows.Forms.Label()
        Me.H = New System.Windows.Forms.Label()
        Me.lr = New System.Windows.Forms.Label()
        Me.lu = New System.Windows.Forms.Label()
        Me.no = New System.Windows.Forms.Label()
        Me.md = New System.Windows.Forms.Label()
        Me.yb = New System.Windows.Forms.Label()
        Me.tm = New System.Windows.Forms.Label()
        Me.ac = New System.Windows.Forms.Label()
        Me.fm = New System.Windows.Forms.Label()
        Me.es1 = New System.Windows.Forms.Label()
        Me.er = New System.Windows.Forms.Label()
        Me.ho = New System.Windows.Forms.Label()
        Me.cf = New System.Windows.Forms.Label()
        Me.bk = New System.Windows.Forms.Label()
        Me.dy = New System.Windows.Forms.Label()
        Me.tb = New System.Windows.Forms.Label()
        Me.cm = New System.Windows.Forms.Label()
        Me.am = New System.Windows.Forms.Label()
        Me.gd = New System.Windows.Forms.Label()
        Me.eu = New System.Windows.Forms.Label()
        Me.pu = New System.Windows.Forms.Label()
        Me.np = New System.Windows.Forms.Label()
        Me.sm = New System.Windows.Forms.Label()
        Me.pm = New System.Windows.Forms.Label()
        Me.u = New System.Windows.Forms.Label()
        Me.pa = New System.Windows.Forms.Label()
        Me.Nd = New System.Windows.Forms.Label()
        Me.pr = New System.Windows.Forms.Label()
        Me.th = New System.Windows.Forms.Label()
        Me.ce = New System.Windows.Forms.Label()
        Me.la = New System.Windows.Forms.Label()
        Me.rn = New System.Windows.Forms.Label()
        Me.at = New System.Windows.Forms.Label()
        Me.xe = New System.Windows.Forms.Label()
        Me.l = New System.Windows.Forms.Label()
        Me.kr = New System.Windows.Forms.Label()
        Me.br = New System.Windows.Forms.Label()
        Me.ar = New System.Windows.Forms.Label()
        Me.cl = New System.Windows.Forms.Label()
        Me.ne = New System.Windows.Forms.Label()
        Me.f = New System.Windows.Forms.Label()
        Me.po = New System.Windows.Forms.Label()
        Me.bi = New System.Windows.Forms.Label()
        Me.te = New System.Windows.Forms.Label()
        Me.se = New System.Windows.Forms.Label()
        Me.as_Renamed = New System.Windows.Forms.Label()
        Me.lbs = New System.Windows.Forms.Label()
        Me.p = New System.Windows.Forms.Label()
        Me.o = New System.Windows.Forms.Label()
        Me.n = New System.Windows.Forms.Label()
        Me.pb = New System.Windows.Forms.Label()
        Me.sn = New System.Windows.Forms.Label()
        Me.tI = New System.Windows.Forms.Label()
        Me.ge = New System.Windows.Forms.Label()
        Me.In_Renamed = New System.Windows.Forms.Label()
        Me.ga = New System.Windows.Forms.Label()
        Me.c = New System.Windows.Forms.Label()
        Me.aI = New System.Windows.Forms.Label()
        Me.fr = New System.Windows.Forms.Label()
        Me.une = New System.Windows.Forms.Label()
        Me.uno = New System.Windows.Forms.Label()
        Me.hg = New System.Windows.Forms.Label()
        Me.au = New System.Windows.Forms.Label()
        Me.cd = New System.Windows.Forms.Label()
        Me.ag = New System.Windows.Forms.Label()
        Me.zn = New System.Windows.Forms.Label()
        Me.cu = New System.Windows.Forms.Label()
        Me.uns = New System.Windows.Forms.Label()
        Me.unh = New System.Windows.Forms.Label()
        Me.pt = New System.Windows.Forms.Label()
        Me.ir = New System.Windows.Forms.Label()
        Me.pd = New System.Windows.Forms.Label()
        Me.rh = New System.Windows.Forms.Label()
        Me.ni = New System.Windows.Forms.Label()
        Me.co = New System.Windows.Forms.Label()
        Me.unp = New System.Windows.Forms.Label()
        Me.os = New System.Windows.Forms.Label()
        Me.re = New System.Windows.Forms.Label()
        Me.ru = New System.Windows.Forms.Label()
        Me.tc = New System.Windows.Forms.Label()
        Me.fe = New System.Windows.Forms.Label()
        Me.mn = New System.Windows.Forms.Label()
        Me.ta = New System.Windows.Forms.Label()
        Me.mo = New System.Windows.Forms.Label()
        Me.nb = New System.Windows.Forms.Label()
        Me.cr = New System.Windows.Forms.Label()
        Me.v = New System.Windows.Forms.Label()
        Me.unq = New System.Windows.Forms.Label()
        Me.act = New System.Windows.Forms.Label()
        Me.hf = New System.Windows.Forms.Label()
        Me.lan = New System.Windows.Forms.Label()
        Me.zr = New System.Windows.Forms.Label()
        Me.y = New System.Windows.Forms.Label()
        Me.ti1 = New System.Windows.Forms.Label()
        Me.sc = New System.Windows.Forms.Label()
        Me.ra = New System.Windows.Forms.Label()
        Me.lbb = New System.Windows.Forms.Label()
        Me.ba = New System.Windows.Forms.Label()
        Me.cs = New System.Windows.Forms.Label()
        Me.sr = New System.Windows.Forms.Label()
        Me.rb = New System.Windows.Forms.Label()
        Me.ca = New System.Windows.Forms.Label()
        Me.lbk = New System.Windows.Forms.Label()
        Me.mg = New System.Windows.Forms.Label()
        Me.na = New System.Windows.Forms.Label()
        Me.be = New System.Windows.Forms.Label()
        Me.li = New System.Windows.Forms.Label()
        Me.tabmediaweb = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabmedia = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.mnuaudiovideoopts = New System.Windows.Forms.ToolStrip()
        Me.ToolStripbtnopen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripbtnexplorer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnswitch = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnimportcdrom = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripmnusettings = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnadditem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnrefreshview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnremoveitem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnAddtoPlayNow = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripbtnclearmusiclist = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripbtnsearchdrives = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnmusiclistmenu = New System.Windows.Forms.ToolStripButton()
        Me.menupbar = New System.Windows.Forms.ToolStripProgressBar()
        Me.treenetwork = New System.Windows.Forms.TreeView()
        Me.mnudiskfolder = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.WindowsExploreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFilesToPlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripadditem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddSubItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripremoveitem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemswwebmedia = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaunchInWebrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lstmusicplay = New System.Windows.Forms.ListView()
        Me.colfileName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.collength = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colLocation = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coltype = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colsize = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colalbum = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colrate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coldateacc = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coldatemod = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colrating = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.mnuplaylistview = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlaySelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromPlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromMusicListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YesClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.statsStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.webbrowsercontmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenInNewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToFavsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuprintdialog = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnucopyweb = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnupasteweb = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnucutweb = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnupagecache = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUseCachePage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRegainPageAgain = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRegainIfExpired = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.panvidcontrols = New System.Windows.Forms.Panel()
        Me.toolstripav = New System.Windows.Forms.ToolStrip()
        Me.ToolStripavstop = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavplay = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripPB1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripavrr = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavr = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavf = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavff = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavrandom = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavcplay = New System.Windows.Forms.ToolStripButton()
        Me.ToolStriparwind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavmute = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripavopts = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripPBvolume = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripstatuslb = New System.Windows.Forms.ToolStripLabel()
        Me.labtracktotaltime = New System.Windows.Forms.Label()
        Me.balupdown = New System.Windows.Forms.NumericUpDown()
        Me.labtimeprogress = New System.Windows.Forms.Label()
        Me.labtrack = New System.Windows.Forms.Label()
        Me.Lbbalance = New System.Windows.Forms.Label()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.mnumediaplayer = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PlayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.pcontrolsStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.nextStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.prevStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cplayStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.rwindStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.randStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.frevStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.forwStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMnuItemswitchwebmedia = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabrip = New System.Windows.Forms.TabPage()
        Me.ToolStriprip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabellbdrive = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripcmdcdrom = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripBtngetfiles = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnselectallfiles = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnclearallselected = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnclearlistfiles = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnripfiles = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripBtnstopripping = New System.Windows.Forms.ToolStripButton()
        Me.lbstatusrip = New System.Windows.Forms.ToolStripLabel()
        Me.lboverallprog = New System.Windows.Forms.Label()
        Me.txtripprogress = New System.Windows.Forms.Label()
        Me.chkvbr = New System.Windows.Forms.CheckBox()
        Me.tbquality = New System.Windows.Forms.TrackBar()
        Me.tbbitrate = New System.Windows.Forms.TrackBar()
        Me.gpbxencoder = New System.Windows.Forms.GroupBox()
        Me.radoptmed = New System.Windows.Forms.RadioButton()
        Me.radoptwav = New System.Windows.Forms.RadioButton()
        Me.radoptlame = New System.Windows.Forms.RadioButton()
        Me.treedrives = New System.Windows.Forms.TreeView()
        Me.txtQuality = New System.Windows.Forms.Label()
        Me.cmdqualityrate = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cmdbitrate = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.cmdmusformat = New System.Windows.Forms.ComboBox()
        Me.cmdcodec = New System.Windows.Forms.ComboBox()
        Me.cmdencoder = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.pbtrackrip = New System.Windows.Forms.ProgressBar()
        Me.lbrip1 = New System.Windows.Forms.Label()
        Me.lbpro1 = New System.Windows.Forms.Label()
        Me.lbrip011 = New System.Windows.Forms.Label()
        Me.progriping = New System.Windows.Forms.ProgressBar()
        Me.btnselfolder = New System.Windows.Forms.Button()
        Me.txtsavelocation = New System.Windows.Forms.TextBox()
        Me.labriplocation = New System.Windows.Forms.Label()
        Me.vwriptrackslist = New System.Windows.Forms.ListView()
        Me.colchkrip = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coltrackname = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coltpye = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colfext = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.coltag = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colgood = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colstyle = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tabburn = New System.Windows.Forms.TabPage()
        Me.lbdiscspacewarning = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.treeburn = New System.Windows.Forms.TreeView()
        Me.ContextMenuStripburn = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MoveToBurnViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilesizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbfilesize = New System.Windows.Forms.Label()
        Me.ToolStripburn = New System.Windows.Forms.ToolStrip()
        Me.ToolStriplbDrive = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripcmdburncd = New System.Windows.Forms.ToolStripComboBox()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
    End Sub

    Friend WithEvents treeView1 As System.Windows.Forms.TreeView
    Friend WithEvents panel_unit As System.Windows.Forms.Panel
    Friend WithEvents Lab_add_unit As System.Windows.Forms.Label
    Friend WithEvents btnrestore As System.Windows.Forms.Button
    Friend WithEvents imageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolStripcalculator As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripBtncopycalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnpastecalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitbtnops As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DegToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DegToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HypToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HypToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SqrtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SqrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitBtncnts As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AtomicMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AVogadrosNumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoHrRadiusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BohrMagnetonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoltzmannConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurieConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElectronComptonWavelengthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EleCtronMagneticMomentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElementaryChargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ELectronMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElecTronToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeuteriumAtomMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaradayConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HEliumAtomMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HydrogenAtomMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GravitationalConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraVitationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MUronToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MolarVolumeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NuclearMagnetonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeutronMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProtonMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeRmeabilityConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RydbergConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeedOfLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PermIttivityConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UNiversalGasConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StefanbotlzmanConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents More1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProtonMagneticMomentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RatiOProtonToElectronMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlancKConstantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _Number_7 As System.Windows.Forms.Button
    Friend WithEvents _Number_8 As System.Windows.Forms.Button
    Friend WithEvents _Number_9 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents CancelEntry As System.Windows.Forms.Button
    Friend WithEvents _Number_4 As System.Windows.Forms.Button
    Friend WithEvents _Number_5 As System.Windows.Forms.Button
    Friend WithEvents _Number_6 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents _Number_1 As System.Windows.Forms.Button
    Friend WithEvents _Number_2 As System.Windows.Forms.Button
    Friend WithEvents _Number_3 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents _Number_0 As System.Windows.Forms.Button
    Friend WithEvents Decimal_Renamed As System.Windows.Forms.Button
    Friend WithEvents calc_Operator_4 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents ccpi As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents btninv As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents btntanx As System.Windows.Forms.Button
    Friend WithEvents dalton As System.Windows.Forms.Button
    Friend WithEvents curie_const As System.Windows.Forms.Button
    Friend WithEvents btnratio As System.Windows.Forms.Button
    Friend WithEvents bohrcon As System.Windows.Forms.Button
    Friend WithEvents rybergcon As System.Windows.Forms.Button
    Friend WithEvents volmcon As System.Windows.Forms.Button
    Friend WithEvents boltcon As System.Windows.Forms.Button
    Friend WithEvents pmeacon As System.Windows.Forms.Button
    Friend WithEvents mprocon As System.Windows.Forms.Button
    Friend WithEvents remecon As System.Windows.Forms.Button
    Friend WithEvents facon As System.Windows.Forms.Button
    Friend WithEvents mve As System.Windows.Forms.Button
    Friend WithEvents gav As System.Windows.Forms.Button
    Friend WithEvents kn As System.Windows.Forms.Button
    Friend WithEvents rgas As System.Windows.Forms.Button
    Friend WithEvents planke As System.Windows.Forms.Button
    Friend WithEvents epson As System.Windows.Forms.Button
    Friend WithEvents cme As System.Windows.Forms.Button
    Friend WithEvents btnce As System.Windows.Forms.Button
    Friend WithEvents cav As System.Windows.Forms.Button
    Friend WithEvents lght As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents grav As System.Windows.Forms.Button
    Friend WithEvents btncosx As System.Windows.Forms.Button
    Friend WithEvents btnsinx As System.Windows.Forms.Button
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents richcalcdisplay As System.Windows.Forms.RichTextBox
    Friend WithEvents inv As System.Windows.Forms.Label
    Friend WithEvents hyp As System.Windows.Forms.Label
    Friend WithEvents shlight As System.Windows.Forms.Label
    Friend WithEvents lrad As System.Windows.Forms.Label
    Friend WithEvents ldeg As System.Windows.Forms.Label
    Friend WithEvents lmem As System.Windows.Forms.Label
    Friend WithEvents lb_rev_rslt As System.Windows.Forms.Label
    Friend WithEvents lb_reverse As System.Windows.Forms.Label
    Friend WithEvents btnbackuppath As System.Windows.Forms.Button
    Friend WithEvents btnimportexport As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents btnrefresh_unitc As System.Windows.Forms.Button
    Friend WithEvents btnrefresh_unitg As System.Windows.Forms.Button
    Friend WithEvents lab_unitgroup As System.Windows.Forms.Label
    Friend WithEvents lab_unitsconvert As System.Windows.Forms.Label
    Friend WithEvents lab_entconvert As System.Windows.Forms.Label
    Friend WithEvents labunitconvert As System.Windows.Forms.Label
    Friend WithEvents btn_calcresults As System.Windows.Forms.Button
    Friend WithEvents lab_valueconvert As System.Windows.Forms.Label
    Friend WithEvents btndelete1 As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents lab_resultsln As System.Windows.Forms.Label
    Friend WithEvents lab_resulttxt As System.Windows.Forms.Label
    Friend WithEvents txtconvert As System.Windows.Forms.TextBox
    Friend WithEvents lab_disuntconv As System.Windows.Forms.Label
    Friend WithEvents cmb_unitslist1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_unitsgroupadd As System.Windows.Forms.ComboBox
    Friend WithEvents lab_title As System.Windows.Forms.Label
    Friend WithEvents txt_unitvalue As System.Windows.Forms.TextBox
    Friend WithEvents cmb_covertlist As System.Windows.Forms.ComboBox
    Friend WithEvents panel_equations As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents Lab_equs10 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs9 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs8 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs7 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs6 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs5 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs4 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs3 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs2 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs1 As System.Windows.Forms.Label
    Friend WithEvents Frame2_truss As System.Windows.Forms.GroupBox
    Friend WithEvents _dis_x_2_ As System.Windows.Forms.Label
    Friend WithEvents _dis_x_1_ As System.Windows.Forms.Label
    Friend WithEvents _dis_x_0_ As System.Windows.Forms.Label
    Friend WithEvents _Lab_an_5_ As System.Windows.Forms.Label
    Friend WithEvents _Lab_an_4_ As System.Windows.Forms.Label
    Friend WithEvents _Lab_an_3_ As System.Windows.Forms.Label
    Friend WithEvents _Lab_an_2_ As System.Windows.Forms.Label
    Friend WithEvents _Lab_an_1_ As System.Windows.Forms.Label
    Friend WithEvents _Lab_an_0_ As System.Windows.Forms.Label
    Friend WithEvents _L7_5_ As System.Windows.Forms.Label
    Friend WithEvents _L7_1_ As System.Windows.Forms.Label
    Friend WithEvents _L7_4_ As System.Windows.Forms.Label
    Friend WithEvents _L7_3_ As System.Windows.Forms.Label
    Friend WithEvents _L7_2_ As System.Windows.Forms.Label
    Friend WithEvents _L7_0_ As System.Windows.Forms.Label
    Friend WithEvents _distr_5 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_x6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_a6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_f6 As System.Windows.Forms.TextBox
    Friend WithEvents y1d As System.Windows.Forms.TextBox
    Friend WithEvents yd As System.Windows.Forms.TextBox
    Friend WithEvents tcal As System.Windows.Forms.Button
    Friend WithEvents _distr_4 As System.Windows.Forms.CheckBox
    Friend WithEvents _distr_3 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_x5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_a5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_f5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_x4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_a4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_f4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_x3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_a3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_f3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_x2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_a2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_f2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_x1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_a1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_f1 As System.Windows.Forms.TextBox
    Friend WithEvents _dis_x_5 As System.Windows.Forms.Label
    Friend WithEvents _dis_x_4 As System.Windows.Forms.Label
    Friend WithEvents _dis_x_3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents P_cal As System.Windows.Forms.Button
    Friend WithEvents TextBox_equ10 As System.Windows.Forms.TextBox
    Friend WithEvents lab_equname As System.Windows.Forms.Label
    Friend WithEvents TextBox_equ9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ3 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents picbox_equations As System.Windows.Forms.PictureBox
    Friend WithEvents lbtitleresults As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_131 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_71 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_121 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_111 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_61 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_51 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_101 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_91 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_41 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_31 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_81 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_21 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_prs_71 As System.Windows.Forms.Label
    Friend WithEvents lab_ans_11 As System.Windows.Forms.Label
    Friend WithEvents lab_solution1 As System.Windows.Forms.Label
    Friend WithEvents rtxt_instr As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents dlgfile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmbdatalist As System.Windows.Forms.ComboBox
    Friend WithEvents Processapps As System.Diagnostics.Process
    Friend WithEvents Processhelp As System.Diagnostics.Process
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents tabmain As System.Windows.Forms.TabControl
    Friend WithEvents Tabunits As System.Windows.Forms.TabPage
    Friend WithEvents pan_datafiles As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents grpdatagrid As System.Windows.Forms.GroupBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents btnDataGrid As System.Windows.Forms.Button
    Friend WithEvents numColumns As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbFileDescription As System.Windows.Forms.Label
    Friend WithEvents DataGridViewData As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents impan As System.Windows.Forms.Panel
    Friend WithEvents pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1_grpbx2 As System.Windows.Forms.Panel
    Friend WithEvents btn_chem_8 As System.Windows.Forms.Button
    Friend WithEvents lab_chem_ans_6 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_5 As System.Windows.Forms.Label
    Friend WithEvents lbinstru_1 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_4 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_13 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_7 As System.Windows.Forms.Label
    Friend WithEvents lbc5 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_3 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_21 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_2 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_17 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_1 As System.Windows.Forms.Label
    Friend WithEvents btn_chem_7 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_6 As System.Windows.Forms.Button
    Friend WithEvents lab_chem_ans_12 As System.Windows.Forms.Label
    Friend WithEvents btn_chem_5 As System.Windows.Forms.Button
    Friend WithEvents lbc4 As System.Windows.Forms.Label
    Friend WithEvents btn_chem_4 As System.Windows.Forms.Button
    Friend WithEvents lab_chem_ans_11 As System.Windows.Forms.Label
    Friend WithEvents btn_chem_3 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_2 As System.Windows.Forms.Button
    Friend WithEvents lab_chem_ans_10 As System.Windows.Forms.Label
    Friend WithEvents btn_chem_1 As System.Windows.Forms.Button
    Friend WithEvents lbc3 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_20 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_19 As System.Windows.Forms.Label
    Friend WithEvents lbc2 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_18 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_16 As System.Windows.Forms.Label
    Friend WithEvents lbc1 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_15 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_14 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_name_4 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_name_3 As System.Windows.Forms.Label
    Friend WithEvents txt_chem_1 As System.Windows.Forms.TextBox
    Friend WithEvents lab_chem_ans_9 As System.Windows.Forms.Label
    Friend WithEvents txt_chem_4 As System.Windows.Forms.TextBox
    Friend WithEvents lab_chem_ans_8 As System.Windows.Forms.Label
    Friend WithEvents txt_chem_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_chem_3 As System.Windows.Forms.TextBox
    Friend WithEvents lab_chem_name_1 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_name_2 As System.Windows.Forms.Label
    Friend WithEvents grpbox_chemical As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn_apply As System.Windows.Forms.Button
    Friend WithEvents vptemp As System.Windows.Forms.TextBox
    Friend WithEvents ptemp As System.Windows.Forms.TextBox
    Friend WithEvents cname As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_9 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_10 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_11 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_12 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_13 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_14 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_15 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_5 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_6 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_7 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_8 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_3 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_4 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_2 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_1 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_name As System.Windows.Forms.Label
    Friend WithEvents Combox_dataload As System.Windows.Forms.ComboBox
    Friend WithEvents chem_lab_16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbcc4 As System.Windows.Forms.Label
    Friend WithEvents lbcc3 As System.Windows.Forms.Label
    Friend WithEvents lbcc2 As System.Windows.Forms.Label
    Friend WithEvents lbcc1 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbinstru_2 As System.Windows.Forms.Label
    Friend WithEvents tbox_molw As System.Windows.Forms.TextBox
    Friend WithEvents lab_32 As System.Windows.Forms.Label
    Friend WithEvents lab_31 As System.Windows.Forms.Label
    Friend WithEvents lab_30 As System.Windows.Forms.Label
    Friend WithEvents lab_29 As System.Windows.Forms.Label
    Friend WithEvents lab_28 As System.Windows.Forms.Label
    Friend WithEvents lab_27 As System.Windows.Forms.Label
    Friend WithEvents Lab_26 As System.Windows.Forms.Label
    Friend WithEvents Lab_25 As System.Windows.Forms.Label
    Friend WithEvents Lab_24 As System.Windows.Forms.Label
    Friend WithEvents Lab_23 As System.Windows.Forms.Label
    Friend WithEvents Lab_22 As System.Windows.Forms.Label
    Friend WithEvents Lab_21 As System.Windows.Forms.Label
    Friend WithEvents Lab_20 As System.Windows.Forms.Label
    Friend WithEvents Lab_19 As System.Windows.Forms.Label
    Friend WithEvents Lab_18 As System.Windows.Forms.Label
    Friend WithEvents Lab_17 As System.Windows.Forms.Label
    Friend WithEvents Lab_16 As System.Windows.Forms.Label
    Friend WithEvents Lab_15 As System.Windows.Forms.Label
    Friend WithEvents Lab_14 As System.Windows.Forms.Label
    Friend WithEvents Lab_13 As System.Windows.Forms.Label
    Friend WithEvents Lab_11 As System.Windows.Forms.Label
    Friend WithEvents Lab_10 As System.Windows.Forms.Label
    Friend WithEvents Lab_8 As System.Windows.Forms.Label
    Friend WithEvents Lab_7 As System.Windows.Forms.Label
    Friend WithEvents Lab_6 As System.Windows.Forms.Label
    Friend WithEvents Lab_5 As System.Windows.Forms.Label
    Friend WithEvents Lab_4 As System.Windows.Forms.Label
    Friend WithEvents Lab_3 As System.Windows.Forms.Label
    Friend WithEvents Lab_2 As System.Windows.Forms.Label
    Friend WithEvents Lab_1 As System.Windows.Forms.Label
    Friend WithEvents btn_apply1 As System.Windows.Forms.Button
    Friend WithEvents tbox_sd As System.Windows.Forms.TextBox
    Friend WithEvents tbox_id As System.Windows.Forms.TextBox
    Friend WithEvents tbox_24 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_23 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_22 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_21 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_20 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_19 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_18 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_17 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_16 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_15 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_14 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_13 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_12 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_11 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_10 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_9 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_8 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_7 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_6 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox_5 As System.Windows.Forms.TextBox
    Friend WithEvents TBox_4 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_3 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_1 As System.Windows.Forms.TextBox
    Friend WithEvents Tabequations As System.Windows.Forms.TabPage
    Friend WithEvents pan_heat As System.Windows.Forms.Panel
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents pbStreams As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cdilution As System.Windows.Forms.GroupBox
    Friend WithEvents _stream_info_1 As System.Windows.Forms.TextBox
    Friend WithEvents redilutionf As System.Windows.Forms.GroupBox
    Friend WithEvents _stream_info_5 As System.Windows.Forms.TextBox
    Friend WithEvents Frame7 As System.Windows.Forms.GroupBox
    Friend WithEvents _stream_info_0 As System.Windows.Forms.TextBox
    Friend WithEvents dresults As System.Windows.Forms.Button
    Friend WithEvents massoutf As System.Windows.Forms.GroupBox
    Friend WithEvents _stream_info_4 As System.Windows.Forms.TextBox
    Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
    Friend WithEvents _stream_info_2 As System.Windows.Forms.TextBox
    Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
    Friend WithEvents _stream_info_3 As System.Windows.Forms.TextBox
    Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
    Friend WithEvents per_sub_2_str1 As System.Windows.Forms.TextBox
    Friend WithEvents per_sub2_str2 As System.Windows.Forms.TextBox
    Friend WithEvents per_sub2_str3 As System.Windows.Forms.TextBox
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer11 As System.Windows.Forms.SplitContainer
    Friend WithEvents Temp_change As System.Windows.Forms.TextBox
    Friend WithEvents fstreams As System.Windows.Forms.TextBox
    Friend WithEvents PBHBal1 As System.Windows.Forms.PictureBox
    Friend WithEvents pchange As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents _Text5_3 As System.Windows.Forms.TextBox
    Friend WithEvents ncomp As System.Windows.Forms.TextBox
    Friend WithEvents _Text5_4 As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents _Text5_5 As System.Windows.Forms.TextBox
    Friend WithEvents h_change As System.Windows.Forms.Button
    Friend WithEvents _Text5_6 As System.Windows.Forms.TextBox
    Friend WithEvents _Text5_2 As System.Windows.Forms.TextBox
    Friend WithEvents _Text5_7 As System.Windows.Forms.TextBox
    Friend WithEvents _Label8_0 As System.Windows.Forms.Label
    Friend WithEvents _Text5_8 As System.Windows.Forms.TextBox
    Friend WithEvents _Text5_1 As System.Windows.Forms.TextBox
    Friend WithEvents _Text5_9 As System.Windows.Forms.TextBox
    Friend WithEvents _Label7_0 As System.Windows.Forms.Label
    Friend WithEvents _Text5_10 As System.Windows.Forms.TextBox
    Friend WithEvents prod_comp As System.Windows.Forms.Button
    Friend WithEvents _Text5_11 As System.Windows.Forms.TextBox
    Friend WithEvents com_name As System.Windows.Forms.TextBox
    Friend WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents en_okay As System.Windows.Forms.Button
    Friend WithEvents pstreams As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents en_print As System.Windows.Forms.Button
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents next_comp As System.Windows.Forms.Button
    Friend WithEvents _Label2_0 As System.Windows.Forms.Label
    Friend WithEvents n_num_lab As System.Windows.Forms.Label
    Friend WithEvents _Label3_0 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents _Label10_1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents nstream As System.Windows.Forms.Label
    Friend WithEvents DataGridHeat As System.Windows.Forms.DataGridView
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents molgrid As System.Windows.Forms.DataGridView
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents unitf As System.Windows.Forms.GroupBox
    Friend WithEvents weights As System.Windows.Forms.RadioButton
    Friend WithEvents volume As System.Windows.Forms.RadioButton
    Friend WithEvents massv As System.Windows.Forms.RadioButton
    Friend WithEvents massmol As System.Windows.Forms.RadioButton
    Friend WithEvents Frammol As System.Windows.Forms.GroupBox
    Friend WithEvents compn As System.Windows.Forms.TextBox
    Friend WithEvents mol_okay As System.Windows.Forms.Button
    Friend WithEvents Command4 As System.Windows.Forms.Button
    Friend WithEvents ptable As System.Windows.Forms.Button
    Friend WithEvents mol_clear As System.Windows.Forms.Button
    Friend WithEvents comp_name As System.Windows.Forms.TextBox
    Friend WithEvents _data_1_0 As System.Windows.Forms.TextBox
    Friend WithEvents _data_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents _data_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents _data_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents _data_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents mol_print As System.Windows.Forms.Button
    Friend WithEvents mol_save As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents _data_label_0 As System.Windows.Forms.Label
    Friend WithEvents _data_label_1 As System.Windows.Forms.Label
    Friend WithEvents _data_label_2 As System.Windows.Forms.Label
    Friend WithEvents _data_label_3 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
    Friend WithEvents f_text As System.Windows.Forms.TextBox
    Friend WithEvents tops_text As System.Windows.Forms.TextBox
    Friend WithEvents Command5 As System.Windows.Forms.Button
    Friend WithEvents R_flux As System.Windows.Forms.TextBox
    Friend WithEvents bots_text As System.Windows.Forms.TextBox
    Friend WithEvents Rel_vol As System.Windows.Forms.TextBox
    Friend WithEvents rel_strip As System.Windows.Forms.TextBox
    Friend WithEvents Line40 As System.Windows.Forms.Label
    Friend WithEvents Line39 As System.Windows.Forms.Label
    Friend WithEvents Line38 As System.Windows.Forms.Label
    Friend WithEvents Line37 As System.Windows.Forms.Label
    Friend WithEvents Line36 As System.Windows.Forms.Label
    Friend WithEvents Line35 As System.Windows.Forms.Label
    Friend WithEvents Line34 As System.Windows.Forms.Label
    Friend WithEvents Line33 As System.Windows.Forms.Label
    Friend WithEvents Line32 As System.Windows.Forms.Label
    Friend WithEvents Line31 As System.Windows.Forms.Label
    Friend WithEvents Line30 As System.Windows.Forms.Label
    Friend WithEvents Line29 As System.Windows.Forms.Label
    Friend WithEvents Line28 As System.Windows.Forms.Label
    Friend WithEvents Line27 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents _Label8_2 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Rect_num As System.Windows.Forms.Label
    Friend WithEvents strip_num As System.Windows.Forms.Label
    Friend WithEvents txtsmoker As System.Windows.Forms.Label
    Friend WithEvents _Label8_1 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Frame9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Frame10 As System.Windows.Forms.GroupBox
    Friend WithEvents Option1 As System.Windows.Forms.RadioButton
    Friend WithEvents Option2 As System.Windows.Forms.RadioButton
    Friend WithEvents Option3 As System.Windows.Forms.RadioButton
    Friend WithEvents Option4 As System.Windows.Forms.RadioButton
    Friend WithEvents amol As System.Windows.Forms.TextBox
    Friend WithEvents ch1 As System.Windows.Forms.TextBox
    Friend WithEvents bmol As System.Windows.Forms.TextBox
    Friend WithEvents ch2 As System.Windows.Forms.TextBox
    Friend WithEvents cmol As System.Windows.Forms.TextBox
    Friend WithEvents ch3 As System.Windows.Forms.TextBox
    Friend WithEvents dmol As System.Windows.Forms.TextBox
    Friend WithEvents ch4 As System.Windows.Forms.TextBox
    Friend WithEvents ch1m As System.Windows.Forms.TextBox
    Friend WithEvents ch1mw As System.Windows.Forms.TextBox
    Friend WithEvents ch2m As System.Windows.Forms.TextBox
    Friend WithEvents ch2mw As System.Windows.Forms.TextBox
    Friend WithEvents ch3m As System.Windows.Forms.TextBox
    Friend WithEvents ch3mw As System.Windows.Forms.TextBox
    Friend WithEvents ch4m As System.Windows.Forms.TextBox
    Friend WithEvents ch4mw As System.Windows.Forms.TextBox
    Friend WithEvents acon As System.Windows.Forms.TextBox
    Friend WithEvents bcon As System.Windows.Forms.TextBox
    Friend WithEvents ccon As System.Windows.Forms.TextBox
    Friend WithEvents mmswap As System.Windows.Forms.CheckBox
    Friend WithEvents vch1 As System.Windows.Forms.TextBox
    Friend WithEvents vch2 As System.Windows.Forms.TextBox
    Friend WithEvents vch3 As System.Windows.Forms.TextBox
    Friend WithEvents calch As System.Windows.Forms.Button
    Friend WithEvents _Label9_5 As System.Windows.Forms.Label
    Friend WithEvents _Label9_1 As System.Windows.Forms.Label
    Friend WithEvents _Label9_2 As System.Windows.Forms.Label
    Friend WithEvents _Label9_3 As System.Windows.Forms.Label
    Friend WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents _Label3_4 As System.Windows.Forms.Label
    Friend WithEvents _Label2_1 As System.Windows.Forms.Label
    Friend WithEvents _Label3_1 As System.Windows.Forms.Label
    Friend WithEvents _Label2_2 As System.Windows.Forms.Label
    Friend WithEvents _Label3_2 As System.Windows.Forms.Label
    Friend WithEvents _Label2_3 As System.Windows.Forms.Label
    Friend WithEvents _Label3_3 As System.Windows.Forms.Label
    Friend WithEvents _Line1_2 As System.Windows.Forms.Label
    Friend WithEvents Line44 As System.Windows.Forms.Label
    Friend WithEvents Line43 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents _Label7_5 As System.Windows.Forms.Label
    Friend WithEvents _Label8_7 As System.Windows.Forms.Label
    Friend WithEvents _Label10_0 As System.Windows.Forms.Label
    Friend WithEvents _Label7_1 As System.Windows.Forms.Label
    Friend WithEvents _Label8_6 As System.Windows.Forms.Label
    Friend WithEvents _Label7_2 As System.Windows.Forms.Label
    Friend WithEvents _Label8_5 As System.Windows.Forms.Label
    Friend WithEvents _Label7_3 As System.Windows.Forms.Label
    Friend WithEvents _Label8_3 As System.Windows.Forms.Label
    Friend WithEvents _Label7_4 As System.Windows.Forms.Label
    Friend WithEvents _Label8_4 As System.Windows.Forms.Label
    Friend WithEvents _Label9_4 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Line42 As System.Windows.Forms.Label
    Friend WithEvents Line41 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents _Line1_1 As System.Windows.Forms.Label
    Friend WithEvents tabperiodic As System.Windows.Forms.TabPage
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents lbuuo As System.Windows.Forms.Label
    Friend WithEvents lbuus As System.Windows.Forms.Label
    Friend WithEvents lblv As System.Windows.Forms.Label
    Friend WithEvents lbuup As System.Windows.Forms.Label
    Friend WithEvents lbfl As System.Windows.Forms.Label
    Friend WithEvents lbuut As System.Windows.Forms.Label
    Friend WithEvents lbw As System.Windows.Forms.Label
    Friend WithEvents lbsb As System.Windows.Forms.Label
    Friend WithEvents lbpsi As System.Windows.Forms.Label
    Friend WithEvents uub As System.Windows.Forms.Label
    Friend WithEvents unn As System.Windows.Forms.Label
    Friend WithEvents uun As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Line15 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Line13 As System.Windows.Forms.Label
    Friend WithEvents Line12 As System.Windows.Forms.Label
    Friend WithEvents Line11 As System.Windows.Forms.Label
    Friend WithEvents Line10 As System.Windows.Forms.Label
    Friend WithEvents Line9 As System.Windows.Forms.Label
    Friend WithEvents Line8 As System.Windows.Forms.Label
    Friend WithEvents Line7 As System.Windows.Forms.Label
    Friend WithEvents Line6 As System.Windows.Forms.Label
    Friend WithEvents Line5 As System.Windows.Forms.Label
    Friend WithEvents Line4 As System.Windows.Forms.Label
    Friend WithEvents Line3 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents _Label121_13 As System.Windows.Forms.Label
    Friend WithEvents _Label121_12 As System.Windows.Forms.Label
    Friend WithEvents _Label121_11 As System.Windows.Forms.Label
    Friend WithEvents _Label121_10 As System.Windows.Forms.Label
    Friend WithEvents _Label121_9 As System.Windows.Forms.Label
    Friend WithEvents _Label121_8 As System.Windows.Forms.Label
    Friend WithEvents _Label121_7 As System.Windows.Forms.Label
    Friend WithEvents _Label121_6 As System.Windows.Forms.Label
    Friend WithEvents _Label121_5 As System.Windows.Forms.Label
    Friend WithEvents _Label121_4 As System.Windows.Forms.Label
    Friend WithEvents _Label121_3 As System.Windows.Forms.Label
    Friend WithEvents _Label121_2 As System.Windows.Forms.Label
    Friend WithEvents _Label121_1 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents _Label121_0 As System.Windows.Forms.Label
    Friend WithEvents he As System.Windows.Forms.Label
    Friend WithEvents H As System.Windows.Forms.Label
    Friend WithEvents lr As System.Windows.Forms.Label
    Friend WithEvents lu As System.Windows.Forms.Label
    Friend WithEvents no As System.Windows.Forms.Label
    Friend WithEvents md As System.Windows.Forms.Label
    Friend WithEvents yb As System.Windows.Forms.Label
    Friend WithEvents tm As System.Windows.Forms.Label
    Friend WithEvents ac As System.Windows.Forms.Label
    Friend WithEvents fm As System.Windows.Forms.Label
    Friend WithEvents es1 As System.Windows.Forms.Label
    Friend WithEvents er As System.Windows.Forms.Label
    Friend WithEvents ho As System.Windows.Forms.Label
    Friend WithEvents cf As System.Windows.Forms.Label
    Friend WithEvents bk As System.Windows.Forms.Label
    Friend WithEvents dy As System.Windows.Forms.Label
    Friend WithEvents tb As System.Windows.Forms.Label
    Friend WithEvents cm As System.Windows.Forms.Label
    Friend WithEvents am As System.Windows.Forms.Label
    Friend WithEvents gd As System.Windows.Forms.Label
    Friend WithEvents eu As System.Windows.Forms.Label
    Friend WithEvents pu As System.Windows.Forms.Label
    Friend WithEvents np As System.Windows.Forms.Label
    Friend WithEvents sm As System.Windows.Forms.Label
    Friend WithEvents pm As System.Windows.Forms.Label
    Friend WithEvents u As System.Windows.Forms.Label
    Friend WithEvents pa As System.Windows.Forms.Label
    Friend WithEvents Nd As System.Windows.Forms.Label
    Friend WithEvents pr As System.Windows.Forms.Label
    Friend WithEvents th As System.Windows.Forms.Label
    Friend WithEvents ce As System.Windows.Forms.Label
    Friend WithEvents la As System.Windows.Forms.Label
    Friend WithEvents rn As System.Windows.Forms.Label
    Friend WithEvents at As System.Windows.Forms.Label
    Friend WithEvents xe As System.Windows.Forms.Label
    Friend WithEvents l As System.Windows.Forms.Label
    Friend WithEvents kr As System.Windows.Forms.Label
    Friend WithEvents br As System.Windows.Forms.Label
    Friend WithEvents ar As System.Windows.Forms.Label
    Friend WithEvents cl As System.Windows.Forms.Label
    Friend WithEvents ne As System.Windows.Forms.Label
    Friend WithEvents f As System.Windows.Forms.Label
    Friend WithEvents po As System.Windows.Forms.Label
    Friend WithEvents bi As System.Windows.Forms.Label
    Friend WithEvents te As System.Windows.Forms.Label
    Friend WithEvents se As System.Windows.Forms.Label
    Friend WithEvents as_Renamed As System.Windows.Forms.Label
    Friend WithEvents lbs As System.Windows.Forms.Label
    Friend WithEvents p As System.Windows.Forms.Label
    Friend WithEvents o As System.Windows.Forms.Label
    Friend WithEvents n As System.Windows.Forms.Label
    Friend WithEvents pb As System.Windows.Forms.Label
    Friend WithEvents sn As System.Windows.Forms.Label
    Friend WithEvents tI As System.Windows.Forms.Label
    Friend WithEvents ge As System.Windows.Forms.Label
    Friend WithEvents In_Renamed As System.Windows.Forms.Label
    Friend WithEvents ga As System.Windows.Forms.Label
    Friend WithEvents c As System.Windows.Forms.Label
    Friend WithEvents aI As System.Windows.Forms.Label
    Friend WithEvents fr As System.Windows.Forms.Label
    Friend WithEvents une As System.Windows.Forms.Label
    Friend WithEvents uno As System.Windows.Forms.Label
    Friend WithEvents hg As System.Windows.Forms.Label
    Friend WithEvents au As System.Windows.Forms.Label
    Friend WithEvents cd As System.Windows.Forms.Label
    Friend WithEvents ag As System.Windows.Forms.Label
    Friend WithEvents zn As System.Windows.Forms.Label
    Friend WithEvents cu As System.Windows.Forms.Label
    Friend WithEvents uns As System.Windows.Forms.Label
    Friend WithEvents unh As System.Windows.Forms.Label
    Friend WithEvents pt As System.Windows.Forms.Label
    Friend WithEvents ir As System.Windows.Forms.Label
    Friend WithEvents pd As System.Windows.Forms.Label
    Friend WithEvents rh As System.Windows.Forms.Label
    Friend WithEvents ni As System.Windows.Forms.Label
    Friend WithEvents co As System.Windows.Forms.Label
    Friend WithEvents unp As System.Windows.Forms.Label
    Friend WithEvents os As System.Windows.Forms.Label
    Friend WithEvents re As System.Windows.Forms.Label
    Friend WithEvents ru As System.Windows.Forms.Label
    Friend WithEvents tc As System.Windows.Forms.Label
    Friend WithEvents fe As System.Windows.Forms.Label
    Friend WithEvents mn As System.Windows.Forms.Label
    Friend WithEvents ta As System.Windows.Forms.Label
    Friend WithEvents mo As System.Windows.Forms.Label
    Friend WithEvents nb As System.Windows.Forms.Label
    Friend WithEvents cr As System.Windows.Forms.Label
    Friend WithEvents v As System.Windows.Forms.Label
    Friend WithEvents unq As System.Windows.Forms.Label
    Friend WithEvents act As System.Windows.Forms.Label
    Friend WithEvents hf As System.Windows.Forms.Label
    Friend WithEvents lan As System.Windows.Forms.Label
    Friend WithEvents zr As System.Windows.Forms.Label
    Friend WithEvents y As System.Windows.Forms.Label
    Friend WithEvents ti1 As System.Windows.Forms.Label
    Friend WithEvents sc As System.Windows.Forms.Label
    Friend WithEvents ra As System.Windows.Forms.Label
    Friend WithEvents lbb As System.Windows.Forms.Label
    Friend WithEvents ba As System.Windows.Forms.Label
    Friend WithEvents cs As System.Windows.Forms.Label
    Friend WithEvents sr As System.Windows.Forms.Label
    Friend WithEvents rb As System.Windows.Forms.Label
    Friend WithEvents ca As System.Windows.Forms.Label
    Friend WithEvents lbk As System.Windows.Forms.Label
    Friend WithEvents mg As System.Windows.Forms.Label
    Friend WithEvents na As System.Windows.Forms.Label
    Friend WithEvents be As System.Windows.Forms.Label
    Friend WithEvents li As System.Windows.Forms.Label
    Friend WithEvents tabmediaweb As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabmedia As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents mnuaudiovideoopts As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripbtnopen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripbtnexplorer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnswitch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnimportcdrom As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripmnusettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnadditem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnrefreshview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnremoveitem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnAddtoPlayNow As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripbtnclearmusiclist As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripbtnsearchdrives As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnmusiclistmenu As System.Windows.Forms.ToolStripButton
    Friend WithEvents menupbar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents treenetwork As System.Windows.Forms.TreeView
    Friend WithEvents mnudiskfolder As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents WindowsExploreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddFilesToPlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripadditem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddSubItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripremoveitem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemswwebmedia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaunchInWebrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstmusicplay As System.Windows.Forms.ListView
    Friend WithEvents colfileName As System.Windows.Forms.ColumnHeader
    Friend WithEvents collength As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLocation As System.Windows.Forms.ColumnHeader
    Friend WithEvents coltype As System.Windows.Forms.ColumnHeader
    Friend WithEvents colsize As System.Windows.Forms.ColumnHeader
    Friend WithEvents colalbum As System.Windows.Forms.ColumnHeader
    Friend WithEvents colrate As System.Windows.Forms.ColumnHeader
    Friend WithEvents coldateacc As System.Windows.Forms.ColumnHeader
    Friend WithEvents coldatemod As System.Windows.Forms.ColumnHeader
    Friend WithEvents colrating As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuplaylistview As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlaySelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromPlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromMusicListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YesClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents statsStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents webbrowsercontmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenInNewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToFavsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuprintdialog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnucopyweb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnupasteweb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnucutweb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnupagecache As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUseCachePage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegainPageAgain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegainIfExpired As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSourceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panvidcontrols As System.Windows.Forms.Panel
    Friend WithEvents toolstripav As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripavstop As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavplay As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripPB1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripavrr As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavr As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavf As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavff As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavrandom As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavcplay As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStriparwind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavmute As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripavopts As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripPBvolume As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripstatuslb As System.Windows.Forms.ToolStripLabel
    Friend WithEvents labtracktotaltime As System.Windows.Forms.Label
    Friend WithEvents balupdown As System.Windows.Forms.NumericUpDown
    Friend WithEvents labtimeprogress As System.Windows.Forms.Label
    Friend WithEvents labtrack As System.Windows.Forms.Label
    Friend WithEvents Lbbalance As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents mnumediaplayer As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PlayToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pcontrolsStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nextStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents prevStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cplayStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rwindStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents randStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents frevStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents forwStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMnuItemswitchwebmedia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabrip As System.Windows.Forms.TabPage
    Friend WithEvents ToolStriprip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabellbdrive As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripcmdcdrom As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripBtngetfiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnselectallfiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnclearallselected As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnclearlistfiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnripfiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripBtnstopripping As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbstatusrip As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lboverallprog As System.Windows.Forms.Label
    Friend WithEvents txtripprogress As System.Windows.Forms.Label
    Friend WithEvents chkvbr As System.Windows.Forms.CheckBox
    Friend WithEvents tbquality As System.Windows.Forms.TrackBar
    Friend WithEvents tbbitrate As System.Windows.Forms.TrackBar
    Friend WithEvents gpbxencoder As System.Windows.Forms.GroupBox
    Friend WithEvents radoptmed As System.Windows.Forms.RadioButton
    Friend WithEvents radoptwav As System.Windows.Forms.RadioButton
    Friend WithEvents radoptlame As System.Windows.Forms.RadioButton
    Friend WithEvents treedrives As System.Windows.Forms.TreeView
    Friend WithEvents txtQuality As System.Windows.Forms.Label
    Friend WithEvents cmdqualityrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmdbitrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents cmdmusformat As System.Windows.Forms.ComboBox
    Friend WithEvents cmdcodec As System.Windows.Forms.ComboBox
    Friend WithEvents cmdencoder As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents pbtrackrip As System.Windows.Forms.ProgressBar
    Friend WithEvents lbrip1 As System.Windows.Forms.Label
    Friend WithEvents lbpro1 As System.Windows.Forms.Label
    Friend WithEvents lbrip011 As System.Windows.Forms.Label
    Friend WithEvents progriping As System.Windows.Forms.ProgressBar
    Friend WithEvents btnselfolder As System.Windows.Forms.Button
    Friend WithEvents txtsavelocation As System.Windows.Forms.TextBox
    Friend WithEvents labriplocation As System.Windows.Forms.Label
    Friend WithEvents vwriptrackslist As System.Windows.Forms.ListView
    Friend WithEvents colchkrip As System.Windows.Forms.ColumnHeader
    Friend WithEvents coltrackname As System.Windows.Forms.ColumnHeader
    Friend WithEvents coltpye As System.Windows.Forms.ColumnHeader
    Friend WithEvents colfext As System.Windows.Forms.ColumnHeader
    Friend WithEvents coltag As System.Windows.Forms.ColumnHeader
    Friend WithEvents colgood As System.Windows.Forms.ColumnHeader
    Friend WithEvents colstyle As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabburn As System.Windows.Forms.TabPage
    Friend WithEvents lbdiscspacewarning As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents treeburn As System.Windows.Forms.TreeView
    Friend WithEvents ContextMenuStripburn As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MoveToBurnViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilesizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbfilesize As System.Windows.Forms.Label
    Friend WithEvents ToolStripburn As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStriplbDrive As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripcmdburncd As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnejectcd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnfileexplorer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnselectallfilestburn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnremovefiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnclearfilelist As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbfilesizes As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripBtnchkfilesize As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripbtnburnselectedburn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripBtnstopburn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnerasecd As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbstatusburn As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripbtnrefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents lstvwburn As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpcdtypeburn As System.Windows.Forms.GroupBox
    Friend WithEvents radaudio As System.Windows.Forms.RadioButton
    Friend WithEvents raddata As System.Windows.Forms.RadioButton
    Friend WithEvents txtcdvolume As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBarfilespercentage As System.Windows.Forms.ProgressBar
    Friend WithEvents lbcdromname As System.Windows.Forms.Label
    Friend WithEvents lbfilesburnpercentage As System.Windows.Forms.Label
    Friend WithEvents lbtotalspace As System.Windows.Forms.Label
    Friend WithEvents lbfreespace As System.Windows.Forms.Label
    Friend WithEvents progburnbar As System.Windows.Forms.ProgressBar
    Friend WithEvents lbsizeblank As System.Windows.Forms.Label
    Friend WithEvents lbspacerqd As System.Windows.Forms.Label
    Friend WithEvents lbdrivetime As System.Windows.Forms.Label
    Friend WithEvents TabWebPage As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents Treewebview As System.Windows.Forms.TreeView
    Friend WithEvents webcontmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemopenctab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpenNewtab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddCurrentWebPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateNewMainEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddSubNodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemiefavs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemWritetoiefavs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents tabprosim As System.Windows.Forms.TabPage
    Friend WithEvents Splitprosim As System.Windows.Forms.SplitContainer
    Friend WithEvents grddata As System.Windows.Forms.DataGridView
    Friend WithEvents colitemname As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colitemnumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coliteminput As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colItemInput1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colitemoutput1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colitemoutput2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colvesselvolume As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colvesselperoverfill As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltxtmanualvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmanual As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colopenpercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltime As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents coltimetxt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltxttimeopenper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents collevel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents coltanknumber As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colvessflowoutpercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colcrtlvalve As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colcrtlvalveno As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colproport As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colhlevel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents collowlevel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colhighpercentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colouthighpercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Collowpercentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coloutlowpercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colflowin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colflowin1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colflowout As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colflowout1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltotvolume As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colpervolume As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbcurrenttime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbendtime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ldstarttime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txttyping As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1savedesign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2OpenDesign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1NewDesign As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnstartgo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1stop As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnsettingsgo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents LineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SquareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CircleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextFontColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItemprosim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashDotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashDotDotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SolidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartCapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundAnchorSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowAnchorSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndCapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundAnchorENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowAnchorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStriplinewidthprosim As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1processtime As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton2cleareverything As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1print As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1printpreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnclearprosimselbox As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabchemdesigner As System.Windows.Forms.TabPage
    Friend WithEvents txchemtyping As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2chemnew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3chemopen As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DeleteToolStripMenuItems1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearScreenToolStripMenuItems1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectToolToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton3cheminsert As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents StructuresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompoundsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymbolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTextToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrawToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SquareToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CircleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourToolStripMenuItemchem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39linestyle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39Patternchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39dashchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39dashdotchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39dashdotdotchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39dotchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39solidchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39startcapchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundAnchorStartchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowAnchorStartchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nonechem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39endcapchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundAnchorEndchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowAnchorEndchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents noneendchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39withchem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents widthlinechem As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Printchemdes As System.Windows.Forms.ToolStripButton
    Friend WithEvents Printpreviewchemdes As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnclearselectionchem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPgraphs As System.Windows.Forms.TabPage
    Friend WithEvents PChart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ToolStrip3graphs As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3savegraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2opengraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2copygraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2pastegraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton3toolsgraph As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeriesdataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2printgraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1graphprintpreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2Settingsgraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2graphprintpage As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2newgraph As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tabnutrition As System.Windows.Forms.TabPage
    Friend WithEvents btn_copy_clipb As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_clear As System.Windows.Forms.Button
    Friend WithEvents btnsearch As System.Windows.Forms.Button
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents Listdata As System.Windows.Forms.ListBox
    Friend WithEvents cmdfilterby As System.Windows.Forms.ComboBox
    Friend WithEvents lstitems As System.Windows.Forms.ListBox
    Friend WithEvents cmddatafile As System.Windows.Forms.ComboBox
    Friend WithEvents Tabenumbers As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents btn_clear_enums As System.Windows.Forms.Button
    Friend WithEvents btn_search_enums As System.Windows.Forms.Button
    Friend WithEvents txtsearch_enums As System.Windows.Forms.TextBox
    Friend WithEvents lstenums_data As System.Windows.Forms.ListBox
    Friend WithEvents cmb_enumbers_grps As System.Windows.Forms.ComboBox
    Friend WithEvents lstenums As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents SplitContainermain As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainertreeviewinstru As System.Windows.Forms.SplitContainer
    Friend WithEvents timburning As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymbolsUsedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AndroidToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AndroidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleAppStoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChemMathsDroidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsConvertToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EngineerToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HealthMaintainToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NutritionHealthToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LottoRandomNumberToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChemDataToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmazonAppStoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChemMathsDroidToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EngineerToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HealthMaintainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NutritionHealthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LottoRandomNumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChemDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemandroid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AndroidAppsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdmlists As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents webmenugoforward As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuwebsearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents menuwebgo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuwebrefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuhome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuwebstop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LbsurcitystatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuencrptstatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents timeripping As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents timermenu As System.Windows.Forms.Timer
    Friend WithEvents timmusic As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ContMStripmusiclist As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Tprosim As System.Windows.Forms.Timer
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
End Class
