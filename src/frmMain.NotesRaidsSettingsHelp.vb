Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Notes"
    ''' <summary>
    ''' Runs the Notes tab, the raid report summary, the planet renaming and the help menu through
    ''' numbered files that ReadFromFile and WriteToFile handle. intFileNumber holds the number of
    ''' the file shown in txtEditFile, with 0 meaning none, and Save, Undo and AutoSaveFile all act
    ''' on it. A file is shown by checking one of the file radio buttons, and unchecking the
    ''' previous one writes its edits when auto save is on. Raid reports, summaries and planet names
    ''' are put in front of their files' older contents, so searches from the top find the newest
    ''' entry first.
    ''' </summary>
    Private Sub ShowFile(ByVal FileNumber As Integer)
        'the file that Save and Undo act on
        intFileNumber = FileNumber
        txtEditFile.Text = ReadFromFile(FileNumber)
        ' Clearing Modified marks the loaded text as unchanged, so AutoSaveFile writes only after
        ' the user edits it.
        txtEditFile.Modified = False
    End Sub

    Private Sub AutoSaveFile()
        'writes the user's changes back to their file before another file replaces them
        If AutoSave And intFileNumber <> 0 And txtEditFile.Modified Then
            Call WriteToFile(intFileNumber, txtEditFile.Text)
            ' Cleared after the write, so a later AutoSaveFile call writes again only after new
            ' edits.
            txtEditFile.Modified = False
        End If
    End Sub

    Private Sub rdbFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbRaidReports.CheckedChanged, rdbRaidOverview.CheckedChanged, rdbAttacked.CheckedChanged, rdbEspionage.CheckedChanged, rdbPlanetInfo.CheckedChanged, rdbMessages.CheckedChanged, rdbStatistics.CheckedChanged, rdbOtherFIle.CheckedChanged
        ' sender is an Object, so Checked is looked up at run time. A change of choice raises this
        ' for the button left (now unchecked) and for the one chosen. Checking rdbOtherFIle shows
        ' nothing here; mnuEditFile_Click calls ShowFile for it.
        If Not sender.Checked Then
            Call AutoSaveFile()
        ElseIf sender IsNot rdbOtherFIle Then
            'the radio buttons' order gives the files' numbers 1 to 7
            Call ShowFile(Array.IndexOf(New RadioButton() {Nothing, rdbRaidReports, rdbRaidOverview, rdbAttacked, rdbEspionage, rdbPlanetInfo, rdbMessages, rdbStatistics}, sender))
        End If
    End Sub

    Private Sub btnEditFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFile.Click
        ' Unlike auto save, Save writes whether or not the text changed, but nothing is written
        ' while no file is shown.
        If intFileNumber <> 0 Then Call WriteToFile(intFileNumber, txtEditFile.Text)
        txtEditFile.Modified = False
    End Sub

    Private Sub btnUndoEditFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndoEditFile.Click
        ' Reloading the file throws away every edit since the last save or load.
        If intFileNumber <> 0 Then Call ShowFile(intFileNumber)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        'search after the current selection, then from the top again
        Dim Found As Integer
        ' SelectionStart counts from 0 and InStr from 1, so adding 1 starts just after the
        ' selection: a selection at 4 with length 3 searches from position 8, which is index 7.
        Found = InStr(txtEditFile.SelectionStart + txtEditFile.SelectionLength + 1, txtEditFile.Text, txtSearch.Text)
        If Found = 0 Then Found = InStr(txtEditFile.Text, txtSearch.Text)
        If Found = 0 Then
            MsgBox("""" & txtSearch.Text & """ is not in the text.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Search the text")
        Else
            txtEditFile.Focus()
            ' Found is 1-based, so Found - 1 is the text box index; selecting the match makes the
            ' next click continue after it.
            txtEditFile.Select(Found - 1, Len(txtSearch.Text))
            txtEditFile.ScrollToCaret()
        End If
    End Sub

    Private Sub mnuViewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewRaidReports.Click, mnuViewRaidOverview.Click, mnuViewAttacked.Click, mnuViewEspionage.Click, mnuViewPlanetInfo.Click, mnuViewMessages.Click, mnuViewStatistics.Click, btnViewLongReports.Click, btnViewShortReports.Click
        'show the notes tab with the file of the menu item or button chosen
        Dim Views() As Object = {mnuViewRaidReports, mnuViewRaidOverview, mnuViewAttacked, mnuViewEspionage, mnuViewPlanetInfo, mnuViewMessages, mnuViewStatistics, btnViewLongReports, btnViewShortReports}
        ' Files lines up with Views by index, so the long and short report buttons open the raid
        ' reports and raid overview files.
        Dim Files() As RadioButton = {rdbRaidReports, rdbRaidOverview, rdbAttacked, rdbEspionage, rdbPlanetInfo, rdbMessages, rdbStatistics, rdbRaidReports, rdbRaidOverview}
        Dim File As RadioButton = Files(Array.IndexOf(Views, sender))
        TabControlMain.SelectedTab = TabNotes
        'a file already chosen is left and chosen again, so that it is shown as it is now
        File.Checked = False
        ' If rdbRaidReports is already checked, setting False runs AutoSaveFile and setting True
        ' reloads file 1.
        File.Checked = True
    End Sub

    Private Sub mnuEditFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSettings.Click, mnuEditEmpire.Click
        'settings.OOG and empire.OOG are shown as the other file
        TabControlMain.SelectedTab = TabNotes
        ' If rdbOtherFIle is already checked, no CheckedChanged is raised and nothing is saved
        ' here; mnuViewEdit_Select has run AutoSaveFile when the menu was opened.
        rdbOtherFIle.Checked = True
        ' The Planets code reads empire.OOG as file 10 as well.
        If sender Is mnuEditSettings Then Call ShowFile(9) Else Call ShowFile(10)
    End Sub

    Private Sub mnuViewEdit_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView.Select, mnuEdit.Select
        'before their items change the file
        Call AutoSaveFile()
    End Sub

    Private Sub chkAutoSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoSave.CheckedChanged
        'kept for the next start
        AutoSave = chkAutoSave.Checked
        ' Stored as "$$$AUTOSAVE$True$$$" or "$$$AUTOSAVE$False$$$", in the same $-marker style as
        ' the planet records.
        Call WriteToFile(9, "$$$AUTOSAVE$" & CStr(AutoSave) & "$$$")
    End Sub
#End Region

#Region "Raids"
    Private Function ReportText(ByVal Report As String, ByVal After As String, ByVal Before As String) As String
        'the text between After and the next Before; "" when it is not there
        Dim Start As Integer = InStr(Report, After)
        If Start = 0 Then Return ""
        Start = Start + Len(After)
        ' Before is searched only from Start on, so an occurrence earlier in the report is
        ' skipped.
        Dim Finish As Integer = InStr(Start, Report, Before)
        If Finish = 0 Then Return ""
        ' For "Defender Bob (1:2:3) ..." with After "Defender " and Before ")" this returns "Bob
        ' (1:2:3", so the summary adds the ")" back.
        Return Mid(Report, Start, Finish - Start)
    End Function

    ''' <summary>
    ''' Example: "1.234.567" becomes "1234567" and then 1234567; an empty result gives 0.
    ''' </summary>
    Private Function ReportNumber(ByVal Report As String, ByVal After As String, ByVal Before As String) As Long
        'a number of the report, "." being the thousands separator; 0 when it is not there
        Return CLng(Val(Replace(ReportText(Report, After, Before), ".", "")))
    End Function

    Private Sub btnSummarizeRaidReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSummarizeRaidReport.Click
        Dim Report As String = txtInput.Text
        ' The date is read from this marker below, so a report without it is refused before
        ' anything is summarized.
        If InStr(Report, "met in battle on (") = 0 Then
            MsgBox("There is no battle report in the text (""met in battle"" is missing).", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Summarize raid report")
            Exit Sub
        End If
        Dim Summary As String
        Dim Metall, Crystal, Deuterium As Long
        'date and time, then the defender with his coordinates
        Summary = ReportText(Report, "met in battle on (", ")") & " " & ReportText(Report, "Defender ", ")") & ")"
        'nothing is captured when the attacker lost or it was a draw
        Metall = ReportNumber(Report, "captured ", " metal")
        ' Each search starts at the top of the report, so the first " metal, " and " crystal and "
        ' in the text are the ones read.
        Crystal = ReportNumber(Report, " metal, ", " crystal")
        Deuterium = ReportNumber(Report, " crystal and ", " deuterium")
        ' Example: 1000 metal, 500 crystal and 0 deuterium give a total of 1500.
        Summary = Summary & " - captured " & Metall & " metal, " & Crystal & " crystal, " & Deuterium & " deuterium = " & (Metall + Crystal + Deuterium)
        Summary = Summary & " - units lost: attacker " & ReportNumber(Report, "attacker lost a total of ", " units") & ", defender " & ReportNumber(Report, "defender lost a total of ", " units")
        Summary = Summary & " - debris field " & ReportNumber(Report, "now float ", " metal") & " metal, " & ReportNumber(Report, " metal and ", " crystal") & " crystal"
        If chkFleetCrushing.Checked Then Summary = Summary & " - fleet crushing"
        If chkFirstRaidOfDay.Checked Then Summary = Summary & " - first raid of day"
        txtOutput.Text = Summary
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtInput.Clear()
        txtOutput.Clear()
    End Sub

    Private Sub btnAddToFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToFiles.Click
        ' Only the summary is checked; the report saved is txtInput as it is now.
        If txtOutput.Text = "" Then
            MsgBox("Summarize the raid report first.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Add to files")
            Exit Sub
        End If
        'newest first, each followed by a blank line
        Call WriteToFile(1, txtInput.Text & vbCrLf & vbCrLf & ReadFromFile(1))
        ' Each file is read before it is written, since the new text goes in front of its old
        ' contents.
        Call WriteToFile(2, txtOutput.Text & vbCrLf & vbCrLf & ReadFromFile(2))
    End Sub
#End Region

#Region "Settings"
    Private Sub btnApplyNewPlanetName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplyNewPlanetName.Click
        Dim x As Integer
        Dim Planet As Integer = -1
        For x = 0 To 8
            ' All nine are checked and the last checked wins; as they share grbChoosePlanet, at
            ' most one is checked.
            If rdbChoosePlanet(x).Checked Then Planet = x
        Next x
        If Planet = -1 Or txtNewPlanetName.Text = "" Then
            MsgBox("Choose a planet and write its new name.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Change planet name")
            Exit Sub
        End If
        'in front of the older names, so ShowPlanetName finds the newest first
        Call WriteToFile(11, "$$$PLANET$" & Planet & "$$$PLANETNAME$" & txtNewPlanetName.Text & "$" & vbCrLf & ReadFromFile(11))
        ' Planet is 0 to 8, a single digit, which the fixed offset in ShowPlanetName relies on.
        ' The name is read back up to the next "$", so a name holding "$" comes back shortened.
        ' This call puts the new name on the planet's button at once.
        Call ShowPlanetName(Planet)
    End Sub
#End Region

#Region "Help"
    Private Sub mnuHelpInstructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpInstructions.Click
        Dim strHelp As String
        strHelp = "Raids: paste a battle report, click ""Summarize raid report"" and then " & _
        """Add to files"" to keep the report and its summary." & vbCrLf & _
        "Empire: choose a planet, fill in its fleet, production, buildings and " & _
        "defenses and click ""Save"", with todays date if you want to find it again " & _
        "by that date. ""Overview"" shows the totals and the worth of the empire, " & _
        """Add researches"" takes your research levels." & vbCrLf & _
        "Notes: choose a file to view, edit, search and save it. The View and Edit " & _
        "menus open their files there." & vbCrLf & _
        "Settings: give a planet a new name, and choose whether the notes are saved " & _
        "automatically."
        MsgBox(strHelp, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Instructions")
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        'name and version as the title gives them
        MsgBox(Me.Text, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "About")
    End Sub
#End Region

End Class
