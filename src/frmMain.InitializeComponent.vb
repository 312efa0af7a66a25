Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.mnuView = New System.Windows.Forms.MenuItem
        Me.mnuViewRaidReports = New System.Windows.Forms.MenuItem
        Me.mnuViewRaidOverview = New System.Windows.Forms.MenuItem
        Me.mnuViewAttacked = New System.Windows.Forms.MenuItem
        Me.mnuViewEspionage = New System.Windows.Forms.MenuItem
        Me.mnuViewPlanetInfo = New System.Windows.Forms.MenuItem
        Me.mnuViewMessages = New System.Windows.Forms.MenuItem
        Me.mnuViewStatistics = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.mnuEditSettings = New System.Windows.Forms.MenuItem
        Me.mnuEditEmpire = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelpInstructions = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.MenuItem
        Me.TabControlMain = New System.Windows.Forms.TabControl
        Me.TabRaids = New System.Windows.Forms.TabPage
        Me.chkFirstRaidOfDay = New System.Windows.Forms.CheckBox
        Me.chkFleetCrushing = New System.Windows.Forms.CheckBox
        Me.btnViewLongReports = New System.Windows.Forms.Button
        Me.btnViewShortReports = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnSummarizeRaidReport = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtOutput = New System.Windows.Forms.TextBox
        Me.btnAddToFiles = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.TabEmpire = New System.Windows.Forms.TabPage
        Me.panEmpire = New System.Windows.Forms.Panel
        Me.btnClearEmpireInfo = New System.Windows.Forms.Button
        Me.btnHomePlanet = New System.Windows.Forms.Button
        Me.btnColony8 = New System.Windows.Forms.Button
        Me.btnColony6 = New System.Windows.Forms.Button
        Me.btnColony1 = New System.Windows.Forms.Button
        Me.btnEmpireOverview = New System.Windows.Forms.Button
        Me.btnColony7 = New System.Windows.Forms.Button
        Me.btnColony4 = New System.Windows.Forms.Button
        Me.btnColony3 = New System.Windows.Forms.Button
        Me.btnColony5 = New System.Windows.Forms.Button
        Me.btnColony2 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnSavePlanetInfo = New System.Windows.Forms.Button
        Me.btnExit3 = New System.Windows.Forms.Button
        Me.panEmpireOverview = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkUsePlanetInfo = New System.Windows.Forms.CheckBox
        Me.lblTotalEnergy = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtProductionPeriodTotal = New System.Windows.Forms.TextBox
        Me.lblEnergyShortages = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.lblSumTotalProduction = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.grpDivideResultBy = New System.Windows.Forms.GroupBox
        Me.rdbDivideBy1 = New System.Windows.Forms.RadioButton
        Me.rdbDivideBy1k = New System.Windows.Forms.RadioButton
        Me.rdbDivideBy1M = New System.Windows.Forms.RadioButton
        Me.txtTotalCrystal = New System.Windows.Forms.TextBox
        Me.btnRecalculatePlanetsProduction = New System.Windows.Forms.CheckBox
        Me.btnInfoUsePlanetInfo = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.btnCalculateTotalMaxProduction = New System.Windows.Forms.Button
        Me.txtTotalDeuterium = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtTotalMetall = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblShipTotal5 = New System.Windows.Forms.Label
        Me.lblShipTotal11 = New System.Windows.Forms.Label
        Me.lblShipTotal4 = New System.Windows.Forms.Label
        Me.lblShipTotal10 = New System.Windows.Forms.Label
        Me.lblShipTotal3 = New System.Windows.Forms.Label
        Me.lblShipTotal9 = New System.Windows.Forms.Label
        Me.lblShipTotal2 = New System.Windows.Forms.Label
        Me.lblShipTotal8 = New System.Windows.Forms.Label
        Me.lblShipTotal1 = New System.Windows.Forms.Label
        Me.lblShipTotal7 = New System.Windows.Forms.Label
        Me.lblShipTotal0 = New System.Windows.Forms.Label
        Me.lblShipTotal6 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.lbl71 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LblSumWorthInPrecent = New System.Windows.Forms.Label
        Me.lblResearchesWorthInPercent = New System.Windows.Forms.Label
        Me.lblBuildingsWorthInPercent = New System.Windows.Forms.Label
        Me.lblDefensesWorthInPercent = New System.Windows.Forms.Label
        Me.lblFleetsWorthInPercent = New System.Windows.Forms.Label
        Me.lblResearchesWorth = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.lblSumWorth = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblBuildingsWorth = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnCalculateTotalWorth = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtMetallWeight = New System.Windows.Forms.TextBox
        Me.txtCrystalWeight = New System.Windows.Forms.TextBox
        Me.txtDeuteriumWeight = New System.Windows.Forms.TextBox
        Me.lblFleetsWorth = New System.Windows.Forms.Label
        Me.lblDefensesWorth = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.btnAddResearches = New System.Windows.Forms.Button
        Me.panPlanets = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtJumpGate = New System.Windows.Forms.TextBox
        Me.txtSensorPhalanx = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtLunarBase = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtDeuteriumTank = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtCrystalStorage = New System.Windows.Forms.TextBox
        Me.txtMetallStorage = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtShipyard = New System.Windows.Forms.TextBox
        Me.txtNaniteFactory = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtRoboticsFactory = New System.Windows.Forms.TextBox
        Me.txtFusionReactor = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtSolarPlant = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtDeuteriumSynthesizer = New System.Windows.Forms.TextBox
        Me.txtCrystalMine = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtMetallMine = New System.Windows.Forms.TextBox
        Me.txtMissileSilo = New System.Windows.Forms.TextBox
        Me.txtAllianceDepot = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtTerraformer = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtResearchLab = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtEspionageProbes = New System.Windows.Forms.TextBox
        Me.txtRecyclers = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtCruisers = New System.Windows.Forms.TextBox
        Me.txtBattleShips = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtHeavyFighters = New System.Windows.Forms.TextBox
        Me.txtLightFighters = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtLargeCargos = New System.Windows.Forms.TextBox
        Me.txtSmallCargos = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtDeathStars = New System.Windows.Forms.TextBox
        Me.txtSolarSatellites = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDestroyers = New System.Windows.Forms.TextBox
        Me.txtBombers = New System.Windows.Forms.TextBox
        Me.btnSearchPlanetInfo = New System.Windows.Forms.Button
        Me.txtSearchPlanetInfo = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtTodaysDate = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtPlanetMaxTemp = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtEnergy = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtProductionPeriod = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.lblEnergyShortage = New System.Windows.Forms.Label
        Me.btnCaclulatePlanetProduction = New System.Windows.Forms.Button
        Me.txtDeuterium = New System.Windows.Forms.TextBox
        Me.txtCrystal = New System.Windows.Forms.TextBox
        Me.txtMetall = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtInterplanetaryMissiles = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtAntiBallisticMissiles = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtLargeShieldDome = New System.Windows.Forms.TextBox
        Me.txtSmallShieldDome = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtPlasmaTurrets = New System.Windows.Forms.TextBox
        Me.txtIonCannons = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtGaussCannons = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtHeavyLasers = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtLightLasers = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtRocketLaunchers = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.panResearches = New System.Windows.Forms.Panel
        Me.btnSaveResearches = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.txtGravitonTechnology = New System.Windows.Forms.TextBox
        Me.txtIntergalacticResearchNetwork = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.txtArmourTechnology = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtPlasmaTechnology = New System.Windows.Forms.TextBox
        Me.txtIonTechnology = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.txtLaserTechnology = New System.Windows.Forms.TextBox
        Me.txtHyperspaceDrive = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.txtImpulseDrive = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.txtCombustionDrive = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtHyperspaceTechnology = New System.Windows.Forms.TextBox
        Me.txtEnergyTechnology = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtShieldingTechnology = New System.Windows.Forms.TextBox
        Me.txtWeaponTechnology = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtComputerTechnology = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.txtEspionageTechnology = New System.Windows.Forms.TextBox
        Me.TabNotes = New System.Windows.Forms.TabPage
        Me.grbFile = New System.Windows.Forms.GroupBox
        Me.rdbOtherFIle = New System.Windows.Forms.RadioButton
        Me.rdbPlanetInfo = New System.Windows.Forms.RadioButton
        Me.rdbStatistics = New System.Windows.Forms.RadioButton
        Me.rdbMessages = New System.Windows.Forms.RadioButton
        Me.rdbEspionage = New System.Windows.Forms.RadioButton
        Me.rdbAttacked = New System.Windows.Forms.RadioButton
        Me.rdbRaidOverview = New System.Windows.Forms.RadioButton
        Me.rdbRaidReports = New System.Windows.Forms.RadioButton
        Me.btnUndoEditFile = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.lblSearch = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.btnExit2 = New System.Windows.Forms.Button
        Me.btnEditFile = New System.Windows.Forms.Button
        Me.txtEditFile = New System.Windows.Forms.TextBox
        Me.lblEditReports = New System.Windows.Forms.Label
        Me.TabShortcutStatistics = New System.Windows.Forms.TabPage
        Me.TabShortcutMessages = New System.Windows.Forms.TabPage
        Me.TabShortcutRaidOverview = New System.Windows.Forms.TabPage
        Me.TabShortcutAttacked = New System.Windows.Forms.TabPage
        Me.TabShortcutEspionage = New System.Windows.Forms.TabPage
        Me.TabSettings = New System.Windows.Forms.TabPage
        Me.chkAutoSave = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnApplyNewPlanetName = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.grbChoosePlanet = New System.Windows.Forms.GroupBox
        Me.rdbPlanet4 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet3 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet2 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet1 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet6 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet5 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet7 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet8 = New System.Windows.Forms.RadioButton
        Me.rdbPlanet0 = New System.Windows.Forms.RadioButton
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtNewPlanetName = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TabControlMain.SuspendLayout()
        Me.TabRaids.SuspendLayout()
        Me.TabEmpire.SuspendLayout()
        Me.panEmpire.SuspendLayout()
        Me.panEmpireOverview.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpDivideResultBy.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.panPlanets.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.panResearches.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabNotes.SuspendLayout()
        Me.grbFile.SuspendLayout()
        Me.TabSettings.SuspendLayout()
        Me.grbChoosePlanet.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuView, Me.mnuEdit, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileExit})
        Me.mnuFile.Text = "File"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 0
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuView
        '
        Me.mnuView.Index = 1
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuViewRaidReports, Me.mnuViewRaidOverview, Me.mnuViewAttacked, Me.mnuViewEspionage, Me.mnuViewPlanetInfo, Me.mnuViewMessages, Me.mnuViewStatistics})
        Me.mnuView.Text = "View"
        '
        'mnuViewRaidReports
        '
        Me.mnuViewRaidReports.Index = 0
        Me.mnuViewRaidReports.Text = "Raid reports"
        '
        'mnuViewRaidOverview
        '
        Me.mnuViewRaidOverview.Index = 1
        Me.mnuViewRaidOverview.Text = "Raid overview"
        '
        'mnuViewAttacked
        '
        Me.mnuViewAttacked.Index = 2
        Me.mnuViewAttacked.Text = "Attacked reports"
        '
        'mnuViewEspionage
        '
        Me.mnuViewEspionage.Index = 3
        Me.mnuViewEspionage.Text = "Espionage reports"
        '
        'mnuViewPlanetInfo
        '
        Me.mnuViewPlanetInfo.Index = 4
        Me.mnuViewPlanetInfo.Text = "Planet info"
        '
        'mnuViewMessages
        '
        Me.mnuViewMessages.Index = 5
        Me.mnuViewMessages.Text = "Messages"
        '
        'mnuViewStatistics
        '
        Me.mnuViewStatistics.Index = 6
        Me.mnuViewStatistics.Text = "Statistics"
        '
        'mnuEdit
        '
        Me.mnuEdit.Index = 2
        Me.mnuEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEditSettings, Me.mnuEditEmpire})
        Me.mnuEdit.Text = "Edit"
        '
        'mnuEditSettings
        '
        Me.mnuEditSettings.Index = 0
        Me.mnuEditSettings.Text = "settings.OOG"
        '
        'mnuEditEmpire
        '
        Me.mnuEditEmpire.Index = 1
        Me.mnuEditEmpire.Text = "empire.OGG"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 3
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpInstructions, Me.MenuItem6, Me.mnuHelpAbout})
        Me.mnuHelp.Text = "Help"
        '
        'mnuHelpInstructions
        '
        Me.mnuHelpInstructions.Index = 0
        Me.mnuHelpInstructions.Text = "&Instructions"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "-"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Index = 2
        Me.mnuHelpAbout.Text = "About O&Organizer"
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.TabRaids)
        Me.TabControlMain.Controls.Add(Me.TabEmpire)
        Me.TabControlMain.Controls.Add(Me.TabNotes)
        Me.TabControlMain.Controls.Add(Me.TabShortcutStatistics)
        Me.TabControlMain.Controls.Add(Me.TabShortcutMessages)
        Me.TabControlMain.Controls.Add(Me.TabShortcutRaidOverview)
        Me.TabControlMain.Controls.Add(Me.TabShortcutAttacked)
        Me.TabControlMain.Controls.Add(Me.TabShortcutEspionage)
        Me.TabControlMain.Controls.Add(Me.TabSettings)
        Me.TabControlMain.Location = New System.Drawing.Point(0, 0)
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.Size = New System.Drawing.Size(880, 576)
        Me.TabControlMain.TabIndex = 1
        '
        'TabRaids
        '
        Me.TabRaids.Controls.Add(Me.chkFirstRaidOfDay)
        Me.TabRaids.Controls.Add(Me.chkFleetCrushing)
        Me.TabRaids.Controls.Add(Me.btnViewLongReports)
        Me.TabRaids.Controls.Add(Me.btnViewShortReports)
        Me.TabRaids.Controls.Add(Me.btnClear)
        Me.TabRaids.Controls.Add(Me.btnSummarizeRaidReport)
        Me.TabRaids.Controls.Add(Me.Label2)
        Me.TabRaids.Controls.Add(Me.txtInput)
        Me.TabRaids.Controls.Add(Me.Label1)
        Me.TabRaids.Controls.Add(Me.txtOutput)
        Me.TabRaids.Controls.Add(Me.btnAddToFiles)
        Me.TabRaids.Controls.Add(Me.btnExit)
        Me.TabRaids.Location = New System.Drawing.Point(4, 25)
        Me.TabRaids.Name = "TabRaids"
        Me.TabRaids.Size = New System.Drawing.Size(872, 547)
        Me.TabRaids.TabIndex = 0
        Me.TabRaids.Text = "Raids"
        '
        'chkFirstRaidOfDay
        '
        Me.chkFirstRaidOfDay.Location = New System.Drawing.Point(360, 328)
        Me.chkFirstRaidOfDay.Name = "chkFirstRaidOfDay"
        Me.chkFirstRaidOfDay.Size = New System.Drawing.Size(160, 24)
        Me.chkFirstRaidOfDay.TabIndex = 19
        Me.chkFirstRaidOfDay.Text = "Firsta raid of day ?"
        '
        'chkFleetCrushing
        '
        Me.chkFleetCrushing.Location = New System.Drawing.Point(192, 328)
        Me.chkFleetCrushing.Name = "chkFleetCrushing"
        Me.chkFleetCrushing.Size = New System.Drawing.Size(144, 24)
        Me.chkFleetCrushing.TabIndex = 18
        Me.chkFleetCrushing.Text = "Fleet crushing ?"
        '
        'btnViewLongReports
        '
        Me.btnViewLongReports.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnViewLongReports.Location = New System.Drawing.Point(24, 24)
        Me.btnViewLongReports.Name = "btnViewLongReports"
        Me.btnViewLongReports.Size = New System.Drawing.Size(144, 24)
        Me.btnViewLongReports.TabIndex = 15
        Me.btnViewLongReports.Text = "View raid reports"
        '
        'btnViewShortReports
        '
        Me.btnViewShortReports.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnViewShortReports.Location = New System.Drawing.Point(216, 24)
        Me.btnViewShortReports.Name = "btnViewShortReports"
        Me.btnViewShortReports.Size = New System.Drawing.Size(296, 24)
        Me.btnViewShortReports.TabIndex = 16
        Me.btnViewShortReports.Text = "View summarized raid reports (raid overview)"
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Silver
        Me.btnClear.Location = New System.Drawing.Point(536, 328)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 32)
        Me.btnClear.TabIndex = 23
        Me.btnClear.Text = "Clear"
        '
        'btnSummarizeRaidReport
        '
        Me.btnSummarizeRaidReport.BackColor = System.Drawing.Color.Khaki
        Me.btnSummarizeRaidReport.Location = New System.Drawing.Point(664, 328)
        Me.btnSummarizeRaidReport.Name = "btnSummarizeRaidReport"
        Me.btnSummarizeRaidReport.Size = New System.Drawing.Size(176, 32)
        Me.btnSummarizeRaidReport.TabIndex = 20
        Me.btnSummarizeRaidReport.Text = "Summarize raid  report"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 360)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 23)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Summarized raid report :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Location = New System.Drawing.Point(32, 96)
        Me.txtInput.Multiline = True
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(808, 224)
        Me.txtInput.TabIndex = 17
        Me.txtInput.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 23)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Insert battle report below and click the button to get the summmary."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOutput
        '
        Me.txtOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.Location = New System.Drawing.Point(32, 384)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.Size = New System.Drawing.Size(808, 88)
        Me.txtOutput.TabIndex = 21
        Me.txtOutput.Text = ""
        '
        'btnAddToFiles
        '
        Me.btnAddToFiles.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnAddToFiles.Location = New System.Drawing.Point(384, 480)
        Me.btnAddToFiles.Name = "btnAddToFiles"
        Me.btnAddToFiles.Size = New System.Drawing.Size(96, 32)
        Me.btnAddToFiles.TabIndex = 22
        Me.btnAddToFiles.Text = "Add to  files"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(728, 488)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(104, 23)
        Me.btnExit.TabIndex = 24
        Me.btnExit.Text = "Exit program"
        '
        'TabEmpire
        '
        Me.TabEmpire.Controls.Add(Me.panEmpire)
        Me.TabEmpire.Location = New System.Drawing.Point(4, 25)
        Me.TabEmpire.Name = "TabEmpire"
        Me.TabEmpire.Size = New System.Drawing.Size(872, 547)
        Me.TabEmpire.TabIndex = 3
        Me.TabEmpire.Text = "Empire"
        '
        'panEmpire
        '
        Me.panEmpire.BackColor = System.Drawing.SystemColors.Control
        Me.panEmpire.Controls.Add(Me.btnClearEmpireInfo)
        Me.panEmpire.Controls.Add(Me.btnHomePlanet)
        Me.panEmpire.Controls.Add(Me.btnColony8)
        Me.panEmpire.Controls.Add(Me.btnColony6)
        Me.panEmpire.Controls.Add(Me.btnColony1)
        Me.panEmpire.Controls.Add(Me.btnEmpireOverview)
        Me.panEmpire.Controls.Add(Me.btnColony7)
        Me.panEmpire.Controls.Add(Me.btnColony4)
        Me.panEmpire.Controls.Add(Me.btnColony3)
        Me.panEmpire.Controls.Add(Me.btnColony5)
        Me.panEmpire.Controls.Add(Me.btnColony2)
        Me.panEmpire.Controls.Add(Me.PictureBox2)
        Me.panEmpire.Controls.Add(Me.btnSavePlanetInfo)
        Me.panEmpire.Controls.Add(Me.btnExit3)
        Me.panEmpire.Controls.Add(Me.panEmpireOverview)
        Me.panEmpire.Controls.Add(Me.panPlanets)
        Me.panEmpire.Controls.Add(Me.panResearches)
        Me.panEmpire.Location = New System.Drawing.Point(8, 8)
        Me.panEmpire.Name = "panEmpire"
        Me.panEmpire.Size = New System.Drawing.Size(856, 504)
        Me.panEmpire.TabIndex = 24
        '
        'btnClearEmpireInfo
        '
        Me.btnClearEmpireInfo.Location = New System.Drawing.Point(576, 472)
        Me.btnClearEmpireInfo.Name = "btnClearEmpireInfo"
        Me.btnClearEmpireInfo.TabIndex = 161
        Me.btnClearEmpireInfo.Text = "Clear"
        '
        'btnHomePlanet
        '
        Me.btnHomePlanet.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnHomePlanet.Location = New System.Drawing.Point(56, 0)
        Me.btnHomePlanet.Name = "btnHomePlanet"
        Me.btnHomePlanet.Size = New System.Drawing.Size(144, 25)
        Me.btnHomePlanet.TabIndex = 30
        Me.btnHomePlanet.Text = "Home planet"
        '
        'btnColony8
        '
        Me.btnColony8.BackColor = System.Drawing.Color.CadetBlue
        Me.btnColony8.Location = New System.Drawing.Point(488, 24)
        Me.btnColony8.Name = "btnColony8"
        Me.btnColony8.Size = New System.Drawing.Size(144, 25)
        Me.btnColony8.TabIndex = 38
        Me.btnColony8.Text = "Colony8"
        '
        'btnColony6
        '
        Me.btnColony6.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnColony6.Location = New System.Drawing.Point(200, 24)
        Me.btnColony6.Name = "btnColony6"
        Me.btnColony6.Size = New System.Drawing.Size(144, 25)
        Me.btnColony6.TabIndex = 36
        Me.btnColony6.Text = "Colony6"
        '
        'btnColony1
        '
        Me.btnColony1.BackColor = System.Drawing.Color.RosyBrown
        Me.btnColony1.Location = New System.Drawing.Point(200, 0)
        Me.btnColony1.Name = "btnColony1"
        Me.btnColony1.Size = New System.Drawing.Size(144, 25)
        Me.btnColony1.TabIndex = 31
        Me.btnColony1.Text = "Colony1"
        '
        'btnEmpireOverview
        '
        Me.btnEmpireOverview.BackColor = System.Drawing.Color.Gainsboro
        Me.btnEmpireOverview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmpireOverview.Location = New System.Drawing.Point(632, 24)
        Me.btnEmpireOverview.Name = "btnEmpireOverview"
        Me.btnEmpireOverview.Size = New System.Drawing.Size(144, 25)
        Me.btnEmpireOverview.TabIndex = 39
        Me.btnEmpireOverview.Text = "Overview"
        '
        'btnColony7
        '
        Me.btnColony7.BackColor = System.Drawing.Color.Wheat
        Me.btnColony7.Location = New System.Drawing.Point(344, 24)
        Me.btnColony7.Name = "btnColony7"
        Me.btnColony7.Size = New System.Drawing.Size(144, 25)
        Me.btnColony7.TabIndex = 37
        Me.btnColony7.Text = "Colony7"
        '
        'btnColony4
        '
        Me.btnColony4.BackColor = System.Drawing.Color.PowderBlue
        Me.btnColony4.Location = New System.Drawing.Point(632, 0)
        Me.btnColony4.Name = "btnColony4"
        Me.btnColony4.Size = New System.Drawing.Size(144, 25)
        Me.btnColony4.TabIndex = 34
        Me.btnColony4.Text = "Colony4"
        '
        'btnColony3
        '
        Me.btnColony3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnColony3.Location = New System.Drawing.Point(488, 0)
        Me.btnColony3.Name = "btnColony3"
        Me.btnColony3.Size = New System.Drawing.Size(144, 25)
        Me.btnColony3.TabIndex = 33
        Me.btnColony3.Text = "Colony3"
        '
        'btnColony5
        '
        Me.btnColony5.BackColor = System.Drawing.Color.Tan
        Me.btnColony5.Location = New System.Drawing.Point(56, 24)
        Me.btnColony5.Name = "btnColony5"
        Me.btnColony5.Size = New System.Drawing.Size(144, 25)
        Me.btnColony5.TabIndex = 35
        Me.btnColony5.Text = "Colony5"
        '
        'btnColony2
        '
        Me.btnColony2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnColony2.Location = New System.Drawing.Point(344, 0)
        Me.btnColony2.Name = "btnColony2"
        Me.btnColony2.Size = New System.Drawing.Size(144, 25)
        Me.btnColony2.TabIndex = 32
        Me.btnColony2.Text = "Colony2"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(824, 32)
        Me.PictureBox2.TabIndex = 30
        Me.PictureBox2.TabStop = False
        '
        'btnSavePlanetInfo
        '
        Me.btnSavePlanetInfo.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnSavePlanetInfo.Location = New System.Drawing.Point(376, 472)
        Me.btnSavePlanetInfo.Name = "btnSavePlanetInfo"
        Me.btnSavePlanetInfo.Size = New System.Drawing.Size(96, 24)
        Me.btnSavePlanetInfo.TabIndex = 160
        Me.btnSavePlanetInfo.Text = "Save"
        '
        'btnExit3
        '
        Me.btnExit3.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnExit3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit3.Location = New System.Drawing.Point(720, 472)
        Me.btnExit3.Name = "btnExit3"
        Me.btnExit3.Size = New System.Drawing.Size(104, 23)
        Me.btnExit3.TabIndex = 162
        Me.btnExit3.Text = "Exit program"
        '
        'panEmpireOverview
        '
        Me.panEmpireOverview.BackColor = System.Drawing.SystemColors.Control
        Me.panEmpireOverview.Controls.Add(Me.GroupBox3)
        Me.panEmpireOverview.Controls.Add(Me.GroupBox1)
        Me.panEmpireOverview.Controls.Add(Me.GroupBox4)
        Me.panEmpireOverview.Location = New System.Drawing.Point(8, 56)
        Me.panEmpireOverview.Name = "panEmpireOverview"
        Me.panEmpireOverview.Size = New System.Drawing.Size(848, 416)
        Me.panEmpireOverview.TabIndex = 80
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkUsePlanetInfo)
        Me.GroupBox3.Controls.Add(Me.lblTotalEnergy)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.txtProductionPeriodTotal)
        Me.GroupBox3.Controls.Add(Me.lblEnergyShortages)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.lblSumTotalProduction)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.grpDivideResultBy)
        Me.GroupBox3.Controls.Add(Me.txtTotalCrystal)
        Me.GroupBox3.Controls.Add(Me.btnRecalculatePlanetsProduction)
        Me.GroupBox3.Controls.Add(Me.btnInfoUsePlanetInfo)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.btnCalculateTotalMaxProduction)
        Me.GroupBox3.Controls.Add(Me.txtTotalDeuterium)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.txtTotalMetall)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 112)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(840, 128)
        Me.GroupBox3.TabIndex = 208
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Total max production"
        '
        'chkUsePlanetInfo
        '
        Me.chkUsePlanetInfo.Checked = True
        Me.chkUsePlanetInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUsePlanetInfo.Location = New System.Drawing.Point(16, 24)
        Me.chkUsePlanetInfo.Name = "chkUsePlanetInfo"
        Me.chkUsePlanetInfo.Size = New System.Drawing.Size(128, 24)
        Me.chkUsePlanetInfo.TabIndex = 145
        Me.chkUsePlanetInfo.Text = "Use planet info"
        '
        'lblTotalEnergy
        '
        Me.lblTotalEnergy.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTotalEnergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalEnergy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTotalEnergy.Location = New System.Drawing.Point(584, 48)
        Me.lblTotalEnergy.Name = "lblTotalEnergy"
        Me.lblTotalEnergy.Size = New System.Drawing.Size(72, 23)
        Me.lblTotalEnergy.TabIndex = 196
        Me.lblTotalEnergy.Text = "0"
        Me.lblTotalEnergy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.Location = New System.Drawing.Point(520, 48)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 23)
        Me.Label57.TabIndex = 143
        Me.Label57.Text = "Energy : "
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Location = New System.Drawing.Point(168, 48)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(248, 23)
        Me.Label58.TabIndex = 142
        Me.Label58.Text = "Production period other then 1 (hour) ?"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductionPeriodTotal
        '
        Me.txtProductionPeriodTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductionPeriodTotal.Location = New System.Drawing.Point(424, 48)
        Me.txtProductionPeriodTotal.MaxLength = 7
        Me.txtProductionPeriodTotal.Name = "txtProductionPeriodTotal"
        Me.txtProductionPeriodTotal.Size = New System.Drawing.Size(56, 22)
        Me.txtProductionPeriodTotal.TabIndex = 149
        Me.txtProductionPeriodTotal.Text = ""
        Me.txtProductionPeriodTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnergyShortages
        '
        Me.lblEnergyShortages.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblEnergyShortages.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergyShortages.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEnergyShortages.Location = New System.Drawing.Point(800, 48)
        Me.lblEnergyShortages.Name = "lblEnergyShortages"
        Me.lblEnergyShortages.Size = New System.Drawing.Size(24, 23)
        Me.lblEnergyShortages.TabIndex = 140
        Me.lblEnergyShortages.Text = "0"
        Me.lblEnergyShortages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.Location = New System.Drawing.Point(672, 48)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(128, 23)
        Me.Label60.TabIndex = 139
        Me.Label60.Text = "Energy shortages : "
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSumTotalProduction
        '
        Me.lblSumTotalProduction.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSumTotalProduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumTotalProduction.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSumTotalProduction.Location = New System.Drawing.Point(744, 24)
        Me.lblSumTotalProduction.Name = "lblSumTotalProduction"
        Me.lblSumTotalProduction.Size = New System.Drawing.Size(80, 23)
        Me.lblSumTotalProduction.TabIndex = 195
        Me.lblSumTotalProduction.Text = "0"
        Me.lblSumTotalProduction.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.Location = New System.Drawing.Point(696, 24)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(48, 23)
        Me.Label59.TabIndex = 194
        Me.Label59.Text = "Sum : "
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpDivideResultBy
        '
        Me.grpDivideResultBy.Controls.Add(Me.rdbDivideBy1)
        Me.grpDivideResultBy.Controls.Add(Me.rdbDivideBy1k)
        Me.grpDivideResultBy.Controls.Add(Me.rdbDivideBy1M)
        Me.grpDivideResultBy.Location = New System.Drawing.Point(8, 80)
        Me.grpDivideResultBy.Name = "grpDivideResultBy"
        Me.grpDivideResultBy.Size = New System.Drawing.Size(240, 40)
        Me.grpDivideResultBy.TabIndex = 147
        Me.grpDivideResultBy.TabStop = False
        Me.grpDivideResultBy.Text = "Divide result by"
        '
        'rdbDivideBy1
        '
        Me.rdbDivideBy1.Location = New System.Drawing.Point(192, 16)
        Me.rdbDivideBy1.Name = "rdbDivideBy1"
        Me.rdbDivideBy1.Size = New System.Drawing.Size(40, 22)
        Me.rdbDivideBy1.TabIndex = 2
        Me.rdbDivideBy1.Text = "1"
        '
        'rdbDivideBy1k
        '
        Me.rdbDivideBy1k.Checked = True
        Me.rdbDivideBy1k.Location = New System.Drawing.Point(120, 16)
        Me.rdbDivideBy1k.Name = "rdbDivideBy1k"
        Me.rdbDivideBy1k.Size = New System.Drawing.Size(64, 22)
        Me.rdbDivideBy1k.TabIndex = 1
        Me.rdbDivideBy1k.TabStop = True
        Me.rdbDivideBy1k.Text = "1'000"
        '
        'rdbDivideBy1M
        '
        Me.rdbDivideBy1M.Location = New System.Drawing.Point(16, 16)
        Me.rdbDivideBy1M.Name = "rdbDivideBy1M"
        Me.rdbDivideBy1M.Size = New System.Drawing.Size(96, 22)
        Me.rdbDivideBy1M.TabIndex = 0
        Me.rdbDivideBy1M.Text = "1'000'000"
        '
        'txtTotalCrystal
        '
        Me.txtTotalCrystal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCrystal.Location = New System.Drawing.Point(400, 24)
        Me.txtTotalCrystal.Name = "txtTotalCrystal"
        Me.txtTotalCrystal.Size = New System.Drawing.Size(80, 22)
        Me.txtTotalCrystal.TabIndex = 152
        Me.txtTotalCrystal.Text = ""
        Me.txtTotalCrystal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnRecalculatePlanetsProduction
        '
        Me.btnRecalculatePlanetsProduction.Checked = True
        Me.btnRecalculatePlanetsProduction.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

#End Region

End Class
