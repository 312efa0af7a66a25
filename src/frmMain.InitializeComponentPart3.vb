Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'Label6
        '
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Jump Gate : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLunarBase
        '
        Me.txtLunarBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLunarBase.Location = New System.Drawing.Point(144, 112)
        Me.txtLunarBase.Name = "txtLunarBase"
        Me.txtLunarBase.Size = New System.Drawing.Size(32, 22)
        Me.txtLunarBase.TabIndex = 80
        Me.txtLunarBase.Text = ""
        Me.txtLunarBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.Location = New System.Drawing.Point(48, 112)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 24)
        Me.Label37.TabIndex = 90
        Me.Label37.Text = "Lunar Base : "
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label65.Location = New System.Drawing.Point(192, 112)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(112, 24)
        Me.Label65.TabIndex = 91
        Me.Label65.Text = "Sensor Phalanx : "
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDeuteriumTank
        '
        Me.txtDeuteriumTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeuteriumTank.Location = New System.Drawing.Point(144, 80)
        Me.txtDeuteriumTank.Name = "txtDeuteriumTank"
        Me.txtDeuteriumTank.Size = New System.Drawing.Size(32, 22)
        Me.txtDeuteriumTank.TabIndex = 75
        Me.txtDeuteriumTank.Text = ""
        Me.txtDeuteriumTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Location = New System.Drawing.Point(24, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 24)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "Deuterium Tank : "
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCrystalStorage
        '
        Me.txtCrystalStorage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrystalStorage.Location = New System.Drawing.Point(792, 48)
        Me.txtCrystalStorage.Name = "txtCrystalStorage"
        Me.txtCrystalStorage.Size = New System.Drawing.Size(32, 22)
        Me.txtCrystalStorage.TabIndex = 74
        Me.txtCrystalStorage.Text = ""
        Me.txtCrystalStorage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMetallStorage
        '
        Me.txtMetallStorage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetallStorage.Location = New System.Drawing.Point(632, 48)
        Me.txtMetallStorage.Name = "txtMetallStorage"
        Me.txtMetallStorage.Size = New System.Drawing.Size(32, 22)
        Me.txtMetallStorage.TabIndex = 73
        Me.txtMetallStorage.Text = ""
        Me.txtMetallStorage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Location = New System.Drawing.Point(680, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(112, 23)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "Crystal Storage : "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtShipyard
        '
        Me.txtShipyard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipyard.Location = New System.Drawing.Point(480, 48)
        Me.txtShipyard.Name = "txtShipyard"
        Me.txtShipyard.Size = New System.Drawing.Size(32, 22)
        Me.txtShipyard.TabIndex = 72
        Me.txtShipyard.Text = ""
        Me.txtShipyard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNaniteFactory
        '
        Me.txtNaniteFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNaniteFactory.Location = New System.Drawing.Point(304, 48)
        Me.txtNaniteFactory.Name = "txtNaniteFactory"
        Me.txtNaniteFactory.Size = New System.Drawing.Size(32, 22)
        Me.txtNaniteFactory.TabIndex = 71
        Me.txtNaniteFactory.Text = ""
        Me.txtNaniteFactory.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.Location = New System.Drawing.Point(400, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 23)
        Me.Label29.TabIndex = 74
        Me.Label29.Text = "Shipyard : "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.Location = New System.Drawing.Point(528, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 23)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "Metal Storage : "
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Location = New System.Drawing.Point(192, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(128, 23)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "Nanite Factory : "
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRoboticsFactory
        '
        Me.txtRoboticsFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoboticsFactory.Location = New System.Drawing.Point(144, 48)
        Me.txtRoboticsFactory.Name = "txtRoboticsFactory"
        Me.txtRoboticsFactory.Size = New System.Drawing.Size(32, 22)
        Me.txtRoboticsFactory.TabIndex = 70
        Me.txtRoboticsFactory.Text = ""
        Me.txtRoboticsFactory.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFusionReactor
        '
        Me.txtFusionReactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFusionReactor.Location = New System.Drawing.Point(792, 16)
        Me.txtFusionReactor.Name = "txtFusionReactor"
        Me.txtFusionReactor.Size = New System.Drawing.Size(32, 22)
        Me.txtFusionReactor.TabIndex = 62
        Me.txtFusionReactor.Text = ""
        Me.txtFusionReactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.Location = New System.Drawing.Point(24, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 23)
        Me.Label31.TabIndex = 71
        Me.Label31.Text = "Robotics Factory : "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(680, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(112, 23)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "Fusion Reactor : "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSolarPlant
        '
        Me.txtSolarPlant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSolarPlant.Location = New System.Drawing.Point(632, 16)
        Me.txtSolarPlant.Name = "txtSolarPlant"
        Me.txtSolarPlant.Size = New System.Drawing.Size(32, 22)
        Me.txtSolarPlant.TabIndex = 61
        Me.txtSolarPlant.Text = ""
        Me.txtSolarPlant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(352, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 23)
        Me.Label23.TabIndex = 62
        Me.Label23.Text = "Deut. Synthesizer : "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDeuteriumSynthesizer
        '
        Me.txtDeuteriumSynthesizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeuteriumSynthesizer.Location = New System.Drawing.Point(480, 16)
        Me.txtDeuteriumSynthesizer.Name = "txtDeuteriumSynthesizer"
        Me.txtDeuteriumSynthesizer.Size = New System.Drawing.Size(32, 22)
        Me.txtDeuteriumSynthesizer.TabIndex = 60
        Me.txtDeuteriumSynthesizer.Text = ""
        Me.txtDeuteriumSynthesizer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCrystalMine
        '
        Me.txtCrystalMine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrystalMine.Location = New System.Drawing.Point(304, 16)
        Me.txtCrystalMine.Name = "txtCrystalMine"
        Me.txtCrystalMine.Size = New System.Drawing.Size(32, 22)
        Me.txtCrystalMine.TabIndex = 59
        Me.txtCrystalMine.Text = ""
        Me.txtCrystalMine.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Location = New System.Drawing.Point(56, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 23)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Metall Mine : "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(544, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 23)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "Solar Plant : "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Location = New System.Drawing.Point(208, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 23)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "Crystal Mine : "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMetallMine
        '
        Me.txtMetallMine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetallMine.Location = New System.Drawing.Point(144, 16)
        Me.txtMetallMine.Name = "txtMetallMine"
        Me.txtMetallMine.Size = New System.Drawing.Size(32, 22)
        Me.txtMetallMine.TabIndex = 58
        Me.txtMetallMine.Text = ""
        Me.txtMetallMine.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMissileSilo
        '
        Me.txtMissileSilo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMissileSilo.Location = New System.Drawing.Point(792, 80)
        Me.txtMissileSilo.Name = "txtMissileSilo"
        Me.txtMissileSilo.Size = New System.Drawing.Size(32, 22)
        Me.txtMissileSilo.TabIndex = 79
        Me.txtMissileSilo.Text = ""
        Me.txtMissileSilo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllianceDepot
        '
        Me.txtAllianceDepot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllianceDepot.Location = New System.Drawing.Point(632, 80)
        Me.txtAllianceDepot.Name = "txtAllianceDepot"
        Me.txtAllianceDepot.Size = New System.Drawing.Size(32, 22)
        Me.txtAllianceDepot.TabIndex = 78
        Me.txtAllianceDepot.Text = ""
        Me.txtAllianceDepot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Location = New System.Drawing.Point(696, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 79
        Me.Label32.Text = "Missile Silo : "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTerraformer
        '
        Me.txtTerraformer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerraformer.Location = New System.Drawing.Point(480, 80)
        Me.txtTerraformer.Name = "txtTerraformer"
        Me.txtTerraformer.Size = New System.Drawing.Size(32, 22)
        Me.txtTerraformer.TabIndex = 77
        Me.txtTerraformer.Text = ""
        Me.txtTerraformer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Location = New System.Drawing.Point(384, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 24)
        Me.Label34.TabIndex = 84
        Me.Label34.Text = "Terraformer : "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtResearchLab
        '
        Me.txtResearchLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResearchLab.Location = New System.Drawing.Point(304, 80)
        Me.txtResearchLab.Name = "txtResearchLab"
        Me.txtResearchLab.Size = New System.Drawing.Size(32, 22)
        Me.txtResearchLab.TabIndex = 76
        Me.txtResearchLab.Text = ""
        Me.txtResearchLab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.Location = New System.Drawing.Point(528, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(112, 24)
        Me.Label33.TabIndex = 85
        Me.Label33.Text = "Alliance Depot : "
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.Location = New System.Drawing.Point(200, 80)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 24)
        Me.Label35.TabIndex = 83
        Me.Label35.Text = "Research Lab : "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtEspionageProbes)
        Me.GroupBox5.Controls.Add(Me.txtRecyclers)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.txtCruisers)
        Me.GroupBox5.Controls.Add(Me.txtBattleShips)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.txtHeavyFighters)
        Me.GroupBox5.Controls.Add(Me.txtLightFighters)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.txtLargeCargos)
        Me.GroupBox5.Controls.Add(Me.txtSmallCargos)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.txtDeathStars)
        Me.GroupBox5.Controls.Add(Me.txtSolarSatellites)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.txtDestroyers)
        Me.GroupBox5.Controls.Add(Me.txtBombers)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(840, 72)
        Me.GroupBox5.TabIndex = 129
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fleet"
        '
        'Label15
        '
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(592, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 23)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Destroyers : "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(456, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 23)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Bombers : "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEspionageProbes
        '
        Me.txtEspionageProbes.Location = New System.Drawing.Point(232, 40)
        Me.txtEspionageProbes.Name = "txtEspionageProbes"
        Me.txtEspionageProbes.Size = New System.Drawing.Size(56, 22)
        Me.txtEspionageProbes.TabIndex = 50
        Me.txtEspionageProbes.Text = ""
        Me.txtEspionageProbes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRecyclers
        '
        Me.txtRecyclers.Location = New System.Drawing.Point(104, 40)
        Me.txtRecyclers.Name = "txtRecyclers"
        Me.txtRecyclers.Size = New System.Drawing.Size(56, 22)
        Me.txtRecyclers.TabIndex = 49
        Me.txtRecyclers.Text = ""
        Me.txtRecyclers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(176, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 23)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Probes : "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Location = New System.Drawing.Point(24, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 23)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Recyclers : "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCruisers
        '
        Me.txtCruisers.Location = New System.Drawing.Point(672, 16)
        Me.txtCruisers.Name = "txtCruisers"
        Me.txtCruisers.Size = New System.Drawing.Size(48, 22)
        Me.txtCruisers.TabIndex = 47
        Me.txtCruisers.Text = ""
        Me.txtCruisers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBattleShips
        '
        Me.txtBattleShips.Location = New System.Drawing.Point(776, 16)
        Me.txtBattleShips.Name = "txtBattleShips"
        Me.txtBattleShips.Size = New System.Drawing.Size(48, 22)
        Me.txtBattleShips.TabIndex = 48
        Me.txtBattleShips.Text = ""
        Me.txtBattleShips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(600, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 23)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Cruisers : "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(736, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 23)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "BSs : "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtHeavyFighters
        '
        Me.txtHeavyFighters.Location = New System.Drawing.Point(528, 16)
        Me.txtHeavyFighters.Name = "txtHeavyFighters"
        Me.txtHeavyFighters.Size = New System.Drawing.Size(48, 22)
        Me.txtHeavyFighters.TabIndex = 46
        Me.txtHeavyFighters.Text = ""
        Me.txtHeavyFighters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLightFighters
        '
        Me.txtLightFighters.Location = New System.Drawing.Point(384, 16)
        Me.txtLightFighters.Name = "txtLightFighters"
        Me.txtLightFighters.Size = New System.Drawing.Size(56, 22)
        Me.txtLightFighters.TabIndex = 45
        Me.txtLightFighters.Text = ""
        Me.txtLightFighters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(488, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 23)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "HFs : "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(344, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 23)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "LFs : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLargeCargos
        '
        Me.txtLargeCargos.Location = New System.Drawing.Point(232, 16)
        Me.txtLargeCargos.Name = "txtLargeCargos"
        Me.txtLargeCargos.Size = New System.Drawing.Size(56, 22)
        Me.txtLargeCargos.TabIndex = 44
        Me.txtLargeCargos.Text = ""
        Me.txtLargeCargos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSmallCargos
        '
        Me.txtSmallCargos.Location = New System.Drawing.Point(104, 16)
        Me.txtSmallCargos.Name = "txtSmallCargos"
        Me.txtSmallCargos.Size = New System.Drawing.Size(56, 22)
        Me.txtSmallCargos.TabIndex = 43
        Me.txtSmallCargos.Text = ""
        Me.txtSmallCargos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(192, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 23)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "LCs : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(64, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 23)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "SCs : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDeathStars
        '
        Me.txtDeathStars.Location = New System.Drawing.Point(776, 40)
        Me.txtDeathStars.Name = "txtDeathStars"
        Me.txtDeathStars.Size = New System.Drawing.Size(48, 22)
        Me.txtDeathStars.TabIndex = 54
        Me.txtDeathStars.Text = ""
        Me.txtDeathStars.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSolarSatellites
        '
        Me.txtSolarSatellites.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSolarSatellites.Location = New System.Drawing.Point(384, 40)
        Me.txtSolarSatellites.Name = "txtSolarSatellites"
        Me.txtSolarSatellites.Size = New System.Drawing.Size(56, 22)
        Me.txtSolarSatellites.TabIndex = 51
        Me.txtSolarSatellites.Text = ""
        Me.txtSolarSatellites.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(304, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 23)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "Satellites : "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(736, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 23)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "DSs : "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDestroyers
        '
        Me.txtDestroyers.Location = New System.Drawing.Point(672, 40)
        Me.txtDestroyers.Name = "txtDestroyers"
        Me.txtDestroyers.Size = New System.Drawing.Size(48, 22)
        Me.txtDestroyers.TabIndex = 53
        Me.txtDestroyers.Text = ""
        Me.txtDestroyers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBombers
        '
        Me.txtBombers.Location = New System.Drawing.Point(528, 40)
        Me.txtBombers.Name = "txtBombers"
        Me.txtBombers.Size = New System.Drawing.Size(48, 22)
        Me.txtBombers.TabIndex = 52
        Me.txtBombers.Text = ""
        Me.txtBombers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSearchPlanetInfo
        '
        Me.btnSearchPlanetInfo.Location = New System.Drawing.Point(696, 0)
        Me.btnSearchPlanetInfo.Name = "btnSearchPlanetInfo"
        Me.btnSearchPlanetInfo.Size = New System.Drawing.Size(40, 23)
        Me.btnSearchPlanetInfo.TabIndex = 42
        Me.btnSearchPlanetInfo.Text = "Go !"
        '
        'txtSearchPlanetInfo
        '
        Me.txtSearchPlanetInfo.Location = New System.Drawing.Point(568, 0)
        Me.txtSearchPlanetInfo.MaxLength = 20
        Me.txtSearchPlanetInfo.Name = "txtSearchPlanetInfo"
        Me.txtSearchPlanetInfo.Size = New System.Drawing.Size(96, 22)
        Me.txtSearchPlanetInfo.TabIndex = 41
        Me.txtSearchPlanetInfo.Text = ""
        '
        'Label49
        '
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label49.Location = New System.Drawing.Point(360, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(208, 23)
        Me.Label49.TabIndex = 113
        Me.Label49.Text = "Show info from a specific date : "
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTodaysDate
        '
        Me.txtTodaysDate.Location = New System.Drawing.Point(104, 0)
        Me.txtTodaysDate.MaxLength = 20
        Me.txtTodaysDate.Name = "txtTodaysDate"
        Me.txtTodaysDate.Size = New System.Drawing.Size(96, 22)
        Me.txtTodaysDate.TabIndex = 40
        Me.txtTodaysDate.Text = ""
        '
        'Label48
        '
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.Location = New System.Drawing.Point(8, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 23)
        Me.Label48.TabIndex = 111
        Me.Label48.Text = "Todays date :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.txtPlanetMaxTemp)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.txtEnergy)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.txtProductionPeriod)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.lblEnergyShortage)
        Me.GroupBox6.Controls.Add(Me.btnCaclulatePlanetProduction)
        Me.GroupBox6.Controls.Add(Me.txtDeuterium)
        Me.GroupBox6.Controls.Add(Me.txtCrystal)
        Me.GroupBox6.Controls.Add(Me.txtMetall)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(840, 72)
        Me.GroupBox6.TabIndex = 130
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Max production"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Location = New System.Drawing.Point(568, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 23)
        Me.Label22.TabIndex = 56
        Me.Label22.Text = "Deuterium  : "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(384, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 23)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "Crystal : "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPlanetMaxTemp
        '
        Me.txtPlanetMaxTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanetMaxTemp.Location = New System.Drawing.Point(168, 16)
        Me.txtPlanetMaxTemp.Name = "txtPlanetMaxTemp"
        Me.txtPlanetMaxTemp.Size = New System.Drawing.Size(32, 22)
        Me.txtPlanetMaxTemp.TabIndex = 55
        Me.txtPlanetMaxTemp.Text = ""
        Me.txtPlanetMaxTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Location = New System.Drawing.Point(224, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 23)
        Me.Label20.TabIndex = 49
        Me.Label20.Text = "Metall : "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEnergy
        '
        Me.txtEnergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnergy.Location = New System.Drawing.Point(480, 40)
        Me.txtEnergy.Name = "txtEnergy"
        Me.txtEnergy.Size = New System.Drawing.Size(64, 22)
        Me.txtEnergy.TabIndex = 67
        Me.txtEnergy.TabStop = False
        Me.txtEnergy.Text = ""
        Me.txtEnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label51.Location = New System.Drawing.Point(32, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(248, 23)
        Me.Label51.TabIndex = 126
        Me.Label51.Text = "Production period other then 1 (hour) ?"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label52.Location = New System.Drawing.Point(384, 40)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(64, 23)
        Me.Label52.TabIndex = 127
        Me.Label52.Text = "Energy : "
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProductionPeriod
        '
        Me.txtProductionPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductionPeriod.Location = New System.Drawing.Point(320, 40)
        Me.txtProductionPeriod.MaxLength = 7
        Me.txtProductionPeriod.Name = "txtProductionPeriod"
        Me.txtProductionPeriod.Size = New System.Drawing.Size(56, 22)
        Me.txtProductionPeriod.TabIndex = 56
        Me.txtProductionPeriod.Text = ""
        Me.txtProductionPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.Location = New System.Drawing.Point(568, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(120, 23)
        Me.Label50.TabIndex = 123
        Me.Label50.Text = "Energy shortage : "
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEnergyShortage
        '
        Me.lblEnergyShortage.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnergyShortage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergyShortage.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblEnergyShortage.Location = New System.Drawing.Point(688, 40)
        Me.lblEnergyShortage.Name = "lblEnergyShortage"
        Me.lblEnergyShortage.Size = New System.Drawing.Size(144, 23)
        Me.lblEnergyShortage.TabIndex = 124
        Me.lblEnergyShortage.Text = "No"
        Me.lblEnergyShortage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCaclulatePlanetProduction
        '
        Me.btnCaclulatePlanetProduction.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btnCaclulatePlanetProduction.Location = New System.Drawing.Point(744, 16)
        Me.btnCaclulatePlanetProduction.Name = "btnCaclulatePlanetProduction"
        Me.btnCaclulatePlanetProduction.TabIndex = 63
        Me.btnCaclulatePlanetProduction.Text = "Calculate"
        '
        'txtDeuterium
        '
        Me.txtDeuterium.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeuterium.Location = New System.Drawing.Point(656, 16)
        Me.txtDeuterium.Name = "txtDeuterium"
        Me.txtDeuterium.Size = New System.Drawing.Size(72, 22)
        Me.txtDeuterium.TabIndex = 66
        Me.txtDeuterium.TabStop = False
        Me.txtDeuterium.Text = ""
        Me.txtDeuterium.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub 'InitializeComponentPart3

#End Region

End Class
