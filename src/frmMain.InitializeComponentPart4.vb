Option Strict Off
Option Explicit On
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
	
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
        Me.txtCrystal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrystal.Location = New System.Drawing.Point(448, 16)
        Me.txtCrystal.Name = "txtCrystal"
        Me.txtCrystal.Size = New System.Drawing.Size(96, 22)
        Me.txtCrystal.TabIndex = 65
        Me.txtCrystal.TabStop = False
        Me.txtCrystal.Text = ""
        Me.txtCrystal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMetall
        '
        Me.txtMetall.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetall.Location = New System.Drawing.Point(280, 16)
        Me.txtMetall.Name = "txtMetall"
        Me.txtMetall.Size = New System.Drawing.Size(96, 22)
        Me.txtMetall.TabIndex = 64
        Me.txtMetall.TabStop = False
        Me.txtMetall.Text = ""
        Me.txtMetall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.Location = New System.Drawing.Point(32, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 23)
        Me.Label53.TabIndex = 118
        Me.Label53.Text = "Max temp of planet : "
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtInterplanetaryMissiles)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.txtAntiBallisticMissiles)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.txtLargeShieldDome)
        Me.GroupBox8.Controls.Add(Me.txtSmallShieldDome)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.txtPlasmaTurrets)
        Me.GroupBox8.Controls.Add(Me.txtIonCannons)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.txtGaussCannons)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.txtHeavyLasers)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.txtLightLasers)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.txtRocketLaunchers)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 320)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(840, 80)
        Me.GroupBox8.TabIndex = 132
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Defenses"
        '
        'txtInterplanetaryMissiles
        '
        Me.txtInterplanetaryMissiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInterplanetaryMissiles.Location = New System.Drawing.Point(792, 48)
        Me.txtInterplanetaryMissiles.Name = "txtInterplanetaryMissiles"
        Me.txtInterplanetaryMissiles.Size = New System.Drawing.Size(32, 22)
        Me.txtInterplanetaryMissiles.TabIndex = 92
        Me.txtInterplanetaryMissiles.Text = ""
        Me.txtInterplanetaryMissiles.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(696, 48)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 30)
        Me.Label38.TabIndex = 110
        Me.Label38.Text = "Interplanetary Missiles : "
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAntiBallisticMissiles
        '
        Me.txtAntiBallisticMissiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAntiBallisticMissiles.Location = New System.Drawing.Point(648, 48)
        Me.txtAntiBallisticMissiles.Name = "txtAntiBallisticMissiles"
        Me.txtAntiBallisticMissiles.Size = New System.Drawing.Size(32, 22)
        Me.txtAntiBallisticMissiles.TabIndex = 91
        Me.txtAntiBallisticMissiles.Text = ""
        Me.txtAntiBallisticMissiles.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(360, 48)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(136, 24)
        Me.Label40.TabIndex = 105
        Me.Label40.Text = "Large Shield Dome : "
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLargeShieldDome
        '
        Me.txtLargeShieldDome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargeShieldDome.Location = New System.Drawing.Point(496, 48)
        Me.txtLargeShieldDome.MaxLength = 1
        Me.txtLargeShieldDome.Name = "txtLargeShieldDome"
        Me.txtLargeShieldDome.Size = New System.Drawing.Size(24, 22)
        Me.txtLargeShieldDome.TabIndex = 90
        Me.txtLargeShieldDome.Text = ""
        Me.txtLargeShieldDome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSmallShieldDome
        '
        Me.txtSmallShieldDome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmallShieldDome.Location = New System.Drawing.Point(328, 48)
        Me.txtSmallShieldDome.MaxLength = 1
        Me.txtSmallShieldDome.Name = "txtSmallShieldDome"
        Me.txtSmallShieldDome.Size = New System.Drawing.Size(24, 22)
        Me.txtSmallShieldDome.TabIndex = 89
        Me.txtSmallShieldDome.Text = ""
        Me.txtSmallShieldDome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(544, 48)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(88, 30)
        Me.Label39.TabIndex = 106
        Me.Label39.Text = "Anti-Ballistic Missiles : "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(200, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(136, 24)
        Me.Label41.TabIndex = 104
        Me.Label41.Text = "Small Shield Dome : "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlasmaTurrets
        '
        Me.txtPlasmaTurrets.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlasmaTurrets.Location = New System.Drawing.Point(152, 48)
        Me.txtPlasmaTurrets.Name = "txtPlasmaTurrets"
        Me.txtPlasmaTurrets.Size = New System.Drawing.Size(32, 22)
        Me.txtPlasmaTurrets.TabIndex = 88
        Me.txtPlasmaTurrets.Text = ""
        Me.txtPlasmaTurrets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIonCannons
        '
        Me.txtIonCannons.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIonCannons.Location = New System.Drawing.Point(792, 16)
        Me.txtIonCannons.Name = "txtIonCannons"
        Me.txtIonCannons.Size = New System.Drawing.Size(32, 22)
        Me.txtIonCannons.TabIndex = 87
        Me.txtIonCannons.Text = ""
        Me.txtIonCannons.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(40, 48)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 24)
        Me.Label42.TabIndex = 102
        Me.Label42.Text = "Plasma Turrets : "
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGaussCannons
        '
        Me.txtGaussCannons.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGaussCannons.Location = New System.Drawing.Point(648, 16)
        Me.txtGaussCannons.Name = "txtGaussCannons"
        Me.txtGaussCannons.Size = New System.Drawing.Size(32, 22)
        Me.txtGaussCannons.TabIndex = 86
        Me.txtGaussCannons.Text = ""
        Me.txtGaussCannons.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.Location = New System.Drawing.Point(696, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 23)
        Me.Label43.TabIndex = 100
        Me.Label43.Text = "Ion Cannons : "
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHeavyLasers
        '
        Me.txtHeavyLasers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeavyLasers.Location = New System.Drawing.Point(488, 16)
        Me.txtHeavyLasers.Name = "txtHeavyLasers"
        Me.txtHeavyLasers.Size = New System.Drawing.Size(32, 22)
        Me.txtHeavyLasers.TabIndex = 85
        Me.txtHeavyLasers.Text = ""
        Me.txtHeavyLasers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Location = New System.Drawing.Point(384, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 23)
        Me.Label45.TabIndex = 95
        Me.Label45.Text = "Heavy Lasers : "
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLightLasers
        '
        Me.txtLightLasers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLightLasers.Location = New System.Drawing.Point(312, 16)
        Me.txtLightLasers.Name = "txtLightLasers"
        Me.txtLightLasers.Size = New System.Drawing.Size(40, 22)
        Me.txtLightLasers.TabIndex = 84
        Me.txtLightLasers.Text = ""
        Me.txtLightLasers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.Location = New System.Drawing.Point(536, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(112, 23)
        Me.Label44.TabIndex = 96
        Me.Label44.Text = "Gauss Cannons : "
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.Location = New System.Drawing.Point(216, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(128, 23)
        Me.Label46.TabIndex = 94
        Me.Label46.Text = "Light Lasers : "
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRocketLaunchers
        '
        Me.txtRocketLaunchers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRocketLaunchers.Location = New System.Drawing.Point(152, 16)
        Me.txtRocketLaunchers.Name = "txtRocketLaunchers"
        Me.txtRocketLaunchers.Size = New System.Drawing.Size(40, 22)
        Me.txtRocketLaunchers.TabIndex = 83
        Me.txtRocketLaunchers.Text = ""
        Me.txtRocketLaunchers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(24, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(128, 23)
        Me.Label47.TabIndex = 92
        Me.Label47.Text = "Rocket Launchers : "
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panResearches
        '
        Me.panResearches.Controls.Add(Me.btnSaveResearches)
        Me.panResearches.Controls.Add(Me.GroupBox2)
        Me.panResearches.Location = New System.Drawing.Point(8, 56)
        Me.panResearches.Name = "panResearches"
        Me.panResearches.Size = New System.Drawing.Size(848, 392)
        Me.panResearches.TabIndex = 163
        '
        'btnSaveResearches
        '
        Me.btnSaveResearches.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnSaveResearches.Location = New System.Drawing.Point(672, 344)
        Me.btnSaveResearches.Name = "btnSaveResearches"
        Me.btnSaveResearches.Size = New System.Drawing.Size(144, 24)
        Me.btnSaveResearches.TabIndex = 164
        Me.btnSaveResearches.Text = "Save Researches"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.txtGravitonTechnology)
        Me.GroupBox2.Controls.Add(Me.txtIntergalacticResearchNetwork)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.txtArmourTechnology)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.txtPlasmaTechnology)
        Me.GroupBox2.Controls.Add(Me.txtIonTechnology)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.txtLaserTechnology)
        Me.GroupBox2.Controls.Add(Me.txtHyperspaceDrive)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.txtImpulseDrive)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.txtCombustionDrive)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.txtHyperspaceTechnology)
        Me.GroupBox2.Controls.Add(Me.txtEnergyTechnology)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.txtShieldingTechnology)
        Me.GroupBox2.Controls.Add(Me.txtWeaponTechnology)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.txtComputerTechnology)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.txtEspionageTechnology)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(840, 304)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Research levels"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.Location = New System.Drawing.Point(416, 256)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(168, 24)
        Me.Label96.TabIndex = 114
        Me.Label96.Text = "Graviton Technology :"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGravitonTechnology
        '
        Me.txtGravitonTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGravitonTechnology.Location = New System.Drawing.Point(592, 256)
        Me.txtGravitonTechnology.Name = "txtGravitonTechnology"
        Me.txtGravitonTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtGravitonTechnology.TabIndex = 72
        Me.txtGravitonTechnology.Text = ""
        Me.txtGravitonTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIntergalacticResearchNetwork
        '
        Me.txtIntergalacticResearchNetwork.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntergalacticResearchNetwork.Location = New System.Drawing.Point(592, 224)
        Me.txtIntergalacticResearchNetwork.Name = "txtIntergalacticResearchNetwork"
        Me.txtIntergalacticResearchNetwork.Size = New System.Drawing.Size(32, 22)
        Me.txtIntergalacticResearchNetwork.TabIndex = 71
        Me.txtIntergalacticResearchNetwork.Text = ""
        Me.txtIntergalacticResearchNetwork.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label97.Location = New System.Drawing.Point(416, 224)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(160, 24)
        Me.Label97.TabIndex = 113
        Me.Label97.Text = "Intergalactic Research Network :"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtArmourTechnology
        '
        Me.txtArmourTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArmourTechnology.Location = New System.Drawing.Point(288, 160)
        Me.txtArmourTechnology.Name = "txtArmourTechnology"
        Me.txtArmourTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtArmourTechnology.TabIndex = 62
        Me.txtArmourTechnology.Text = ""
        Me.txtArmourTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label95.Location = New System.Drawing.Point(112, 160)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(160, 24)
        Me.Label95.TabIndex = 110
        Me.Label95.Text = "Armour Technology :"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label77.Location = New System.Drawing.Point(416, 192)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(168, 24)
        Me.Label77.TabIndex = 108
        Me.Label77.Text = "Plasma Technology :"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlasmaTechnology
        '
        Me.txtPlasmaTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlasmaTechnology.Location = New System.Drawing.Point(592, 192)
        Me.txtPlasmaTechnology.Name = "txtPlasmaTechnology"
        Me.txtPlasmaTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtPlasmaTechnology.TabIndex = 70
        Me.txtPlasmaTechnology.Text = ""
        Me.txtPlasmaTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIonTechnology
        '
        Me.txtIonTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIonTechnology.Location = New System.Drawing.Point(592, 160)
        Me.txtIonTechnology.Name = "txtIonTechnology"
        Me.txtIonTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtIonTechnology.TabIndex = 69
        Me.txtIonTechnology.Text = ""
        Me.txtIonTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label83.Location = New System.Drawing.Point(416, 160)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(160, 24)
        Me.Label83.TabIndex = 107
        Me.Label83.Text = "Ion Technology :"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label86.Location = New System.Drawing.Point(416, 128)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(160, 24)
        Me.Label86.TabIndex = 104
        Me.Label86.Text = "Laser Technology :"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLaserTechnology
        '
        Me.txtLaserTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLaserTechnology.Location = New System.Drawing.Point(592, 128)
        Me.txtLaserTechnology.Name = "txtLaserTechnology"
        Me.txtLaserTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtLaserTechnology.TabIndex = 68
        Me.txtLaserTechnology.Text = ""
        Me.txtLaserTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHyperspaceDrive
        '
        Me.txtHyperspaceDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHyperspaceDrive.Location = New System.Drawing.Point(592, 96)
        Me.txtHyperspaceDrive.Name = "txtHyperspaceDrive"
        Me.txtHyperspaceDrive.Size = New System.Drawing.Size(32, 22)
        Me.txtHyperspaceDrive.TabIndex = 67
        Me.txtHyperspaceDrive.Text = ""
        Me.txtHyperspaceDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label88.Location = New System.Drawing.Point(416, 96)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(160, 24)
        Me.Label88.TabIndex = 103
        Me.Label88.Text = "Hyperspace Drive : "
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtImpulseDrive
        '
        Me.txtImpulseDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpulseDrive.Location = New System.Drawing.Point(592, 64)
        Me.txtImpulseDrive.Name = "txtImpulseDrive"
        Me.txtImpulseDrive.Size = New System.Drawing.Size(32, 22)
        Me.txtImpulseDrive.TabIndex = 66
        Me.txtImpulseDrive.Text = ""
        Me.txtImpulseDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label90.Location = New System.Drawing.Point(416, 64)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(160, 23)
        Me.Label90.TabIndex = 100
        Me.Label90.Text = "Impulse Drive :"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label91.Location = New System.Drawing.Point(416, 32)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(168, 23)
        Me.Label91.TabIndex = 97
        Me.Label91.Text = "Combustion Drive :"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCombustionDrive
        '
        Me.txtCombustionDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCombustionDrive.Location = New System.Drawing.Point(592, 32)
        Me.txtCombustionDrive.Name = "txtCombustionDrive"
        Me.txtCombustionDrive.Size = New System.Drawing.Size(32, 22)
        Me.txtCombustionDrive.TabIndex = 65
        Me.txtCombustionDrive.Text = ""
        Me.txtCombustionDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.Location = New System.Drawing.Point(112, 224)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(168, 24)
        Me.Label85.TabIndex = 96
        Me.Label85.Text = "Hyperspace Technology :"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyperspaceTechnology
        '
        Me.txtHyperspaceTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHyperspaceTechnology.Location = New System.Drawing.Point(288, 224)
        Me.txtHyperspaceTechnology.Name = "txtHyperspaceTechnology"
        Me.txtHyperspaceTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtHyperspaceTechnology.TabIndex = 64
        Me.txtHyperspaceTechnology.Text = ""
        Me.txtHyperspaceTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnergyTechnology
        '
        Me.txtEnergyTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnergyTechnology.Location = New System.Drawing.Point(288, 192)
        Me.txtEnergyTechnology.Name = "txtEnergyTechnology"
        Me.txtEnergyTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtEnergyTechnology.TabIndex = 63
        Me.txtEnergyTechnology.Text = ""
        Me.txtEnergyTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label87.Location = New System.Drawing.Point(112, 192)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(160, 24)
        Me.Label87.TabIndex = 95
        Me.Label87.Text = "Energy Technology :"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label82.Location = New System.Drawing.Point(112, 128)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(160, 24)
        Me.Label82.TabIndex = 92
        Me.Label82.Text = "Shielding Technology :"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShieldingTechnology
        '
        Me.txtShieldingTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShieldingTechnology.Location = New System.Drawing.Point(288, 128)
        Me.txtShieldingTechnology.Name = "txtShieldingTechnology"
        Me.txtShieldingTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtShieldingTechnology.TabIndex = 61
        Me.txtShieldingTechnology.Text = ""
        Me.txtShieldingTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeaponTechnology
        '
        Me.txtWeaponTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeaponTechnology.Location = New System.Drawing.Point(288, 96)
        Me.txtWeaponTechnology.Name = "txtWeaponTechnology"
        Me.txtWeaponTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtWeaponTechnology.TabIndex = 60
        Me.txtWeaponTechnology.Text = ""
        Me.txtWeaponTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label84.Location = New System.Drawing.Point(112, 96)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(160, 24)
        Me.Label84.TabIndex = 81
        Me.Label84.Text = "Weapon Technology :"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComputerTechnology
        '
        Me.txtComputerTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComputerTechnology.Location = New System.Drawing.Point(288, 64)
        Me.txtComputerTechnology.Name = "txtComputerTechnology"
        Me.txtComputerTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtComputerTechnology.TabIndex = 59
        Me.txtComputerTechnology.Text = ""
        Me.txtComputerTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label89.Location = New System.Drawing.Point(112, 64)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(160, 23)
        Me.Label89.TabIndex = 71
        Me.Label89.Text = "Computer Technology :"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label94.Location = New System.Drawing.Point(112, 32)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(168, 23)
        Me.Label94.TabIndex = 58
        Me.Label94.Text = "Espionage Technology : "
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEspionageTechnology
        '
        Me.txtEspionageTechnology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEspionageTechnology.Location = New System.Drawing.Point(288, 32)
        Me.txtEspionageTechnology.Name = "txtEspionageTechnology"
        Me.txtEspionageTechnology.Size = New System.Drawing.Size(32, 22)
        Me.txtEspionageTechnology.TabIndex = 58
        Me.txtEspionageTechnology.Text = ""
        Me.txtEspionageTechnology.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabNotes
        '
        Me.TabNotes.Controls.Add(Me.grbFile)
        Me.TabNotes.Controls.Add(Me.btnUndoEditFile)
        Me.TabNotes.Controls.Add(Me.btnSearch)
        Me.TabNotes.Controls.Add(Me.lblSearch)
        Me.TabNotes.Controls.Add(Me.txtSearch)
        Me.TabNotes.Controls.Add(Me.btnExit2)
        Me.TabNotes.Controls.Add(Me.btnEditFile)
        Me.TabNotes.Controls.Add(Me.txtEditFile)
        Me.TabNotes.Controls.Add(Me.lblEditReports)
        Me.TabNotes.Location = New System.Drawing.Point(4, 22)
        Me.TabNotes.Name = "TabNotes"
        Me.TabNotes.Size = New System.Drawing.Size(872, 550)
        Me.TabNotes.TabIndex = 5
        Me.TabNotes.Text = "Notes"
        '
        'grbFile
        '
        Me.grbFile.Controls.Add(Me.rdbOtherFIle)
        Me.grbFile.Controls.Add(Me.rdbPlanetInfo)
        Me.grbFile.Controls.Add(Me.rdbStatistics)
        Me.grbFile.Controls.Add(Me.rdbMessages)
        Me.grbFile.Controls.Add(Me.rdbEspionage)
        Me.grbFile.Controls.Add(Me.rdbAttacked)
        Me.grbFile.Controls.Add(Me.rdbRaidOverview)
        Me.grbFile.Controls.Add(Me.rdbRaidReports)
        Me.grbFile.Location = New System.Drawing.Point(736, 64)
        Me.grbFile.Name = "grbFile"
        Me.grbFile.Size = New System.Drawing.Size(128, 208)
        Me.grbFile.TabIndex = 108
        Me.grbFile.TabStop = False
        Me.grbFile.Text = "File"
        '
        'rdbOtherFIle
        '
        Me.rdbOtherFIle.Enabled = False
        Me.rdbOtherFIle.Location = New System.Drawing.Point(8, 184)
        Me.rdbOtherFIle.Name = "rdbOtherFIle"
        Me.rdbOtherFIle.Size = New System.Drawing.Size(96, 20)
        Me.rdbOtherFIle.TabIndex = 7
        Me.rdbOtherFIle.Text = "other file"
        '
        'rdbPlanetInfo
        '
        Me.rdbPlanetInfo.Location = New System.Drawing.Point(8, 112)
        Me.rdbPlanetInfo.Name = "rdbPlanetInfo"
        Me.rdbPlanetInfo.Size = New System.Drawing.Size(96, 20)
        Me.rdbPlanetInfo.TabIndex = 103
        Me.rdbPlanetInfo.Text = "Planet info"
        '
        'rdbStatistics
        '
        Me.rdbStatistics.Location = New System.Drawing.Point(8, 160)
        Me.rdbStatistics.Name = "rdbStatistics"
        Me.rdbStatistics.Size = New System.Drawing.Size(88, 20)
        Me.rdbStatistics.TabIndex = 105
        Me.rdbStatistics.Text = "Statistics"
        '
        'rdbMessages
        '
        Me.rdbMessages.Location = New System.Drawing.Point(8, 136)
        Me.rdbMessages.Name = "rdbMessages"
        Me.rdbMessages.Size = New System.Drawing.Size(88, 20)
        Me.rdbMessages.TabIndex = 104
        Me.rdbMessages.Text = "Messages"
        '
        'rdbEspionage
        '
        Me.rdbEspionage.Location = New System.Drawing.Point(8, 88)
        Me.rdbEspionage.Name = "rdbEspionage"
        Me.rdbEspionage.Size = New System.Drawing.Size(96, 20)
        Me.rdbEspionage.TabIndex = 102
        Me.rdbEspionage.Text = "Espionage"
        '
        'rdbAttacked
        '
        Me.rdbAttacked.Location = New System.Drawing.Point(8, 64)
        Me.rdbAttacked.Name = "rdbAttacked"
        Me.rdbAttacked.Size = New System.Drawing.Size(80, 20)
        Me.rdbAttacked.TabIndex = 101
        Me.rdbAttacked.Text = "Attacked"
        '
        'rdbRaidOverview
        '
        Me.rdbRaidOverview.Location = New System.Drawing.Point(8, 40)
        Me.rdbRaidOverview.Name = "rdbRaidOverview"
        Me.rdbRaidOverview.Size = New System.Drawing.Size(112, 20)
        Me.rdbRaidOverview.TabIndex = 100
        Me.rdbRaidOverview.Text = "Raid ovreview"
        '
        'rdbRaidReports
        '
        Me.rdbRaidReports.Location = New System.Drawing.Point(8, 16)
        Me.rdbRaidReports.Name = "rdbRaidReports"
        Me.rdbRaidReports.Size = New System.Drawing.Size(104, 20)
        Me.rdbRaidReports.TabIndex = 99
        Me.rdbRaidReports.Text = "Raid reports"
        '
        'btnUndoEditFile
        '
        Me.btnUndoEditFile.BackColor = System.Drawing.Color.DarkGray
        Me.btnUndoEditFile.Location = New System.Drawing.Point(744, 352)
        Me.btnUndoEditFile.Name = "btnUndoEditFile"
        Me.btnUndoEditFile.Size = New System.Drawing.Size(112, 24)
        Me.btnUndoEditFile.TabIndex = 107
        Me.btnUndoEditFile.Text = "Undo changes"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(600, 12)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(40, 23)
        Me.btnSearch.TabIndex = 98
        Me.btnSearch.Text = "Go !"
        '
        'lblSearch
        '
        Me.lblSearch.Location = New System.Drawing.Point(344, 8)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(112, 32)
		End Sub
#End Region 
End Class
