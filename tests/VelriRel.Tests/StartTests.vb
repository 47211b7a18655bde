Imports VelriRel

<Collection("UI")>
Public Class StartTests

    ''' <summary>A database whose union has been chosen, as after the first start.</summary>
    Private Sub NewDatabaseWithUnion()
        NewDatabase()
        ' With the union already named, Form1 opens straight to the Menu.
        ' FirstStartAsksForTheUnion instead leaves UnionInfo unset and expects the chooser dialog.
        Exec("UPDATE UnionInfo SET UnionName = 'North Union', UnionAbrev = 'NU'")
    End Sub

    <Fact>
    Public Sub StartOpensTheMenu()
        NewDatabaseWithUnion()
        Using Main As New Form1
            Main.Show()
            ' The Menu opens as an MDI child of Form1 and is found by its Name.
            Assert.Contains(Main.MdiChildren, Function(Child) Child.Name = "Menu")
        End Using
        ' A PC set to another number format gets the message and no Menu.
        Dim Culture = Threading.Thread.CurrentThread.CurrentCulture
        ' A clone of the current culture with only the decimal separator changed is used, so only
        ' the number-format check fails. The Finally block puts the original culture back for the
        ' tests that follow.
        Dim Other = CType(Culture.Clone(), Globalization.CultureInfo)
        Other.NumberFormat.NumberDecimalSeparator = ","
        Threading.Thread.CurrentThread.CurrentCulture = Other
        Try
            Using Main As New Form1
                Main.Show()
                Assert.Empty(Main.MdiChildren)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
            ' Takes the quit message that Application.Exit leaves for the next dialog.
            Application.DoEvents()
        End Try
        ' TestSupport's closer timer records the text of every message box into Messages as the
        ' box opens.
        Assert.Single(Messages, Function(Text) Text.StartsWith("Your PC is not set to the correct Number Format"))
    End Sub

    <Fact>
    Public Sub IncludeJuniorsTogglesTheSavedSetting()
        NewDatabaseWithUnion()
        Dim Before As Boolean = Settings1.Default.IncludeJuniors
        Using Main As New Form1
            Main.Show()
            Main.IncludeJuniorsInMainResultsToolStripMenuItem.PerformClick()
        End Using
        ' Reload reads the stored settings back, so the assert checks the saved value rather than
        ' the in-memory one. The lines after it restore the setting for other tests.
        Settings1.Default.Reload()
        Assert.Equal(Not Before, Settings1.Default.IncludeJuniors)
        Settings1.Default.IncludeJuniors = Before
        Settings1.Default.Save()
    End Sub

    <Fact>
    Public Sub FirstStartAsksForTheUnion()
        NewDatabase()
        Dim Server = StartUnionServer("SamUserUnions.xml")
        ' The user's choice in the dialog that opens before the Menu.
        Dim Chooser As New Timer With {.Interval = 100}
        AddHandler Chooser.Tick,
            Sub()
                Dim Dialog = Application.OpenForms.OfType(Of SetUnionName).FirstOrDefault()
                If Dialog Is Nothing OrElse Not Dialog.Visible Then Exit Sub
                Chooser.Stop()
                Dialog.Button1.PerformClick()
                Dialog.ComboBox1.SelectedItem = "West Union"
                Dialog.Button3.PerformClick()
            End Sub
        Chooser.Start()
        Try
            Using Main As New Form1
                Main.Show()
                Assert.False(Chooser.Enabled)
                Assert.Contains(Main.MdiChildren, Function(Child) Child.Name = "Menu")
            End Using
        Finally
            Chooser.Dispose()
            Server.Kill()
        End Try
        Dim Saved = Query("SELECT UnionName, UnionAbrev FROM UnionInfo").Rows(0)
        Assert.Equal({"West Union", "WU"}, {Saved(0), Saved(1)})
        ' The password is the lower-case abbreviation followed by the sum of day, month and year.
        ' It is an added number, not the three joined as text.
        Assert.Equal("wu" & (Now.Day + Now.Month + Now.Year), VelriRel.Module1.PW)
    End Sub

    <Fact>
    Public Sub StartBacksUpTheDatabase()
        NewDatabase()
        Dim Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "VelriRel")
        ' NewDatabase's first start ran Form1's class constructor, which makes the backup.
        ' Byte-for-byte equal files show that the backup copied the AppData database.
        Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, "LanraRenDB.sdf")), File.ReadAllBytes(Path.Combine(Folder, "LanraRenDB_BackUp.sdf")))
    End Sub
End Class
