<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts frmMain as the program does, in a temporary folder of its own that holds the
''' empire.OOG shipped beside the exe.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own random folder under the temp path, so files written by one test never
    ''' meet another's.
    ''' </summary>
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly OldFolder As String = CurDir()
    Protected Form As frmMain

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "empire.OOG"), Path.Combine(Folder, "empire.OOG"))
        ' The form's files resolve inside Folder because it becomes the current directory. That
        ' directory is process-wide, which is why the assembly turns off parallel tests.
        ChDir(Folder)
    End Sub

    Protected Sub Start(Optional ByVal Tab As String = "TabRaids")
        Form = New frmMain
        Form.Show()
        ' TabPages is indexed by the page's name, such as "TabEmpire".
        Form.TabControlMain.SelectedTab = Form.TabControlMain.TabPages(Tab)
    End Sub

    Protected Function ReadFile(ByVal Name As String) As String
        Return File.ReadAllText(Path.Combine(Folder, Name))
    End Function

    Protected Sub WriteFile(ByVal Name As String, ByVal Text As String)
        File.WriteAllText(Path.Combine(Folder, Name), Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
        ' The old directory is restored before the recursive delete, so Folder is no longer
        ' current when it is removed.
        ChDir(OldFolder)
        Directory.Delete(Folder, True)
    End Sub
End Class
