''' <summary>
''' The Empire tab: planets, their saved records in empire.OOG, the overview and its calculators.
''' </summary>
Public Class EmpireTests
    Inherits FormTest

    ''' <summary>
    ''' Builds Count copies of "0;", so Zeros(3) is "0;0;0;" and Zeros(0) is empty; the record lines
    ''' below rely on it to keep their field counts.
    ''' </summary>
    Private Shared Function Zeros(ByVal Count As Integer) As String
        Return Replace(Space(Count), " ", "0;")
    End Function

    ''' <summary>A planet record as btnSavePlanetInfo_Click writes it.</summary>
    Private Shared Function Record(ByVal Header As String, ByVal Fleet As String, ByVal Production As String, ByVal Buildings As String, ByVal Defenses As String) As String
        ' The header sits between the PLANET markers, and a dated header adds "$$$DATE$" and the
        ' date. Fleet, production, building and defense lines follow, each ending in vbCrLf, and
        ' an empty line closes the record. The tests fill them with 12, 4, 18 and 10 values.
        Return "$$$$$$PLANET$" & Header & "$$$$$$" & vbCrLf & Fleet & vbCrLf & Production & vbCrLf & Buildings & vbCrLf & Defenses & vbCrLf & vbCrLf
    End Function

    ''' <summary>Home planet: 10 SCs, 2 LCs, max temp 40, metal mine 10, 5 rocket launchers; Colony4: 5 SCs; espionage 3.</summary>
    Private Sub WriteEmpire()
        ' Planet 0's production line holds the max temperature and three stored hourly amounts,
        ' which the total calculator multiplies by the period in stored mode. The research line
        ' holds 3 followed by empty fields.
        WriteFile("empire.OOG", Record("0", "10;2;" & Zeros(10), "40;798;352;193;", "10;" & Zeros(17), "5;" & Zeros(9)) &
                  Record("4", "5;" & Zeros(11), Zeros(4), Zeros(18), Zeros(10)) &
                  "$$$$$$RESEARCHES$$$$$$" & vbCrLf & "3;;;;;;;;;;;;;;;" & vbCrLf & vbCrLf)
    End Sub

    <Fact>
    Public Sub Start_OpensTheMainWindowWithItsTabsMenusAndIcon()
        ' Checks the window as built: 9 tab pages, the main menu attached with 4 top items, and a
        ' 16-pixel-wide icon.
        Start()
        Assert.True(Form.Visible)
        Assert.Equal(9, Form.TabControlMain.TabCount)
        Assert.Same(Form.MainMenu1, Form.Menu)
        Assert.Equal(4, Form.MainMenu1.MenuItems.Count)
        Assert.Equal(16, Form.Icon.Width)
    End Sub

    <Fact>
    Public Sub PlanetButtons_ShowTheNewestRecordOfTheirPlanetAndDarkenTheButton()
        Dim Text As String = ""
        Dim x As Integer
        For x = 0 To 8
            ' Writes one dated record for each planet 0 to 8, with x+1 small cargos and x+20 as
            ' the tenth defense value. An undated record for planet 3 with 77 small cargos comes
            ' after all of them.
            Text &= Record(x & "$$$DATE$12-15", (x + 1) & ";" & Zeros(11), "40;" & Zeros(3), Zeros(18), Zeros(9) & (x + 20) & ";")
        Next
        WriteFile("empire.OOG", Text & Record("3", "77;" & Zeros(11), Zeros(4), Zeros(18), Zeros(10)))
        Start("TabEmpire")
        Dim Buttons() As Button = {Form.btnHomePlanet, Form.btnColony1, Form.btnColony2, Form.btnColony3, Form.btnColony4, Form.btnColony5, Form.btnColony6, Form.btnColony7, Form.btnColony8}
        For x = 0 To 8
            ' For planet 3 the box shows 4, not 77, so the button reads the first record of that
            ' planet in the file.
            Buttons(x).PerformClick()
            Assert.Equal(CStr(x + 1), Form.txtSmallCargos.Text)
            ' Large cargos are stored as 0 but shown as an empty box.
            Assert.Equal("", Form.txtLargeCargos.Text)
            Assert.Equal("40", Form.txtPlanetMaxTemp.Text)
            Assert.Equal(CStr(x + 20), Form.txtInterplanetaryMissiles.Text)
            ' Only the clicked button is darkened. The next button in the row must be light again,
            ' wrapping from the last colony back to the home planet.
            Assert.Equal(Color.FromKnownColor(KnownColor.ControlDark), Buttons(x).BackColor)
            Assert.Equal(Color.FromKnownColor(KnownColor.ControlLight), Buttons((x + 1) Mod 9).BackColor)
        Next
    End Sub

    <Fact>
    Public Sub SavePlanet_PutsTheRecordInFrontAndShowsItAgain()
        Start("TabEmpire")
        Form.btnColony2.PerformClick()
        Form.txtSmallCargos.Text = "3"
        Form.txtMetallMine.Text = "12"
        Form.btnSavePlanetInfo.PerformClick()
        ' Without a date the header holds only the planet number. The production line is four
        ' zeros because nothing was calculated, and the buildings line starts with the typed metal
        ' mine level.
        Assert.StartsWith("$$$$$$PLANET$2$$$$$$" & vbCrLf & "3;" & Zeros(11) & vbCrLf & Zeros(4) & vbCrLf & "12;", ReadFile("empire.OOG"))
        Assert.Equal("", Form.txtLargeCargos.Text)

        ' With a date in the box, the new record's header gets "$$$DATE$12-15" and goes in front.
        ' The undated record stays after an empty line, and so does the research section.
        Form.txtTodaysDate.Text = "12-15"
        Form.txtSmallCargos.Text = "4"
        Form.btnSavePlanetInfo.PerformClick()
        Dim Saved As String = ReadFile("empire.OOG")
        Assert.StartsWith("$$$$$$PLANET$2$$$DATE$12-15$$$$$$" & vbCrLf & "4;", Saved)
        Assert.Contains(vbCrLf & vbCrLf & "$$$$$$PLANET$2$$$$$$" & vbCrLf & "3;", Saved)
        Assert.Contains("$$$$$$RESEARCHES$$$$$$", Saved)

        Form.btnHomePlanet.PerformClick()
        ' The home planet shows no small cargos. Coming back to colony 2 shows the newest record,
        ' with metal mine 12; the second save wrote that value again because the boxes were not
        ' cleared in between.
        Assert.Equal("", Form.txtSmallCargos.Text)
        Form.btnColony2.PerformClick()
        Assert.Equal("4", Form.txtSmallCargos.Text)
        Assert.Equal("12", Form.txtMetallMine.Text)
    End Sub

    <Fact>
    Public Sub ShowInfoFromADate_ShowsThatRecordOrNotFound()
        WriteFile("empire.OOG", Record("0$$$DATE$12-15", "5;" & Zeros(11), Zeros(4), Zeros(18), Zeros(10)) &
                  Record("0$$$DATE$12-10", "2;" & Zeros(11), Zeros(4), Zeros(18), Zeros(10)))
        Start("TabEmpire")
        ' The button shows the first home record, dated 12-15 with 5 small cargos; the search
        ' picks the older record by its date.
        Form.btnHomePlanet.PerformClick()
        Assert.Equal("5", Form.txtSmallCargos.Text)
        Form.txtSearchPlanetInfo.Text = "12-10"
        Form.btnSearchPlanetInfo.PerformClick()
        Assert.Equal("2", Form.txtSmallCargos.Text)
        ' A date with no record writes "not found" into the search box and empties the planet
        ' boxes.
        Form.txtSearchPlanetInfo.Text = "11-01"
        Form.btnSearchPlanetInfo.PerformClick()
        Assert.Equal("not found", Form.txtSearchPlanetInfo.Text)
        Assert.Equal("", Form.txtSmallCargos.Text)
    End Sub

    <Fact>
    Public Sub MaxProduction_CalculatesResourcesEnergyAndShortage()
        Start("TabEmpire")
        Form.btnHomePlanet.PerformClick()
        Form.txtMetallMine.Text = "10"
        Form.txtCrystalMine.Text = "8"
        Form.txtDeuteriumSynthesizer.Text = "5"
        Form.txtSolarPlant.Text = "12"
        Form.txtPlanetMaxTemp.Text = "40"
        Form.txtProductionPeriod.Text = "2"
        ' With period 2 each amount is twice the hourly one; 1596 is 2 × 798, the metal shown for
        ' period 1 below.
        Form.btnCaclulatePlanetProduction.PerformClick()
        Assert.Equal("1596", Form.txtMetall.Text)
        Assert.Equal("706", Form.txtCrystal.Text)
        Assert.Equal("193", Form.txtDeuterium.Text)
        Assert.Equal("753", Form.txtEnergy.Text)
        ' The label tells whether energy is short and by how much; with solar plant 12 it reads
        ' "No, +161".
        Assert.Equal("No, +161", Form.lblEnergyShortage.Text)

        ' An empty period is written back as 1. With no solar plant the same mines leave energy
        ' short, "Yes, -592".
        Form.txtSolarPlant.Text = ""
        Form.txtProductionPeriod.Text = ""
        Form.btnCaclulatePlanetProduction.PerformClick()
        Assert.Equal("798", Form.txtMetall.Text)
        Assert.Equal("1", Form.txtProductionPeriod.Text)
        Assert.Equal("Yes, -592", Form.lblEnergyShortage.Text)
    End Sub

    <Fact>
    Public Sub Overview_ShowsTotalFleetProductionAndWorth()
        WriteEmpire()
        Start("TabEmpire")
        Form.btnEmpireOverview.PerformClick()
        ' Fleet totals add up over the planets: 15 small cargos are home's 10 plus colony 4's 5,
        ' and the 2 large cargos come only from home.
        Assert.True(Form.panEmpireOverview.Visible)
        Assert.Equal("15", Form.lblShipTotal0.Text)
        Assert.Equal("2", Form.lblShipTotal1.Text)
        Assert.Equal("0", Form.lblShipTotal11.Text)
        Assert.Equal("1", Form.lblSumTotalProduction.Text)
        Assert.Equal("1", Form.lblEnergyShortages.Text)
        Assert.Equal("84", Form.lblFleetsWorth.Text)
        Assert.Equal("10", Form.lblDefensesWorth.Text)
        Assert.Equal("8", Form.lblBuildingsWorth.Text)
        Assert.Equal("9", Form.lblResearchesWorth.Text)
        ' 111 is 84 + 10 + 8 + 9, and each percentage is rounded from its share: 84/111 ≈ 75.7
        ' gives 76%, 10/111 ≈ 9.0 gives 9%, 8/111 ≈ 7.2 gives 7%, and 9/111 ≈ 8.1 gives 8%.
        Assert.Equal("111", Form.lblSumWorth.Text)
        Assert.Equal("76%", Form.lblFleetsWorthInPercent.Text)
        Assert.Equal("9%", Form.lblDefensesWorthInPercent.Text)
        Assert.Equal("7%", Form.lblBuildingsWorthInPercent.Text)
        Assert.Equal("8%", Form.lblResearchesWorthInPercent.Text)
    End Sub

    <Fact>
    Public Sub TotalMaxProduction_CalculatesInItsThreeModes()
        WriteEmpire()
        Start("TabEmpire")
        Form.btnEmpireOverview.PerformClick()

        'stored production of the planets
        Form.btnRecalculatePlanetsProduction.Checked = False
        ' Home's stored 798, 352 and 193 times period 2 give 1596, 704 and 386, which sum to 2686.
        ' Colony 4's production line is all zeros.
        Form.rdbDivideBy1.Checked = True
        Form.txtProductionPeriodTotal.Text = "2"
        Form.btnCalculateTotalMaxProduction.PerformClick()
        Assert.Equal("1596", Form.txtTotalMetall.Text)
        Assert.Equal("704", Form.txtTotalCrystal.Text)
        Assert.Equal("386", Form.txtTotalDeuterium.Text)
        Assert.Equal("2686", Form.lblSumTotalProduction.Text)
        'a lone sign is no period
        Form.txtProductionPeriodTotal.Text = "-"
        Form.btnCalculateTotalMaxProduction.PerformClick()
        Assert.Equal("1", Form.txtProductionPeriodTotal.Text)
        Assert.Equal("798", Form.txtTotalMetall.Text)

        'recalculated from the building levels
        Form.btnRecalculatePlanetsProduction.Checked = True
        ' This mode derives output from the building levels and divides it by a million. The sum
        ' is checked on its own, since it need not equal the shown boxes added up.
        Form.rdbDivideBy1M.Checked = True
        Form.txtProductionPeriodTotal.Text = "2000"
        Form.btnCalculateTotalMaxProduction.PerformClick()
        Assert.Equal("1", Form.txtTotalMetall.Text)
        Assert.Equal("", Form.txtTotalCrystal.Text)
        Assert.Equal("2", Form.lblSumTotalProduction.Text)
        Assert.Equal("1", Form.lblEnergyShortages.Text)

        'a plain calculator
        Form.chkUsePlanetInfo.Checked = False
        ' With planet info off the typed amounts are used as they stand. Each is multiplied by
        ' period 3 and divided by 1000, so 1000, 2000 and 3000 give 3, 6 and 9, which sum to 18.
        Form.rdbDivideBy1k.Checked = True
        Form.txtTotalMetall.Text = "1000"
        Form.txtTotalCrystal.Text = "2000"
        Form.txtTotalDeuterium.Text = "3000"
        Form.txtProductionPeriodTotal.Text = "3"
        Form.btnCalculateTotalMaxProduction.PerformClick()
        Assert.Equal("3", Form.txtTotalMetall.Text)
        Assert.Equal("6", Form.txtTotalCrystal.Text)
        Assert.Equal("9", Form.txtTotalDeuterium.Text)
        Assert.Equal("18", Form.lblSumTotalProduction.Text)
    End Sub

    <Fact>
    Public Sub TotalWorth_UsesTheGivenWeights()
        WriteEmpire()
        Start("TabEmpire")
        Form.btnEmpireOverview.PerformClick()
        ' Metal counts double and deuterium not at all. Fleet worth goes from 84 to 126, defenses
        ' from 10 to 20 and buildings from 8 to 15, researches stay at 9, and 170 is their total.
        Form.txtMetallWeight.Text = "2"
        Form.txtDeuteriumWeight.Text = "0"
        Form.btnCalculateTotalWorth.PerformClick()
        Assert.Equal("126", Form.lblFleetsWorth.Text)
        Assert.Equal("20", Form.lblDefensesWorth.Text)
        Assert.Equal("15", Form.lblBuildingsWorth.Text)
        Assert.Equal("9", Form.lblResearchesWorth.Text)
        Assert.Equal("170", Form.lblSumWorth.Text)
    End Sub

    <Fact>
    Public Sub SaveResearches_ReturnsToTheOverviewWithTheirWorth()
        'an empire.OOG begun by a planet's save holds no researches yet
        File.Delete(Path.Combine(Folder, "empire.OOG"))
        Start("TabEmpire")
        Form.btnHomePlanet.PerformClick()
        ' This save creates a file holding only the home planet. The overview therefore finds no
        ' research section, shows a research worth of 0, and the research panel opens with 0.
        Form.btnSavePlanetInfo.PerformClick()
        Form.btnEmpireOverview.PerformClick()
        Assert.Equal("0", Form.lblResearchesWorth.Text)
        Form.btnAddResearches.PerformClick()
        Assert.True(Form.panResearches.Visible)
        Assert.Equal("0", Form.txtEspionageTechnology.Text)
        Form.txtEspionageTechnology.Text = "3"
        Form.txtComputerTechnology.Text = "2"
        Form.btnSaveResearches.PerformClick()
        ' The research section is written in front of the planet records as 15 values. Saving also
        ' closes the research panel and shows the overview again.
        Assert.StartsWith("$$$$$$RESEARCHES$$$$$$" & vbCrLf & "3;2;" & Zeros(13) & vbCrLf, ReadFile("empire.OOG"))
        Assert.True(Form.panEmpireOverview.Visible)
        Assert.False(Form.panResearches.Visible)
        ' Espionage 3 alone was worth 9 in WriteEmpire's file; adding computer 2 brings the worth
        ' to 12.
        Assert.Equal("12", Form.lblResearchesWorth.Text)
    End Sub

    <Fact>
    Public Sub Clear_EmptiesTheDateAndPlanetBoxes()
        Start("TabEmpire")
        Form.btnHomePlanet.PerformClick()
        Form.txtTodaysDate.Text = "12-15"
        Form.txtSearchPlanetInfo.Text = "12-10"
        Form.txtSmallCargos.Text = "3"
        Form.txtJumpGate.Text = "1"
        Form.btnClearEmpireInfo.PerformClick()
        ' Joining the four boxes checks in one assert that both date boxes, a fleet box and a
        ' building box were all cleared.
        Assert.Equal("", Form.txtTodaysDate.Text & Form.txtSearchPlanetInfo.Text & Form.txtSmallCargos.Text & Form.txtJumpGate.Text)
    End Sub

    <Fact>
    Public Sub ExitButtonsAndFileExit_CloseTheProgram()
        ' Each entry pairs by index with Exits, so the fourth pass clicks the File Exit menu item
        ' from the raids tab.
        Dim Tabs() As String = {"TabRaids", "TabNotes", "TabEmpire", "TabRaids"}
        Dim x As Integer
        For x = 0 To 3
            ' A new form is started on each pass because the previous one was disposed by its
            ' exit.
            Start(Tabs(x))
            Dim Exits() As Object = {Form.btnExit, Form.btnExit2, Form.btnExit3, Form.mnuFileExit}
            ' CallByName invokes PerformClick by name because the array mixes buttons with a menu
            ' item, and they have no common type declaring that method.
            CallByName(Exits(x), "PerformClick", CallType.Method)
            Assert.True(Form.IsDisposed)
        Next
    End Sub
End Class
