Partial Class frmParent
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.P8Menu = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewCase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadCase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveCase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveCaseAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.WatershedsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWatershedsImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWatershedsExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTranslate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTranslateCase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTranslatePrecipFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTranslateTemperature = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveOutputWorkbook = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuQuit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGeneral = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDevices = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWatersheds = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuParticles = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWQComponents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuETSnow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRunModel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuModelTraced = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRunTracedDaily = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRunTracedHourly = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRunDesign = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDesignLookup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRunSensitivity = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListInputs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListInputsCase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListWatersheds = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListInputsParticles = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListInputsNetwork = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListInputsStageDischarge = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListBalances = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListMassBalbyDevice = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListMassBalbyVar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListMassBalancesByBoth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListMassBalbyStorm = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuXtab = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListCrossTabAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListCrossTabConcs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListCrossTabLoads = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListCrossTabRemovals = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListHydraulics = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatistics = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListTimeSeries = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEventConcs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEventLoads = New System.Windows.Forms.ToolStripMenuItem()
        Me.HourlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHourlyInflows = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHourlyOutflows = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHourlyPrecip = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListPrecip = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListClimate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListPrecipitation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTributaryAreas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExplore = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRestrictOutput = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPlot = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPlotWeb = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewTracedOutput = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUser_Novice = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUser_Advanced = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutputDestinationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOutput_TextBox = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOutput_Notepad = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOutput_Workbook = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuwarn_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuwarnings_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuwarnings_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWebHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWeb = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnRun = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnExplore = New System.Windows.Forms.ToolStripButton()
        Me.btnWindow = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.pbProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.lblStatus = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabInfo = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.dgCase = New System.Windows.Forms.DataGridView()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.tabExplore = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbReport = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbTermx = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbDevice = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbVariable = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numDecimals = New System.Windows.Forms.NumericUpDown()
        Me.btnTranspose = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.bnTerms = New System.Windows.Forms.Button()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.btnHelpExplore = New System.Windows.Forms.Button()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.dgOutput = New System.Windows.Forms.DataGridView()
        Me.tabOutput = New System.Windows.Forms.TabPage()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.tbSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbCopy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.tabWeb = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.webSplash = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnWebHome = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnWebGoBack = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnWebGoForward = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnWebRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnP8Home = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnP8Help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.tabSplash = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pctSplash = New System.Windows.Forms.PictureBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.tabDemo = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnLoadDemo = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.tabAbout = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblRelease = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMe = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnWebSite = New System.Windows.Forms.Button()
        Me.btnDisclaimer = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.P8Menu.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabInfo.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.dgCase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExplore.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.numDecimals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOutput.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.tabWeb.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.tabSplash.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.pctSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip4.SuspendLayout()
        Me.tabDemo.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAbout.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P8Menu
        '
        Me.P8Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuRun, Me.mnuList, Me.mnuPlot, Me.mnuOptions, Me.mnuHelp})
        Me.P8Menu.Location = New System.Drawing.Point(0, 0)
        Me.P8Menu.Name = "P8Menu"
        Me.P8Menu.Size = New System.Drawing.Size(1000, 24)
        Me.P8Menu.TabIndex = 0
        Me.P8Menu.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewCase, Me.mnuReadCase, Me.mnuReadDefault, Me.mnuSaveCase, Me.mnuSaveCaseAs, Me.WatershedsToolStripMenuItem, Me.mnuTranslate, Me.mnuSaveOutputWorkbook, Me.ToolStripSeparator1, Me.mnuQuit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuNewCase
        '
        Me.mnuNewCase.Name = "mnuNewCase"
        Me.mnuNewCase.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNewCase.Size = New System.Drawing.Size(240, 22)
        Me.mnuNewCase.Text = "&New Case"
        '
        'mnuReadCase
        '
        Me.mnuReadCase.Name = "mnuReadCase"
        Me.mnuReadCase.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuReadCase.Size = New System.Drawing.Size(240, 22)
        Me.mnuReadCase.Text = "&Read Case..."
        '
        'mnuReadDefault
        '
        Me.mnuReadDefault.Name = "mnuReadDefault"
        Me.mnuReadDefault.Size = New System.Drawing.Size(240, 22)
        Me.mnuReadDefault.Text = "Read &Default Case"
        '
        'mnuSaveCase
        '
        Me.mnuSaveCase.Name = "mnuSaveCase"
        Me.mnuSaveCase.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSaveCase.Size = New System.Drawing.Size(240, 22)
        Me.mnuSaveCase.Text = "&Save Case"
        '
        'mnuSaveCaseAs
        '
        Me.mnuSaveCaseAs.Name = "mnuSaveCaseAs"
        Me.mnuSaveCaseAs.Size = New System.Drawing.Size(240, 22)
        Me.mnuSaveCaseAs.Text = "Save Case &As..."
        '
        'WatershedsToolStripMenuItem
        '
        Me.WatershedsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWatershedsImport, Me.mnuWatershedsExport})
        Me.WatershedsToolStripMenuItem.Name = "WatershedsToolStripMenuItem"
        Me.WatershedsToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.WatershedsToolStripMenuItem.Text = "&Watershed Data"
        '
        'mnuWatershedsImport
        '
        Me.mnuWatershedsImport.Name = "mnuWatershedsImport"
        Me.mnuWatershedsImport.Size = New System.Drawing.Size(220, 22)
        Me.mnuWatershedsImport.Text = "&Import from File..."
        Me.mnuWatershedsImport.ToolTipText = "Read watershed data from a workbook, a .csv file or a DOS text file"
        '
        'mnuWatershedsExport
        '
        Me.mnuWatershedsExport.Name = "mnuWatershedsExport"
        Me.mnuWatershedsExport.Size = New System.Drawing.Size(220, 22)
        Me.mnuWatershedsExport.Text = "&Export to Workbook..."
        Me.mnuWatershedsExport.ToolTipText = "Write the case's watershed data to a workbook"
        '
        'mnuTranslate
        '
        Me.mnuTranslate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTranslateCase, Me.mnuTranslatePrecipFile, Me.mnuTranslateTemperature})
        Me.mnuTranslate.Name = "mnuTranslate"
        Me.mnuTranslate.Size = New System.Drawing.Size(240, 22)
        Me.mnuTranslate.Text = "&Translate"
        '
        'mnuTranslateCase
        '
        Me.mnuTranslateCase.Name = "mnuTranslateCase"
        Me.mnuTranslateCase.Size = New System.Drawing.Size(240, 22)
        Me.mnuTranslateCase.Text = "Version 2 &Case File (.cas)..."
        '
        'mnuTranslatePrecipFile
        '
        Me.mnuTranslatePrecipFile.Name = "mnuTranslatePrecipFile"
        Me.mnuTranslatePrecipFile.Size = New System.Drawing.Size(240, 22)
        Me.mnuTranslatePrecipFile.Text = "&Precipitation File..."
        '
        'mnuTranslateTemperature
        '
        Me.mnuTranslateTemperature.Name = "mnuTranslateTemperature"
        Me.mnuTranslateTemperature.Size = New System.Drawing.Size(240, 22)
        Me.mnuTranslateTemperature.Text = "&Temperature File..."
        '
        'mnuSaveOutputWorkbook
        '
        Me.mnuSaveOutputWorkbook.Name = "mnuSaveOutputWorkbook"
        Me.mnuSaveOutputWorkbook.Size = New System.Drawing.Size(240, 22)
        Me.mnuSaveOutputWorkbook.Text = "Save &Output Workbook..."
        Me.mnuSaveOutputWorkbook.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(237, 6)
        '
        'mnuQuit
        '
        Me.mnuQuit.Name = "mnuQuit"
        Me.mnuQuit.Size = New System.Drawing.Size(240, 22)
        Me.mnuQuit.Text = "&Quit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGeneral, Me.mnuDevices, Me.mnuWatersheds, Me.mnuParticles, Me.mnuWQComponents, Me.mnuETSnow})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuGeneral
        '
        Me.mnuGeneral.Name = "mnuGeneral"
        Me.mnuGeneral.Size = New System.Drawing.Size(240, 22)
        Me.mnuGeneral.Text = "&General Inputs..."
        '
        'mnuDevices
        '
        Me.mnuDevices.Name = "mnuDevices"
        Me.mnuDevices.Size = New System.Drawing.Size(240, 22)
        Me.mnuDevices.Text = "&Devices..."
        '
        'mnuWatersheds
        '
        Me.mnuWatersheds.Name = "mnuWatersheds"
        Me.mnuWatersheds.Size = New System.Drawing.Size(240, 22)
        Me.mnuWatersheds.Text = "&Watersheds..."
        '
        'mnuParticles
        '
        Me.mnuParticles.Name = "mnuParticles"
        Me.mnuParticles.Size = New System.Drawing.Size(240, 22)
        Me.mnuParticles.Text = "&Particles..."
        '
        'mnuWQComponents
        '
        Me.mnuWQComponents.Name = "mnuWQComponents"
        Me.mnuWQComponents.Size = New System.Drawing.Size(240, 22)
        Me.mnuWQComponents.Text = "Water &Quality Components..."
        '
        'mnuETSnow
        '
        Me.mnuETSnow.Name = "mnuETSnow"
        Me.mnuETSnow.Size = New System.Drawing.Size(240, 22)
        Me.mnuETSnow.Text = "&ET && Snowmelt..."
        '
        'mnuRun
        '
        Me.mnuRun.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRunModel, Me.mnuModelTraced, Me.ToolStripSeparator5, Me.mnuRunDesign, Me.mnuDesignLookup, Me.mnuRunSensitivity})
        Me.mnuRun.Name = "mnuRun"
        Me.mnuRun.Size = New System.Drawing.Size(40, 20)
        Me.mnuRun.Text = "&Run"
        '
        'mnuRunModel
        '
        Me.mnuRunModel.Name = "mnuRunModel"
        Me.mnuRunModel.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuRunModel.Size = New System.Drawing.Size(240, 22)
        Me.mnuRunModel.Text = "&Run Model"
        Me.mnuRunModel.ToolTipText = "Run the simulation (Esc pauses a run)"
        '
        'mnuModelTraced
        '
        Me.mnuModelTraced.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRunTracedDaily, Me.mnuRunTracedHourly})
        Me.mnuModelTraced.Name = "mnuModelTraced"
        Me.mnuModelTraced.Size = New System.Drawing.Size(240, 22)
        Me.mnuModelTraced.Text = "&Traced Run"
        '
        'mnuRunTracedDaily
        '
        Me.mnuRunTracedDaily.Name = "mnuRunTracedDaily"
        Me.mnuRunTracedDaily.Size = New System.Drawing.Size(180, 22)
        Me.mnuRunTracedDaily.Text = "&Daily..."
        '
        'mnuRunTracedHourly
        '
        Me.mnuRunTracedHourly.Name = "mnuRunTracedHourly"
        Me.mnuRunTracedHourly.Size = New System.Drawing.Size(180, 22)
        Me.mnuRunTracedHourly.Text = "&Hourly..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(237, 6)
        '
        'mnuRunDesign
        '
        Me.mnuRunDesign.Name = "mnuRunDesign"
        Me.mnuRunDesign.Size = New System.Drawing.Size(240, 22)
        Me.mnuRunDesign.Text = "&Design (Rescale Devices)..."
        '
        'mnuDesignLookup
        '
        Me.mnuDesignLookup.Name = "mnuDesignLookup"
        Me.mnuDesignLookup.Size = New System.Drawing.Size(240, 22)
        Me.mnuDesignLookup.Text = "Design &Lookup..."
        '
        'mnuRunSensitivity
        '
        Me.mnuRunSensitivity.Name = "mnuRunSensitivity"
        Me.mnuRunSensitivity.Size = New System.Drawing.Size(240, 22)
        Me.mnuRunSensitivity.Text = "&Sensitivity Analysis..."
        '
        'mnuList
        '
        Me.mnuList.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuListInputs, Me.mnuListBalances, Me.mnuXtab, Me.mnuListHydraulics, Me.mnuStatistics, Me.mnuListTimeSeries, Me.mnuListPrecipitation, Me.mnuTributaryAreas, Me.mnuExplore, Me.mnuRestrictOutput, Me.mnuListAll})
        Me.mnuList.Name = "mnuList"
        Me.mnuList.Size = New System.Drawing.Size(37, 20)
        Me.mnuList.Text = "&List"
        '
        'mnuListInputs
        '
        Me.mnuListInputs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuListInputsCase, Me.mnuListWatersheds, Me.mnuListInputsParticles, Me.mnuListInputsNetwork, Me.mnuListInputsStageDischarge, Me.SummaryToolStripMenuItem})
        Me.mnuListInputs.Name = "mnuListInputs"
        Me.mnuListInputs.Size = New System.Drawing.Size(220, 22)
        Me.mnuListInputs.Text = "&Inputs"
        '
        'mnuListInputsCase
        '
        Me.mnuListInputsCase.Name = "mnuListInputsCase"
        Me.mnuListInputsCase.Size = New System.Drawing.Size(200, 22)
        Me.mnuListInputsCase.Text = "&Case"
        '
        'mnuListWatersheds
        '
        Me.mnuListWatersheds.Name = "mnuListWatersheds"
        Me.mnuListWatersheds.Size = New System.Drawing.Size(200, 22)
        Me.mnuListWatersheds.Text = "&Watersheds"
        '
        'mnuListInputsParticles
        '
        Me.mnuListInputsParticles.Name = "mnuListInputsParticles"
        Me.mnuListInputsParticles.Size = New System.Drawing.Size(200, 22)
        Me.mnuListInputsParticles.Text = "&Particles"
        '
        'mnuListInputsNetwork
        '
        Me.mnuListInputsNetwork.Name = "mnuListInputsNetwork"
        Me.mnuListInputsNetwork.Size = New System.Drawing.Size(200, 22)
        Me.mnuListInputsNetwork.Text = "Device &Network"
        '
        'mnuListInputsStageDischarge
        '
        Me.mnuListInputsStageDischarge.Name = "mnuListInputsStageDischarge"
        Me.mnuListInputsStageDischarge.Size = New System.Drawing.Size(200, 22)
        Me.mnuListInputsStageDischarge.Text = "&Stage-Discharge"
        '
        'SummaryToolStripMenuItem
        '
        Me.SummaryToolStripMenuItem.Name = "SummaryToolStripMenuItem"
        Me.SummaryToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SummaryToolStripMenuItem.Text = "S&ummary"
        '
        'mnuListBalances
        '
        Me.mnuListBalances.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuListMassBalbyDevice, Me.mnuListMassBalbyVar, Me.mnuListMassBalancesByBoth, Me.mnuListMassBalbyStorm})
        Me.mnuListBalances.Name = "mnuListBalances"
        Me.mnuListBalances.Size = New System.Drawing.Size(220, 22)
        Me.mnuListBalances.Text = "Mass &Balances"
        '
        'mnuListMassBalbyDevice
        '
        Me.mnuListMassBalbyDevice.Name = "mnuListMassBalbyDevice"
        Me.mnuListMassBalbyDevice.Size = New System.Drawing.Size(220, 22)
        Me.mnuListMassBalbyDevice.Text = "By &Device"
        '
        'mnuListMassBalbyVar
        '
        Me.mnuListMassBalbyVar.Name = "mnuListMassBalbyVar"
        Me.mnuListMassBalbyVar.Size = New System.Drawing.Size(220, 22)
        Me.mnuListMassBalbyVar.Text = "By &Variable"
        '
        'mnuListMassBalancesByBoth
        '
        Me.mnuListMassBalancesByBoth.Name = "mnuListMassBalancesByBoth"
        Me.mnuListMassBalancesByBoth.Size = New System.Drawing.Size(220, 22)
        Me.mnuListMassBalancesByBoth.Text = "By Device && V&ariable"
        '
        'mnuListMassBalbyStorm
        '
        Me.mnuListMassBalbyStorm.Name = "mnuListMassBalbyStorm"
        Me.mnuListMassBalbyStorm.Size = New System.Drawing.Size(220, 22)
        Me.mnuListMassBalbyStorm.Text = "By &Storm"
        Me.mnuListMassBalbyStorm.Visible = False
        '
        'mnuXtab
        '
        Me.mnuXtab.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuListCrossTabAll, Me.mnuListCrossTabConcs, Me.mnuListCrossTabLoads, Me.mnuListCrossTabRemovals})
        Me.mnuXtab.Name = "mnuXtab"
        Me.mnuXtab.Size = New System.Drawing.Size(220, 22)
        Me.mnuXtab.Text = "&Cross-Tabs"
        '
        'mnuListCrossTabAll
        '
        Me.mnuListCrossTabAll.Name = "mnuListCrossTabAll"
        Me.mnuListCrossTabAll.Size = New System.Drawing.Size(180, 22)
        Me.mnuListCrossTabAll.Text = "&All"
        '
        'mnuListCrossTabConcs
        '
        Me.mnuListCrossTabConcs.Name = "mnuListCrossTabConcs"
        Me.mnuListCrossTabConcs.Size = New System.Drawing.Size(180, 22)
        Me.mnuListCrossTabConcs.Text = "&Concentrations"
        '
        'mnuListCrossTabLoads
        '
        Me.mnuListCrossTabLoads.Name = "mnuListCrossTabLoads"
        Me.mnuListCrossTabLoads.Size = New System.Drawing.Size(180, 22)
        Me.mnuListCrossTabLoads.Text = "&Loads"
        '
        'mnuListCrossTabRemovals
        '
        Me.mnuListCrossTabRemovals.Name = "mnuListCrossTabRemovals"
        Me.mnuListCrossTabRemovals.Size = New System.Drawing.Size(180, 22)
        Me.mnuListCrossTabRemovals.Text = "&Removals"
        '
        'mnuListHydraulics
        '
        Me.mnuListHydraulics.Name = "mnuListHydraulics"
        Me.mnuListHydraulics.Size = New System.Drawing.Size(220, 22)
        Me.mnuListHydraulics.Text = "&Hydraulics"
        '
        'mnuStatistics
        '
        Me.mnuStatistics.Name = "mnuStatistics"
        Me.mnuStatistics.Size = New System.Drawing.Size(220, 22)
        Me.mnuStatistics.Text = "&Statistics..."
        '
        'mnuListTimeSeries
        '
        Me.mnuListTimeSeries.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventsToolStripMenuItem, Me.HourlyToolStripMenuItem, Me.mnuListPrecip, Me.mnuListClimate})
        Me.mnuListTimeSeries.Name = "mnuListTimeSeries"
        Me.mnuListTimeSeries.Size = New System.Drawing.Size(220, 22)
        Me.mnuListTimeSeries.Text = "&Time Series"
        '
        'EventsToolStripMenuItem
        '
        Me.EventsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEventConcs, Me.mnuEventLoads})
        Me.EventsToolStripMenuItem.Name = "EventsToolStripMenuItem"
        Me.EventsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.EventsToolStripMenuItem.Text = "&Events"
        '
        'mnuEventConcs
        '
        Me.mnuEventConcs.Name = "mnuEventConcs"
        Me.mnuEventConcs.Size = New System.Drawing.Size(180, 22)
        Me.mnuEventConcs.Text = "&Concentrations"
        '
        'mnuEventLoads
        '
        Me.mnuEventLoads.Name = "mnuEventLoads"
        Me.mnuEventLoads.Size = New System.Drawing.Size(180, 22)
        Me.mnuEventLoads.Text = "&Loads"
        '
        'HourlyToolStripMenuItem
        '
        Me.HourlyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHourlyInflows, Me.mnuHourlyOutflows, Me.mnuHourlyPrecip})
        Me.HourlyToolStripMenuItem.Name = "HourlyToolStripMenuItem"
        Me.HourlyToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HourlyToolStripMenuItem.Text = "&Traced"
        '
        'mnuHourlyInflows
        '
        Me.mnuHourlyInflows.Name = "mnuHourlyInflows"
        Me.mnuHourlyInflows.Size = New System.Drawing.Size(180, 22)
        Me.mnuHourlyInflows.Text = "&Inflows"
        '
        'mnuHourlyOutflows
        '
        Me.mnuHourlyOutflows.Name = "mnuHourlyOutflows"
        Me.mnuHourlyOutflows.Size = New System.Drawing.Size(180, 22)
        Me.mnuHourlyOutflows.Text = "&Outflows"
        '
        'mnuHourlyPrecip
        '
        Me.mnuHourlyPrecip.Name = "mnuHourlyPrecip"
        Me.mnuHourlyPrecip.Size = New System.Drawing.Size(180, 22)
        Me.mnuHourlyPrecip.Text = "&Precipitation"
        '
        'mnuListPrecip
        '
        Me.mnuListPrecip.Name = "mnuListPrecip"
        Me.mnuListPrecip.Size = New System.Drawing.Size(200, 22)
        Me.mnuListPrecip.Text = "Daily &Precipitation"
        '
        'mnuListClimate
        '
        Me.mnuListClimate.Name = "mnuListClimate"
        Me.mnuListClimate.Size = New System.Drawing.Size(200, 22)
        Me.mnuListClimate.Text = "Daily &Climate"
        '
        'mnuListPrecipitation
        '
        Me.mnuListPrecipitation.Name = "mnuListPrecipitation"
        Me.mnuListPrecipitation.Size = New System.Drawing.Size(220, 22)
        Me.mnuListPrecipitation.Text = "&Precipitation"
        '
        'mnuTributaryAreas
        '
        Me.mnuTributaryAreas.Name = "mnuTributaryAreas"
        Me.mnuTributaryAreas.Size = New System.Drawing.Size(220, 22)
        Me.mnuTributaryAreas.Text = "Tributary &Areas"
        '
        'mnuExplore
        '
        Me.mnuExplore.Name = "mnuExplore"
        Me.mnuExplore.Size = New System.Drawing.Size(220, 22)
        Me.mnuExplore.Text = "&Explore Results"
        '
        'mnuRestrictOutput
        '
        Me.mnuRestrictOutput.Name = "mnuRestrictOutput"
        Me.mnuRestrictOutput.Size = New System.Drawing.Size(220, 22)
        Me.mnuRestrictOutput.Text = "&Restrict Output..."
        '
        'mnuListAll
        '
        Me.mnuListAll.Name = "mnuListAll"
        Me.mnuListAll.Size = New System.Drawing.Size(220, 22)
        Me.mnuListAll.Text = "List A&ll"
        Me.mnuListAll.Visible = False
        '
        'mnuPlot
        '
        Me.mnuPlot.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPlotWeb, Me.mnuViewTracedOutput})
        Me.mnuPlot.Name = "mnuPlot"
        Me.mnuPlot.Size = New System.Drawing.Size(40, 20)
        Me.mnuPlot.Text = "&Plot"
        Me.mnuPlot.ToolTipText = "Shows the charts workbook after a traced run"
        '
        'mnuPlotWeb
        '
        Me.mnuPlotWeb.Name = "mnuPlotWeb"
        Me.mnuPlotWeb.Size = New System.Drawing.Size(200, 22)
        Me.mnuPlotWeb.Text = "Plot &Window..."
        '
        'mnuViewTracedOutput
        '
        Me.mnuViewTracedOutput.Name = "mnuViewTracedOutput"
        Me.mnuViewTracedOutput.Size = New System.Drawing.Size(200, 22)
        Me.mnuViewTracedOutput.Text = "&Traced Output..."
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUser, Me.OutputDestinationToolStripMenuItem, Me._mnuwarn_0, Me.mnuEditSettings})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(61, 20)
        Me.mnuOptions.Text = "&Options"
        '
        'mnuUser
        '
        Me.mnuUser.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUser_Novice, Me.mnuUser_Advanced})
        Me.mnuUser.Name = "mnuUser"
        Me.mnuUser.Size = New System.Drawing.Size(200, 22)
        Me.mnuUser.Text = "&User Level"
        '
        'mnuUser_Novice
        '
        Me.mnuUser_Novice.Name = "mnuUser_Novice"
        Me.mnuUser_Novice.Size = New System.Drawing.Size(180, 22)
        Me.mnuUser_Novice.Text = "&Novice"
        '
        'mnuUser_Advanced
        '
        Me.mnuUser_Advanced.Checked = True
        Me.mnuUser_Advanced.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuUser_Advanced.Name = "mnuUser_Advanced"
        Me.mnuUser_Advanced.Size = New System.Drawing.Size(180, 22)
        Me.mnuUser_Advanced.Text = "&Advanced"
        '
        'OutputDestinationToolStripMenuItem
        '
        Me.OutputDestinationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOutput_TextBox, Me.mnuOutput_Notepad, Me.mnuOutput_Workbook})
        Me.OutputDestinationToolStripMenuItem.Name = "OutputDestinationToolStripMenuItem"
        Me.OutputDestinationToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.OutputDestinationToolStripMenuItem.Text = "&Output Destination"
        '
        'mnuOutput_TextBox
        '
        Me.mnuOutput_TextBox.Checked = True
        Me.mnuOutput_TextBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOutput_TextBox.Name = "mnuOutput_TextBox"
        Me.mnuOutput_TextBox.Size = New System.Drawing.Size(180, 22)
        Me.mnuOutput_TextBox.Text = "&Text Box"
        '
        'mnuOutput_Notepad
        '
        Me.mnuOutput_Notepad.Name = "mnuOutput_Notepad"
        Me.mnuOutput_Notepad.Size = New System.Drawing.Size(180, 22)
        Me.mnuOutput_Notepad.Text = "&Notepad"
        '
        'mnuOutput_Workbook
        '
        Me.mnuOutput_Workbook.Name = "mnuOutput_Workbook"
        Me.mnuOutput_Workbook.Size = New System.Drawing.Size(180, 22)
        Me.mnuOutput_Workbook.Text = "&Workbook"
        '
        '_mnuwarn_0
        '
        Me._mnuwarn_0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._mnuwarnings_0, Me._mnuwarnings_1})
        Me._mnuwarn_0.Name = "_mnuwarn_0"
        Me._mnuwarn_0.Size = New System.Drawing.Size(200, 22)
        Me._mnuwarn_0.Text = "&Warnings"
        '
        '_mnuwarnings_0
        '
        Me._mnuwarnings_0.Checked = True
        Me._mnuwarnings_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._mnuwarnings_0.Name = "_mnuwarnings_0"
        Me._mnuwarnings_0.Size = New System.Drawing.Size(180, 22)
        Me._mnuwarnings_0.Text = "&Show"
        '
        '_mnuwarnings_1
        '
        Me._mnuwarnings_1.Name = "_mnuwarnings_1"
        Me._mnuwarnings_1.Size = New System.Drawing.Size(180, 22)
        Me._mnuwarnings_1.Text = "&Hide"
        '
        'mnuEditSettings
        '
        Me.mnuEditSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSettings})
        Me.mnuEditSettings.Name = "mnuEditSettings"
        Me.mnuEditSettings.Size = New System.Drawing.Size(200, 22)
        Me.mnuEditSettings.Text = "&Settings"
        '
        'mnuSettings
        '
        Me.mnuSettings.Name = "mnuSettings"
        Me.mnuSettings.Size = New System.Drawing.Size(180, 22)
        Me.mnuSettings.Text = "&Edit Settings..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.HelpIndexToolStripMenuItem, Me.HelpSearchToolStripMenuItem, Me.mnuWebHelp, Me.mnuWeb, Me.VersionNotesToolStripMenuItem, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mnuHelpContents.Size = New System.Drawing.Size(200, 22)
        Me.mnuHelpContents.Text = "&Contents"
        '
        'HelpIndexToolStripMenuItem
        '
        Me.HelpIndexToolStripMenuItem.Name = "HelpIndexToolStripMenuItem"
        Me.HelpIndexToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HelpIndexToolStripMenuItem.Text = "&Index"
        '
        'HelpSearchToolStripMenuItem
        '
        Me.HelpSearchToolStripMenuItem.Name = "HelpSearchToolStripMenuItem"
        Me.HelpSearchToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HelpSearchToolStripMenuItem.Text = "&Search"
        '
        'mnuWebHelp
        '
        Me.mnuWebHelp.Name = "mnuWebHelp"
        Me.mnuWebHelp.Size = New System.Drawing.Size(200, 22)
        Me.mnuWebHelp.Text = "&Web Help"
        '
        'mnuWeb
        '
        Me.mnuWeb.Name = "mnuWeb"
        Me.mnuWeb.Size = New System.Drawing.Size(200, 22)
        Me.mnuWeb.Text = "Web Si&te"
        '
        'VersionNotesToolStripMenuItem
        '
        Me.VersionNotesToolStripMenuItem.Name = "VersionNotesToolStripMenuItem"
        Me.VersionNotesToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.VersionNotesToolStripMenuItem.Text = "&Version Notes"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(200, 22)
        Me.mnuAbout.Text = "&About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRun, Me.ToolStripSeparator3, Me.btnExplore, Me.btnWindow, Me.ToolStripSeparator6, Me.pbProgress, Me.lblStatus})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1000, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnRun
        '
        Me.btnRun.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(32, 22)
        Me.btnRun.Text = "Run"
        Me.btnRun.ToolTipText = "Run the model (Esc pauses a run)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnExplore
        '
        Me.btnExplore.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnExplore.Enabled = False
        Me.btnExplore.Name = "btnExplore"
        Me.btnExplore.Size = New System.Drawing.Size(49, 22)
        Me.btnExplore.Text = "Explore"
        Me.btnExplore.ToolTipText = "Explore the results of the last run"
        '
        'btnWindow
        '
        Me.btnWindow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnWindow.Enabled = False
        Me.btnWindow.Name = "btnWindow"
        Me.btnWindow.Size = New System.Drawing.Size(100, 22)
        Me.btnWindow.Text = "Restrict Output"
        Me.btnWindow.ToolTipText = "Choose the devices, particles, components and terms to list"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'pbProgress
        '
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(200, 22)
        Me.pbProgress.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = False
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(200, 22)
        Me.lblStatus.Text = "Ready"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabInfo)
        Me.TabControl1.Controls.Add(Me.tabExplore)
        Me.TabControl1.Controls.Add(Me.tabOutput)
        Me.TabControl1.Controls.Add(Me.tabWeb)
        Me.TabControl1.Controls.Add(Me.tabSplash)
        Me.TabControl1.Controls.Add(Me.tabDemo)
        Me.TabControl1.Controls.Add(Me.tabAbout)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 49)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1000, 631)
        Me.TabControl1.TabIndex = 2
        '
        'tabInfo
        '
        Me.tabInfo.Controls.Add(Me.SplitContainer2)
        Me.tabInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabInfo.Name = "tabInfo"
        Me.tabInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInfo.Size = New System.Drawing.Size(992, 605)
        Me.tabInfo.TabIndex = 0
        Me.tabInfo.Text = "Case"
        Me.tabInfo.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgCase)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtNotes)
        Me.SplitContainer2.Size = New System.Drawing.Size(986, 599)
        Me.SplitContainer2.SplitterDistance = 560
        Me.SplitContainer2.TabIndex = 0
        '
        'dgCase
        '
        Me.dgCase.AllowUserToAddRows = False
        Me.dgCase.AllowUserToDeleteRows = False
        Me.dgCase.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgCase.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgCase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgCase.Location = New System.Drawing.Point(0, 0)
        Me.dgCase.Name = "dgCase"
        Me.dgCase.ReadOnly = True
        Me.dgCase.RowHeadersVisible = False
        Me.dgCase.Size = New System.Drawing.Size(560, 599)
        Me.dgCase.TabIndex = 0
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.SystemColors.Window
        Me.txtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNotes.Location = New System.Drawing.Point(0, 0)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(422, 599)
        Me.txtNotes.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.txtNotes, "Case notes (edit them under Edit > General Inputs)")
        '
        'tabExplore
        '
        Me.tabExplore.Controls.Add(Me.SplitContainer1)
        Me.tabExplore.Location = New System.Drawing.Point(4, 22)
        Me.tabExplore.Name = "tabExplore"
        Me.tabExplore.Padding = New System.Windows.Forms.Padding(3)
        Me.tabExplore.Size = New System.Drawing.Size(992, 605)
        Me.tabExplore.TabIndex = 1
        Me.tabExplore.Text = "Explore"
        Me.tabExplore.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgOutput)
        Me.SplitContainer1.Size = New System.Drawing.Size(986, 599)
        Me.SplitContainer1.SplitterDistance = 68
        Me.SplitContainer1.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmbReport)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmbTermx)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmbDevice)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmbVariable)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.numDecimals)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnTranspose)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnCopy)
        Me.FlowLayoutPanel1.Controls.Add(Me.bnTerms)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDetails)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnHelpExplore)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnQuit)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(986, 68)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 8, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Report:"
        '
        'cmbReport
        '
        Me.cmbReport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport.FormattingEnabled = True
        Me.cmbReport.Margin = New System.Windows.Forms.Padding(3, 4, 6, 3)
        Me.cmbReport.MaxDropDownItems = 12
        Me.cmbReport.Name = "cmbReport"
        Me.cmbReport.Size = New System.Drawing.Size(170, 21)
        Me.cmbReport.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.cmbReport, "Statistic shown in the table")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 8, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Term:"
        '
        'cmbTermx
        '
        Me.cmbTermx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTermx.FormattingEnabled = True
        Me.cmbTermx.Margin = New System.Windows.Forms.Padding(3, 4, 6, 3)
        Me.cmbTermx.MaxDropDownItems = 15
        Me.cmbTermx.Name = "cmbTermx"
        Me.cmbTermx.Size = New System.Drawing.Size(150, 21)
        Me.cmbTermx.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.cmbTermx, "Mass balance term")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 8, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Device:"
        '
        'cmbDevice
        '
        Me.cmbDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevice.FormattingEnabled = True
        Me.cmbDevice.Margin = New System.Windows.Forms.Padding(3, 4, 6, 3)
        Me.cmbDevice.Name = "cmbDevice"
        Me.cmbDevice.Size = New System.Drawing.Size(150, 21)
        Me.cmbDevice.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.cmbDevice, "Device shown in reports by device")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 8, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Variable:"
        '
        'cmbVariable
        '
        Me.cmbVariable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVariable.FormattingEnabled = True
        Me.cmbVariable.Margin = New System.Windows.Forms.Padding(3, 4, 6, 3)
        Me.cmbVariable.Name = "cmbVariable"
        Me.cmbVariable.Size = New System.Drawing.Size(120, 21)
        Me.cmbVariable.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.cmbVariable, "Variable shown in reports by variable")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 8, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Decimals:"
        '
        'numDecimals
        '
        Me.numDecimals.Margin = New System.Windows.Forms.Padding(3, 4, 6, 3)
        Me.numDecimals.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numDecimals.Name = "numDecimals"
        Me.numDecimals.Size = New System.Drawing.Size(45, 20)
        Me.numDecimals.TabIndex = 9
        Me.numDecimals.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ToolTip.SetToolTip(Me.numDecimals, "Decimal places shown in the table")
        '
        'btnTranspose
        '
        Me.btnTranspose.Name = "btnTranspose"
        Me.btnTranspose.Size = New System.Drawing.Size(75, 23)
        Me.btnTranspose.TabIndex = 10
        Me.btnTranspose.Text = "Transpose"
        Me.ToolTip.SetToolTip(Me.btnTranspose, "Swap the rows and columns of the table")
        Me.btnTranspose.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(75, 23)
        Me.btnCopy.TabIndex = 11
        Me.btnCopy.Text = "Copy"
        Me.ToolTip.SetToolTip(Me.btnCopy, "Copy the table to the clipboard")
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'bnTerms
        '
        Me.bnTerms.Name = "bnTerms"
        Me.bnTerms.Size = New System.Drawing.Size(75, 23)
        Me.bnTerms.TabIndex = 12
        Me.bnTerms.Text = "Terms"
        Me.ToolTip.SetToolTip(Me.bnTerms, "Help on the mass balance terms")
        Me.bnTerms.UseVisualStyleBackColor = True
        '
        'btnDetails
        '
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(75, 23)
        Me.btnDetails.TabIndex = 13
        Me.btnDetails.Text = "Details"
        Me.ToolTip.SetToolTip(Me.btnDetails, "Help on the treatment devices")
        Me.btnDetails.UseVisualStyleBackColor = True
        '
        'btnHelpExplore
        '
        Me.btnHelpExplore.Name = "btnHelpExplore"
        Me.btnHelpExplore.Size = New System.Drawing.Size(75, 23)
        Me.btnHelpExplore.TabIndex = 14
        Me.btnHelpExplore.Text = "Help"
        Me.ToolTip.SetToolTip(Me.btnHelpExplore, "Help on exploring the output")
        Me.btnHelpExplore.UseVisualStyleBackColor = True
        '
        'btnQuit
        '
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(75, 23)
        Me.btnQuit.TabIndex = 15
        Me.btnQuit.Text = "Close"
        Me.ToolTip.SetToolTip(Me.btnQuit, "Back to the case summary")
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'dgOutput
        '
        Me.dgOutput.AllowUserToAddRows = False
        Me.dgOutput.AllowUserToDeleteRows = False
        Me.dgOutput.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgOutput.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.dgOutput.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgOutput.Location = New System.Drawing.Point(0, 0)
        Me.dgOutput.Name = "dgOutput"
        Me.dgOutput.ReadOnly = True
        Me.dgOutput.Size = New System.Drawing.Size(986, 527)
        Me.dgOutput.TabIndex = 0
        '
        'tabOutput
        '
        Me.tabOutput.Controls.Add(Me.txtOutput)
        Me.tabOutput.Controls.Add(Me.ToolStrip3)
        Me.tabOutput.Location = New System.Drawing.Point(4, 22)
        Me.tabOutput.Name = "tabOutput"
        Me.tabOutput.Size = New System.Drawing.Size(992, 605)
        Me.tabOutput.TabIndex = 2
        Me.tabOutput.Text = "Output"
        Me.tabOutput.UseVisualStyleBackColor = True
        '
        'txtOutput
        '
        Me.txtOutput.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOutput.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.Location = New System.Drawing.Point(0, 25)
        Me.txtOutput.MaxLength = 0
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOutput.Size = New System.Drawing.Size(992, 580)
        Me.txtOutput.TabIndex = 1
        Me.txtOutput.WordWrap = False
        '
        'ToolStrip3
        '
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbSave, Me.ToolStripSeparator10, Me.tbCopy, Me.ToolStripSeparator11})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip3.Size = New System.Drawing.Size(992, 25)
        Me.ToolStrip3.TabIndex = 0
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'tbSave
        '
        Me.tbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbSave.Name = "tbSave"
        Me.tbSave.Size = New System.Drawing.Size(45, 22)
        Me.tbSave.Text = "Save..."
        Me.tbSave.ToolTipText = "Save the listing to a text file"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'tbCopy
        '
        Me.tbCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbCopy.Name = "tbCopy"
        Me.tbCopy.Size = New System.Drawing.Size(39, 22)
        Me.tbCopy.Text = "Copy"
        Me.tbCopy.ToolTipText = "Copy the listing to the clipboard"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'tabWeb
        '
        Me.tabWeb.Controls.Add(Me.Panel5)
        Me.tabWeb.Controls.Add(Me.ToolStrip2)
        Me.tabWeb.Location = New System.Drawing.Point(4, 22)
        Me.tabWeb.Name = "tabWeb"
        Me.tabWeb.Size = New System.Drawing.Size(992, 605)
        Me.tabWeb.TabIndex = 3
        Me.tabWeb.Text = "Web"
        Me.tabWeb.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.webSplash)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 25)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(992, 580)
        Me.Panel5.TabIndex = 1
        '
        'webSplash
        '
        Me.webSplash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webSplash.Location = New System.Drawing.Point(0, 0)
        Me.webSplash.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webSplash.Name = "webSplash"
        Me.webSplash.Size = New System.Drawing.Size(992, 580)
        Me.webSplash.TabIndex = 0
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnWebHome, Me.ToolStripSeparator9, Me.btnWebGoBack, Me.ToolStripSeparator2, Me.btnWebGoForward, Me.ToolStripSeparator8, Me.btnWebRefresh, Me.ToolStripSeparator7, Me.btnP8Home, Me.ToolStripSeparator19, Me.btnP8Help, Me.ToolStripSeparator20})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(992, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnWebHome
        '
        Me.btnWebHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnWebHome.Name = "btnWebHome"
        Me.btnWebHome.Size = New System.Drawing.Size(40, 22)
        Me.btnWebHome.Text = "Home"
        Me.btnWebHome.ToolTipText = "Back to the start page"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'btnWebGoBack
        '
        Me.btnWebGoBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnWebGoBack.Name = "btnWebGoBack"
        Me.btnWebGoBack.Size = New System.Drawing.Size(36, 22)
        Me.btnWebGoBack.Text = "Back"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnWebGoForward
        '
        Me.btnWebGoForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnWebGoForward.Name = "btnWebGoForward"
        Me.btnWebGoForward.Size = New System.Drawing.Size(54, 22)
        Me.btnWebGoForward.Text = "Forward"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'btnWebRefresh
        '
        Me.btnWebRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnWebRefresh.Name = "btnWebRefresh"
        Me.btnWebRefresh.Size = New System.Drawing.Size(50, 22)
        Me.btnWebRefresh.Text = "Refresh"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'btnP8Home
        '
        Me.btnP8Home.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnP8Home.Name = "btnP8Home"
        Me.btnP8Home.Size = New System.Drawing.Size(59, 22)
        Me.btnP8Home.Text = "Web Site"
        Me.btnP8Home.ToolTipText = "The model's home page"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        '
        'btnP8Help
        '
        Me.btnP8Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnP8Help.Name = "btnP8Help"
        Me.btnP8Help.Size = New System.Drawing.Size(64, 22)
        Me.btnP8Help.Text = "Web Help"
        Me.btnP8Help.ToolTipText = "The model's help pages on the web"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        '
        'tabSplash
        '
        Me.tabSplash.Controls.Add(Me.Panel3)
        Me.tabSplash.Location = New System.Drawing.Point(4, 22)
        Me.tabSplash.Name = "tabSplash"
        Me.tabSplash.Size = New System.Drawing.Size(992, 605)
        Me.tabSplash.TabIndex = 4
        Me.tabSplash.Text = "Welcome"
        Me.tabSplash.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pctSplash)
        Me.Panel3.Controls.Add(Me.WebBrowser1)
        Me.Panel3.Controls.Add(Me.ToolStrip4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(992, 605)
        Me.Panel3.TabIndex = 0
        '
        'pctSplash
        '
        Me.pctSplash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pctSplash.Location = New System.Drawing.Point(0, 25)
        Me.pctSplash.Name = "pctSplash"
        Me.pctSplash.Size = New System.Drawing.Size(992, 580)
        Me.pctSplash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctSplash.TabIndex = 0
        Me.pctSplash.TabStop = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(992, 580)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Visible = False
        '
        'ToolStrip4
        '
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator4, Me.ToolStripButton2, Me.ToolStripSeparator12, Me.ToolStripButton3, Me.ToolStripSeparator13, Me.ToolStripButton4, Me.ToolStripSeparator14})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip4.Size = New System.Drawing.Size(992, 25)
        Me.ToolStrip4.TabIndex = 2
        Me.ToolStrip4.Text = "ToolStrip4"
        Me.ToolStrip4.Visible = False
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "1"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "2"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "3"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "4"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'tabDemo
        '
        Me.tabDemo.Controls.Add(Me.Panel2)
        Me.tabDemo.Location = New System.Drawing.Point(4, 22)
        Me.tabDemo.Name = "tabDemo"
        Me.tabDemo.Size = New System.Drawing.Size(992, 605)
        Me.tabDemo.TabIndex = 5
        Me.tabDemo.Text = "Demo"
        Me.tabDemo.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.btnLoadDemo)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(992, 605)
        Me.Panel2.TabIndex = 0
        '
        'btnLoadDemo
        '
        Me.btnLoadDemo.Location = New System.Drawing.Point(20, 20)
        Me.btnLoadDemo.Name = "btnLoadDemo"
        Me.btnLoadDemo.Size = New System.Drawing.Size(140, 30)
        Me.btnLoadDemo.TabIndex = 0
        Me.btnLoadDemo.Text = "Load Demo Case"
        Me.ToolTip.SetToolTip(Me.btnLoadDemo, "Read the demonstration case from the work folder")
        Me.btnLoadDemo.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Location = New System.Drawing.Point(20, 70)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(470, 515)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Location = New System.Drawing.Point(500, 70)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(472, 515)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'tabAbout
        '
        Me.tabAbout.Controls.Add(Me.Panel1)
        Me.tabAbout.Location = New System.Drawing.Point(4, 22)
        Me.tabAbout.Name = "tabAbout"
        Me.tabAbout.Size = New System.Drawing.Size(992, 605)
        Me.tabAbout.TabIndex = 6
        Me.tabAbout.Text = "About"
        Me.tabAbout.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblRelease)
        Me.Panel1.Controls.Add(Me.lblTitle2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lblMe)
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.btnWebSite)
        Me.Panel1.Controls.Add(Me.btnDisclaimer)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(992, 605)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox5.Location = New System.Drawing.Point(446, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(100, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.Location = New System.Drawing.Point(20, 95)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(952, 30)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Version 3.5"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRelease
        '
        Me.lblRelease.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRelease.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblRelease.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelease.ForeColor = System.Drawing.Color.Black
        Me.lblRelease.Location = New System.Drawing.Point(20, 130)
        Me.lblRelease.Name = "lblRelease"
        Me.lblRelease.Size = New System.Drawing.Size(952, 25)
        Me.lblRelease.TabIndex = 2
        Me.lblRelease.Text = "Release: April 1, 2015"
        Me.lblRelease.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle2
        '
        Me.lblTitle2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle2.ForeColor = System.Drawing.Color.Black
        Me.lblTitle2.Location = New System.Drawing.Point(20, 170)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(952, 47)
        Me.lblTitle2.TabIndex = 3
        Me.lblTitle2.Text = "Program for Predicting Polluting Particle Passage thru Pits, Puddles, && Ponds"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(20, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(952, 40)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Urban stormwater runoff and treatment: watersheds, treatment devices, particles and water-quality components"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMe
        '
        Me.lblMe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMe.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMe.ForeColor = System.Drawing.Color.Black
        Me.lblMe.Location = New System.Drawing.Point(20, 275)
        Me.lblMe.Name = "lblMe"
        Me.lblMe.Size = New System.Drawing.Size(952, 25)
        Me.lblMe.TabIndex = 5
        Me.lblMe.Text = "Alex Sample, Ph.D."
        Me.lblMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHelp.Location = New System.Drawing.Point(336, 320)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(75, 25)
        Me.btnHelp.TabIndex = 6
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'btnWebSite
        '
        Me.btnWebSite.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnWebSite.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWebSite.Location = New System.Drawing.Point(417, 320)
        Me.btnWebSite.Name = "btnWebSite"
        Me.btnWebSite.Size = New System.Drawing.Size(75, 25)
        Me.btnWebSite.TabIndex = 7
        Me.btnWebSite.Text = "Web Site"
        Me.btnWebSite.UseVisualStyleBackColor = False
        '
        'btnDisclaimer
        '
        Me.btnDisclaimer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDisclaimer.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDisclaimer.Location = New System.Drawing.Point(498, 320)
        Me.btnDisclaimer.Name = "btnDisclaimer"
        Me.btnDisclaimer.Size = New System.Drawing.Size(75, 25)
        Me.btnDisclaimer.TabIndex = 8
        Me.btnDisclaimer.Text = "Disclaimer"
        Me.btnDisclaimer.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.Location = New System.Drawing.Point(579, 320)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'frmParent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.P8Menu)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.P8Menu
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "frmParent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Version 3.5"
        Me.P8Menu.ResumeLayout(False)
        Me.P8Menu.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabInfo.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.dgCase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExplore.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.numDecimals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOutput.ResumeLayout(False)
        Me.tabOutput.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.tabWeb.ResumeLayout(False)
        Me.tabWeb.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.tabSplash.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.pctSplash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.tabDemo.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAbout.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
