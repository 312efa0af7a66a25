''' <summary>
''' The Notes tab, the View and Edit menus and auto save: the text files in the editor.
''' </summary>
Public Class NotesTests
    Inherits FormTest

    ''' <summary>
    ''' Listed in the same order as FileButtons, so index x pairs a file with its radio button.
    ''' </summary>
    Private Shared ReadOnly Files() As String = {"raidreports.OOG", "raidoverview.OOG", "attacked.OOG", "espionage.OOG", "planetinfo.OOG", "messages.OOG", "statistics.OOG"}

    Private Function FileButtons() As RadioButton()
        Return {Form.rdbRaidReports, Form.rdbRaidOverview, Form.rdbAttacked, Form.rdbEspionage, Form.rdbPlanetInfo, Form.rdbMessages, Form.rdbStatistics}
    End Function

    <Fact>
    Public Sub FileRadioButtons_ShowTheirFile()
        Dim x As Integer
        For x = 1 To 6
            ' raidreports.OOG at index 0 is left unwritten, so its button must show an empty
            ' editor.
            WriteFile(Files(x), "text of " & Files(x) & vbCrLf)
        Next
        Start("TabNotes")
        For x = 0 To 6
            FileButtons()(x).PerformClick()
            Assert.Equal(If(x = 0, "", "text of " & Files(x) & vbCrLf), Form.txtEditFile.Text)
        Next
    End Sub

    <Fact>
    Public Sub SaveAndUndo_ActOnTheChosenFile()
        Start("TabNotes")
        Form.txtEditFile.Text = "no file"
        ' With no file chosen, save and undo leave the editor as it is and write nothing; only the
        ' copied empire.OOG stays in the folder.
        Form.btnEditFile.PerformClick()
        Form.btnUndoEditFile.PerformClick()
        Assert.Equal("no file", Form.txtEditFile.Text)
        Assert.Single(Directory.GetFiles(Folder))

        Form.rdbMessages.PerformClick()
        Form.txtEditFile.Text = "first" & vbCrLf & "second"
        Form.btnEditFile.PerformClick()
        ' Switching away and back reloads messages.OOG from disk, and saving it again must leave
        ' it unchanged.
        Form.rdbStatistics.PerformClick()
        Form.rdbMessages.PerformClick()
        Form.btnEditFile.PerformClick()
        Assert.Equal("first" & vbCrLf & "second", ReadFile("messages.OOG"))
        Assert.Equal("first" & vbCrLf & "second", Form.txtEditFile.Text)

        Form.txtEditFile.Text = "unsaved"
        ' Undo reloads the saved file and drops the unsaved text.
        Form.btnUndoEditFile.PerformClick()
        Assert.Equal("first" & vbCrLf & "second", Form.txtEditFile.Text)
    End Sub

    <Fact>
    Public Sub Search_SelectsTheNextPlaceAndStartsAgainFromTheTop()
        WriteFile("espionage.OOG", "abc xyz abc xyz")
        Start("TabNotes")
        Form.rdbEspionage.PerformClick()
        Form.txtSearch.Text = "xyz"
        ' "xyz" sits at 4 and 12. After the last match the next search starts again from the top
        ' and finds 4, and each selection is 3 characters long.
        Dim Starts() As Integer = {4, 12, 4}
        For Each Place As Integer In Starts
            Form.btnSearch.PerformClick()
            Assert.Equal(Place, Form.txtEditFile.SelectionStart)
            Assert.Equal(3, Form.txtEditFile.SelectionLength)
        Next
    End Sub

    <Fact>
    Public Sub ViewMenuAndRaidViewButtons_ShowTheNotesTabWithTheirFile()
        Dim x As Integer
        For x = 0 To 6
            WriteFile(Files(x), Files(x))
        Next
        Start()
        Dim Items() As MenuItem = {Form.mnuViewRaidReports, Form.mnuViewRaidOverview, Form.mnuViewAttacked, Form.mnuViewEspionage, Form.mnuViewPlanetInfo, Form.mnuViewMessages, Form.mnuViewStatistics}
        For x = 6 To 0 Step -1
            ' Each pass starts on the raids tab, so the click itself must switch to Notes and
            ' check that file's button.
            Form.TabControlMain.SelectedTab = Form.TabRaids
            Items(x).PerformClick()
            Assert.Same(Form.TabNotes, Form.TabControlMain.SelectedTab)
            Assert.True(FileButtons()(x).Checked)
            Assert.Equal(Files(x), Form.txtEditFile.Text)
        Next

        Dim Buttons() As Button = {Form.btnViewShortReports, Form.btnViewLongReports}
        For x = 0 To 1
            Form.TabControlMain.SelectedTab = Form.TabRaids
            Buttons(x).PerformClick()
            Assert.Same(Form.TabNotes, Form.TabControlMain.SelectedTab)
            ' Short reports show raidoverview.OOG, Files(1), and long reports show
            ' raidreports.OOG, Files(0), hence Files(1 - x).
            Assert.Equal(Files(1 - x), Form.txtEditFile.Text)
        Next
    End Sub

    <Fact>
    Public Sub EditMenu_ShowsSettingsAndEmpireAsTheOtherFile_AndSaveWritesThemBack()
        WriteFile("settings.OOG", "$$$AUTOSAVE$False$$$")
        Start()
        Form.mnuEditSettings.PerformClick()
        Assert.Same(Form.TabNotes, Form.TabControlMain.SelectedTab)
        ' settings.OOG opens under the Other File button rather than one of the seven file
        ' buttons.
        Assert.True(Form.rdbOtherFIle.Checked)
        Assert.Equal("$$$AUTOSAVE$False$$$", Form.txtEditFile.Text)

        Form.mnuEditEmpire.PerformClick()
        ' The copied empire.OOG begins with its research section. A planet 5 record with 6 small
        ' cargos is put in front of it, built the same way EmpireTests builds records.
        Assert.StartsWith("$$$$$$RESEARCHES$$$$$$", Form.txtEditFile.Text)
        Form.txtEditFile.Text = "$$$$$$PLANET$5$$$$$$" & vbCrLf & "6;" & Replace(Space(11), " ", "0;") & vbCrLf & "0;0;0;0;" & vbCrLf &
            Replace(Space(18), " ", "0;") & vbCrLf & Replace(Space(10), " ", "0;") & vbCrLf & vbCrLf & Form.txtEditFile.Text
        Form.btnEditFile.PerformClick()
        Form.TabControlMain.SelectedTab = Form.TabEmpire
        Form.btnColony5.PerformClick()
        ' Saving writes the edited text back to empire.OOG, and colony 5's button on the Empire
        ' tab reads it from there.
        Assert.Equal("6", Form.txtSmallCargos.Text)
    End Sub

    <Fact>
    Public Sub AutoSave_WritesTheEditorBackBeforeAnotherFile_AndIsKeptForTheNextStart()
        Start("TabNotes")
        Form.rdbAttacked.PerformClick()
        Form.txtEditFile.Text = "not saved"
        Form.rdbPlanetInfo.PerformClick()
        Form.mnuView.PerformSelect()
        ' With auto save off, neither switching files nor opening the View menu writes anything,
        ' and settings.OOG is not written either.
        Assert.Single(Directory.GetFiles(Folder))

        Form.chkAutoSave.Checked = True
        ' Checking the box writes the setting out at once.
        Assert.Contains("$$$AUTOSAVE$True$$$", ReadFile("settings.OOG"))
        Form.txtEditFile.Text = "planet notes"
        ' Setting Text in code leaves Modified False, so it is set by hand to count as a user
        ' edit. Auto save then writes the editor back when another file is chosen or a menu is
        ' opened.
        Form.txtEditFile.Modified = True
        Form.rdbAttacked.PerformClick()
        Assert.Equal("planet notes", ReadFile("planetinfo.OOG"))
        Form.txtEditFile.Text = "attack notes"
        Form.txtEditFile.Modified = True
        Form.mnuEdit.PerformSelect()
        Assert.Equal("attack notes", ReadFile("attacked.OOG"))
        Form.mnuEditEmpire.PerformClick()
        Form.txtEditFile.Text &= "hand note"
        Form.txtEditFile.Modified = True
        Form.rdbStatistics.PerformClick()
        ' The other-file case is written back as well, here to empire.OOG.
        Assert.EndsWith("hand note", ReadFile("empire.OOG"))
        Form.Dispose()

        Start()
        ' The setting is read again at the next start, both when on and when off.
        Assert.True(Form.chkAutoSave.Checked)
        Form.chkAutoSave.Checked = False
        Form.Dispose()
        Start()
        Assert.False(Form.chkAutoSave.Checked)
    End Sub

    <Fact>
    Public Sub AutoSave_ViewShowsTheFileAsItIsNow_AndLeavesWhatOthersWroteUnlessTheUserChangedIt()
        WriteFile("settings.OOG", "$$$AUTOSAVE$True$$$")
        Start()
        Form.btnViewShortReports.PerformClick()
        Form.TabControlMain.SelectedTab = Form.TabRaids
        Form.txtOutput.Text = "new summary"
        Form.btnAddToFiles.PerformClick()
        Form.btnViewShortReports.PerformClick()
        ' Viewing again re-reads the file, so the editor shows what Add To Files appended: the
        ' output followed by two line breaks.
        Assert.Equal("new summary" & vbCrLf & vbCrLf, Form.txtEditFile.Text)
        Form.TabControlMain.SelectedTab = Form.TabRaids
        Form.btnAddToFiles.PerformClick()
        ' The editor now holds an older copy but Modified is False. Switching away must therefore
        ' keep the second append in the file.
        Form.mnuView.PerformSelect()
        Form.mnuViewMessages.PerformClick()
        Assert.Equal("new summary" & vbCrLf & vbCrLf & "new summary" & vbCrLf & vbCrLf, ReadFile("raidoverview.OOG"))
    End Sub
End Class
