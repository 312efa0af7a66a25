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
#End Region
End Class
