Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Notes"
    Private Sub ShowFile(ByVal FileNumber As Integer)
        'the file that Save and Undo act on
        intFileNumber = FileNumber
        txtEditFile.Text = ReadFromFile(FileNumber)
    End Sub

    Private Sub AutoSaveFile()
        'writes the editor back to its file before another file replaces it
        If AutoSave And intFileNumber <> 0 Then Call WriteToFile(intFileNumber, txtEditFile.Text)
    End Sub

    Private Sub rdbFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbRaidReports.CheckedChanged, rdbRaidOverview.CheckedChanged, rdbAttacked.CheckedChanged, rdbEspionage.CheckedChanged, rdbPlanetInfo.CheckedChanged, rdbMessages.CheckedChanged, rdbStatistics.CheckedChanged
        If sender.Checked Then
            'the radio buttons' order gives the files' numbers 1 to 7
            Call ShowFile(Array.IndexOf(New RadioButton() {Nothing, rdbRaidReports, rdbRaidOverview, rdbAttacked, rdbEspionage, rdbPlanetInfo, rdbMessages, rdbStatistics}, sender))
        Else
            Call AutoSaveFile()
        End If
    End Sub

    Private Sub btnEditFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFile.Click
        If intFileNumber <> 0 Then Call WriteToFile(intFileNumber, txtEditFile.Text)
    End Sub

    Private Sub btnUndoEditFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndoEditFile.Click
        If intFileNumber <> 0 Then Call ShowFile(intFileNumber)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        'search after the current selection, then from the top again
        Dim Found As Integer
        Found = InStr(txtEditFile.SelectionStart + txtEditFile.SelectionLength + 1, txtEditFile.Text, txtSearch.Text)
        If Found = 0 Then Found = InStr(txtEditFile.Text, txtSearch.Text)
        If Found = 0 Then
            MsgBox("""" & txtSearch.Text & """ is not in the text.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Search the text")
        Else
            txtEditFile.Focus()
            txtEditFile.Select(Found - 1, Len(txtSearch.Text))
            txtEditFile.ScrollToCaret()
        End If
    End Sub

    Private Sub mnuViewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewRaidReports.Click, mnuViewRaidOverview.Click, mnuViewAttacked.Click, mnuViewEspionage.Click, mnuViewPlanetInfo.Click, mnuViewMessages.Click, mnuViewStatistics.Click, btnViewLongReports.Click, btnViewShortReports.Click
        'show the notes tab with the file of the menu item or button chosen
        Dim Views() As Object = {mnuViewRaidReports, mnuViewRaidOverview, mnuViewAttacked, mnuViewEspionage, mnuViewPlanetInfo, mnuViewMessages, mnuViewStatistics, btnViewLongReports, btnViewShortReports}
        Dim Files() As RadioButton = {rdbRaidReports, rdbRaidOverview, rdbAttacked, rdbEspionage, rdbPlanetInfo, rdbMessages, rdbStatistics, rdbRaidReports, rdbRaidOverview}
        TabControlMain.SelectedTab = TabNotes
        Files(Array.IndexOf(Views, sender)).Checked = True
    End Sub

    Private Sub mnuEditFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSettings.Click, mnuEditEmpire.Click
        'settings.OOG and empire.OOG are shown as the other file
        TabControlMain.SelectedTab = TabNotes
        rdbOtherFIle.Checked = True
        If sender Is mnuEditSettings Then Call ShowFile(9) Else Call ShowFile(10)
    End Sub

    Private Sub mnuViewEdit_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView.Select, mnuEdit.Select
        'before their items change the file
        Call AutoSaveFile()
    End Sub

    Private Sub chkAutoSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoSave.CheckedChanged
        'kept for the next start
        AutoSave = chkAutoSave.Checked
        Call WriteToFile(9, "$$$AUTOSAVE$" & CStr(AutoSave) & "$$$")
    End Sub
#End Region

End Class
