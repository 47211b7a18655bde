Imports VelriRel

<Collection("UI")>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMenu()
        NewDatabase()
        Using Main As New Form1
            Main.Show()
            Assert.Contains(Main.MdiChildren, Function(Child) Child.Name = "Menu")
        End Using
    End Sub

    <Fact>
    Public Sub IncludeJuniorsTogglesTheSavedSetting()
        NewDatabase()
        Dim Before As Boolean = Settings1.Default.IncludeJuniors
        Using Main As New Form1
            Main.Show()
            Main.IncludeJuniorsInMainResultsToolStripMenuItem.PerformClick()
        End Using
        Settings1.Default.Reload()
        Assert.Equal(Not Before, Settings1.Default.IncludeJuniors)
        Settings1.Default.IncludeJuniors = Before
        Settings1.Default.Save()
    End Sub

    <Fact>
    Public Sub StartBacksUpTheDatabase()
        NewDatabase()
        Dim Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "VelriRel")
        Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, "LanraRenDB.sdf")), File.ReadAllBytes(Path.Combine(Folder, "LanraRenDB_BackUp.sdf")))
    End Sub
End Class
