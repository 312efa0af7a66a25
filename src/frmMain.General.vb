Option Strict On
Option Explicit On 

Imports System.Windows.Forms

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components stays Nothing when the designer adds no container-held components, so it
            ' is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether or not disposing is true, so the base form's cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

#End Region

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for the clipboard and common dialogs.
    ''' Application.Run returns only when this form closes, which ends the program.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmMain)
    End Sub

#Region "General"
    Private intFileNumber As Integer = 0
    Private intPlanet As Integer = 0
    ''' <summary>
    ''' VB array bounds are upper indexes, not counts. Planets has 9 entries, 0 to 8, one for each
    ''' radio button rdbPlanet0 to rdbPlanet8.
    ''' </summary>
    Private Planets(8) As stPlanet
    ''' <summary>
    ''' Researches and txtResearches both have 15 slots, 0 to 14, so an index valid in one is valid
    ''' in the other.
    ''' </summary>
    Private Researches(14) As Integer
    ''' <summary>
    ''' Holds 44 text boxes, 0 to 43.
    ''' </summary>
    Private txtPlanets(43) As TextBox
    Private txtResearches(14) As TextBox
    ''' <summary>
    ''' Ten slots, 0 to 9. That equals the home planet button, eight colony buttons and the overview
    ''' button declared above.
    ''' </summary>
    Private btnPlanet(9) As Button
    ''' <summary>
    ''' Twelve labels, 0 to 11.
    ''' </summary>
    Private lblTotalShips(11) As Label
    ''' <summary>
    ''' Nine slots, 0 to 8, the same count as Planets, so a chosen radio button index can also index
    ''' Planets.
    ''' </summary>
    Private rdbChoosePlanet(8) As RadioButton
    ''' <summary>
    ''' The files by their numbers: 1 to 7 in the order of the Notes tab's radio buttons, 9
    ''' settings, 10 empire and 11 planet names. 8 stands for none.
    ''' </summary>
    Private FileNames() As String = {"", "raidreports.OOG", "raidoverview.OOG", "attacked.OOG", "espionage.OOG", "planetinfo.OOG", "messages.OOG", "statistics.OOG", "", "settings.OOG", "empire.OOG", "planetname.OOG"}

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'fill the control arrays and the planets before anything is clicked
        Dim x As Integer
        Call LoadPlanetButtons()
        Call LoadPlanetsTextboxes()
        Call LoadResearchesTextboxes()
        Call LoadTotalShipsLabels()
        rdbChoosePlanet(0) = rdbPlanet0
        rdbChoosePlanet(1) = rdbPlanet1
        rdbChoosePlanet(2) = rdbPlanet2
        rdbChoosePlanet(3) = rdbPlanet3
        rdbChoosePlanet(4) = rdbPlanet4
        rdbChoosePlanet(5) = rdbPlanet5
        rdbChoosePlanet(6) = rdbPlanet6
        rdbChoosePlanet(7) = rdbPlanet7
        rdbChoosePlanet(8) = rdbPlanet8
        For x = 0 To 8
            ReDim Planets(x).Fleet(11)
            ReDim Planets(x).Production(3)
            ReDim Planets(x).Buildings(17)
            ReDim Planets(x).Defenses(9)
            Call ShowPlanetName(x)
        Next x
        'auto save as it was left, off without settings.OOG
        chkAutoSave.Checked = InStr(ReadFromFile(9), "$$$AUTOSAVE$True$$$") > 0
    End Sub

    ''' <summary>
    ''' Returns the whole text of the file that FileNumber stands for, as it is on disk. A file
    ''' that does not exist yet reads as "".
    ''' </summary>
    Private Function ReadFromFile(ByVal FileNumber As Integer) As String
        Dim FileName As String = CurDir() & "\" & FileNames(FileNumber)
        If Dir(FileName) = "" Then Return ""
        FileOpen(FileNumber, FileName, OpenMode.Input)
        ReadFromFile = InputString(FileNumber, CInt(LOF(FileNumber)))
        FileClose(FileNumber)
    End Function

    Private Sub WriteToFile(ByVal FileNumber As Integer, ByVal Text As String)
        'replaces the whole text of the file that FileNumber stands for
        FileOpen(FileNumber, CurDir() & "\" & FileNames(FileNumber), OpenMode.Output)
        Print(FileNumber, Text)
        FileClose(FileNumber)
    End Sub
#End Region
End Class
