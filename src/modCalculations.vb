''' <summary>
''' Turns text inputs into production and energy-consumption figures, mostly by the pattern factor ×
''' level × 1.1^level. Each calculator first passes its string arguments through CorrectInput, which
''' returns a normalized integer string, or "0" for anything malformed. The returned string is then
''' assigned to an Integer by implicit conversion. The deuterium and solar-satellite calculators
''' also need a non-zero maximum temperature; when it is zero they show a message box instead of
''' computing. InValidInput is a separate check that answers True when a string is unusable, under
''' slightly different character rules.
''' </summary>
Module modCalculations

    Public Function MetallProduction(ByVal MineLevel As String) As Single
        'calculate metallproduction at calculated mine level
        Dim ToCalculateMineLevel As Integer

        ' Text that is not a valid integer becomes level 0, so the result is then just the base
        ' 20.
        ToCalculateMineLevel = CorrectInput(MineLevel, False)
        ' ^ binds tighter than *, so level 2 gives 60 × 1.21 + 20 = 92.6.
        Return CSng((30 * ToCalculateMineLevel) * 1.1 ^ ToCalculateMineLevel + 20)
    End Function

    Public Function CrystalProduction(ByVal MineLevel As String) As Single
        'calculate crystalproduction at calculated mine level
        Dim ToCalculateMineLevel As Integer
        ToCalculateMineLevel = CorrectInput(MineLevel, False)
        ' Level 1 gives 20 × 1.1 + 10 = 32.
        Return CSng((20 * ToCalculateMineLevel) * 1.1 ^ ToCalculateMineLevel + 10)
    End Function

    Public Function DeuteriumProduction(ByVal SynthesizerLevel As String, ByVal FusionReactorLevel As String, ByVal PlanetMaxTemp As String) As Single
        'calculate deuteriumproduction at calculated synthesizerlevel, which depends on by a fusionreactor in production affected by planetmaxtemp
        Dim ToCalculateSynthesizerLevel, ToCalculateFusionReactorLevel, ToCalculatePlanetMaxTemp As Integer
        Dim TempProduction As Single

        ToCalculateSynthesizerLevel = CorrectInput(SynthesizerLevel, False)
        ToCalculateFusionReactorLevel = CorrectInput(FusionReactorLevel, False)
        ' Malformed temperature text also becomes 0 and so triggers the message below. Negative
        ' temperatures pass because a leading minus is accepted.
        ToCalculatePlanetMaxTemp = CorrectInput(PlanetMaxTemp, False)

        ' When the message is shown, nothing is assigned, so the function returns 0, the same as
        ' with no synthesizer.
        If ToCalculateSynthesizerLevel > 0 Then
            'shouldn't do anything if synthesizerlevel is 0 (shouldn't do something having no synthesizer built)
            If ToCalculatePlanetMaxTemp = 0 Then
                'planetmaxtemp is required to calculate deuteriumproduction and has to be absolutely accurate
                Call MsgBox("Max temp of planet is needed to calculate deuterium production!" & vbCrLf & _
                                    "If you gave a max temp of 0, then you have to change it to 1 or -1.")
            Else
                ' Synthesizer level 1 at max temp 40 gives 10 × 1.1 × (1.28 − 0.08) = 13.2.
                TempProduction = CSng((10 * ToCalculateSynthesizerLevel) * 1.1 ^ ToCalculateSynthesizerLevel * (-0.002 * ToCalculatePlanetMaxTemp + 1.28))
                'subtract the value of the required fusionreactor
                TempProduction = CSng(TempProduction - 10 * ToCalculateFusionReactorLevel * 1.1 ^ (ToCalculateFusionReactorLevel))
                DeuteriumProduction = TempProduction
            End If
        Else
            DeuteriumProduction = 0
        End If
    End Function

    Public Function SolarSatellitesProduction(ByVal SolarSatellites As String, ByVal PlanetMaxTemp As String) As Single
        'calculate production of solarsatellites at planetmaxtemp
        Dim ToCalculateSolarSatellites, ToCalculatePlanetMaxTemp As Integer
        Dim TempProduction As Single

        ToCalculateSolarSatellites = CorrectInput(SolarSatellites, False)
        ToCalculatePlanetMaxTemp = CorrectInput(PlanetMaxTemp, False)

        If ToCalculateSolarSatellites > 0 Then
            'shouldn't do anything if no solarsatellite is built
            If ToCalculatePlanetMaxTemp = 0 Then
                'planetmaxtemp is required to calculate deuteriumproduction of solarsatellites
                Call MsgBox("Max temp of planet needed to calculate deuterium production!" & vbCrLf & _
                            "If you gave a max temp of 0, then you have to change it to 1 or -1.")
            Else
                ' Integer division truncates toward zero: temp 100 gives 45, and temp −10 gives −2
                ' + 20 = 18.
                TempProduction = ToCalculatePlanetMaxTemp \ 4 + 20
                'production per satellite is capped at 50
                If TempProduction > 50 Then
                    ' Temp 160 would give 60 per satellite, so it is cut to 50.
                    TempProduction = 50
                End If
                ' Scales the per-satellite figure by the count, e.g. 45 × 10 satellites = 450.
                TempProduction = TempProduction * ToCalculateSolarSatellites
                SolarSatellitesProduction = TempProduction
            End If
        Else
            SolarSatellitesProduction = 0
        End If
    End Function

    Public Function SolarPlantProduction(ByVal SolarPlantLevel As String) As Single
        Dim ToCalculateSolarPlant As Integer

        ToCalculateSolarPlant = CorrectInput(SolarPlantLevel, False)
        ' There is no base term, so level 0 yields 0; level 1 yields 22.
        Return CSng((20 * ToCalculateSolarPlant) * 1.1 ^ ToCalculateSolarPlant)
    End Function

    Public Function FusionReactorProduction(ByVal FusionReactorLevel As String) As Single
        Dim ToCalculateFusionReactorLevel As Integer

        ToCalculateFusionReactorLevel = CorrectInput(FusionReactorLevel, False)
        ' Level 1 yields 55; level 2 yields 100 × 1.21 = 121.
        Return CSng((50 * ToCalculateFusionReactorLevel) * 1.1 ^ ToCalculateFusionReactorLevel)
    End Function

    Public Function MetallMineConsumption(ByVal MineLevel As String) As Single
        Dim ToCalculateMineLevel As Integer

        ToCalculateMineLevel = CorrectInput(MineLevel, False)
        ' Level 1 gives 11; the crystal mine below uses the identical formula.
        Return CSng((10 * ToCalculateMineLevel) * 1.1 ^ ToCalculateMineLevel)
    End Function

    Public Function CrystalMineConsumption(ByVal MineLevel As String) As Single
        Dim ToCalculateMineLevel As Integer

        ToCalculateMineLevel = CorrectInput(MineLevel, False)
        Return CSng((10 * ToCalculateMineLevel) * 1.1 ^ ToCalculateMineLevel)
    End Function

    Public Function DeuteriumSynthesizerConsumption(ByVal SynthesizerLevel As String) As Single
        Dim ToCalculateSynthesizerLevel As Integer

        ToCalculateSynthesizerLevel = CorrectInput(SynthesizerLevel, False)
        ' Level 2 gives 40 × 1.21 = 48.4.
        Return CSng((20 * ToCalculateSynthesizerLevel) * 1.1 ^ ToCalculateSynthesizerLevel)
    End Function

    ''' <summary>
    ''' Accepts only digits, a sign in the first position, and a comma when AcceptDecimal is True.
    ''' Every caller in this module passes False. On success it returns the number re-rendered by
    ''' CInt; on any failure it returns "0".
    ''' </summary>
    Public Function CorrectInput(ByVal Input As String, ByVal AcceptDecimal As Boolean) As String
        Dim InputIsValid As Boolean
        Dim Position As Integer
        Dim Character As Char

        InputIsValid = True

        For Position = 1 To Input.Length
            ' Mid is 1-based, which matches the loop starting at 1.
            Character = CChar(Mid(Input, Position, 1))
            Select Case Character
                Case "0"c To "9"c
                    'do nothing - all's ok
                Case "+"c, "-"c
                    If Not Position = 1 Then
                        InputIsValid = False
                        Exit For
                    End If
                Case ","c
                    'decimal
                    If Not AcceptDecimal Then
                        InputIsValid = False
                        Exit For
                    End If
                Case Else
                    InputIsValid = False
                    Exit For
            End Select
        Next

        ' An empty string passes the loop untouched, so it is excluded here to return "0".
        If InputIsValid And Not Input = "" Then
            'important for most of the following functions
            Try
                ' The round trip normalizes the text, e.g. "+007" becomes "7".
                Return CStr(CInt(Input))
            Catch
                ' A lone sign or a number beyond the Integer range is rejected too.
                Return "0"
            End Try
        Else
            Return "0"
        End If
    End Function
    ''' <summary>
    ''' Returns True when the input is unusable: any sign or other character besides digits (plus
    ''' "." when AcceptDecimal), or an empty string. Its decimal separator is the period, while
    ''' CorrectInput's is the comma.
    ''' </summary>
    Public Function InValidInput(ByVal Input As String, ByVal AcceptDecimal As Boolean) As Boolean
        Dim Position As Integer
        Dim Character As Char

        For Position = 1 To Input.Length
            Character = CChar(Mid(Input, Position, 1))
            Select Case Character
                Case "0"c To "9"c
                    'do nothing - all's ok
                Case "."c
                    'decimal
                    If Not AcceptDecimal Then
                        Return True
                    End If
                Case Else
                    Return True
            End Select
        Next

        ' The loop never runs for empty input, so emptiness is tested afterwards.
        If Input = "" Then
            Return True
        Else
            Return False
        End If
    End Function


End Module
