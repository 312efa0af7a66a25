' Lets the user pick one of nine planets or an empire overview, shows each planet's fleet,
' production, building and defense counts in 44 text boxes, and stores snapshots of them in
' empire.OOG. Records are kept newest first: saving puts a header line and four
' semicolon-separated lines ahead of the old file contents, and loading takes the first matching
' header, so the latest snapshot wins. The shared intPlanet field picks the planet, because button
' handlers set it before LoadPlanetInfo runs, and saving writes to Planets(intPlanet).
' LoadPlanetButtons and LoadPlanetsTextboxes must fill btnPlanet and txtPlanets before any
' browsing, and the txtPlanets index order sets the field order in the file. The overview reloads
' planets 0 to 8 into Planets and totals their fleets and worth.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Browsing methods"
    ''' <summary>
    ''' Shows one planet record or, when intPlanet is 9, the empire overview. Button highlighting
    ''' and the branch follow intPlanet, while the record search uses Planet, so callers set
    ''' intPlanet first and pass the same value. SearchDate only picks the branch: any value other
    ''' than the default makes the search use the date text in txtSearchPlanetInfo.
    ''' </summary>
    Private Sub LoadPlanetInfo(ByVal Planet As Integer, Optional ByVal SearchDate As String = "NODATE")
        'click on planet
        'load planet values from empire.OOG

        'verfärben von geclicktem button
        Dim x As Integer
        ' Resets all ten buttons before darkening the selected one, so that only the current
        ' choice stays highlighted.
        For x = 0 To 9
            btnPlanet(x).ForeColor = Color.DodgerBlue 'color buttonschrift zurückstellen
            btnPlanet(x).BackColor = Color.FromKnownColor(KnownColor.ControlLight) 'color button zurückstellen
        Next x
        btnPlanet(intPlanet).ForeColor = Color.FromKnownColor(KnownColor.ControlLight) 'color buttonschrift ändern
        btnPlanet(intPlanet).BackColor = Color.FromKnownColor(KnownColor.ControlDark) 'color button abdunkeln

        ' Index 9 is the overview button; it reads from the file rather than from the text boxes
        ' and exits before the planet parsing below.
        If intPlanet = 9 Then
            'lade Empire-Werte
            panPlanets.Hide()
            panEmpireOverview.Show()
            btnSavePlanetInfo.Hide()
            ' Fills Planets for planets 0 to 8 from the file first, because ShowTotalFleet sums
            ' Planets(x).Fleet.
            Call LoadEmpireFromFile()
            Call ShowTotalFleet()

            Call CalculateTotalMaxProduction()
            Call CalculateTotalDefenseWorth()
            Call CalculateTotalFleetWorth()
            Call CalculateTotalBuildingsWorth()
            Call CalculateResearchesWorth()
            lblSumWorth.Text = CStr(sngTotalBuildingsWorth + sngTotalFleetsWorth + sngTotalDefensesWorth + sngResearchesWorth)
            ' Each share is its part divided by the four-part sum, times 100, rounded by CLng:
            ' buildings 600, fleets 300, defenses 100 and researches 0 give 30% for fleets. When
            ' the sum is zero the quotient is not a finite number, so CLng throws and the empty
            ' Catch leaves the remaining percentage labels as they were.
            Try
                lblFleetsWorthInPercent.Text = CStr(CLng(sngTotalFleetsWorth / (sngTotalBuildingsWorth + sngTotalFleetsWorth + sngTotalDefensesWorth + sngResearchesWorth) * 100)) & "%"
                lblDefensesWorthInPercent.Text = CStr(CLng(sngTotalDefensesWorth / (sngTotalBuildingsWorth + sngTotalFleetsWorth + sngTotalDefensesWorth + sngResearchesWorth) * 100)) & "%"
                lblBuildingsWorthInPercent.Text = CStr(CLng(sngTotalBuildingsWorth / (sngTotalBuildingsWorth + sngTotalFleetsWorth + sngTotalDefensesWorth + sngResearchesWorth) * 100)) & "%"
                lblResearchesWorthInPercent.Text = CStr(CLng(sngResearchesWorth / (sngTotalBuildingsWorth + sngTotalFleetsWorth + sngTotalDefensesWorth + sngResearchesWorth) * 100)) & "%"
            Catch
            End Try

            Exit Sub

        Else
            panEmpireOverview.Hide()
            panPlanets.Show()
            btnSavePlanetInfo.Show()
        End If

        ' intPlanet is not 9 at this point, so this clears the 44 planet boxes and the energy
        ' fields, which stay empty if no record is found.
        Call ClearEmpireInfo()

        Dim PlanetString As String
        Dim Length As Integer
        Dim Start As Integer
        PlanetString = ReadFromFile(10)
        'search the planets nummer
        If SearchDate = "NODATE" Then
            ' Saved headers look like "$$$$$$PLANET$2$$$$$$" or "$$$$$$PLANET$2$$$DATE$...$$$$$$".
            ' This substring matches both, and because new records are written in front, the first
            ' hit is the newest record for the planet, dated or not.
            Start = InStr(PlanetString, "$$$PLANET$" & Planet & "$$$")
            If Start = 0 Then
                'nichts passiert
                Exit Sub
            End If

        Else
            ' The date text is matched as a prefix, so a partial date finds the newest record
            ' whose date starts with it, and empty text finds the newest dated record.
            Start = InStr(PlanetString, "$$$PLANET$" & Planet & "$$$" & "DATE$" & txtSearchPlanetInfo.Text)
            If Start > 0 Then
            Else
                ' The miss is reported in the search box itself, and focus returns there so the
                ' user can retype; the planet boxes stay cleared.
                txtSearchPlanetInfo.Text = "not found"
                txtSearchPlanetInfo.Focus()
                Exit Sub
            End If
        End If

        ' Moves past the header line's CrLf to the first value of the fleet line.
        Start = InStr(Start, PlanetString, vbCrLf) + Len(vbCrLf)

        ' Reads 44 semicolon-terminated values in txtPlanets order: fields 0 to 11 are on the
        ' fleet line, 12 to 15 on the production line, 16 to 33 on the buildings line and 34 to 43
        ' on the defenses line.
        For x = 0 To 43
            Length = InStr(Start, PlanetString, ";") - Start 'get length to appropirate field
            Dim PlanetInfoToLoad As String = Mid(PlanetString, Start, Length)
            ' Saving writes empty boxes as "0", so a zero is shown as blank again here.
            If PlanetInfoToLoad = "0" Then PlanetInfoToLoad = ""
            txtPlanets(x).Text = PlanetInfoToLoad
            Start = InStr(Start, PlanetString, ";") + Len(";")
            ' After the last field of each of the first three lines the cursor sits before a CrLf,
            ' which is skipped so the next field starts on the following line; after field 43 no
            ' skip is needed.
            If x = 11 Or x = 15 Or x = 33 Then  'check also for linebreak before x = 12, 16 and 34 (begining of new fields)
                Start = InStr(Start, PlanetString, vbCrLf) + Len(vbCrLf)
            End If
        Next x
    End Sub

    ''' <summary>
    ''' Parses the newest record of each planet 0 to 8 into the Planets arrays, using the same
    ''' four-line layout that LoadPlanetInfo reads, for the overview totals.
    ''' </summary>
    Private Sub LoadEmpireFromFile()
        'lädt die spielerdaten aus der EMPIRE.OOG datei
        Dim x As Integer
        Dim x2 As Integer
        Dim Length As Integer
        Dim Start As Integer
        Dim EmpireString As String
        EmpireString = ReadFromFile(10)

        For x = 0 To 8
            Start = InStr(EmpireString, "$$$PLANET$" & x & "$$$")

            ' A planet with no record gets its counts set to zero, so earlier values do not leak
            ' into the totals.
            If Start <= 0 Then
                For x2 = 0 To 11
                    Planets(x).Fleet(x2) = 0
                Next
                For x2 = 0 To 3
                    Planets(x).Production(x2) = 0
                Next
                For x2 = 0 To 17
                    Planets(x).Buildings(x2) = 0
                Next
                For x2 = 0 To 9
                    Planets(x).Defenses(x2) = 0
                Next
            Else
                ' Skips the header line, as LoadPlanetInfo does.
                Start = InStr(Start, EmpireString, vbCrLf) + Len(vbCrLf)

                'Fleet
                For x2 = 0 To 11
                    Length = InStr(Start, EmpireString, ";") - Start 'get length to appropirate field
                    ' Grows the array to reach index x2 while keeping earlier elements, so an
                    ' array that starts smaller is extended one slot per field.
                    ReDim Preserve Planets(x).Fleet(x2)
                    Dim PlanetInfoToLoad As String = Mid(EmpireString, Start, Length)
                    ' An empty field becomes "0", and the string is converted to the element type
                    ' on assignment.
                    If PlanetInfoToLoad = "" Then PlanetInfoToLoad = "0"
                    Planets(x).Fleet(x2) = PlanetInfoToLoad
                    Start = InStr(Start, EmpireString, ";") + Len(";")
                Next

                ' The cursor sits just before the line's CrLf, so this lands on the first
                ' production value.
                Start = InStr(Start, EmpireString, vbCrLf) + Len(vbCrLf)

                'Production
                For x2 = 0 To 3
                    Length = InStr(Start, EmpireString, ";") - Start 'get length to appropirate field
                    ReDim Preserve Planets(x).Production(x2)
                    Dim PlanetInfoToLoad As String = Mid(EmpireString, Start, Length)
                    If PlanetInfoToLoad = "" Then PlanetInfoToLoad = "0"
                    Planets(x).Production(x2) = PlanetInfoToLoad
                    Start = InStr(Start, EmpireString, ";") + Len(";")
                Next x2

                Start = InStr(Start, EmpireString, vbCrLf) + Len(vbCrLf)


                'Buildings
                For x2 = 0 To 17
                    Length = InStr(Start, EmpireString, ";") - Start 'get length to appropirate field
                    ReDim Preserve Planets(x).Buildings(x2)
                    Dim PlanetInfoToLoad As String = Mid(EmpireString, Start, Length)
                    If PlanetInfoToLoad = "" Then PlanetInfoToLoad = "0"
                    Planets(x).Buildings(x2) = PlanetInfoToLoad
                    Start = InStr(Start, EmpireString, ";") + Len(";")
                Next x2


                Start = InStr(Start, EmpireString, vbCrLf) + Len(vbCrLf)
                'Defense
                For x2 = 0 To 9
                    Length = InStr(Start, EmpireString, ";") - Start 'get length to appropirate field
                    ReDim Preserve Planets(x).Defenses(x2)
                    Dim PlanetInfoToLoad As String = Mid(EmpireString, Start, Length)
                    If PlanetInfoToLoad = "" Then PlanetInfoToLoad = "0"
                    Planets(x).Defenses(x2) = PlanetInfoToLoad
                    Start = InStr(Start, EmpireString, ";") + Len(";")
                Next

            End If
        Next x
    End Sub

    ''' <summary>
    ''' Which set of fields is cleared depends on intPlanet: the empire totals for 9, otherwise the
    ''' 44 planet boxes and the energy outputs.
    ''' </summary>
    Private Sub ClearEmpireInfo()
        'gesamtinfo löschen
        If intPlanet = 9 Then
            txtTotalMetall.ResetText()
            txtTotalCrystal.ResetText()
            txtTotalDeuterium.ResetText()
            txtProductionPeriodTotal.ResetText()
            lblSumTotalProduction.ResetText()
            lblTotalEnergy.ResetText()
            lblEnergyShortages.Text = ""
            lblDefensesWorth.ResetText()
            lblFleetsWorth.ResetText()
            lblBuildingsWorth.ResetText()
        Else
            Dim x As Integer
            'planeteninfo löschen
            For x = 0 To 43
                txtPlanets(x).ResetText()
            Next
            ' Undoes the red or green colour that the production calculation sets.
            lblEnergyShortage.ForeColor = Drawing.Color.Empty
            lblEnergyShortage.Text = "No"
            txtProductionPeriod.Text = ""
            txtEnergy.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sets a planet button's caption from file 11. The header "$$$PLANET$n$$$PLANETNAME$" is 25
    ''' characters for a single-digit n (10 + 1 + 3 + 11), so adding 25 to its 1-based start lands
    ''' on the first name character, and the name runs to the next "$". Without a header the button
    ''' keeps its text.
    ''' </summary>
    Private Sub ShowPlanetName(ByVal Planet As Integer)
        'sucht nach einem planetennamen in PLANETNAME.OOG
        Dim PlanetName As String
        Dim PlanetNameLength As Integer
        Dim PlanetNameStartOffset As Integer
        Dim PlanetNameString As String
        PlanetNameString = ReadFromFile(11)
        PlanetNameStartOffset = InStr(PlanetNameString, "$$$PLANET$" & Planet & "$$$PLANETNAME$")

        If PlanetNameStartOffset = 0 Then
        Else
            PlanetNameStartOffset = PlanetNameStartOffset + 25
            PlanetNameLength = InStr(PlanetNameStartOffset, PlanetNameString, "$") - PlanetNameStartOffset
            PlanetName = Mid(PlanetNameString, PlanetNameStartOffset, PlanetNameLength)

            btnPlanet(Planet).Text = PlanetName
        End If
    End Sub

    ''' <summary>
    ''' Each handler stores the index in intPlanet before loading, because LoadPlanetInfo highlights
    ''' and branches on intPlanet.
    ''' </summary>
    Private Sub btnHomePlanet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHomePlanet.Click
        intPlanet = 0
        Call LoadPlanetInfo(0)
    End Sub
    Private Sub btnColony1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony1.Click
        intPlanet = 1
        Call LoadPlanetInfo(1)
    End Sub
    Private Sub btnColony2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony2.Click
        intPlanet = 2
        Call LoadPlanetInfo(2)
    End Sub
    Private Sub btnColony3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony3.Click
        intPlanet = 3
        Call LoadPlanetInfo(3)
    End Sub
    Private Sub btnColony4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony4.Click
        intPlanet = 4
        Call LoadPlanetInfo(4)
    End Sub
    Private Sub btnColony5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony5.Click
        intPlanet = 5
        Call LoadPlanetInfo(5)
    End Sub
    Private Sub btnColony6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony6.Click
        intPlanet = 6
        Call LoadPlanetInfo(6)
    End Sub
    Private Sub btnColony7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony7.Click
        intPlanet = 7
        Call LoadPlanetInfo(7)
    End Sub
    Private Sub btnColony8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColony8.Click
        intPlanet = 8
        Call LoadPlanetInfo(8)
    End Sub
    ''' <summary>
    ''' Index 9 selects the empire overview branch in LoadPlanetInfo.
    ''' </summary>
    Private Sub btnEmpireOverview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmpireOverview.Click
        intPlanet = 9
        Call LoadPlanetInfo(9)
    End Sub
    ''' <summary>
    ''' Clears the date and search boxes along with whichever field set ClearEmpireInfo picks for
    ''' the current intPlanet.
    ''' </summary>
    Private Sub btnClearEmpireInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEmpireInfo.Click
        txtTodaysDate.ResetText()
        txtSearchPlanetInfo.ResetText()
        Call ClearEmpireInfo()
    End Sub
    ''' <summary>
    ''' One handler serves the three exit buttons and the menu item.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit3.Click, btnExit.Click, btnExit2.Click, mnuFileExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Must run before any LoadPlanetInfo call, because that method indexes btnPlanet 0 to 9, and
    ''' index 9 must be the overview button.
    ''' </summary>
    Private Sub LoadPlanetButtons()
        'lädt die Planeten-buttons in einem array
        btnPlanet(0) = btnHomePlanet
        btnPlanet(1) = btnColony1
        btnPlanet(2) = btnColony2
        btnPlanet(3) = btnColony3
        btnPlanet(4) = btnColony4
        btnPlanet(5) = btnColony5
        btnPlanet(6) = btnColony6
        btnPlanet(7) = btnColony7
        btnPlanet(8) = btnColony8
        btnPlanet(9) = btnEmpireOverview
    End Sub

#End Region

#Region "Planets"
    ''' <summary>
    ''' Works out metal, crystal and deuterium for the period, and the energy balance, from the
    ''' building levels and maximum temperature in the boxes. Any exception, such as a non-numeric
    ''' period, ends in a message box and can leave the outputs partly filled.
    ''' </summary>
    Private Sub btnCaclulatePlanetProduction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCaclulatePlanetProduction.Click
        Dim x As Integer
        Dim EnergyProductions As Single
        Dim ProductionPeriod As Single
        Dim EnergyConsumptions As Single
        Try
            'clear production
            For x = 13 To 15
                txtPlanets(x).Text = ""
            Next
            Dim tmpMetallMine As String
            Dim tmpCrystalMine As String
            Dim tmpDeuteriumSynth As String
            Dim tmpFusionReactor As String
            Dim tmpMaxTemperature As String
            tmpMetallMine = txtMetallMine.Text
            tmpCrystalMine = txtCrystalMine.Text
            tmpDeuteriumSynth = txtDeuteriumSynthesizer.Text
            tmpFusionReactor = txtFusionReactor.Text
            tmpMaxTemperature = txtPlanetMaxTemp.Text
            Dim tmpSolarSatellites As String
            Dim tmpSolarPlant As String
            tmpSolarSatellites = txtSolarSatellites.Text
            tmpSolarPlant = txtSolarPlant.Text

            ' An empty or zero period becomes 1, so the results are for a single period.
            If txtProductionPeriod.Text = "" Or CDbl(CorrectInput(txtProductionPeriod.Text, True)) = 0 Then txtProductionPeriod.Text = "1"

            ProductionPeriod = CSng(txtProductionPeriod.Text)

            'produktion berechnen
            txtMetall.Text = Format(ProductionPeriod * MetallProduction(tmpMetallMine), "#####")
            txtCrystal.Text = Format(ProductionPeriod * CrystalProduction(tmpCrystalMine), "#####")
            txtDeuterium.Text = Format(ProductionPeriod * DeuteriumProduction(tmpDeuteriumSynth, tmpFusionReactor, tmpMaxTemperature), "#####")

            'energie berechnen
            EnergyProductions = SolarSatellitesProduction(tmpSolarSatellites, tmpMaxTemperature)
            EnergyProductions += SolarPlantProduction(tmpSolarPlant)
            EnergyProductions += FusionReactorProduction(tmpFusionReactor)
            txtEnergy.Text = Format(EnergyProductions, "#####")

            EnergyConsumptions = MetallMineConsumption(tmpMetallMine)
            EnergyConsumptions += CrystalMineConsumption(tmpCrystalMine)
            EnergyConsumptions += DeuteriumSynthesizerConsumption(tmpDeuteriumSynth)
            'energy enough ?
            If (EnergyProductions - EnergyConsumptions) < 0 Then
                lblEnergyShortage.Text = "Yes, " & Format((EnergyProductions - EnergyConsumptions), "#####")
                lblEnergyShortage.ForeColor = Drawing.Color.Firebrick
            Else
                ' A balance of exactly zero shows as "No, +", because zero formats as empty.
                lblEnergyShortage.Text = "No, +" & Format((EnergyProductions - EnergyConsumptions), "#####")
                lblEnergyShortage.ForeColor = Drawing.Color.DarkGreen
            End If
        Catch
            MsgBox("error in btnCaclulatePlanetProduction_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Passes the search text as SearchDate only to select the dated branch; LoadPlanetInfo reads
    ''' the date from the box itself.
    ''' </summary>
    Private Sub btnSearchPlanetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchPlanetInfo.Click
        Call LoadPlanetInfo(intPlanet, txtSearchPlanetInfo.Text)
    End Sub

    ''' <summary>
    ''' Copies the 44 boxes into Planets(intPlanet) and puts them in front of empire.OOG as a new
    ''' record.
    ''' </summary>
    Private Sub btnSavePlanetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePlanetInfo.Click
        Dim x As Integer
        'check if richt value in all textboxes
        For x = 0 To 43
            ' Blanks become "0" so that CInt gets a number and no field in the file is empty.
            If txtPlanets(x).Text = "" Then txtPlanets(x).Text = "0"
        Next x
        For x = 0 To 43
            ' A box that CInt cannot convert stops the save, so no earlier value is saved in its place.
            Try
                ' The ranges follow LoadPlanetsTextboxes: box 12 (maximum temperature) goes to
                ' Production(0), box 16 to Buildings(0) and box 34 to Defenses(0).
                Select Case x
                    Case 0 To 11
                        ReDim Preserve Planets(intPlanet).Fleet(x)
                        Planets(intPlanet).Fleet(x) = CInt(txtPlanets(x).Text)
                    Case 12 To 15
                        ReDim Preserve Planets(intPlanet).Production(x - 12)
                        Planets(intPlanet).Production(x - 12) = CInt(txtPlanets(x).Text)
                    Case 16 To 33
                        ReDim Preserve Planets(intPlanet).Buildings(x - 16)
                        Planets(intPlanet).Buildings(x - 16) = CInt(txtPlanets(x).Text)
                    Case 34 To 43
                        ReDim Preserve Planets(intPlanet).Defenses(x - 34)
                        Planets(intPlanet).Defenses(x - 34) = CInt(txtPlanets(x).Text)
                End Select
            Catch
                MsgBox("""" & txtPlanets(x).Text & """ is not a number. The planet was not saved.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Save planet")
                ' Values from the boxes before the bad one are already in Planets(intPlanet), and
                ' the boxes keep "0" instead of going back to blank.
                Exit Sub
            End Try
        Next

        'save empire to file
        Dim EmpireStringOLD As String
        ' The old contents are read before FileOpen below opens the file for Output and empties
        ' it; reading after that would lose every earlier record.
        EmpireStringOLD = ReadFromFile(10)
        Dim EmpireString As String
        ' Builds the four lines with each value followed by ";", joined by CrLf, which is the
        ' layout both loaders parse by counting semicolons.
        For x = 0 To 11
            EmpireString = EmpireString & CStr(Planets(intPlanet).Fleet(x)) & ";"
        Next
        EmpireString = EmpireString & vbCrLf
        For x = 0 To 3
            EmpireString = EmpireString & CStr(Planets(intPlanet).Production(x)) & ";"
        Next
        EmpireString = EmpireString & vbCrLf
        For x = 0 To 17
            EmpireString = EmpireString & CStr(Planets(intPlanet).Buildings(x)) & ";"
        Next
        EmpireString = EmpireString & vbCrLf
        For x = 0 To 9
            EmpireString = EmpireString & CStr(Planets(intPlanet).Defenses(x)) & ";"
        Next
        ' With a date, the header carries "DATE$" and the text that the dated search matches as a
        ' prefix. The new record, a blank line and then the old contents follow, keeping the
        ' newest record first.
        If txtTodaysDate.Text <> "" Then
            EmpireString = "$$$$$$PLANET$" & CStr(intPlanet) & "$$$" & "DATE$" & txtTodaysDate.Text & "$$$$$$" & vbCrLf & EmpireString & vbCrLf & vbCrLf & EmpireStringOLD
        Else
            EmpireString = "$$$$$$PLANET$" & CStr(intPlanet) & "$$$$$$" & vbCrLf & EmpireString & vbCrLf & vbCrLf & EmpireStringOLD
        End If
        ' The path is built from the current directory, so the file used depends on the working
        ' directory when saving.
        FileOpen(10, CurDir() & "\empire.OOG", OpenMode.Output)
        PrintLine(10, EmpireString)
        FileClose(10)

        ' Turns zeros back into blanks, as LoadPlanetInfo displays them.
        For x = 0 To 43
            If txtPlanets(x).Text = "0" Then txtPlanets(x).Text = ""
        Next x
    End Sub

    ''' <summary>
    ''' This index order is shared with the field order in empire.OOG and the Select ranges in the
    ''' save handler, so inserting or moving a box shifts every later field.
    ''' </summary>
    Private Sub LoadPlanetsTextboxes()
        'lade alle textboxen in txtPlanets (für eigene planeten und das empire)
        txtPlanets(0) = txtSmallCargos
        txtPlanets(1) = txtLargeCargos
        txtPlanets(2) = txtLightFighters
        txtPlanets(3) = txtHeavyFighters
        txtPlanets(4) = txtCruisers
        txtPlanets(5) = txtBattleShips
        txtPlanets(6) = txtRecyclers
        txtPlanets(7) = txtEspionageProbes
        txtPlanets(8) = txtSolarSatellites
        txtPlanets(9) = txtBombers
        txtPlanets(10) = txtDestroyers
        txtPlanets(11) = txtDeathStars

        txtPlanets(12) = txtPlanetMaxTemp
        txtPlanets(13) = txtMetall
        txtPlanets(14) = txtCrystal
        txtPlanets(15) = txtDeuterium

        txtPlanets(16) = txtMetallMine
        txtPlanets(17) = txtCrystalMine
        txtPlanets(18) = txtDeuteriumSynthesizer
        txtPlanets(19) = txtSolarPlant
        txtPlanets(20) = txtFusionReactor
        txtPlanets(21) = txtRoboticsFactory
        txtPlanets(22) = txtNaniteFactory
        txtPlanets(23) = txtShipyard
        txtPlanets(24) = txtMetallStorage
        txtPlanets(25) = txtCrystalStorage
        txtPlanets(26) = txtDeuteriumTank
        txtPlanets(27) = txtResearchLab
        txtPlanets(28) = txtTerraformer
        txtPlanets(29) = txtAllianceDepot
        txtPlanets(30) = txtMissileSilo
        txtPlanets(31) = txtLunarBase
        txtPlanets(32) = txtSensorPhalanx
        txtPlanets(33) = txtJumpGate

        txtPlanets(34) = txtRocketLaunchers
        txtPlanets(35) = txtLightLasers
        txtPlanets(36) = txtHeavyLasers
        txtPlanets(37) = txtGaussCannons
        txtPlanets(38) = txtIonCannons
        txtPlanets(39) = txtPlasmaTurrets
        txtPlanets(40) = txtSmallShieldDome
        txtPlanets(41) = txtLargeShieldDome
        txtPlanets(42) = txtAntiBallisticMissiles
        txtPlanets(43) = txtInterplanetaryMissiles
    End Sub

#End Region

#Region "Empire"
    ''' <summary>
    ''' Sums each of the 12 ship types over planets 0 to 8 and shows the totals in lblTotalShips.
    ''' ReDim Preserve to 11 gives each fleet array exactly 12 elements and pads missing slots with
    ''' zero, so shorter arrays do not throw; intTotalFleet already has that size.
    ''' </summary>
    Private Sub ShowTotalFleet()
        Dim x As Integer
        Dim x2 As Integer
        Dim intTotalFleet(11) As Integer
        For x = 0 To 8 'planetenanzahl
            For x2 = 0 To 11 'elementenanzahl
                ReDim Preserve intTotalFleet(11)
                ReDim Preserve Planets(x).Fleet(11)
                intTotalFleet(x2) = intTotalFleet(x2) + Planets(x).Fleet(x2)
            Next x2
        Next x
        For x = 0 To 11
            lblTotalShips(x).Text = CStr(intTotalFleet(x))
        Next
    End Sub
#End Region

End Class
