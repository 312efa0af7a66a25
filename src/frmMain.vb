Option Strict On
Option Explicit On 


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses. Assigning a different
    ''' control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each level box holds a String, and Option Strict On forbids implicit narrowing, so code that
    ''' needs these levels as numbers must convert them explicitly, for example with CInt or
    ''' Integer.TryParse; CInt on an empty or non-numeric box throws, while TryParse returns False
    ''' and leaves 0.
    ''' </summary>
    Friend WithEvents txtLunarBase As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPhalanx As System.Windows.Forms.TextBox
    Friend WithEvents txtJumpGate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label only shows text, so any computed sum placed here must first be turned into a String,
    ''' and reading it back as a number needs the same explicit conversion as the text boxes.
    ''' </summary>
    Friend WithEvents lblSumWorth As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoCheck at its default, a RadioButton unchecks the other radio buttons in the same
    ''' parent container when it is checked, so only one choice per container stays selected at a
    ''' time.
    ''' </summary>
    Friend WithEvents rdbOtherFIle As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblBuildingsWorth As System.Windows.Forms.Label
    ''' <summary>
    ''' The Checked property of these CheckBoxes is a plain Boolean, so unlike the text boxes it
    ''' needs no parsing before use.
    ''' </summary>
    Friend WithEvents chkFirstRaidOfDay As System.Windows.Forms.CheckBox
    Friend WithEvents chkFleetCrushing As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A MainMenu is shown through the form's Menu property rather than through the Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' MenuItems form a tree: top-level items such as this one hold their sub-items in their
    ''' MenuItems collection, and the tree only appears once it is hung under MainMenu1.
    ''' </summary>
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewAttacked As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewEspionage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewRaidReports As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewMessages As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewStatistics As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewRaidOverview As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewPlanetInfo As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Named only by number, so its place in the menu tree is set wherever MenuItems collections
    ''' are filled, not by its name.
    ''' </summary>
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditSettings As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditEmpire As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpInstructions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Each TabPage shows only when it is in TabControlMain's TabPages collection, and the order of
    ''' that collection sets the order of the tabs.
    ''' </summary>
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents TabRaids As System.Windows.Forms.TabPage
    Friend WithEvents TabEmpire As System.Windows.Forms.TabPage
    Friend WithEvents TabSettings As System.Windows.Forms.TabPage
    Friend WithEvents TabNotes As System.Windows.Forms.TabPage
    Friend WithEvents TabShortcutAttacked As System.Windows.Forms.TabPage
    Friend WithEvents TabShortcutRaidOverview As System.Windows.Forms.TabPage
    Friend WithEvents TabShortcutEspionage As System.Windows.Forms.TabPage
    Friend WithEvents TabShortcutMessages As System.Windows.Forms.TabPage
    Friend WithEvents TabShortcutStatistics As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Eight radio buttons are declared here from rdbOtherFIle down to rdbRaidReports, and any of
    ''' them that share one parent container form a single exclusive group.
    ''' </summary>
    Friend WithEvents rdbPlanetInfo As System.Windows.Forms.RadioButton
    Friend WithEvents rdbStatistics As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMessages As System.Windows.Forms.RadioButton
    Friend WithEvents rdbEspionage As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAttacked As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRaidOverview As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRaidReports As System.Windows.Forms.RadioButton
    Friend WithEvents grbFile As System.Windows.Forms.GroupBox
    Friend WithEvents lblEditReports As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every TextBox here, it yields an empty String rather than Nothing when blank.
    ''' </summary>
    Friend WithEvents txtEditFile As System.Windows.Forms.TextBox
    Friend WithEvents btnEditFile As System.Windows.Forms.Button
    Friend WithEvents btnExit2 As System.Windows.Forms.Button
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnUndoEditFile As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' These three text boxes hold resource amounts as text; under Option Strict On any arithmetic
    ''' on them needs an explicit conversion first.
    ''' </summary>
    Friend WithEvents txtMetall As System.Windows.Forms.TextBox
    Friend WithEvents txtCrystal As System.Windows.Forms.TextBox
    Friend WithEvents txtDeuterium As System.Windows.Forms.TextBox
    Friend WithEvents btnCaclulatePlanetProduction As System.Windows.Forms.Button
    Friend WithEvents lblEnergyShortage As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    ''' <summary>
    ''' As text, the period must be parsed before use, and a blank box parses to nothing, so CInt
    ''' would throw while TryParse would report failure.
    ''' </summary>
    Friend WithEvents txtProductionPeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtEnergy As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Integer.Parse and CInt accept a leading minus sign, so a negative temperature typed here
    ''' converts to a negative number.
    ''' </summary>
    Friend WithEvents txtPlanetMaxTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text typed here is a String; turning it into a Date needs an explicit conversion such as
    ''' Date.Parse, whose result depends on the current culture's date format.
    ''' </summary>
    Friend WithEvents txtTodaysDate As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtSearchPlanetInfo As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchPlanetInfo As System.Windows.Forms.Button
    ''' <summary>
    ''' Twelve ship-count text boxes are declared from txtBombers down to txtEspionageProbes,
    ''' scattered among their labels rather than grouped together.
    ''' </summary>
    Friend WithEvents txtBombers As System.Windows.Forms.TextBox
    Friend WithEvents txtDestroyers As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtSolarSatellites As System.Windows.Forms.TextBox
    Friend WithEvents txtDeathStars As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSmallCargos As System.Windows.Forms.TextBox
    Friend WithEvents txtLargeCargos As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtLightFighters As System.Windows.Forms.TextBox
    Friend WithEvents txtHeavyFighters As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtBattleShips As System.Windows.Forms.TextBox
    Friend WithEvents txtCruisers As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtRecyclers As System.Windows.Forms.TextBox
    Friend WithEvents txtEspionageProbes As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel is a container, so controls placed in it move, hide and show with it, and its
    ''' Visible setting applies to all of them at once.
    ''' </summary>
    Friend WithEvents panResearches As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblResearchesWorth As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Button raises Click both when pressed and when its PerformClick method is called from
    ''' code.
    ''' </summary>
    Friend WithEvents btnSaveResearches As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtShieldingTechnology As System.Windows.Forms.TextBox
    Friend WithEvents txtWeaponTechnology As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtComputerTechnology As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtEspionageTechnology As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtHyperspaceTechnology As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtEnergyTechnology As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtPlasmaTechnology As System.Windows.Forms.TextBox
    Friend WithEvents txtIonTechnology As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents txtLaserTechnology As System.Windows.Forms.TextBox
    Friend WithEvents txtHyperspaceDrive As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtArmourTechnology As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents txtGravitonTechnology As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Three percentage labels come before lblResearchesWorth. With Single operands, a part divided
    ''' by a zero total gives NaN or Infinity instead of an exception; 2.0E6 of 8.0E6 times 100
    ''' gives 25.
    ''' </summary>
    Friend WithEvents lblFleetsWorthInPercent As System.Windows.Forms.Label
    Friend WithEvents lblDefensesWorthInPercent As System.Windows.Forms.Label
    Friend WithEvents lblBuildingsWorthInPercent As System.Windows.Forms.Label
    ''' <summary>
    ''' Placed among the research fields but named for a building level, so its place in this list
    ''' says nothing about how code groups it.
    ''' </summary>
    Friend WithEvents txtResearchLab As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btnViewLongReports As System.Windows.Forms.Button
    Friend WithEvents btnViewShortReports As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnSummarizeRaidReport As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents btnAddToFiles As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    ''' <summary>
    ''' Only its Checked state is a value; the setting it stands for is held in the separate
    ''' AutoSave field below.
    ''' </summary>
    Friend WithEvents chkAutoSave As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTerraformer As System.Windows.Forms.TextBox
    Friend WithEvents btnApplyNewPlanetName As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents grbChoosePlanet As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Nine planet radio buttons, rdbPlanet0 through rdbPlanet8, are declared out of order;
    ''' matching them to planets must go by name or by code, not by their order here.
    ''' </summary>
    Friend WithEvents rdbPlanet4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet6 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet7 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet8 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPlanet0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' An empty name is a legal String value here, so nothing in these declarations keeps a blank
    ''' name out.
    ''' </summary>
    Friend WithEvents txtNewPlanetName As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents panEmpire As System.Windows.Forms.Panel
    Friend WithEvents btnClearEmpireInfo As System.Windows.Forms.Button
    ''' <summary>
    ''' One home-planet button and eight colony buttons make nine, the same count as the rdbPlanet
    ''' radio buttons above, though these declarations alone do not tie the two sets together.
    ''' </summary>
    Friend WithEvents btnHomePlanet As System.Windows.Forms.Button
    Friend WithEvents btnColony8 As System.Windows.Forms.Button
    Friend WithEvents btnColony6 As System.Windows.Forms.Button
    Friend WithEvents btnColony1 As System.Windows.Forms.Button
    Friend WithEvents btnEmpireOverview As System.Windows.Forms.Button
    Friend WithEvents btnColony7 As System.Windows.Forms.Button
    Friend WithEvents btnColony4 As System.Windows.Forms.Button
    Friend WithEvents txtAllianceDepot As System.Windows.Forms.TextBox
    Friend WithEvents btnColony3 As System.Windows.Forms.Button
    Friend WithEvents btnColony5 As System.Windows.Forms.Button
    Friend WithEvents btnColony2 As System.Windows.Forms.Button
    ''' <summary>
    ''' A PictureBox shows whatever image is assigned to its Image property and is blank until one
    ''' is set.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSavePlanetInfo As System.Windows.Forms.Button
    Friend WithEvents btnExit3 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Panel nested among the empire controls; hiding it hides every control inside it.
    ''' </summary>
    Friend WithEvents panEmpireOverview As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCalculateTotalWorth As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtMissileSilo As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' Three weight text boxes, one per resource. They are text until parsed, and Single.Parse
    ''' follows the current culture's decimal separator, so "1.5" and "1,5" can read differently on
    ''' different systems.
    ''' </summary>
    Friend WithEvents txtMetallWeight As System.Windows.Forms.TextBox
    Friend WithEvents txtCrystalWeight As System.Windows.Forms.TextBox
    Friend WithEvents txtDeuteriumWeight As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lblFleetsWorth and lblDefensesWorth sit beside the Single worth fields declared at the end
    ''' of the class; showing those values here needs an explicit ToString or format call.
    ''' </summary>
    Friend WithEvents lblFleetsWorth As System.Windows.Forms.Label
    Friend WithEvents lblDefensesWorth As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Its Checked state is a Boolean that can be read directly, so it needs no conversion.
    ''' </summary>
    Friend WithEvents chkUsePlanetInfo As System.Windows.Forms.CheckBox
    Friend WithEvents lblTotalEnergy As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtMetallMine As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' A separate period box from txtProductionPeriod, so the two can hold different values and
    ''' neither updates the other by itself.
    ''' </summary>
    Friend WithEvents txtProductionPeriodTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblEnergyShortages As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents lblSumTotalProduction As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents grpDivideResultBy As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Three radio buttons in grpDivideResultBy pick a divisor; for example 12,345,678 divided by
    ''' 1,000 gives 12,345.678, and divided by 1,000,000 gives about 12.35.
    ''' </summary>
    Friend WithEvents rdbDivideBy1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDivideBy1k As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDivideBy1M As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A Single keeps only about seven significant digits: 12,345,678 is below 2 to the power 24
    ''' and is stored exactly, but 123,456,789 rounds to 123,456,792.
    ''' </summary>
    Friend WithEvents txtTotalCrystal As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared as a CheckBox despite its btn prefix, so code reads its Checked state and handlers
    ''' see CheckedChanged rather than a button Click.
    ''' </summary>
    Friend WithEvents btnRecalculatePlanetsProduction As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' This Button raises Click like the others; the CheckBox next to it is the one whose state
    ''' code reads.
    ''' </summary>
    Friend WithEvents btnInfoUsePlanetInfo As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents btnCalculateTotalMaxProduction As System.Windows.Forms.Button
    Friend WithEvents txtTotalDeuterium As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtTotalMetall As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Twelve lblShipTotal labels, 0 through 11, are declared out of order and match the twelve
    ''' ship text boxes in count only, so any loop over them must list them in order by name.
    ''' </summary>
    Friend WithEvents lblShipTotal5 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal11 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal4 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal3 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal9 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal2 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal8 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal1 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal7 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal0 As System.Windows.Forms.Label
    Friend WithEvents lblShipTotal6 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' Named lbl71 rather than Label71, and Label71 also exists, so the two are different controls.
    ''' </summary>
    Friend WithEvents lbl71 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sits among the Label declarations; its Click works like that of any other Button.
    ''' </summary>
    Friend WithEvents btnAddResearches As System.Windows.Forms.Button
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' The third Panel in the empire group, alongside panEmpire and panEmpireOverview, so which of
    ''' them is visible decides which set of controls shows.
    ''' </summary>
    Friend WithEvents panPlanets As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCrystalMine As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Defense counts are text like the ship counts; each needs explicit conversion, and a blank
    ''' box gives no number.
    ''' </summary>
    Friend WithEvents txtInterplanetaryMissiles As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtAntiBallisticMissiles As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtLargeShieldDome As System.Windows.Forms.TextBox
    Friend WithEvents txtSmallShieldDome As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtPlasmaTurrets As System.Windows.Forms.TextBox
    Friend WithEvents txtIonCannons As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtGaussCannons As System.Windows.Forms.TextBox
    Friend WithEvents txtDeuteriumSynthesizer As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtHeavyLasers As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtLightLasers As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtRocketLaunchers As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Storage levels come as text and are mixed in with their labels, so their declaration order
    ''' says nothing about where they appear.
    ''' </summary>
    Friend WithEvents txtDeuteriumTank As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtCrystalStorage As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtMetallStorage As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtShipyard As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reading a level from this box works like every other level field here: the text must be
    ''' parsed under Option Strict On.
    ''' </summary>
    Friend WithEvents txtNaniteFactory As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtRoboticsFactory As System.Windows.Forms.TextBox
    Friend WithEvents txtFusionReactor As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' The last declared control; like every WithEvents field here it is Nothing until an instance
    ''' is assigned, and reading its Text before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents txtSolarPlant As System.Windows.Forms.TextBox

#End Region

#Region "Global variables"


    ''' <summary>
    ''' Starts as False; chkAutoSave's CheckedChanged sets it, and Load ticks the box as
    ''' settings.OOG keeps it.
    ''' </summary>
    Dim AutoSave As Boolean

    'Variables for calculating the total worth of the empire
    Dim sngTotalBuildingsWorth As Single
    ''' <summary>
    ''' These worth fields are form-level, so they start at 0.0 and keep their values between calls
    ''' until code resets them.
    ''' </summary>
    Dim sngTotalFleetsWorth As Single
    ''' <summary>
    ''' Single sums build up rounding error as more values are added, so once totals pass about 16.7
    ''' million (2 to the power 24) each added amount is rounded to the nearest value a Single can
    ''' store.
    ''' </summary>
    Dim sngTotalDefensesWorth As Single
    ''' <summary>
    ''' Because Dim at class level makes this field Private, only code inside frmMain can read or
    ''' reset it.
    ''' </summary>
    Dim sngResearchesWorth As Single

#End Region

End Class
