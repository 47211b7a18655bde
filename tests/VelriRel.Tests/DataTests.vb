Imports System.Xml.Linq
Imports VelriRel

''' <summary>
''' Tests of the scheme screen, the typed table adapters, and the export file written from race
''' results.
''' </summary>
<Collection("UI")>
Public Class DataTests

    <Fact>
    Public Sub SchemeIsAddedChangedAndDeleted()
        NewDatabase()
        Exec("INSERT INTO Clubs (ClubName) VALUES ('Alpha')")
        Using Screen As New Schemes
            Screen.Show()
            Screen.AddSchemeButton.PerformClick()
            ' Adding with no organisation chosen must stop with this message.
            Assert.Equal("You must select an Organisation !", Messages.Last())

            Screen.ClubRadioButton.Checked = True
            Screen.OrganisationComboBox.SelectedItem = "Alpha"
            Screen.MaxPlacesTextBox.Text = "10"
            Screen.FirstBirdRadioButton.Checked = True
            Screen.AddSchemeButton.PerformClick()
            Dim Saved As DataRow = Query("SELECT MaxPoints, FirstBirdCounts, AllBird FROM Schemes WHERE Organisation = 'Alpha'").Rows(0)
            ' Math.Abs lets the flag pass whether True was stored as 1 or as VB's -1.
            Assert.Equal({10L, 1L, 0L}, {CLng(Saved(0)), CLng(Math.Abs(CLng(Saved(1)))), CLng(Saved(2))})

            Screen.MaxPointsTextBox.Text = "12"
            Screen.ValidateChildren() ' leaving the box, as the user does, writes it to the row
            ' Button2 saves the edited scheme.
            Screen.Button2.PerformClick()
            Assert.Equal(12L, CLng(Query("SELECT MaxPoints FROM Schemes").Rows(0)(0)))

            Answer = MsgBoxResult.Yes
            Screen.DeleteSchemeButton.PerformClick()
            Assert.Equal(0, Query("SELECT * FROM Schemes").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ChangedSchemeKeepsOnlyTheChosenMethod()
        NewDatabase()
        ' The row starts with SingleBird set, so each save must clear it.
        Exec("INSERT INTO Schemes (Organisation, MaxPoints, SingleBird) VALUES ('Alpha', 8, 1)")
        Using Screen As New Schemes
            Screen.Show()
            ' Going from All Bird to First Bird Counts also checks that the first choice is
            ' cleared when the second is saved.
            For Each Method As RadioButton In {Screen.AllBirdRadioButton1, Screen.FirstBirdCountsRadioButton}
                Method.PerformClick()
                Screen.Button2.PerformClick()
                Dim Saved As DataRow = Query("SELECT SingleBird, FirstBirdCounts, AllBird FROM Schemes").Rows(0)
                Assert.Equal({Method Is Screen.FirstBirdCountsRadioButton, Method Is Screen.AllBirdRadioButton1}, {CBool(Saved(1)), CBool(Saved(2))})
                Assert.False(CBool(Saved(0)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ChangedPrimaryKeyIsSaved()
        NewDatabase()
        Dim Data As New DataSet1
        Dim Adapter As New DataSet1TableAdapters.UnionInfoTableAdapter
        Adapter.Fill(Data.UnionInfo)
        ' UnionName is the key being changed. First() needs NewDatabase to have left one UnionInfo
        ' row.
        Data.UnionInfo.First().UnionName = "North Union"
        ' Update must rewrite the existing row rather than add one, so exactly one name remains.
        Adapter.Update(Data.UnionInfo)
        Assert.Equal({"North Union"}, Query("SELECT UnionName FROM UnionInfo").Rows.Cast(Of DataRow).Select(Function(Row) CStr(Row(0))))
    End Sub

    <Fact>
    Public Sub PigeonUniverseFileListsTheBirdsFastestFirst()
        NewDatabase()
        Exec("INSERT INTO Clubs (ClubName, Fed) VALUES ('Alpha', '3 North')")
        Exec("INSERT INTO RaceProgram (RaceName, RaceNo) VALUES ('Race One', 5)")
        ' Member 12's bird flies 1200.25 against 1100.5, so it must come first.
        For Each Bird As Object() In {New Object() {"11", "101", 1100.5}, New Object() {"12", "102", 1200.25}}
            Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Colour, Sex, Club, Fed, League, Velocity, Distance, ReleaseDT, BirdClockDT) " &
                 "VALUES ('Race One', @p0, 'Loft ' || @p0, @p1, 'SA', '24', 'BB', 'C', 'Alpha', '3 North', '', @p2, 300000, '2026-03-07 07:00:00', '2026-03-07 11:30:00')", Bird)
        Next
        Using Screen As New PigeonUniverseFile
            Screen.Show()
            Screen.Button1.PerformClick()
        End Using
        ' The file is named after the race and the club, separated by " -", in a folder under My
        ' Documents.
        Dim Written As XDocument = XDocument.Load(Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Pigeon Universe files", "Race One -Alpha.xml"))
        Assert.Equal({"102", "101"}, Written.Root.Elements("item").Select(Function(Item) Item.Element("RINGNO").Value))
        Assert.Equal({"1", "2"}, Written.Root.Elements("item").Select(Function(Item) Item.Element("POSC").Value))
        ' DIVCODE is expected to be "3", from the club's federation "3 North".
        Assert.Equal("3", Written.Root.Elements("item").First().Element("DIVCODE").Value)
    End Sub
End Class
