''' <summary>
''' The Settings tab: a planet's new name in planetname.OOG and on its button.
''' </summary>
Public Class SettingsTests
    Inherits FormTest

    <Fact>
    Public Sub ApplyNameChange_NamesThePlanetsButtonNowAndAtTheNextStart()
        Start("TabSettings")
        Form.rdbPlanet3.Checked = True
        Form.txtNewPlanetName.Text = "Nova"
        ' Applying a name twice for the same planet adds a line each time, newest first. The "ö"
        ' checks that a non-ASCII name survives the write and read.
        Form.btnApplyNewPlanetName.PerformClick()
        Form.txtNewPlanetName.Text = "Növa Prime"
        Form.btnApplyNewPlanetName.PerformClick()
        Assert.Equal("$$$PLANET$3$$$PLANETNAME$Növa Prime$" & vbCrLf & "$$$PLANET$3$$$PLANETNAME$Nova$" & vbCrLf, ReadFile("planetname.OOG"))
        Assert.Equal("Növa Prime", Form.btnColony3.Text)
        Form.Dispose()

        ' A fresh start reads planetname.OOG again, so planet 3 gets its topmost name. Planet 4,
        ' never renamed, keeps its default text.
        Start()
        Assert.Equal("Növa Prime", Form.btnColony3.Text)
        Assert.Equal("Colony4", Form.btnColony4.Text)
    End Sub
End Class
