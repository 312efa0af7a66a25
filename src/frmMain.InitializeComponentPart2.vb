Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "



    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'btnRecalculatePlanetsProduction
        '
        Me.btnRecalculatePlanetsProduction.Location = New System.Drawing.Point(16, 48)
        Me.btnRecalculatePlanetsProduction.Name = "btnRecalculatePlanetsProduction"
        Me.btnRecalculatePlanetsProduction.Size = New System.Drawing.Size(128, 24)
        Me.btnRecalculatePlanetsProduction.TabIndex = 146
        Me.btnRecalculatePlanetsProduction.Text = "Recalculate it"
        '
        'btnInfoUsePlanetInfo
        '
        Me.btnInfoUsePlanetInfo.Location = New System.Drawing.Point(264, 96)
        Me.btnInfoUsePlanetInfo.Name = "btnInfoUsePlanetInfo"
        Me.btnInfoUsePlanetInfo.Size = New System.Drawing.Size(40, 23)
        Me.btnInfoUsePlanetInfo.TabIndex = 148
        Me.btnInfoUsePlanetInfo.Text = "Info"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label64.Location = New System.Drawing.Point(168, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 23)
        Me.Label64.TabIndex = 131
        Me.Label64.Text = "Metall : "
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCalculateTotalMaxProduction
        '
        Me.btnCalculateTotalMaxProduction.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btnCalculateTotalMaxProduction.Location = New System.Drawing.Point(744, 96)
        Me.btnCalculateTotalMaxProduction.Name = "btnCalculateTotalMaxProduction"
        Me.btnCalculateTotalMaxProduction.Size = New System.Drawing.Size(72, 23)
        Me.btnCalculateTotalMaxProduction.TabIndex = 150
        Me.btnCalculateTotalMaxProduction.Text = "Calculate"
        '
        'txtTotalDeuterium
        '
        Me.txtTotalDeuterium.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeuterium.Location = New System.Drawing.Point(584, 24)
        Me.txtTotalDeuterium.Name = "txtTotalDeuterium"
        Me.txtTotalDeuterium.Size = New System.Drawing.Size(72, 22)
        Me.txtTotalDeuterium.TabIndex = 153
        Me.txtTotalDeuterium.Text = ""
        Me.txtTotalDeuterium.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label63.Location = New System.Drawing.Point(336, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 23)
        Me.Label63.TabIndex = 132
        Me.Label63.Text = "Crystal : "
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTotalMetall
        '
        Me.txtTotalMetall.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalMetall.Location = New System.Drawing.Point(232, 24)
        Me.txtTotalMetall.Name = "txtTotalMetall"
        Me.txtTotalMetall.Size = New System.Drawing.Size(80, 22)
        Me.txtTotalMetall.TabIndex = 151
        Me.txtTotalMetall.Text = ""
        Me.txtTotalMetall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label62.Location = New System.Drawing.Point(496, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(96, 23)
        Me.Label62.TabIndex = 133
        Me.Label62.Text = "Deuterium  : "
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblShipTotal5)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal11)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal4)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal10)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal3)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal9)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal2)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal8)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal1)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal7)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal0)
        Me.GroupBox1.Controls.Add(Me.lblShipTotal6)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.lbl71)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(840, 88)
        Me.GroupBox1.TabIndex = 207
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Total fleet"
        '
        'lblShipTotal5
        '
        Me.lblShipTotal5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal5.Location = New System.Drawing.Point(776, 24)
        Me.lblShipTotal5.Name = "lblShipTotal5"
        Me.lblShipTotal5.Size = New System.Drawing.Size(48, 22)
        Me.lblShipTotal5.TabIndex = 206
        Me.lblShipTotal5.Text = "none"
        Me.lblShipTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal11
        '
        Me.lblShipTotal11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal11.Location = New System.Drawing.Point(776, 48)
        Me.lblShipTotal11.Name = "lblShipTotal11"
        Me.lblShipTotal11.Size = New System.Drawing.Size(48, 22)
        Me.lblShipTotal11.TabIndex = 205
        Me.lblShipTotal11.Text = "none"
        Me.lblShipTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal4
        '
        Me.lblShipTotal4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal4.Location = New System.Drawing.Point(672, 24)
        Me.lblShipTotal4.Name = "lblShipTotal4"
        Me.lblShipTotal4.Size = New System.Drawing.Size(48, 22)
        Me.lblShipTotal4.TabIndex = 204
        Me.lblShipTotal4.Text = "none"
        Me.lblShipTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal10
        '
        Me.lblShipTotal10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal10.Location = New System.Drawing.Point(672, 48)
        Me.lblShipTotal10.Name = "lblShipTotal10"
        Me.lblShipTotal10.Size = New System.Drawing.Size(48, 22)
        Me.lblShipTotal10.TabIndex = 203
        Me.lblShipTotal10.Text = "none"
        Me.lblShipTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal3
        '
        Me.lblShipTotal3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal3.Location = New System.Drawing.Point(528, 24)
        Me.lblShipTotal3.Name = "lblShipTotal3"
        Me.lblShipTotal3.Size = New System.Drawing.Size(48, 22)
        Me.lblShipTotal3.TabIndex = 202
        Me.lblShipTotal3.Text = "none"
        Me.lblShipTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal9
        '
        Me.lblShipTotal9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal9.Location = New System.Drawing.Point(528, 48)
        Me.lblShipTotal9.Name = "lblShipTotal9"
        Me.lblShipTotal9.Size = New System.Drawing.Size(48, 22)
        Me.lblShipTotal9.TabIndex = 201
        Me.lblShipTotal9.Text = "none"
        Me.lblShipTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal2
        '
        Me.lblShipTotal2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal2.Location = New System.Drawing.Point(384, 24)
        Me.lblShipTotal2.Name = "lblShipTotal2"
        Me.lblShipTotal2.Size = New System.Drawing.Size(56, 22)
        Me.lblShipTotal2.TabIndex = 200
        Me.lblShipTotal2.Text = "none"
        Me.lblShipTotal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal8
        '
        Me.lblShipTotal8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal8.Location = New System.Drawing.Point(384, 48)
        Me.lblShipTotal8.Name = "lblShipTotal8"
        Me.lblShipTotal8.Size = New System.Drawing.Size(56, 22)
        Me.lblShipTotal8.TabIndex = 199
        Me.lblShipTotal8.Text = "none"
        Me.lblShipTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal1
        '
        Me.lblShipTotal1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal1.Location = New System.Drawing.Point(240, 24)
        Me.lblShipTotal1.Name = "lblShipTotal1"
        Me.lblShipTotal1.Size = New System.Drawing.Size(56, 22)
        Me.lblShipTotal1.TabIndex = 198
        Me.lblShipTotal1.Text = "none"
        Me.lblShipTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal7
        '
        Me.lblShipTotal7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal7.Location = New System.Drawing.Point(240, 48)
        Me.lblShipTotal7.Name = "lblShipTotal7"
        Me.lblShipTotal7.Size = New System.Drawing.Size(56, 22)
        Me.lblShipTotal7.TabIndex = 197
        Me.lblShipTotal7.Text = "none"
        Me.lblShipTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal0
        '
        Me.lblShipTotal0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal0.Location = New System.Drawing.Point(104, 24)
        Me.lblShipTotal0.Name = "lblShipTotal0"
        Me.lblShipTotal0.Size = New System.Drawing.Size(56, 22)
        Me.lblShipTotal0.TabIndex = 196
        Me.lblShipTotal0.Text = "none"
        Me.lblShipTotal0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShipTotal6
        '
        Me.lblShipTotal6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblShipTotal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipTotal6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShipTotal6.Location = New System.Drawing.Point(104, 48)
        Me.lblShipTotal6.Name = "lblShipTotal6"
        Me.lblShipTotal6.Size = New System.Drawing.Size(56, 22)
        Me.lblShipTotal6.TabIndex = 195
        Me.lblShipTotal6.Text = "none"
        Me.lblShipTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.Location = New System.Drawing.Point(312, 48)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 23)
        Me.Label61.TabIndex = 194
        Me.Label61.Text = "Satellites : "
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.Location = New System.Drawing.Point(736, 48)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(40, 23)
        Me.Label66.TabIndex = 193
        Me.Label66.Text = "DSs : "
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label67.Location = New System.Drawing.Point(592, 48)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(80, 23)
        Me.Label67.TabIndex = 192
        Me.Label67.Text = "Destroyers : "
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label68.Location = New System.Drawing.Point(456, 48)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(72, 23)
        Me.Label68.TabIndex = 191
        Me.Label68.Text = "Bombers : "
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label69.Location = New System.Drawing.Point(176, 48)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 23)
        Me.Label69.TabIndex = 190
        Me.Label69.Text = "Probes : "
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label70.Location = New System.Drawing.Point(24, 48)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 23)
        Me.Label70.TabIndex = 189
        Me.Label70.Text = "Recyclers : "
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label71.Location = New System.Drawing.Point(600, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 23)
        Me.Label71.TabIndex = 188
        Me.Label71.Text = "Cruisers : "
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Location = New System.Drawing.Point(736, 24)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(40, 23)
        Me.Label72.TabIndex = 187
        Me.Label72.Text = "BSs : "
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl71
        '
        Me.lbl71.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl71.Location = New System.Drawing.Point(488, 24)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(40, 23)
        Me.lbl71.TabIndex = 186
        Me.lbl71.Text = "HFs : "
        Me.lbl71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label74.Location = New System.Drawing.Point(344, 24)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(40, 23)
        Me.Label74.TabIndex = 185
        Me.Label74.Text = "LFs : "
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label75.Location = New System.Drawing.Point(200, 24)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 23)
        Me.Label75.TabIndex = 184
        Me.Label75.Text = "LCs : "
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label76.Location = New System.Drawing.Point(64, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(40, 23)
        Me.Label76.TabIndex = 183
        Me.Label76.Text = "SCs : "
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LblSumWorthInPrecent)
        Me.GroupBox4.Controls.Add(Me.lblResearchesWorthInPercent)
        Me.GroupBox4.Controls.Add(Me.lblBuildingsWorthInPercent)
        Me.GroupBox4.Controls.Add(Me.lblDefensesWorthInPercent)
        Me.GroupBox4.Controls.Add(Me.lblFleetsWorthInPercent)
        Me.GroupBox4.Controls.Add(Me.lblResearchesWorth)
        Me.GroupBox4.Controls.Add(Me.Label81)
        Me.GroupBox4.Controls.Add(Me.lblSumWorth)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.lblBuildingsWorth)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.btnCalculateTotalWorth)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.txtMetallWeight)
        Me.GroupBox4.Controls.Add(Me.txtCrystalWeight)
        Me.GroupBox4.Controls.Add(Me.txtDeuteriumWeight)
        Me.GroupBox4.Controls.Add(Me.lblFleetsWorth)
        Me.GroupBox4.Controls.Add(Me.lblDefensesWorth)
        Me.GroupBox4.Controls.Add(Me.Label92)
        Me.GroupBox4.Controls.Add(Me.Label93)
        Me.GroupBox4.Controls.Add(Me.btnAddResearches)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 248)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(840, 152)
        Me.GroupBox4.TabIndex = 209
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Total worth (in k res) = points"
        '
        'LblSumWorthInPrecent
        '
        Me.LblSumWorthInPrecent.BackColor = System.Drawing.SystemColors.Control
        Me.LblSumWorthInPrecent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSumWorthInPrecent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblSumWorthInPrecent.Location = New System.Drawing.Point(688, 120)
        Me.LblSumWorthInPrecent.Name = "LblSumWorthInPrecent"
        Me.LblSumWorthInPrecent.Size = New System.Drawing.Size(40, 22)
        Me.LblSumWorthInPrecent.TabIndex = 217
        Me.LblSumWorthInPrecent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblResearchesWorthInPercent
        '
        Me.lblResearchesWorthInPercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblResearchesWorthInPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResearchesWorthInPercent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblResearchesWorthInPercent.Location = New System.Drawing.Point(688, 96)
        Me.lblResearchesWorthInPercent.Name = "lblResearchesWorthInPercent"
        Me.lblResearchesWorthInPercent.Size = New System.Drawing.Size(40, 22)
        Me.lblResearchesWorthInPercent.TabIndex = 216
        Me.lblResearchesWorthInPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuildingsWorthInPercent
        '
        Me.lblBuildingsWorthInPercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblBuildingsWorthInPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuildingsWorthInPercent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBuildingsWorthInPercent.Location = New System.Drawing.Point(688, 72)
        Me.lblBuildingsWorthInPercent.Name = "lblBuildingsWorthInPercent"
        Me.lblBuildingsWorthInPercent.Size = New System.Drawing.Size(40, 22)
        Me.lblBuildingsWorthInPercent.TabIndex = 215
        Me.lblBuildingsWorthInPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefensesWorthInPercent
        '
        Me.lblDefensesWorthInPercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblDefensesWorthInPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefensesWorthInPercent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDefensesWorthInPercent.Location = New System.Drawing.Point(688, 48)
        Me.lblDefensesWorthInPercent.Name = "lblDefensesWorthInPercent"
        Me.lblDefensesWorthInPercent.Size = New System.Drawing.Size(40, 22)
        Me.lblDefensesWorthInPercent.TabIndex = 214
        Me.lblDefensesWorthInPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFleetsWorthInPercent
        '
        Me.lblFleetsWorthInPercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblFleetsWorthInPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFleetsWorthInPercent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFleetsWorthInPercent.Location = New System.Drawing.Point(688, 24)
        Me.lblFleetsWorthInPercent.Name = "lblFleetsWorthInPercent"
        Me.lblFleetsWorthInPercent.Size = New System.Drawing.Size(40, 22)
        Me.lblFleetsWorthInPercent.TabIndex = 213
        Me.lblFleetsWorthInPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblResearchesWorth
        '
        Me.lblResearchesWorth.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblResearchesWorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResearchesWorth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblResearchesWorth.Location = New System.Drawing.Point(576, 96)
        Me.lblResearchesWorth.Name = "lblResearchesWorth"
        Me.lblResearchesWorth.Size = New System.Drawing.Size(96, 22)
        Me.lblResearchesWorth.TabIndex = 212
        Me.lblResearchesWorth.Text = "none"
        Me.lblResearchesWorth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label81.Location = New System.Drawing.Point(480, 96)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(96, 23)
        Me.Label81.TabIndex = 211
        Me.Label81.Text = "Researches  :"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSumWorth
        '
        Me.lblSumWorth.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSumWorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumWorth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSumWorth.Location = New System.Drawing.Point(576, 120)
        Me.lblSumWorth.Name = "lblSumWorth"
        Me.lblSumWorth.Size = New System.Drawing.Size(96, 22)
        Me.lblSumWorth.TabIndex = 210
        Me.lblSumWorth.Text = "none"
        Me.lblSumWorth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(480, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 23)
        Me.Label3.TabIndex = 209
        Me.Label3.Text = "Sum  :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBuildingsWorth
        '
        Me.lblBuildingsWorth.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblBuildingsWorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuildingsWorth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBuildingsWorth.Location = New System.Drawing.Point(576, 72)
        Me.lblBuildingsWorth.Name = "lblBuildingsWorth"
        Me.lblBuildingsWorth.Size = New System.Drawing.Size(96, 22)
        Me.lblBuildingsWorth.TabIndex = 208
        Me.lblBuildingsWorth.Text = "none"
        Me.lblBuildingsWorth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(480, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 23)
        Me.Label5.TabIndex = 207
        Me.Label5.Text = "Buildings  :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCalculateTotalWorth
        '
        Me.btnCalculateTotalWorth.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btnCalculateTotalWorth.Location = New System.Drawing.Point(744, 88)
        Me.btnCalculateTotalWorth.Name = "btnCalculateTotalWorth"
        Me.btnCalculateTotalWorth.Size = New System.Drawing.Size(72, 23)
        Me.btnCalculateTotalWorth.TabIndex = 159
        Me.btnCalculateTotalWorth.Text = "Calculate"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label80.Location = New System.Drawing.Point(24, 24)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(296, 23)
        Me.Label80.TabIndex = 205
        Me.Label80.Text = "Weight resources ( defalut is 1:1:1 ) :"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Location = New System.Drawing.Point(296, 56)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(88, 23)
        Me.Label79.TabIndex = 204
        Me.Label79.Text = "Deuterium  : "
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.Location = New System.Drawing.Point(32, 56)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(56, 23)
        Me.Label78.TabIndex = 203
        Me.Label78.Text = "Metall : "
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label73.Location = New System.Drawing.Point(160, 56)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(64, 23)
        Me.Label73.TabIndex = 202
        Me.Label73.Text = "Crystal : "
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMetallWeight
        '
        Me.txtMetallWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetallWeight.Location = New System.Drawing.Point(88, 56)
        Me.txtMetallWeight.MaxLength = 7
        Me.txtMetallWeight.Name = "txtMetallWeight"
        Me.txtMetallWeight.Size = New System.Drawing.Size(56, 22)
        Me.txtMetallWeight.TabIndex = 155
        Me.txtMetallWeight.Text = "1"
        Me.txtMetallWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCrystalWeight
        '
        Me.txtCrystalWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrystalWeight.Location = New System.Drawing.Point(224, 56)
        Me.txtCrystalWeight.MaxLength = 7
        Me.txtCrystalWeight.Name = "txtCrystalWeight"
        Me.txtCrystalWeight.Size = New System.Drawing.Size(56, 22)
        Me.txtCrystalWeight.TabIndex = 156
        Me.txtCrystalWeight.Text = "1"
        Me.txtCrystalWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeuteriumWeight
        '
        Me.txtDeuteriumWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeuteriumWeight.Location = New System.Drawing.Point(384, 56)
        Me.txtDeuteriumWeight.MaxLength = 7
        Me.txtDeuteriumWeight.Name = "txtDeuteriumWeight"
        Me.txtDeuteriumWeight.Size = New System.Drawing.Size(56, 22)
        Me.txtDeuteriumWeight.TabIndex = 157
        Me.txtDeuteriumWeight.Text = "1"
        Me.txtDeuteriumWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFleetsWorth
        '
        Me.lblFleetsWorth.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblFleetsWorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFleetsWorth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFleetsWorth.Location = New System.Drawing.Point(576, 24)
        Me.lblFleetsWorth.Name = "lblFleetsWorth"
        Me.lblFleetsWorth.Size = New System.Drawing.Size(96, 22)
        Me.lblFleetsWorth.TabIndex = 187
        Me.lblFleetsWorth.Text = "none"
        Me.lblFleetsWorth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefensesWorth
        '
        Me.lblDefensesWorth.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblDefensesWorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefensesWorth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDefensesWorth.Location = New System.Drawing.Point(576, 48)
        Me.lblDefensesWorth.Name = "lblDefensesWorth"
        Me.lblDefensesWorth.Size = New System.Drawing.Size(96, 22)
        Me.lblDefensesWorth.TabIndex = 186
        Me.lblDefensesWorth.Text = "none"
        Me.lblDefensesWorth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label92.Location = New System.Drawing.Point(480, 48)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 23)
        Me.Label92.TabIndex = 185
        Me.Label92.Text = "Defenses :"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label93.Location = New System.Drawing.Point(480, 24)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(56, 23)
        Me.Label93.TabIndex = 184
        Me.Label93.Text = "Fleet : "
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAddResearches
        '
        Me.btnAddResearches.BackColor = System.Drawing.Color.Khaki
        Me.btnAddResearches.Location = New System.Drawing.Point(40, 112)
        Me.btnAddResearches.Name = "btnAddResearches"
        Me.btnAddResearches.Size = New System.Drawing.Size(128, 24)
        Me.btnAddResearches.TabIndex = 158
        Me.btnAddResearches.Text = "Add researches"
        '
        'panPlanets
        '
        Me.panPlanets.BackColor = System.Drawing.SystemColors.Control
        Me.panPlanets.Controls.Add(Me.GroupBox7)
        Me.panPlanets.Controls.Add(Me.GroupBox5)
        Me.panPlanets.Controls.Add(Me.btnSearchPlanetInfo)
        Me.panPlanets.Controls.Add(Me.txtSearchPlanetInfo)
        Me.panPlanets.Controls.Add(Me.Label49)
        Me.panPlanets.Controls.Add(Me.txtTodaysDate)
        Me.panPlanets.Controls.Add(Me.Label48)
        Me.panPlanets.Controls.Add(Me.GroupBox6)
        Me.panPlanets.Controls.Add(Me.GroupBox8)
        Me.panPlanets.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panPlanets.Location = New System.Drawing.Point(0, 64)
        Me.panPlanets.Name = "panPlanets"
        Me.panPlanets.Size = New System.Drawing.Size(856, 408)
        Me.panPlanets.TabIndex = 45
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtJumpGate)
        Me.GroupBox7.Controls.Add(Me.txtSensorPhalanx)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.txtLunarBase)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Controls.Add(Me.txtDeuteriumTank)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.txtCrystalStorage)
        Me.GroupBox7.Controls.Add(Me.txtMetallStorage)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.txtShipyard)
        Me.GroupBox7.Controls.Add(Me.txtNaniteFactory)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.txtRoboticsFactory)
        Me.GroupBox7.Controls.Add(Me.txtFusionReactor)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.txtSolarPlant)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.txtDeuteriumSynthesizer)
        Me.GroupBox7.Controls.Add(Me.txtCrystalMine)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.txtMetallMine)
        Me.GroupBox7.Controls.Add(Me.txtMissileSilo)
        Me.GroupBox7.Controls.Add(Me.txtAllianceDepot)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.txtTerraformer)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.txtResearchLab)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(840, 144)
        Me.GroupBox7.TabIndex = 131
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Building levels"
        '
        'txtJumpGate
        '
        Me.txtJumpGate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumpGate.Location = New System.Drawing.Point(480, 112)
        Me.txtJumpGate.Name = "txtJumpGate"
        Me.txtJumpGate.Size = New System.Drawing.Size(32, 22)
        Me.txtJumpGate.TabIndex = 82
        Me.txtJumpGate.Text = ""
        Me.txtJumpGate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensorPhalanx
        '
        Me.txtSensorPhalanx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPhalanx.Location = New System.Drawing.Point(304, 112)
        Me.txtSensorPhalanx.Name = "txtSensorPhalanx"
        Me.txtSensorPhalanx.Size = New System.Drawing.Size(32, 22)
        Me.txtSensorPhalanx.TabIndex = 81
        Me.txtSensorPhalanx.Text = ""
        Me.txtSensorPhalanx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(392, 112)
        Me.Label6.Name = "Label6"
    End Sub

#End Region

End Class
