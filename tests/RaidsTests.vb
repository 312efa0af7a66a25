''' <summary>
''' The Raids tab: a battle report summarized on one line and added to the raid files.
''' </summary>
Public Class RaidsTests
    Inherits FormTest

    Private Shared ReadOnly Report As String = Join({
        "The following fleets met in battle on (09-14 21:05:33):", "",
        "Attacker Tom (1:100:4)", "Weapons: 50% Shields: 40% Armour: 50%", "Type" & vbTab & "S.Cargo" & vbTab & "L.Fighter", "Number" & vbTab & "20" & vbTab & "10", "",
        "Defender Jerry (1:102:7)", "Weapons: 0% Shields: 0% Armour: 0%", "Type" & vbTab & "R.Launcher", "Number" & vbTab & "5", "",
        "The attacker has won the battle! He captured 12.000 metal, 6.000 crystal and 1.500 deuterium.", "",
        "The attacker lost a total of 0 units.", "The defender lost a total of 10.000 units.",
        "At these space coordinates now float 3.000 metal and 1.200 crystal."}, vbCrLf)

    <Fact>
    Public Sub Summarize_WritesTheBattleOnOneLine()
        Start()
        Form.txtInput.Text = Report
        Form.chkFleetCrushing.Checked = True
        Form.chkFirstRaidOfDay.Checked = True
        Form.btnSummarizeRaidReport.PerformClick()
        ' The summary takes the time from the parentheses in the first line, then the defender's
        ' name and coordinates, not the attacker's. It drops the dot thousands separators (12.000
        ' becomes 12000) and totals the loot as 12000 + 6000 + 1500 = 19500. Each checked box
        ' appends its own tag to the end.
        Assert.Equal("09-14 21:05:33 Jerry (1:102:7) - captured 12000 metal, 6000 crystal, 1500 deuterium = 19500" &
                     " - units lost: attacker 0, defender 10000 - debris field 3000 metal, 1200 crystal - fleet crushing - first raid of day", Form.txtOutput.Text)

        'a lost battle captures nothing
        Form.txtInput.Text = Replace(Replace(Report, "The attacker has won the battle! He captured 12.000 metal, 6.000 crystal and 1.500 deuterium.", "The defender has won the battle!"), "lost a total of 0 ", "lost a total of 4.000 ")
        ' The replacements turn the win into a defender win and the attacker's loss of 0 into
        ' 4.000. The defender's line reads 10.000, so it does not match "lost a total of 0 ".
        ' Clearing both boxes drops the trailing tags.
        Form.chkFleetCrushing.Checked = False
        Form.chkFirstRaidOfDay.Checked = False
        Form.btnSummarizeRaidReport.PerformClick()
        ' With no capture sentence, all three amounts and their total come out as 0. The debris
        ' field is still reported.
        Assert.Equal("09-14 21:05:33 Jerry (1:102:7) - captured 0 metal, 0 crystal, 0 deuterium = 0" &
                     " - units lost: attacker 4000, defender 10000 - debris field 3000 metal, 1200 crystal", Form.txtOutput.Text)
    End Sub

    <Fact>
    Public Sub Clear_EmptiesReportAndSummary()
        Start()
        Form.txtInput.Text = Report
        Form.txtOutput.Text = "summary"
        Form.btnClear.PerformClick()
        ' Joining the two texts checks that both are empty with a single assertion.
        Assert.Equal("", Form.txtInput.Text & Form.txtOutput.Text)
    End Sub

    <Fact>
    Public Sub AddToFiles_PutsReportAndSummaryInFrontOfTheRaidFiles()
        Start()
        ' Adding an older entry first lets the later assertions show where a new entry goes
        ' relative to an existing one.
        Form.txtInput.Text = "older report"
        Form.txtOutput.Text = "older summary"
        Form.btnAddToFiles.PerformClick()
        Form.txtInput.Text = Report
        Form.btnSummarizeRaidReport.PerformClick()
        Dim Summary As String = Form.txtOutput.Text
        Form.btnAddToFiles.PerformClick()
        ' The newest report comes first. Each entry is followed by one blank line, that is, two
        ' line breaks.
        Assert.Equal(Report & vbCrLf & vbCrLf & "older report" & vbCrLf & vbCrLf, ReadFile("raidreports.OOG"))
        Assert.Equal(Summary & vbCrLf & vbCrLf & "older summary" & vbCrLf & vbCrLf, ReadFile("raidoverview.OOG"))
    End Sub
End Class
