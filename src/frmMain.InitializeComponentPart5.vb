Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        '
        'lblSearch
        '
        Me.lblSearch.TabIndex = 93
        Me.lblSearch.Text = "Search the text:"
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(464, 12)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(120, 22)
        Me.txtSearch.TabIndex = 97
        Me.txtSearch.Text = ""
        '
        'btnExit2
        '
        Me.btnExit2.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnExit2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit2.Location = New System.Drawing.Point(744, 480)
        Me.btnExit2.Name = "btnExit2"
        Me.btnExit2.Size = New System.Drawing.Size(104, 23)
        Me.btnExit2.TabIndex = 109
        Me.btnExit2.Text = "Exit program"
        '
        'btnEditFile
        '
        Me.btnEditFile.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnEditFile.Location = New System.Drawing.Point(744, 296)
        Me.btnEditFile.Name = "btnEditFile"
        Me.btnEditFile.Size = New System.Drawing.Size(64, 24)
        Me.btnEditFile.TabIndex = 106
        Me.btnEditFile.Text = "Save"
        '
        'txtEditFile
        '
        Me.txtEditFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEditFile.Location = New System.Drawing.Point(16, 40)
        Me.txtEditFile.MaxLength = 10000000
        Me.txtEditFile.Multiline = True
        Me.txtEditFile.Name = "txtEditFile"
        Me.txtEditFile.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEditFile.Size = New System.Drawing.Size(712, 464)
        Me.txtEditFile.TabIndex = 87
        Me.txtEditFile.Text = ""
        '
        'lblEditReports
        '
        Me.lblEditReports.Location = New System.Drawing.Point(24, 8)
        Me.lblEditReports.Name = "lblEditReports"
        Me.lblEditReports.Size = New System.Drawing.Size(432, 32)
        Me.lblEditReports.TabIndex = 88
        Me.lblEditReports.Text = "Edit reports :"
        Me.lblEditReports.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabShortcutStatistics
        '
        Me.TabShortcutStatistics.Location = New System.Drawing.Point(4, 22)
        Me.TabShortcutStatistics.Name = "TabShortcutStatistics"
        Me.TabShortcutStatistics.Size = New System.Drawing.Size(872, 550)
        Me.TabShortcutStatistics.TabIndex = 8
        Me.TabShortcutStatistics.Text = "statistics"
        '
        'TabShortcutMessages
        '
        Me.TabShortcutMessages.Location = New System.Drawing.Point(4, 22)
        Me.TabShortcutMessages.Name = "TabShortcutMessages"
        Me.TabShortcutMessages.Size = New System.Drawing.Size(872, 550)
        Me.TabShortcutMessages.TabIndex = 7
        Me.TabShortcutMessages.Text = "messages"
        '
        'TabShortcutRaidOverview
        '
        Me.TabShortcutRaidOverview.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabShortcutRaidOverview.Location = New System.Drawing.Point(4, 22)
        Me.TabShortcutRaidOverview.Name = "TabShortcutRaidOverview"
        Me.TabShortcutRaidOverview.Size = New System.Drawing.Size(872, 550)
        Me.TabShortcutRaidOverview.TabIndex = 1
        Me.TabShortcutRaidOverview.Text = "raid overview"
        '
        'TabShortcutAttacked
        '
        Me.TabShortcutAttacked.Location = New System.Drawing.Point(4, 22)
        Me.TabShortcutAttacked.Name = "TabShortcutAttacked"
        Me.TabShortcutAttacked.Size = New System.Drawing.Size(872, 550)
        Me.TabShortcutAttacked.TabIndex = 2
        Me.TabShortcutAttacked.Text = "attacked"
        '
        'TabShortcutEspionage
        '
        Me.TabShortcutEspionage.Location = New System.Drawing.Point(4, 22)
        Me.TabShortcutEspionage.Name = "TabShortcutEspionage"
        Me.TabShortcutEspionage.Size = New System.Drawing.Size(872, 550)
        Me.TabShortcutEspionage.TabIndex = 6
        Me.TabShortcutEspionage.Text = "espionage"
        '
        'TabSettings
        '
        Me.TabSettings.Controls.Add(Me.chkAutoSave)
        Me.TabSettings.Controls.Add(Me.Label4)
        Me.TabSettings.Controls.Add(Me.btnApplyNewPlanetName)
        Me.TabSettings.Controls.Add(Me.Label56)
        Me.TabSettings.Controls.Add(Me.grbChoosePlanet)
        Me.TabSettings.Controls.Add(Me.Label54)
        Me.TabSettings.Controls.Add(Me.txtNewPlanetName)
        Me.TabSettings.Controls.Add(Me.Label55)
        Me.TabSettings.Location = New System.Drawing.Point(4, 22)
        Me.TabSettings.Name = "TabSettings"
        Me.TabSettings.Size = New System.Drawing.Size(872, 550)
        Me.TabSettings.TabIndex = 4
        Me.TabSettings.Text = "Settings"
        '
        'chkAutoSave
        '
        Me.chkAutoSave.Location = New System.Drawing.Point(32, 256)
        Me.chkAutoSave.Name = "chkAutoSave"
        Me.chkAutoSave.Size = New System.Drawing.Size(584, 72)
        Me.chkAutoSave.TabIndex = 121
        Me.chkAutoSave.Text = "Auto save: write the text on the Notes tab back to its file before another file is shown"
        '
        'Label4
        '
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(16, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 23)
        Me.Label4.TabIndex = 147
        Me.Label4.Text = "Settings for viewing and editing text files :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnApplyNewPlanetName
        '
        Me.btnApplyNewPlanetName.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnApplyNewPlanetName.Location = New System.Drawing.Point(672, 168)
        Me.btnApplyNewPlanetName.Name = "btnApplyNewPlanetName"
        Me.btnApplyNewPlanetName.Size = New System.Drawing.Size(136, 23)
        Me.btnApplyNewPlanetName.TabIndex = 1120
        Me.btnApplyNewPlanetName.Text = "Apply name change"
        '
        'Label56
        '
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.Location = New System.Drawing.Point(608, 104)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(88, 23)
        Me.Label56.TabIndex = 145
        Me.Label56.Text = "New name :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbChoosePlanet
        '
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet4)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet3)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet2)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet1)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet6)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet5)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet7)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet8)
        Me.grbChoosePlanet.Controls.Add(Me.rdbPlanet0)
        Me.grbChoosePlanet.Location = New System.Drawing.Point(40, 104)
        Me.grbChoosePlanet.Name = "grbChoosePlanet"
        Me.grbChoosePlanet.Size = New System.Drawing.Size(560, 88)
        Me.grbChoosePlanet.TabIndex = 144
        Me.grbChoosePlanet.TabStop = False
        Me.grbChoosePlanet.Text = "Choose planet"
        '
        'rdbPlanet4
        '
        Me.rdbPlanet4.Location = New System.Drawing.Point(456, 24)
        Me.rdbPlanet4.Name = "rdbPlanet4"
        Me.rdbPlanet4.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet4.TabIndex = 114
        Me.rdbPlanet4.Text = "Colony 4"
        '
        'rdbPlanet3
        '
        Me.rdbPlanet3.Location = New System.Drawing.Point(352, 24)
        Me.rdbPlanet3.Name = "rdbPlanet3"
        Me.rdbPlanet3.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet3.TabIndex = 113
        Me.rdbPlanet3.Text = "Colony 3"
        '
        'rdbPlanet2
        '
        Me.rdbPlanet2.Location = New System.Drawing.Point(248, 24)
        Me.rdbPlanet2.Name = "rdbPlanet2"
        Me.rdbPlanet2.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet2.TabIndex = 112
        Me.rdbPlanet2.Text = "Colony 2"
        '
        'rdbPlanet1
        '
        Me.rdbPlanet1.Location = New System.Drawing.Point(144, 24)
        Me.rdbPlanet1.Name = "rdbPlanet1"
        Me.rdbPlanet1.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet1.TabIndex = 111
        Me.rdbPlanet1.Text = "Colony 1"
        '
        'rdbPlanet6
        '
        Me.rdbPlanet6.Location = New System.Drawing.Point(248, 48)
        Me.rdbPlanet6.Name = "rdbPlanet6"
        Me.rdbPlanet6.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet6.TabIndex = 116
        Me.rdbPlanet6.Text = "Colony 6"
        '
        'rdbPlanet5
        '
        Me.rdbPlanet5.Location = New System.Drawing.Point(144, 48)
        Me.rdbPlanet5.Name = "rdbPlanet5"
        Me.rdbPlanet5.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet5.TabIndex = 115
        Me.rdbPlanet5.Text = "Colony 5"
        '
        'rdbPlanet7
        '
        Me.rdbPlanet7.Location = New System.Drawing.Point(352, 48)
        Me.rdbPlanet7.Name = "rdbPlanet7"
        Me.rdbPlanet7.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet7.TabIndex = 117
        Me.rdbPlanet7.Text = "Colony 7"
        '
        'rdbPlanet8
        '
        Me.rdbPlanet8.Location = New System.Drawing.Point(456, 48)
        Me.rdbPlanet8.Name = "rdbPlanet8"
        Me.rdbPlanet8.Size = New System.Drawing.Size(80, 24)
        Me.rdbPlanet8.TabIndex = 118
        Me.rdbPlanet8.Text = "Colony 8"
        '
        'rdbPlanet0
        '
        Me.rdbPlanet0.Location = New System.Drawing.Point(16, 24)
        Me.rdbPlanet0.Name = "rdbPlanet0"
        Me.rdbPlanet0.TabIndex = 110
        Me.rdbPlanet0.Text = "Home planet"
        '
        'Label54
        '
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label54.Location = New System.Drawing.Point(16, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(248, 23)
        Me.Label54.TabIndex = 141
        Me.Label54.Text = "Settings for Empire :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewPlanetName
        '
        Me.txtNewPlanetName.Location = New System.Drawing.Point(704, 104)
        Me.txtNewPlanetName.MaxLength = 20
        Me.txtNewPlanetName.Name = "txtNewPlanetName"
        Me.txtNewPlanetName.Size = New System.Drawing.Size(112, 22)
        Me.txtNewPlanetName.TabIndex = 119
        Me.txtNewPlanetName.Text = ""
        '
        'Label55
        '
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.Location = New System.Drawing.Point(24, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(712, 23)
        Me.Label55.TabIndex = 142
        Me.Label55.Text = "Change planet name  :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(880, 558)
        Me.Controls.Add(Me.TabControlMain)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(888, 592)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(888, 592)
        Me.Name = "frmMain"
        Me.Text = "OOrganizer - Organizes your OGame info - v 1.1c"
        Me.TabControlMain.ResumeLayout(False)
        Me.TabRaids.ResumeLayout(False)
        Me.TabEmpire.ResumeLayout(False)
        Me.panEmpire.ResumeLayout(False)
        Me.panEmpireOverview.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.grpDivideResultBy.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.panPlanets.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.panResearches.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabNotes.ResumeLayout(False)
        Me.grbFile.ResumeLayout(False)
        Me.TabSettings.ResumeLayout(False)
        Me.grbChoosePlanet.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
