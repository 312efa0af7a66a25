' Computes empire-wide figures for the main form: the total metal, crystal and deuterium produced
' over a chosen period, and the weighted worth of all defenses, ships, building levels and
' research levels. Each calculation first reloads its data from the empire file into Planets or
' Researches, then sums over the nine planet slots 0 to 8. The worth routines apply the three
' weights from the weight textboxes, falling back to 1 for all of them, and write the result both
' to a label and to a Single total. Research levels round-trip through empire.OOG: the textboxes
' are written as one semicolon-separated line under a RESEARCHES header, and
' LoadResearchesFromFile parses the first such block back. LoadResearchesTextboxes must fill
' txtResearches before any handler that reads or writes research textboxes runs.
Option Explicit On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-planet record. The arrays are not sized here; the worth routines ReDim Preserve Fleet to
    ''' 12, Defenses to 10 and Buildings to 18 entries before indexing, so short or unset arrays
    ''' read as zeros. Production indexes 0 to 3 are read by the production code.
    ''' </summary>
    Private Structure stPlanet
        Dim Name As String
        Dim Postition As String
        Dim Fleet() As Integer
        Dim Production() As Integer
        Dim Buildings() As Integer
        Dim Defenses() As Integer
    End Structure
    

    ''' <summary>
    ''' Fills the total production boxes in one of three ways: scaling the numbers typed in the
    ''' boxes, summing each planet's stored production, or recomputing production from building
    ''' levels. Each way multiplies by the period and integer-divides by the chosen divisor. Only
    ''' the recompute path also fills the energy total and the shortage count.
    ''' </summary>
    Private Sub CalculateTotalMaxProduction()

        'variables used for calculating total possible production during a period
        Dim EnergyShortages As Integer
        Dim TotalMetall As Single
        Dim TotalCrystal As Single
        Dim TotalDeuterium As Single
        Dim TotalEnergy As Single
        Dim TotalProduction As Single

        Dim MinesConsumption As Single
        Dim EnergyProduction As Single
        Dim intPlanet As Integer

        ' Divides every output so large totals can be shown in thousands or millions. The \
        ' operator truncates, so 2500000 shown in millions becomes 2.
        Dim dividor As Integer

        LoadEmpireFromFile()

        'retrieve what multiplier the user wanted to use
        If rdbDivideBy1M.Checked Then
            dividor = 1000000
        End If
        If rdbDivideBy1k.Checked Then
            dividor = 1000
        End If
        If rdbDivideBy1.Checked Then
            dividor = 1
        End If

        Dim ProductionPeriod As Single

        'retrieve the users inputted production period
        If txtProductionPeriodTotal.Text = "" Or CorrectInput(txtProductionPeriodTotal.Text, True) = 0 Then
            txtProductionPeriodTotal.Text = "1"
        End If
        ' The period is a Single, so fractional periods such as 2.5 are allowed and are applied
        ' before the integer division.
        ProductionPeriod = CSng(txtProductionPeriodTotal.Text)

        'reset the label that shows last calculations data on energy shortages
        lblEnergyShortages.Text = ""

        ' Unchecked: the Metall, Crystal and Deuterium boxes are treated as per-period rates typed
        ' by the user. Checked: the values come from the Planets data loaded above.
        If chkUsePlanetInfo.Checked = False Then 'don't use the planets values inputted earlier

            'if nothing inputted earlier, default to zersos
            If txtTotalMetall.Text = "" Then txtTotalMetall.Text = "0"
            If txtTotalCrystal.Text = "" Then txtTotalCrystal.Text = "0"
            If txtTotalDeuterium.Text = "" Then txtTotalDeuterium.Text = "0"

            Try
                'add the size of the upcoming production period into the total production values
                txtTotalMetall.Text = CStr(CInt(txtTotalMetall.Text) * CDbl(txtProductionPeriodTotal.Text) \ dividor)
                txtTotalCrystal.Text = CStr(CInt(txtTotalCrystal.Text) * CDbl(txtProductionPeriodTotal.Text) \ dividor)
                txtTotalDeuterium.Text = CStr(CInt(txtTotalDeuterium.Text) * CDbl(txtProductionPeriodTotal.Text) \ dividor)
                lblSumTotalProduction.Text = CStr(CInt(txtTotalMetall.Text) + CInt(txtTotalCrystal.Text) + CInt(txtTotalDeuterium.Text))
                lblTotalEnergy.ResetText()
            Catch
                lblSumTotalProduction.ResetText()
                MsgBox("Metall, Crystal and Deuterium need whole numbers.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Total max production")
            End Try

        Else 'use planets values

            If btnRecalculatePlanetsProduction.Checked = False Then
                ' Production(1), (2) and (3) are the stored metal, crystal and deuterium values of
                ' each planet. Production(0) is not summed here.
                For intPlanet = 0 To 8
                    'stored production values
                    TotalMetall = TotalMetall + CSng(Planets(intPlanet).Production(1))
                    TotalCrystal = TotalCrystal + CSng(Planets(intPlanet).Production(2))
                    TotalDeuterium = TotalDeuterium + CSng(Planets(intPlanet).Production(3))
                Next

                'divide by dividor and multiply with the period size to get totals for the whole productionperiod
                TotalMetall = CLng(TotalMetall * ProductionPeriod) \ dividor
                TotalCrystal = CLng(TotalCrystal * ProductionPeriod) \ dividor
                TotalDeuterium = CLng(TotalDeuterium * ProductionPeriod) \ dividor

                'write to textboxes
                txtTotalMetall.Text = CStr(TotalMetall)
                txtTotalCrystal.Text = CStr(TotalCrystal)
                txtTotalDeuterium.Text = CStr(TotalDeuterium)
                lblSumTotalProduction.Text = CStr(TotalMetall + TotalCrystal + TotalDeuterium)
                lblTotalEnergy.ResetText()
            Else
                ' Recompute path. Buildings(0) to (4) feed the mine and plant functions, and
                ' Fleet(8) is used as the satellite count, the same index the fleet worth table
                ' prices at 2B + 0.5C.
                For intPlanet = 0 To 8

                    'TotalProduction functions in modCalculations not used(partly)
                    'on purpose to be sure the calculation functions are correct

                    'mine production
                    TotalMetall = TotalMetall + MetallProduction(CStr(Planets(intPlanet).Buildings(0)))
                    TotalCrystal = TotalCrystal + CrystalProduction(CStr(Planets(intPlanet).Buildings(1)))
                    ' The deuterium function also takes Buildings(4) and Production(0), passed as
                    ' text like every other argument here.
                    TotalDeuterium = TotalDeuterium + DeuteriumProduction(CStr(Planets(intPlanet).Buildings(2)), CStr(Planets(intPlanet).Buildings(4)), CStr(Planets(intPlanet).Production(0)))

                    'energy production
                    EnergyProduction = SolarSatellitesProduction(CStr(Planets(intPlanet).Fleet(8)), CStr(Planets(intPlanet).Production(0)))
                    EnergyProduction = EnergyProduction + SolarPlantProduction(CStr(Planets(intPlanet).Buildings(3)))
                    EnergyProduction = EnergyProduction + FusionReactorProduction(CStr(Planets(intPlanet).Buildings(4)))
                    ' TotalEnergy accumulates produced energy only. Consumption is used solely for
                    ' the per-planet shortage test below.
                    TotalEnergy = TotalEnergy + EnergyProduction


                    'energy consumption
                    MinesConsumption = MetallMineConsumption(CStr(Planets(intPlanet).Buildings(0)))
                    MinesConsumption = MinesConsumption + CrystalMineConsumption(CStr(Planets(intPlanet).Buildings(1)))
                    MinesConsumption = MinesConsumption + DeuteriumSynthesizerConsumption(CStr(Planets(intPlanet).Buildings(2)))

                    'check if there are energyshortages. could also use CalculateEnergyShortages()
                    'but this function doesnt check which of the buildings that are needing power
                    'and where it would be best to disable due to a shortage
                    If EnergyProduction - MinesConsumption < 0 Then
                        EnergyShortages = EnergyShortages + 1
                    End If
                Next

                'calculate total metall, crystal and deuterium
                TotalProduction = TotalMetall + TotalCrystal + TotalDeuterium

                'divide by dividor and multiply with the period size to get totals for the whole productionperiod
                TotalMetall = CLng(ProductionPeriod * TotalMetall) \ dividor
                TotalCrystal = CLng(ProductionPeriod * TotalCrystal) \ dividor
                TotalDeuterium = CLng(ProductionPeriod * TotalDeuterium) \ dividor
                TotalProduction = CLng(ProductionPeriod * TotalProduction) \ dividor

                'write totals to textboxes
                txtTotalMetall.Text = Format(TotalMetall, "#####")
                txtTotalCrystal.Text = Format(TotalCrystal, "#####")
                txtTotalDeuterium.Text = Format(TotalDeuterium, "#####")
                lblSumTotalProduction.Text = Format(TotalProduction, "#####")

                'total energy and warn if needed
                lblTotalEnergy.Text = Format(CLng(TotalEnergy) \ dividor, "#####")
                If EnergyShortages > 0 Then
                    lblEnergyShortages.Text = CStr(EnergyShortages)
                    lblEnergyShortages.ForeColor = Color.Firebrick

                Else
                    lblEnergyShortages.Text = "0"
                    lblEnergyShortages.ForeColor = Color.DarkGreen
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts each of the 10 defense types across the nine planets and multiplies each count by a
    ''' weighted cost from a fixed table. The resulting sum is stored in sngTotalDefensesWorth and
    ''' shown in lblDefensesWorth. Unlike buildings and researches, the total is not divided by
    ''' 1000, because the table already holds small coefficients.
    ''' </summary>
    Private Sub CalculateTotalDefenseWorth()
        'computes total worth of defenses in the empire
        'worth = sum of (number of defense i * worth of defense i)

         'arrays
        Dim intPlanetTotalDefenses(9) As Integer
        Dim intWorthTotalDefenses(9) As Integer

         'weights
        Dim I, J, A, B, C As Integer
        sngTotalDefensesWorth = 0


         'reload info from file
        LoadEmpireFromFile()
         'get the sum of each piece of defense in the empire
        For I = 0 To 8
            For J = 0 To 9
                ReDim Preserve intPlanetTotalDefenses(9)
                ' Guarantees each planet has 10 defense entries, so planets loaded with fewer
                ' entries contribute zeros instead of failing on the index. The ReDim of the local
                ' array above keeps its size unchanged.
                ReDim Preserve Planets(I).Defenses(9)
                intPlanetTotalDefenses(J) = intPlanetTotalDefenses(J) + Planets(I).Defenses(J)
            Next
        Next

         'get the weight factors
        Try
            ' If any of the three boxes fails to convert, the Catch resets all three weights to 1,
            ' including ones that had already converted.
            A = CInt(txtMetallWeight.Text)
            B = CInt(txtCrystalWeight.Text)
            C = CInt(txtDeuteriumWeight.Text)
        Catch
            A = 1
            B = 1
            C = 1
        End Try

         'array with worths for each defense
        intWorthTotalDefenses(0) = 2 * A
        ' CInt uses banker's rounding. A=1 and B=1 give exactly 2. A=3 and B=0 give 4.5, which
        ' rounds to 4.
        intWorthTotalDefenses(1) = CInt(1.5 * A + 0.5 * B)
        intWorthTotalDefenses(2) = 6 * A + 2 * B
        intWorthTotalDefenses(3) = 20 * A + 15 * B + 2 * C
        intWorthTotalDefenses(4) = 2 * A + 6 * B
        intWorthTotalDefenses(5) = 50 * A + 50 * B + 30 * C
        intWorthTotalDefenses(6) = 10 * A + 10 * B
        intWorthTotalDefenses(7) = 50 * A + 50 * B
        intWorthTotalDefenses(8) = 8 * A + 2 * C
        intWorthTotalDefenses(9) = CInt(12.5 * A + 2.5 * B + 10 * C)

         'add the worths of each defense to get total worth of defenses
        For J = 0 To 9
            sngTotalDefensesWorth = sngTotalDefensesWorth + CSng(intPlanetTotalDefenses(J) * intWorthTotalDefenses(J))
        Next

         'write to label
        lblDefensesWorth.Text = CStr(sngTotalDefensesWorth)
    End Sub

    ''' <summary>
    ''' Works like the defense routine, but over 12 ship types read from Fleet. The total goes to
    ''' sngTotalFleetsWorth and lblFleetsWorth, again without the division by 1000.
    ''' </summary>
    Private Sub CalculateTotalFleetWorth()
        'computes total worth of the entire fleet
        'worth = sum of (number of ship i * worth of ship i)

        'arrays of ship count and worths
        Dim intPlanetTotalFleet(11) As Integer
        Dim intWorthTotalFleet(11) As Integer

        'weight factors
        Dim I, J, A, B, C As Integer
        sngTotalFleetsWorth = 0


        'reload info from empirefile
        LoadEmpireFromFile()
        'get the sum of each piece of fleet in the empire
        For I = 0 To 8
            For J = 0 To 11
                ReDim Preserve intPlanetTotalFleet(11)
                ' Pads each planet's fleet array to 12 entries, so missing ship types count as
                ' zero.
                ReDim Preserve Planets(I).Fleet(11)
                intPlanetTotalFleet(J) = intPlanetTotalFleet(J) + Planets(I).Fleet(J)
            Next
        Next

        Try
            'retrieve weight factors
            A = CInt(txtMetallWeight.Text)
            B = CInt(txtCrystalWeight.Text)
            C = CInt(txtDeuteriumWeight.Text)
        Catch
            A = 1
            B = 1
            C = 1
        End Try

        'set ship worths
        intWorthTotalFleet(0) = 2 * A + 2 * B
        intWorthTotalFleet(1) = 6 * A + 6 * B
        intWorthTotalFleet(2) = 3 * A + 1 * B
        intWorthTotalFleet(3) = 6 * A + 4 * B
        intWorthTotalFleet(4) = 20 * A + 7 * B + 2 * C
        intWorthTotalFleet(5) = 40 * A + 20 * B
        intWorthTotalFleet(6) = 10 * A + 6 * B + 2 * C
        intWorthTotalFleet(7) = 1 * B
        ' With all weights 1 this is CInt(2.5), which banker's rounding turns into 2.
        intWorthTotalFleet(8) = CInt(2 * B + 0.5 * C)
        intWorthTotalFleet(9) = 50 * A + 25 * B + 15 * C
        intWorthTotalFleet(10) = 60 * A + 50 * B + 15 * C
        intWorthTotalFleet(11) = 5000 * A + 4000 * B + 1000 * C

        'add up total fleet worth
        For J = 0 To 11
            sngTotalFleetsWorth = sngTotalFleetsWorth + CSng(intPlanetTotalFleet(J) * intWorthTotalFleet(J))
        Next

        lblFleetsWorth.Text = CStr(sngTotalFleetsWorth)
    End Sub

    ''' <summary>
    ''' Adds BuildingWorth for all 18 building slots on the nine planets using the shared weights.
    ''' The sum is truncated to thousands before being shown and stored in sngTotalBuildingsWorth.
    ''' </summary>
    Private Sub CalculateTotalBuildingsWorth()
        'computes total buildings worth of the entire empire
        'worth of one building type = sum of all lvls (1 to X)(base price * (1-basefactor^lvl) / (1-basefactor) * weightfactor)

        Dim I, K, A, B, C As Integer
        Dim intPlanetBuildings(17) As Integer

        'reset totals
        sngTotalBuildingsWorth = 0
        'reload info from empirefile
        LoadEmpireFromFile()

        Try
            'retrieve weight factors
            A = CInt(txtMetallWeight.Text)
            B = CInt(txtCrystalWeight.Text)
            C = CInt(txtDeuteriumWeight.Text)
        Catch
            A = 1
            B = 1
            C = 1
        End Try

        For I = 0 To 8
            For K = 0 To 17
                ' Pads Buildings to 18 levels so the K loop can read every slot, with added levels
                ' at 0.
                ReDim Preserve Planets(I).Buildings(17)
                sngTotalBuildingsWorth = sngTotalBuildingsWorth + BuildingWorth(Planets(I).Buildings(K), K, A, B, C)
                'BuildingWorth() takes Singles while the levels and weights are Integers
            Next
        Next
        ' CLng rounds the Single, then \ 1000 truncates. For example, 356250 becomes 356.
        sngTotalBuildingsWorth = CLng(sngTotalBuildingsWorth) \ 1000

        lblBuildingsWorth.Text = CStr(sngTotalBuildingsWorth)
    End Sub

    ''' <summary>
    ''' Returns the total weighted cost of levels 1 to BuildingLevel of one building type, using the
    ''' geometric series base * (1 - f^L) / (1 - f) for each resource. Example for index 0 at level
    ''' 3 with all weights 1: (1 - 1.5^3) / (1 - 1.5) = 4.75, metal 60 * 4.75 = 285, crystal 15 *
    ''' 4.75 = 71.25, giving 356.25. The return type is undeclared, so the value comes back as an
    ''' Object. The four tables are rebuilt on every call, and an index outside 0 to 17 fails on the
    ''' array access.
    ''' </summary>
    Private Function BuildingWorth(ByVal BuildingLevel As Single, ByVal BuildingIndex As Single, Optional ByVal MetallWeight As Single = 1, Optional ByVal CrystalWeight As Single = 1, Optional ByVal DeuteriumWeight As Single = 1)

        Dim BuildingBasePriceMetall(17) As Single
        Dim BuildingBasePriceCrystal(17) As Single
        Dim BuildingBasePriceDeuterium(17) As Single
        Dim BasePriceFactor(17) As Single

        BuildingBasePriceMetall(0) = 60
        BuildingBasePriceCrystal(0) = 15
        BuildingBasePriceDeuterium(0) = 0
        BasePriceFactor(0) = 1.5
        BuildingBasePriceMetall(1) = 48
        BuildingBasePriceCrystal(1) = 24
        BuildingBasePriceDeuterium(1) = 0
        BasePriceFactor(1) = 1.6
        BuildingBasePriceMetall(2) = 225
        BuildingBasePriceCrystal(2) = 75
        BuildingBasePriceDeuterium(2) = 0
        BasePriceFactor(2) = 1.5
        BuildingBasePriceMetall(3) = 75
        BuildingBasePriceCrystal(3) = 30
        BuildingBasePriceDeuterium(3) = 0
        BasePriceFactor(3) = 1.5
        BuildingBasePriceMetall(4) = 900
        BuildingBasePriceCrystal(4) = 360
        BuildingBasePriceDeuterium(4) = 180
        BasePriceFactor(4) = 1.8
        BuildingBasePriceMetall(5) = 400
        BuildingBasePriceCrystal(5) = 120
        BuildingBasePriceDeuterium(5) = 200
        BasePriceFactor(5) = 2
        BuildingBasePriceMetall(6) = 1000000
        BuildingBasePriceCrystal(6) = 500000
        BuildingBasePriceDeuterium(6) = 100000
        BasePriceFactor(6) = 2
        BuildingBasePriceMetall(7) = 400
        BuildingBasePriceCrystal(7) = 200
        BuildingBasePriceDeuterium(7) = 100
        BasePriceFactor(7) = 2
        BuildingBasePriceMetall(8) = 2000
        BuildingBasePriceCrystal(8) = 0
        BuildingBasePriceDeuterium(8) = 0
        BasePriceFactor(8) = 2
        BuildingBasePriceMetall(9) = 2000
        BuildingBasePriceCrystal(9) = 1000
        BuildingBasePriceDeuterium(9) = 0
        BasePriceFactor(9) = 2
        BuildingBasePriceMetall(10) = 2000
        BuildingBasePriceCrystal(10) = 2000
        BuildingBasePriceDeuterium(10) = 0
        BasePriceFactor(10) = 2
        BuildingBasePriceMetall(11) = 200
        BuildingBasePriceCrystal(11) = 400
        BuildingBasePriceDeuterium(11) = 200
        BasePriceFactor(11) = 2
        BuildingBasePriceMetall(12) = 0
        BuildingBasePriceCrystal(12) = 50000
        BuildingBasePriceDeuterium(12) = 100000
        BasePriceFactor(12) = 2
        BuildingBasePriceMetall(13) = 20000
        BuildingBasePriceCrystal(13) = 40000
        BuildingBasePriceDeuterium(13) = 0
        BasePriceFactor(13) = 2
        BuildingBasePriceMetall(14) = 20000
        BuildingBasePriceCrystal(14) = 20000
        BuildingBasePriceDeuterium(14) = 1000
        BasePriceFactor(14) = 2
        BuildingBasePriceMetall(15) = 20000
        BuildingBasePriceCrystal(15) = 40000
        BuildingBasePriceDeuterium(15) = 20000
        BasePriceFactor(15) = 2
        BuildingBasePriceMetall(16) = 20000
        BuildingBasePriceCrystal(16) = 40000
        BuildingBasePriceDeuterium(16) = 20000
        BasePriceFactor(16) = 2
        BuildingBasePriceMetall(17) = 2000000
        BuildingBasePriceCrystal(17) = 4000000
        BuildingBasePriceDeuterium(17) = 2000000
        BasePriceFactor(17) = 2

        ' Level 0 makes the numerator 0, so unbuilt buildings add nothing. Every factor in the
        ' table differs from 1, which keeps the denominator non-zero.
        BuildingWorth = BuildingBasePriceMetall(CInt(BuildingIndex)) * (1 - BasePriceFactor(CInt(BuildingIndex)) ^ BuildingLevel) / (1 - BasePriceFactor(CInt(BuildingIndex))) * MetallWeight _
        + BuildingBasePriceCrystal(CInt(BuildingIndex)) * (1 - BasePriceFactor(CInt(BuildingIndex)) ^ BuildingLevel) / (1 - BasePriceFactor(CInt(BuildingIndex))) * CrystalWeight _
        + BuildingBasePriceDeuterium(CInt(BuildingIndex)) * (1 - BasePriceFactor(CInt(BuildingIndex)) ^ BuildingLevel) / (1 - BasePriceFactor(CInt(BuildingIndex))) * DeuteriumWeight

    End Function

    ''' <summary>
    ''' Sums ResearchesWorth over the 15 research levels with the shared weights. The result is
    ''' truncated to thousands, like buildings, then shown and stored in sngResearchesWorth.
    ''' </summary>
    Private Sub CalculateResearchesWorth()
        'uses the weights and ResearchesWorth() to calculate the total
        'worth of ones researches

        Dim I, A, B, C As Integer
        Dim intResearches(17) As Integer

        'set the researchesworth to zero
        sngResearchesWorth = 0
        'loads the researches from file
        LoadResearchesFromFile()

        'gets the weights
        Try
            A = CInt(txtMetallWeight.Text)
            B = CInt(txtCrystalWeight.Text)
            C = CInt(txtDeuteriumWeight.Text)
        Catch
            A = 1
            B = 1
            C = 1
        End Try

        'calculates the total worth
        For I = 0 To 14
            ' Pads Researches to 15 entries, so the loop can index all of them even when fewer
            ' were loaded.
            ReDim Preserve Researches(14)

            sngResearchesWorth = sngResearchesWorth + ResearchesWorth(Researches(I), I, A, B, C)
        Next

        sngResearchesWorth = CLng(sngResearchesWorth) \ 1000

        lblResearchesWorth.Text = CStr(sngResearchesWorth)
    End Sub

    ''' <summary>
    ''' Same geometric series as BuildingWorth, applied to 15 research price rows. The index order
    ''' matches txtResearches and the saved research line.
    ''' </summary>
    Private Function ResearchesWorth(ByVal BuildingLevel As Single, ByVal BuildingIndex As Single, Optional ByVal MetallWeight As Single = 1, Optional ByVal CrystalWeight As Single = 1, Optional ByVal DeuteriumWeight As Single = 1)
        'see BuildingWorth() above for the calculation

        Dim BuildingBasePriceMetall(14) As Single
        Dim BuildingBasePriceCrystal(14) As Single
        Dim BuildingBasePriceDeuterium(14) As Single
        Dim BasePriceFactor(14) As Single

        BuildingBasePriceMetall(0) = 200
        BuildingBasePriceCrystal(0) = 1000
        BuildingBasePriceDeuterium(0) = 200
        BasePriceFactor(0) = 2
        BuildingBasePriceMetall(1) = 0
        BuildingBasePriceCrystal(1) = 400
        BuildingBasePriceDeuterium(1) = 600
        BasePriceFactor(1) = 2
        BuildingBasePriceMetall(2) = 800
        BuildingBasePriceCrystal(2) = 200
        BuildingBasePriceDeuterium(2) = 0
        BasePriceFactor(2) = 2
        BuildingBasePriceMetall(3) = 200
        BuildingBasePriceCrystal(3) = 600
        BuildingBasePriceDeuterium(3) = 0
        BasePriceFactor(3) = 2
        BuildingBasePriceMetall(4) = 1000
        BuildingBasePriceCrystal(4) = 0
        BuildingBasePriceDeuterium(4) = 0
        BasePriceFactor(4) = 2
        BuildingBasePriceMetall(5) = 0
        BuildingBasePriceCrystal(5) = 800
        BuildingBasePriceDeuterium(5) = 400
        BasePriceFactor(5) = 2
        BuildingBasePriceMetall(6) = 0
        BuildingBasePriceCrystal(6) = 4000
        BuildingBasePriceDeuterium(6) = 2000
        BasePriceFactor(6) = 2
        BuildingBasePriceMetall(7) = 400
        BuildingBasePriceCrystal(7) = 0
        BuildingBasePriceDeuterium(7) = 600
        BasePriceFactor(7) = 2
        BuildingBasePriceMetall(8) = 2000
        BuildingBasePriceCrystal(8) = 4000
        BuildingBasePriceDeuterium(8) = 600
        BasePriceFactor(8) = 2
        BuildingBasePriceMetall(9) = 10000
        BuildingBasePriceCrystal(9) = 20000
        BuildingBasePriceDeuterium(9) = 6000
        BasePriceFactor(9) = 2
        BuildingBasePriceMetall(10) = 200
        BuildingBasePriceCrystal(10) = 100
        BuildingBasePriceDeuterium(10) = 0
        BasePriceFactor(10) = 2
        BuildingBasePriceMetall(11) = 1000
        BuildingBasePriceCrystal(11) = 300
        BuildingBasePriceDeuterium(11) = 100
        BasePriceFactor(11) = 2
        BuildingBasePriceMetall(12) = 2000
        BuildingBasePriceCrystal(12) = 4000
        BuildingBasePriceDeuterium(12) = 1000
        BasePriceFactor(12) = 2
        BuildingBasePriceMetall(13) = 240000
        BuildingBasePriceCrystal(13) = 400000
        BuildingBasePriceDeuterium(13) = 160000
        BasePriceFactor(13) = 2
        ' All prices in this row are zero, so index 14 always adds 0 whatever its level.
        BuildingBasePriceMetall(14) = 0
        BuildingBasePriceCrystal(14) = 0
        BuildingBasePriceDeuterium(14) = 0
        BasePriceFactor(14) = 3

        ResearchesWorth = BuildingBasePriceMetall(CInt(BuildingIndex)) * (1 - BasePriceFactor(CInt(BuildingIndex)) ^ BuildingLevel) / (1 - BasePriceFactor(CInt(BuildingIndex))) * MetallWeight _
        + BuildingBasePriceCrystal(CInt(BuildingIndex)) * (1 - BasePriceFactor(CInt(BuildingIndex)) ^ BuildingLevel) / (1 - BasePriceFactor(CInt(BuildingIndex))) * CrystalWeight _
        + BuildingBasePriceDeuterium(CInt(BuildingIndex)) * (1 - BasePriceFactor(CInt(BuildingIndex)) ^ BuildingLevel) / (1 - BasePriceFactor(CInt(BuildingIndex))) * DeuteriumWeight
    End Function

    Private Sub btnCalculateTotalMaxProduction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateTotalMaxProduction.Click
        CalculateTotalMaxProduction()
    End Sub

    Private Sub btnCalculateTotalWorth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateTotalWorth.Click
        ' Passes 9, one past the planet slots 0 to 8 used by the loops above. The research save
        ' handler makes the same call after returning to the overview.
        LoadPlanetInfo(9, "NODATE")

    End Sub


    Private Sub btnInfoUsePlanetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfoUsePlanetInfo.Click
        Dim strHelp As String
        ' Explains the two check boxes that select the three branches of
        ' CalculateTotalMaxProduction.
        strHelp = "When ""Use planet info"" is checked the program " & _
        "will use information that was previously stored about the " & _
        "planets when you clicked ""Save"" for the different planets. " & vbCrLf & _
        "You can however use the program as a simple calculator " & _
        "if you uncheck ""Use planet info"". The program will then " & _
        "multiply what you entered in ""Metall"", ""Crystal"" and " & _
        """Deuterium"" by the production period." & vbCrLf & _
        "If ""Recalculate it"" is checked (default) then then program " & _
        "will use info about building levels to make the calculation. " & _
        "Otherwise the program will use the info from the textboxes ""Metall"", " & _
        """Crystal"" etc from each of the planets." & vbCrLf & _
        "The difference will appear if you choose to not use the " & _
        "calculate function for each planets' production and simply " & _
        "inserts a value for each planet yourself. It will include " & _
        """basic production"" for 9 planets. "
        MsgBox(strHelp, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Help for production calculaions")
    End Sub

    ''' <summary>
    ''' Reloads research levels from the file before showing them, so unsaved edits from an earlier
    ''' visit are replaced. This relies on txtResearches having been filled by
    ''' LoadResearchesTextboxes.
    ''' </summary>
    Private Sub btnAddResearches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddResearches.Click
        'change focus from empireoverview to the labs
        LoadResearchesFromFile()
        LoadResearchesToTextboxes()
        panResearches.Show()
        panEmpireOverview.Hide()
        btnClearEmpireInfo.Hide()
    End Sub

    ''' <summary>
    ''' Puts the 12 ship total labels into an indexable array, covering the same 0 to 11 range as
    ''' the Fleet entries.
    ''' </summary>
    Private Sub LoadTotalShipsLabels()
        lblTotalShips(0) = lblShipTotal0
        lblTotalShips(1) = lblShipTotal1
        lblTotalShips(2) = lblShipTotal2
        lblTotalShips(3) = lblShipTotal3
        lblTotalShips(4) = lblShipTotal4
        lblTotalShips(5) = lblShipTotal5
        lblTotalShips(6) = lblShipTotal6
        lblTotalShips(7) = lblShipTotal7
        lblTotalShips(8) = lblShipTotal8
        lblTotalShips(9) = lblShipTotal9
        lblTotalShips(10) = lblShipTotal10
        lblTotalShips(11) = lblShipTotal11
    End Sub

    ''' <summary>
    ''' Writes the 15 research boxes as one line of fields, each ending in ";", under a header, and
    ''' places this block in front of the existing file content. Older research blocks stay in the
    ''' file, but LoadResearchesFromFile reads the first match, so the newest save wins.
    ''' </summary>
    Private Sub btnSaveResearches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveResearches.Click
        'save the researches and show the empire overview instead of the labs
        Dim strOutputString, strLineOfText As String
        Dim I As Integer
        ' The whole file is read before anything is written, because opening it for Output below
        ' truncates it.
        strOutputString = ReadFromFile(10)

        For I = 0 To 14
            Try
                ' An empty box writes an empty field, which loads back as 0; a non-numeric one stops
                ' the save. CInt rounds fractional entries.
                strLineOfText = strLineOfText & CStr(CInt(txtResearches(I).Text)) & ";"
            Catch
                If txtResearches(I).Text <> "" Then
                    MsgBox("""" & txtResearches(I).Text & """ is not a number. The researches were not saved.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Save researches")
                    Exit Sub
                End If
                strLineOfText = strLineOfText & ";"
            End Try
        Next
        ' Both header forms contain "$$$RESEARCHES$$$", which is the marker LoadResearchesFromFile
        ' searches for. The dated form adds the date from txtTodaysDate.
        If txtTodaysDate.Text <> "" Then
            strOutputString = "$$$$$$RESEARCHES$$$DATE" & "$" & txtTodaysDate.Text & "$$$$$$" & vbCrLf & strLineOfText & vbCrLf & vbCrLf & strOutputString
        Else
            strOutputString = "$$$$$$RESEARCHES$$$$$$" & vbCrLf & strLineOfText & vbCrLf & vbCrLf & strOutputString
        End If

        ' The path depends on the current directory at the moment of saving, not on the program's
        ' location.
        FileOpen(10, CurDir() & "\empire.OOG", OpenMode.Output)
        PrintLine(10, strOutputString)
        FileClose(10)

        panEmpireOverview.Show()
        panResearches.Hide()
        btnClearEmpireInfo.Show()
        'show the worth of the saved levels
        intPlanet = 9
        Call LoadPlanetInfo(9)
    End Sub

    ''' <summary>
    ''' Fills Researches with 15 levels from the first research block in the empire file. A file
    ''' without a block gives 15 zeros.
    ''' </summary>
    Private Sub LoadResearchesFromFile()
        'load researches info from empire file and into the array Researches
        Dim Count As Integer
        Dim IntLength As Integer
        Dim BeginLoop As Integer
        Dim strResearches As String
        Dim ResearchToLoad As String

        strResearches = ReadFromFile(10)
        BeginLoop = InStr(strResearches, "$$$RESEARCHES$$$")
        If BeginLoop = 0 Then
            'no researches saved yet, so every level is 0
            ReDim Researches(14)
            Exit Sub
        End If
        ' The +2 skips the CR and LF.
        BeginLoop = InStr(BeginLoop, strResearches, vbCrLf) + 2
        For Count = 0 To 14
            ' Each field runs up to the next ";". This needs 15 semicolon-terminated fields, which
            ' is what btnSaveResearches writes. The line "3;;5;" yields 3, then 0, then 5.
            IntLength = InStr(BeginLoop, strResearches, ";") - BeginLoop
            ReDim Preserve Researches(Count)
            ResearchToLoad = Mid(strResearches, BeginLoop, IntLength)
            ' An empty field comes from an empty textbox at save time and loads as level 0.
            If ResearchToLoad = "" Then ResearchToLoad = "0"
            Researches(Count) = CInt(ResearchToLoad)
            BeginLoop = InStr(BeginLoop, strResearches, ";") + 1
        Next Count
    End Sub

    ''' <summary>
    ''' Expects Researches to hold 15 entries and txtResearches to be filled. LoadResearchesFromFile
    ''' guarantees the first condition.
    ''' </summary>
    Private Sub LoadResearchesToTextboxes()
        Dim J As Integer
        'writes the from file read researchdata to the textboxes
        For J = 0 To 14
            txtResearches(J).Text = CStr(Researches(J))
        Next
    End Sub

    ''' <summary>
    ''' The order of this mapping fixes each research's index in Researches, in the saved line and
    ''' in the ResearchesWorth price table, so reordering it would shift all three.
    ''' </summary>
    Private Sub LoadResearchesTextboxes()
        txtResearches(0) = txtEspionageTechnology
        txtResearches(1) = txtComputerTechnology
        txtResearches(2) = txtWeaponTechnology
        txtResearches(3) = txtShieldingTechnology
        txtResearches(4) = txtArmourTechnology
        txtResearches(5) = txtEnergyTechnology
        txtResearches(6) = txtHyperspaceTechnology
        txtResearches(7) = txtCombustionDrive
        txtResearches(8) = txtImpulseDrive
        txtResearches(9) = txtHyperspaceDrive
        txtResearches(10) = txtLaserTechnology
        txtResearches(11) = txtIonTechnology
        txtResearches(12) = txtPlasmaTechnology
        txtResearches(13) = txtIntergalacticResearchNetwork
        txtResearches(14) = txtGravitonTechnology
    End Sub

End Class
