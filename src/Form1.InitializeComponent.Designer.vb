Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.Status = New System.Windows.Forms.ToolStripStatusLabel
        Me.Button8 = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.GMlist = New System.Windows.Forms.ListBox
        Me.GMitem = New System.Windows.Forms.ComboBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ButtonL = New System.Windows.Forms.Button
        Me.ButtonK = New System.Windows.Forms.Button
        Me.ButtonJ = New System.Windows.Forms.Button
        Me.ButtonI = New System.Windows.Forms.Button
        Me.ButtonH = New System.Windows.Forms.Button
        Me.ButtonG = New System.Windows.Forms.Button
        Me.ButtonF = New System.Windows.Forms.Button
        Me.ButtonE = New System.Windows.Forms.Button
        Me.ButtonD = New System.Windows.Forms.Button
        Me.ButtonC = New System.Windows.Forms.Button
        Me.ButtonB = New System.Windows.Forms.Button
        Me.ButtonA = New System.Windows.Forms.Button
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.CHtotal = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.L5 = New System.Windows.Forms.TextBox
        Me.L4 = New System.Windows.Forms.TextBox
        Me.L3 = New System.Windows.Forms.TextBox
        Me.L2 = New System.Windows.Forms.TextBox
        Me.L1 = New System.Windows.Forms.TextBox
        Me.ComboBoxL = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.K5 = New System.Windows.Forms.TextBox
        Me.K4 = New System.Windows.Forms.TextBox
        Me.K3 = New System.Windows.Forms.TextBox
        Me.K2 = New System.Windows.Forms.TextBox
        Me.K1 = New System.Windows.Forms.TextBox
        Me.ComboBoxK = New System.Windows.Forms.ComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.J5 = New System.Windows.Forms.TextBox
        Me.J4 = New System.Windows.Forms.TextBox
        Me.J3 = New System.Windows.Forms.TextBox
        Me.J2 = New System.Windows.Forms.TextBox
        Me.J1 = New System.Windows.Forms.TextBox
        Me.ComboBoxJ = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.I5 = New System.Windows.Forms.TextBox
        Me.I4 = New System.Windows.Forms.TextBox
        Me.I3 = New System.Windows.Forms.TextBox
        Me.I2 = New System.Windows.Forms.TextBox
        Me.I1 = New System.Windows.Forms.TextBox
        Me.ComboBoxI = New System.Windows.Forms.ComboBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.H5 = New System.Windows.Forms.TextBox
        Me.H4 = New System.Windows.Forms.TextBox
        Me.H3 = New System.Windows.Forms.TextBox
        Me.H2 = New System.Windows.Forms.TextBox
        Me.H1 = New System.Windows.Forms.TextBox
        Me.ComboBoxH = New System.Windows.Forms.ComboBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.G5 = New System.Windows.Forms.TextBox
        Me.G4 = New System.Windows.Forms.TextBox
        Me.G3 = New System.Windows.Forms.TextBox
        Me.G2 = New System.Windows.Forms.TextBox
        Me.G1 = New System.Windows.Forms.TextBox
        Me.ComboBoxG = New System.Windows.Forms.ComboBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.F5 = New System.Windows.Forms.TextBox
        Me.F4 = New System.Windows.Forms.TextBox
        Me.F3 = New System.Windows.Forms.TextBox
        Me.F2 = New System.Windows.Forms.TextBox
        Me.F1 = New System.Windows.Forms.TextBox
        Me.ComboBoxF = New System.Windows.Forms.ComboBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.E5 = New System.Windows.Forms.TextBox
        Me.E4 = New System.Windows.Forms.TextBox
        Me.E3 = New System.Windows.Forms.TextBox
        Me.E2 = New System.Windows.Forms.TextBox
        Me.E1 = New System.Windows.Forms.TextBox
        Me.ComboBoxE = New System.Windows.Forms.ComboBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.D5 = New System.Windows.Forms.TextBox
        Me.D4 = New System.Windows.Forms.TextBox
        Me.D3 = New System.Windows.Forms.TextBox
        Me.D2 = New System.Windows.Forms.TextBox
        Me.D1 = New System.Windows.Forms.TextBox
        Me.ComboBoxD = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.C5 = New System.Windows.Forms.TextBox
        Me.C4 = New System.Windows.Forms.TextBox
        Me.C3 = New System.Windows.Forms.TextBox
        Me.C2 = New System.Windows.Forms.TextBox
        Me.C1 = New System.Windows.Forms.TextBox
        Me.ComboBoxC = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.B5 = New System.Windows.Forms.TextBox
        Me.B4 = New System.Windows.Forms.TextBox
        Me.B3 = New System.Windows.Forms.TextBox
        Me.B2 = New System.Windows.Forms.TextBox
        Me.B1 = New System.Windows.Forms.TextBox
        Me.ComboBoxB = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.A5 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.A4 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.A3 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.A2 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.A1 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ComboBoxA = New System.Windows.Forms.ComboBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.LSQ2 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.LS4thCrystalCostTXT = New System.Windows.Forms.Label
        Me.LS4thCrystalCost = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.LS3rdCrystalCostTXT = New System.Windows.Forms.Label
        Me.LS3rdCrystalCost = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.LSsoulcrystals = New System.Windows.Forms.ComboBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.LSQ1 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.LS2ndCrystalCostTXT = New System.Windows.Forms.Label
        Me.LS2ndCrystalCost = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.LS1stCrystalCostTXT = New System.Windows.Forms.Label
        Me.LS1stCrystalCost = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.LSweaponANDarmour = New System.Windows.Forms.ComboBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.AAEtotal = New System.Windows.Forms.TextBox
        Me.AAEButton = New System.Windows.Forms.Button
        Me.AAEred = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.AAEgreen = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.AAEblue = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.BMexchangeresult = New System.Windows.Forms.ListBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.BMitemexchange = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.BMtotalcost = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.BMtotalaaneeded = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.BMquantity = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.BMaacost = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.PHOring = New System.Windows.Forms.PictureBox
        Me.PHOear = New System.Windows.Forms.PictureBox
        Me.PHOneck = New System.Windows.Forms.PictureBox
        Me.MAJring = New System.Windows.Forms.PictureBox
        Me.MAJear = New System.Windows.Forms.PictureBox
        Me.MAJneck = New System.Windows.Forms.PictureBox
        Me.TATring = New System.Windows.Forms.PictureBox
        Me.TATear = New System.Windows.Forms.PictureBox
        Me.TATneck = New System.Windows.Forms.PictureBox
        Me.TALboots = New System.Windows.Forms.PictureBox
        Me.TALgloves = New System.Windows.Forms.PictureBox
        Me.TALhelm = New System.Windows.Forms.PictureBox
        Me.TALstockings = New System.Windows.Forms.PictureBox
        Me.TALtunic = New System.Windows.Forms.PictureBox
        Me.TALleather = New System.Windows.Forms.PictureBox
        Me.TALarmour = New System.Windows.Forms.PictureBox
        Me.DCboots = New System.Windows.Forms.PictureBox
        Me.DCgloves = New System.Windows.Forms.PictureBox
        Me.DChelm = New System.Windows.Forms.PictureBox
        Me.DCshield = New System.Windows.Forms.PictureBox
        Me.DCrobe = New System.Windows.Forms.PictureBox
        Me.DCleggings = New System.Windows.Forms.PictureBox
        Me.DCleather = New System.Windows.Forms.PictureBox
        Me.DCgaiters = New System.Windows.Forms.PictureBox
        Me.DCbreast = New System.Windows.Forms.PictureBox
        Me.NMboots = New System.Windows.Forms.PictureBox
        Me.NMgloves = New System.Windows.Forms.PictureBox
        Me.NMhelm = New System.Windows.Forms.PictureBox
        Me.NMshield = New System.Windows.Forms.PictureBox
        Me.NMrobe = New System.Windows.Forms.PictureBox
        Me.NMleather = New System.Windows.Forms.PictureBox
        Me.NMarmour = New System.Windows.Forms.PictureBox
        Me.MAJarmour = New System.Windows.Forms.PictureBox
        Me.MAJboots = New System.Windows.Forms.PictureBox
        Me.MAJgloves = New System.Windows.Forms.PictureBox
        Me.MAJhelm = New System.Windows.Forms.PictureBox
        Me.MAJrobe = New System.Windows.Forms.PictureBox
        Me.MAJleather = New System.Windows.Forms.PictureBox
        Me.AMJarmour = New System.Windows.Forms.PictureBox
        Me.ARCANAboots = New System.Windows.Forms.PictureBox
        Me.ARCANAgloves = New System.Windows.Forms.PictureBox
        Me.ARCANAhelm = New System.Windows.Forms.PictureBox
        Me.ARCANArobe = New System.Windows.Forms.PictureBox
        Me.DRACboots = New System.Windows.Forms.PictureBox
        Me.DRACgloves = New System.Windows.Forms.PictureBox
        Me.DRAChelm = New System.Windows.Forms.PictureBox
        Me.DRACleather = New System.Windows.Forms.PictureBox
        Me.ICshield = New System.Windows.Forms.PictureBox
        Me.ICboots = New System.Windows.Forms.PictureBox
        Me.ICgloves = New System.Windows.Forms.PictureBox
        Me.IChelm = New System.Windows.Forms.PictureBox
        Me.ICgaiters = New System.Windows.Forms.PictureBox
        Me.ICbreast = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.BMitem = New System.Windows.Forms.ComboBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button6 = New System.Windows.Forms.Button
        Me.MMcalculate = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.MMtotalprofit = New System.Windows.Forms.TextBox
        Me.MMsell = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.MMprofitperitem = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.MMsalesprice = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.MMtotalcost = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.MMcosteach = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.MMtotalaacost = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.MMtotalaaquantity = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.MMtotalscrollcost = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.MMtotalscrollquantity = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.MMquantity = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.MMhighdye = New System.Windows.Forms.PictureBox
        Me.MMlowdye = New System.Windows.Forms.PictureBox
        Me.MMbrez = New System.Windows.Forms.PictureBox
        Me.MMbsoe = New System.Windows.Forms.PictureBox
        Me.MMcrystalS = New System.Windows.Forms.PictureBox
        Me.MMcrystalA = New System.Windows.Forms.PictureBox
        Me.MMgemstoneS = New System.Windows.Forms.PictureBox
        Me.MMgemstoneA = New System.Windows.Forms.PictureBox
        Me.MMeaa = New System.Windows.Forms.PictureBox
        Me.MMewb = New System.Windows.Forms.PictureBox
        Me.MMewc = New System.Windows.Forms.PictureBox
        Me.MMewd = New System.Windows.Forms.PictureBox
        Me.MMeab = New System.Windows.Forms.PictureBox
        Me.MMeac = New System.Windows.Forms.PictureBox
        Me.MMead = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.MMaacost = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.MMscrollcost = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.MMitem = New System.Windows.Forms.ComboBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.SCtotalprofit = New System.Windows.Forms.TextBox
        Me.SCsell = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.SCprofitpershot = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.SCsalesprice = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.SCcalculate = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.SCtotalcreated = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.SCtotalcost = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SCcostpershot = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SCtotalcrystalsneeded = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SCtotaloreneeded = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.SCSBSPS = New System.Windows.Forms.PictureBox
        Me.SCABSPS = New System.Windows.Forms.PictureBox
        Me.SCBBSPS = New System.Windows.Forms.PictureBox
        Me.SCCBSPS = New System.Windows.Forms.PictureBox
        Me.SCDBSPS = New System.Windows.Forms.PictureBox
        Me.SCSSPS = New System.Windows.Forms.PictureBox
        Me.SCASPS = New System.Windows.Forms.PictureBox
        Me.SCBSPS = New System.Windows.Forms.PictureBox
        Me.SCCSPS = New System.Windows.Forms.PictureBox
        Me.SCDSPS = New System.Windows.Forms.PictureBox
        Me.SCSSS = New System.Windows.Forms.PictureBox
        Me.SCASS = New System.Windows.Forms.PictureBox
        Me.SCBSS = New System.Windows.Forms.PictureBox
        Me.SCCSS = New System.Windows.Forms.PictureBox
        Me.SCDSS = New System.Windows.Forms.PictureBox
        Me.SCchange = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SCmultiplyer = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SCcraftcost = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SCcrystalcost = New System.Windows.Forms.TextBox
        Me.SCorecost = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.SCtype = New System.Windows.Forms.ComboBox
        Me.SCgrade = New System.Windows.Forms.ComboBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PHOring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PHOear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PHOneck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJneck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TATring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TATear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TATneck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TALboots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TALgloves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TALhelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TALstockings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TALtunic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TALleather, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TALarmour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCboots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCgloves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DChelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCshield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCrobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCleggings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCleather, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCgaiters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCbreast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NMboots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NMgloves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NMhelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NMshield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NMrobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NMleather, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NMarmour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJarmour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJboots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJgloves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJhelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJrobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAJleather, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMJarmour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCANAboots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCANAgloves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCANAhelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCANArobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DRACboots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DRACgloves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DRAChelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DRACleather, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICshield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICboots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICgloves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IChelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICgaiters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICbreast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.MMhighdye, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMlowdye, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMbrez, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMbsoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMcrystalS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMcrystalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMgemstoneS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMgemstoneA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMeaa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMewb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMewc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMewd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMeab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMeac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.SCSBSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCABSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCBBSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCBSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCDBSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCSSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCASPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCBSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCDSPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCSSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCASS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCBSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCDSS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(441, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Enabled = False
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem.Text = "&Clear"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Enabled = False
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Status})
        Me.StatusStrip.Location = New System.Drawing.Point(12, 620)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(60, 22)
        Me.StatusStrip.TabIndex = 2
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'Status
        '
        Me.Status.Margin = New System.Windows.Forms.Padding(0, 5, 0, 2)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(43, 15)
        Me.Status.Text = "Ready"
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(354, 620)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Close"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.TextBox27)
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(409, 552)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Craft Helper"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label93)
        Me.GroupBox16.Controls.Add(Me.GMlist)
        Me.GroupBox16.Controls.Add(Me.GMitem)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 438)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(395, 100)
        Me.GroupBox16.TabIndex = 16
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Greater Materials"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(176, 41)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(43, 24)
        Me.Label93.TabIndex = 16
        Me.Label93.Text = ">>>"
        '
        'GMlist
        '
        Me.GMlist.FormattingEnabled = True
        Me.GMlist.Location = New System.Drawing.Point(227, 20)
        Me.GMlist.Name = "GMlist"
        Me.GMlist.Size = New System.Drawing.Size(155, 69)
        Me.GMlist.TabIndex = 15
        '
        'GMitem
        '
        Me.GMitem.FormattingEnabled = True
        Me.GMitem.Items.AddRange(New Object() {"Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.GMitem.Location = New System.Drawing.Point(9, 43)
        Me.GMitem.Name = "GMitem"
        Me.GMitem.Size = New System.Drawing.Size(156, 21)
        Me.GMitem.TabIndex = 14
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ButtonL)
        Me.GroupBox10.Controls.Add(Me.ButtonK)
        Me.GroupBox10.Controls.Add(Me.ButtonJ)
        Me.GroupBox10.Controls.Add(Me.ButtonI)
        Me.GroupBox10.Controls.Add(Me.ButtonH)
        Me.GroupBox10.Controls.Add(Me.ButtonG)
        Me.GroupBox10.Controls.Add(Me.ButtonF)
        Me.GroupBox10.Controls.Add(Me.ButtonE)
        Me.GroupBox10.Controls.Add(Me.ButtonD)
        Me.GroupBox10.Controls.Add(Me.ButtonC)
        Me.GroupBox10.Controls.Add(Me.ButtonB)
        Me.GroupBox10.Controls.Add(Me.ButtonA)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.CHtotal)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.L5)
        Me.GroupBox10.Controls.Add(Me.L4)
        Me.GroupBox10.Controls.Add(Me.L3)
        Me.GroupBox10.Controls.Add(Me.L2)
        Me.GroupBox10.Controls.Add(Me.L1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxL)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.K5)
        Me.GroupBox10.Controls.Add(Me.K4)
        Me.GroupBox10.Controls.Add(Me.K3)
        Me.GroupBox10.Controls.Add(Me.K2)
        Me.GroupBox10.Controls.Add(Me.K1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxK)
        Me.GroupBox10.Controls.Add(Me.Label79)
        Me.GroupBox10.Controls.Add(Me.J5)
        Me.GroupBox10.Controls.Add(Me.J4)
        Me.GroupBox10.Controls.Add(Me.J3)
        Me.GroupBox10.Controls.Add(Me.J2)
        Me.GroupBox10.Controls.Add(Me.J1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxJ)
        Me.GroupBox10.Controls.Add(Me.Label78)
        Me.GroupBox10.Controls.Add(Me.I5)
        Me.GroupBox10.Controls.Add(Me.I4)
        Me.GroupBox10.Controls.Add(Me.I3)
        Me.GroupBox10.Controls.Add(Me.I2)
        Me.GroupBox10.Controls.Add(Me.I1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxI)
        Me.GroupBox10.Controls.Add(Me.Label77)
        Me.GroupBox10.Controls.Add(Me.H5)
        Me.GroupBox10.Controls.Add(Me.H4)
        Me.GroupBox10.Controls.Add(Me.H3)
        Me.GroupBox10.Controls.Add(Me.H2)
        Me.GroupBox10.Controls.Add(Me.H1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxH)
        Me.GroupBox10.Controls.Add(Me.Label76)
        Me.GroupBox10.Controls.Add(Me.G5)
        Me.GroupBox10.Controls.Add(Me.G4)
        Me.GroupBox10.Controls.Add(Me.G3)
        Me.GroupBox10.Controls.Add(Me.G2)
        Me.GroupBox10.Controls.Add(Me.G1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxG)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.F5)
        Me.GroupBox10.Controls.Add(Me.F4)
        Me.GroupBox10.Controls.Add(Me.F3)
        Me.GroupBox10.Controls.Add(Me.F2)
        Me.GroupBox10.Controls.Add(Me.F1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxF)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.E5)
        Me.GroupBox10.Controls.Add(Me.E4)
        Me.GroupBox10.Controls.Add(Me.E3)
        Me.GroupBox10.Controls.Add(Me.E2)
        Me.GroupBox10.Controls.Add(Me.E1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxE)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.D5)
        Me.GroupBox10.Controls.Add(Me.D4)
        Me.GroupBox10.Controls.Add(Me.D3)
        Me.GroupBox10.Controls.Add(Me.D2)
        Me.GroupBox10.Controls.Add(Me.D1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxD)
        Me.GroupBox10.Controls.Add(Me.Label72)
        Me.GroupBox10.Controls.Add(Me.C5)
        Me.GroupBox10.Controls.Add(Me.C4)
        Me.GroupBox10.Controls.Add(Me.C3)
        Me.GroupBox10.Controls.Add(Me.C2)
        Me.GroupBox10.Controls.Add(Me.C1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxC)
        Me.GroupBox10.Controls.Add(Me.Label71)
        Me.GroupBox10.Controls.Add(Me.B5)
        Me.GroupBox10.Controls.Add(Me.B4)
        Me.GroupBox10.Controls.Add(Me.B3)
        Me.GroupBox10.Controls.Add(Me.B2)
        Me.GroupBox10.Controls.Add(Me.B1)
        Me.GroupBox10.Controls.Add(Me.ComboBoxB)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.A5)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.A4)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.A3)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.A2)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.A1)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Controls.Add(Me.ComboBoxA)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 39)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(397, 393)
        Me.GroupBox10.TabIndex = 15
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Material Quantity"
        '
        'ButtonL
        '
        Me.ButtonL.Location = New System.Drawing.Point(121, 337)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(14, 23)
        Me.ButtonL.TabIndex = 120
        Me.ButtonL.UseVisualStyleBackColor = True
        '
        'ButtonK
        '
        Me.ButtonK.Location = New System.Drawing.Point(121, 310)
        Me.ButtonK.Name = "ButtonK"
        Me.ButtonK.Size = New System.Drawing.Size(14, 23)
        Me.ButtonK.TabIndex = 119
        Me.ButtonK.UseVisualStyleBackColor = True
        '
        'ButtonJ
        '
        Me.ButtonJ.Location = New System.Drawing.Point(121, 282)
        Me.ButtonJ.Name = "ButtonJ"
        Me.ButtonJ.Size = New System.Drawing.Size(14, 23)
        Me.ButtonJ.TabIndex = 118
        Me.ButtonJ.UseVisualStyleBackColor = True
        '
        'ButtonI
        '
        Me.ButtonI.Location = New System.Drawing.Point(121, 255)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(14, 23)
        Me.ButtonI.TabIndex = 117
        Me.ButtonI.UseVisualStyleBackColor = True
        '
        'ButtonH
        '
        Me.ButtonH.Location = New System.Drawing.Point(121, 229)
        Me.ButtonH.Name = "ButtonH"
        Me.ButtonH.Size = New System.Drawing.Size(14, 23)
        Me.ButtonH.TabIndex = 116
        Me.ButtonH.UseVisualStyleBackColor = True
        '
        'ButtonG
        '
        Me.ButtonG.Location = New System.Drawing.Point(121, 202)
        Me.ButtonG.Name = "ButtonG"
        Me.ButtonG.Size = New System.Drawing.Size(14, 23)
        Me.ButtonG.TabIndex = 115
        Me.ButtonG.UseVisualStyleBackColor = True
        '
        'ButtonF
        '
        Me.ButtonF.Location = New System.Drawing.Point(121, 175)
        Me.ButtonF.Name = "ButtonF"
        Me.ButtonF.Size = New System.Drawing.Size(14, 23)
        Me.ButtonF.TabIndex = 114
        Me.ButtonF.UseVisualStyleBackColor = True
        '
        'ButtonE
        '
        Me.ButtonE.Location = New System.Drawing.Point(121, 148)
        Me.ButtonE.Name = "ButtonE"
        Me.ButtonE.Size = New System.Drawing.Size(14, 23)
        Me.ButtonE.TabIndex = 113
        Me.ButtonE.UseVisualStyleBackColor = True
        '
        'ButtonD
        '
        Me.ButtonD.Location = New System.Drawing.Point(121, 121)
        Me.ButtonD.Name = "ButtonD"
        Me.ButtonD.Size = New System.Drawing.Size(14, 23)
        Me.ButtonD.TabIndex = 112
        Me.ButtonD.UseVisualStyleBackColor = True
        '
        'ButtonC
        '
        Me.ButtonC.Location = New System.Drawing.Point(121, 94)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.Size = New System.Drawing.Size(14, 23)
        Me.ButtonC.TabIndex = 111
        Me.ButtonC.UseVisualStyleBackColor = True
        '
        'ButtonB
        '
        Me.ButtonB.Location = New System.Drawing.Point(121, 67)
        Me.ButtonB.Name = "ButtonB"
        Me.ButtonB.Size = New System.Drawing.Size(14, 23)
        Me.ButtonB.TabIndex = 110
        Me.ButtonB.UseVisualStyleBackColor = True
        '
        'ButtonA
        '
        Me.ButtonA.Location = New System.Drawing.Point(121, 40)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(14, 23)
        Me.ButtonA.TabIndex = 109
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(278, 368)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(36, 13)
        Me.Label83.TabIndex = 107
        Me.Label83.Text = "Total"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(382, 368)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(13, 13)
        Me.Label82.TabIndex = 106
        Me.Label82.Text = "a"
        '
        'CHtotal
        '
        Me.CHtotal.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CHtotal.Location = New System.Drawing.Point(320, 365)
        Me.CHtotal.Name = "CHtotal"
        Me.CHtotal.Size = New System.Drawing.Size(62, 20)
        Me.CHtotal.TabIndex = 105
        Me.CHtotal.Text = "0"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(382, 342)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(13, 13)
        Me.Label81.TabIndex = 104
        Me.Label81.Text = "a"
        '
        'L5
        '
        Me.L5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.L5.Location = New System.Drawing.Point(320, 339)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(62, 20)
        Me.L5.TabIndex = 103
        Me.L5.Text = "0"
        '
        'L4
        '
        Me.L4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.L4.Location = New System.Drawing.Point(274, 339)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(40, 20)
        Me.L4.TabIndex = 102
        Me.L4.Text = "0"
        '
        'L3
        '
        Me.L3.Location = New System.Drawing.Point(228, 340)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(40, 20)
        Me.L3.TabIndex = 101
        Me.L3.Text = "0"
        '
        'L2
        '
        Me.L2.Location = New System.Drawing.Point(182, 340)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(40, 20)
        Me.L2.TabIndex = 100
        Me.L2.Text = "0"
        '
        'L1
        '
        Me.L1.Location = New System.Drawing.Point(136, 339)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(40, 20)
        Me.L1.TabIndex = 99
        Me.L1.Text = "0"
        '
        'ComboBoxL
        '
        Me.ComboBoxL.FormattingEnabled = True
        Me.ComboBoxL.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxL.Location = New System.Drawing.Point(9, 338)
        Me.ComboBoxL.Name = "ComboBoxL"
        Me.ComboBoxL.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxL.TabIndex = 98
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(382, 315)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(13, 13)
        Me.Label80.TabIndex = 97
        Me.Label80.Text = "a"
        '
        'K5
        '
        Me.K5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.K5.Location = New System.Drawing.Point(320, 312)
        Me.K5.Name = "K5"
        Me.K5.Size = New System.Drawing.Size(62, 20)
        Me.K5.TabIndex = 96
        Me.K5.Text = "0"
        '
        'K4
        '
        Me.K4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.K4.Location = New System.Drawing.Point(274, 312)
        Me.K4.Name = "K4"
        Me.K4.Size = New System.Drawing.Size(40, 20)
        Me.K4.TabIndex = 95
        Me.K4.Text = "0"
        '
        'K3
        '
        Me.K3.Location = New System.Drawing.Point(228, 313)
        Me.K3.Name = "K3"
        Me.K3.Size = New System.Drawing.Size(40, 20)
        Me.K3.TabIndex = 94
        Me.K3.Text = "0"
        '
        'K2
        '
        Me.K2.Location = New System.Drawing.Point(182, 313)
        Me.K2.Name = "K2"
        Me.K2.Size = New System.Drawing.Size(40, 20)
        Me.K2.TabIndex = 93
        Me.K2.Text = "0"
        '
        'K1
        '
        Me.K1.Location = New System.Drawing.Point(136, 312)
        Me.K1.Name = "K1"
        Me.K1.Size = New System.Drawing.Size(40, 20)
        Me.K1.TabIndex = 92
        Me.K1.Text = "0"
        '
        'ComboBoxK
        '
        Me.ComboBoxK.FormattingEnabled = True
        Me.ComboBoxK.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxK.Location = New System.Drawing.Point(9, 311)
        Me.ComboBoxK.Name = "ComboBoxK"
        Me.ComboBoxK.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxK.TabIndex = 91
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(382, 288)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(13, 13)
        Me.Label79.TabIndex = 90
        Me.Label79.Text = "a"
        '
        'J5
        '
        Me.J5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.J5.Location = New System.Drawing.Point(320, 285)
        Me.J5.Name = "J5"
        Me.J5.Size = New System.Drawing.Size(62, 20)
        Me.J5.TabIndex = 89
        Me.J5.Text = "0"
        '
        'J4
        '
        Me.J4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.J4.Location = New System.Drawing.Point(274, 285)
        Me.J4.Name = "J4"
        Me.J4.Size = New System.Drawing.Size(40, 20)
        Me.J4.TabIndex = 88
        Me.J4.Text = "0"
        '
        'J3
        '
        Me.J3.Location = New System.Drawing.Point(228, 286)
        Me.J3.Name = "J3"
        Me.J3.Size = New System.Drawing.Size(40, 20)
        Me.J3.TabIndex = 87
        Me.J3.Text = "0"
        '
        'J2
        '
        Me.J2.Location = New System.Drawing.Point(182, 286)
        Me.J2.Name = "J2"
        Me.J2.Size = New System.Drawing.Size(40, 20)
        Me.J2.TabIndex = 86
        Me.J2.Text = "0"
        '
        'J1
        '
        Me.J1.Location = New System.Drawing.Point(136, 285)
        Me.J1.Name = "J1"
        Me.J1.Size = New System.Drawing.Size(40, 20)
        Me.J1.TabIndex = 85
        Me.J1.Text = "0"
        '
        'ComboBoxJ
        '
        Me.ComboBoxJ.FormattingEnabled = True
        InitializeCraftHelperAndLuxShopLayout()
        InitializeLuxShopAndBlacksmithLayout()
        InitializeBlacksmithMerchantAndShotsLayout()
        InitializeShotsTabsAndFormLayout()
    End Sub

End Class
