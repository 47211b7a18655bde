Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Tests in the UI collection never run in parallel with one another, because they share the forms,
''' the Reports viewer and Module1's report objects.
''' </summary>
<Collection("UI")>
Public Class RaceResultsTests

    ''' <summary>
    ''' A union of two clubs in two divisions, one section over both and a third club that sent
    ''' nothing; the race KROONSTAD with three birds, and the truck race TRUCK 1 made of the races
    ''' TRUCK A and TRUCK B with one bird each.
    ''' </summary>
    Private Sub SeedUnion()
        NewDatabase()
        ' Any union row already present is removed, so the row inserted next is the only one; the
        ' checklist test loads the first row.
        Exec("DELETE FROM UnionInfo")
        Exec("INSERT INTO UnionInfo (UnionName, SecPerHour, UnlockKey, UnionAbrev, DarkHoursLat, DarkHoursLong, MinAfterSunset, MinBeforeSunrise, UTCtime, Pool1, Pool2, Pool3, Pool4, Pool5) " &
             "VALUES ('NORTHERN UNION', 30, '', 'NU', -26.2041, 28.0473, 60, 60, 2, 'R1', 'R2', 'R5', 'R10', 'R20')")
        ' CC has no Participants row, so the union report names it as outstanding. AC and BC share
        ' the section CENTRAL but sit in different divisions.
        Exec("INSERT INTO Clubs (ClubName, [Union], Fed, Combine1, Combine2, ClubFullName) VALUES ('AC', 'NU', 'NORTH', 'CENTRAL', '', 'ALPHA CLUB'), ('BC', 'NU', 'SOUTH', 'CENTRAL', '', 'BETA CLUB'), ('CC', 'NU', 'SOUTH', '', '', 'GAMMA CLUB')")
        Exec("INSERT INTO Federations (FedName) VALUES ('NORTH'), ('SOUTH')")
        Exec("INSERT INTO Combines (CombineName) VALUES ('CENTRAL')")
        Exec("INSERT INTO RaceProgram (RaceName, Category, RaceType, RaceNo, S1) VALUES ('KROONSTAD', 'SHORT DISTANCE', 'OPEN', 1, 'HENS'), ('EMPTY', 'SHORT DISTANCE', 'OPEN', 2, ''), ('TRUCK A', 'SHORT DISTANCE', 'OPEN', 3, ''), ('TRUCK B', 'SHORT DISTANCE', 'OPEN', 4, '')")
        Exec("INSERT INTO TruckRaceProgram (RaceName, Category, RaceNo, Race1, Race2) VALUES ('TRUCK 1', 'SHORT DISTANCE', 1, 'TRUCK A', 'TRUCK B')")
        ' The union totals come from these rows: members 2 + 1 = 3 and birds 20 + 10 = 30. The
        ' division NORTH takes only AC's 2 and 20.
        Exec("INSERT INTO Participants (RaceName, Club, Members, Birds) VALUES ('KROONSTAD', 'AC', 2, 20), ('KROONSTAD', 'BC', 1, 10)")
        ' Velocities set the board order: 1450.5 (LOFT A1), then 1400 (LOFT B1), then 1300 (LOFT
        ' A2). Only the two Full Team birds have Special1 set, and only they make the scheme and
        ' special reports.
        AddResult("KROONSTAD", "1", "LOFT A1", "1001", "AC", "NORTH", "Full Team", 1450.5D, True)
        AddResult("KROONSTAD", "2", "LOFT A2", "1002", "AC", "NORTH", "", 1300D, False)
        AddResult("KROONSTAD", "3", "LOFT B1", "2001", "BC", "SOUTH", "Full Team", 1400D, True)
        ' The truck results rank together in TRUCK 1, with LOFT B1's 1250 in TRUCK B ahead of LOFT
        ' A1's 1200 in TRUCK A.
        AddResult("TRUCK A", "1", "LOFT A1", "1003", "AC", "NORTH", "", 1200D, False)
        AddResult("TRUCK B", "3", "LOFT B1", "2002", "BC", "SOUTH", "", 1250D, False)
    End Sub

    Private Sub AddResult(ByVal Race As String, ByVal No As String, ByVal Loft As String, ByVal Ring As String, ByVal Club As String, ByVal Fed As String, ByVal League As String, ByVal Velocity As Decimal, ByVal Special1 As Boolean)
        Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Colour, Sex, Club, [Union], Fed, Combine1, Combine2, League, Velocity, Distance, Variation, " &
             "ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDT, DarkHours, ClubPools, FedPools, UnionPools, Special1, Special2, Special3, Special4, ClubSpecial) " &
             "VALUES (@p0, @p1, @p2, @p3, 'SA', '2024', 'BB', 'H', @p4, 'NU', @p5, 'CENTRAL', '', @p6, @p7, 250000, 0, " &
             "'2024-03-15 07:00:00', '2024-03-14 18:00:00', '2024-03-15 20:00:00', '2024-03-15 10:00:00', '2024-03-15 09:45:00', '', '', '', @p8, 0, 0, 0, 0)",
             Race, No, Loft, Ring, Club, Fed, League, Velocity, Special1)
    End Sub

    ''' <summary>The form as the Menu opens it, on "Get Normal Race Results" and the race chosen.</summary>
    Private Function Open(ByVal Race As String) As VelriRel.RaceResults
        Dim Form As New VelriRel.RaceResults
        Form.Show()
        ' RadioButton1 picks normal races. The race is found by exact name, and a name not in the
        ' list gives -1, which leaves nothing selected.
        Form.RadioButton1.Checked = True
        Form.RaceNameListBox.SelectedIndex = Form.RaceNameListBox.FindStringExact(Race)
        Return Form
    End Function

    Private Function Print(ByVal Form As VelriRel.RaceResults, ByVal Category As RadioButton, ByVal Organisation As String) As ReportDocument
        Category.Checked = True
        Form.OrganisationComboBox.SelectedItem = Organisation
        ' The viewer's source is cleared first, so a click that prints nothing returns Nothing
        ' instead of the previous report; the Assert.Null checks rely on this.
        VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource = Nothing
        Form.PrintReportButton.PerformClick()
        Return CType(VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource, ReportDocument)
    End Function

    ''' <summary>The rows the report shows, as "loft position", in the order shown.</summary>
    Private Function Rows(ByVal Report As ReportDocument) As String()
        ' Reads the TempRaceResults table handed to the report rather than the rendered page, so
        ' the order is the order of that table's rows.
        Dim Table = CType(Report.DataSource, DataSet).Tables("TempRaceResults")
        Return Table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("LoftName")) & " " & r("Position").ToString).ToArray()
    End Function

    Private Function Formula(ByVal Report As ReportDocument, ByVal Name As String) As String
        ' Formula texts are Crystal string literals, hence the single quotes in most expected
        ' values; the union and division reports set Birds as a bare number.
        Return Report.DataDefinition.FormulaFields(Name).Text
    End Function

    <Fact>
    Public Sub UnionReportRanksEveryBirdAndNamesTheOutstandingClubs()
        SeedUnion()
        Dim Form = Open("KROONSTAD")
        ' Clicking before an organisation is chosen only shows the warning.
        Form.PrintReportButton.PerformClick()
        Assert.Contains("you must select an Organisation !", Messages)

        Dim Report = Print(Form, Form.UnionRadioButton, "NORTHERN UNION")
        ' The report returned is the shared portrait instance held in Module1.
        Assert.Same(VelriRel.Module1.RaceResultsRprt, Report)
        Assert.Equal({"LOFT A1 1", "LOFT B1 2", "LOFT A2 3"}, Rows(Report))
        Assert.Equal("'NORTHERN UNION'", Formula(Report, "OrgName"))
        Assert.Equal("'KROONSTAD'", Formula(Report, "RaceName"))
        ' CC is named because it has no Participants row for KROONSTAD.
        Assert.Equal("'CLUBS OUTSTANDING:  CC'", Formula(Report, "ExclClubs"))
        Assert.Equal("'Members: 3'", Formula(Report, "Members"))
        Assert.Equal("30", Formula(Report, "Birds"))
        Assert.Equal("'1450.5'", Formula(Report, "BestVelocity"))

        ' Limiting the places to 2 drops LOFT A2, which is third at 1300.
        Form.PlacesToPrintTextBox.Text = "2"
        Assert.Equal({"LOFT A1 1", "LOFT B1 2"}, Rows(Print(Form, Form.UnionRadioButton, "NORTHERN UNION")))

        ' The lofts that did not make the board: each loft once, at its best place.
        Form.NoBoardLoftsCheckBox.Checked = True
        Assert.True(VelriRel.Module1.NoBoardLofts)
        ' The first row is a heading with position 0, followed by each loft once.
        Assert.Equal({"  LOFTS  NOT  MAKING  THE 0", "LOFT A1 1", "LOFT B1 2", "LOFT A2 3"}, Rows(Print(Form, Form.UnionRadioButton, "NORTHERN UNION")))
        ' The checkbox unchecks itself after a print, so the choice holds for one report only.
        Assert.False(Form.NoBoardLoftsCheckBox.Checked)

        Form.LandscapeCheckBox.Checked = True
        ' Checking Landscape swaps in the landscape instance of the report.
        Assert.Same(VelriRel.Module1.RaceResultsRprtLandscape, Print(Form, Form.UnionRadioButton, "NORTHERN UNION"))
        ' A division run after it shows the division pools the union run hid.
        Assert.False(Print(Form, Form.FedRadioButton, "NORTH").ReportDefinition.ReportObjects("FedPools1").ObjectFormat.EnableSuppress)

        Form.RaceNameListBox.SelectedIndex = Form.RaceNameListBox.FindStringExact("EMPTY")
        ' EMPTY has no results, so nothing reaches the viewer and the cleared source stays
        ' Nothing.
        Assert.Null(Print(Form, Form.UnionRadioButton, "NORTHERN UNION"))
        Assert.Contains("No Results For Selection", Messages)
        Form.Close()
    End Sub

    <Fact>
    Public Sub DivisionReportHoldsOnlyItsClubs()
        SeedUnion()
        Dim Form = Open("KROONSTAD")
        Dim Report = Print(Form, Form.FedRadioButton, "NORTH")
        ' With the division option chosen, the organisation box lists the Federations rows.
        Assert.Equal({"NORTH", "SOUTH"}, Form.OrganisationComboBox.Items.Cast(Of String).ToArray())
        ' Only AC is in NORTH, so LOFT B1 drops out and LOFT A2 moves up to 2.
        Assert.Equal({"LOFT A1 1", "LOFT A2 2"}, Rows(Report))
        Assert.Equal("'NORTH'", Formula(Report, "OrgName"))
        Assert.Equal("'Members: 2'", Formula(Report, "Members"))
        Assert.Equal("20", Formula(Report, "Birds"))
        Form.Close()
    End Sub

    <Fact>
    Public Sub SectionReportTakesBothDivisionsAndASchemeTakesOnlyItsBirds()
        SeedUnion()
        Dim Form = Open("KROONSTAD")
        ' CENTRAL holds both AC and BC, so all three birds rank as they do in the union report.
        Assert.Equal({"LOFT A1 1", "LOFT B1 2", "LOFT A2 3"}, Rows(Print(Form, Form.CombineRadioButton, "CENTRAL")))

        Form.LeagueRadioButton.Checked = True
        Form.SchemeComboBox.SelectedItem = "Full Team"
        ' The scheme Full Team leaves out LOFT A2, whose League is empty.
        Dim Report = Print(Form, Form.CombineRadioButton, "CENTRAL")
        Assert.Equal({"LOFT A1 1", "LOFT B1 2"}, Rows(Report))
        ' The scheme name is added to the section name in capitals.
        Assert.Equal("'CENTRAL - FULL TEAM'", Formula(Report, "OrgName"))

        ' Going back to RadioButton3 clears the scheme box.
        Form.RadioButton3.Checked = True
        Assert.Equal("", Form.SchemeComboBox.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub ClubReportHoldsTheClubsBirdsAndTotals()
        SeedUnion()
        Dim Form = Open("KROONSTAD")
        Dim Report = Print(Form, Form.ClubRadioButton, "AC")
        ' A club report uses the club layout. OrgName carries ClubFullName rather than the short
        ' name, and Birds is a labelled string here, unlike the union's bare 30.
        Assert.Same(VelriRel.Module1.ClubRaceResultRprt, Report)
        Assert.Equal({"LOFT A1 1", "LOFT A2 2"}, Rows(Report))
        Assert.Equal("'ALPHA CLUB'", Formula(Report, "OrgName"))
        Assert.Equal("'Members: 2'", Formula(Report, "Members"))
        Assert.Equal("'Birds: 20'", Formula(Report, "Birds"))
        Form.Close()
    End Sub

    <Fact>
    Public Sub SpecialReportIsHeadedByItsName()
        SeedUnion()
        Dim Form = Open("KROONSTAD")
        ' Choosing Sp1 shows the name box; printing while the box is empty gives the warning and
        ' no report.
        Form.UnionRadioButton.Checked = True
        Form.Sp1RadioButton.Checked = True
        Assert.True(Form.SpNameTextBox.Visible)
        Assert.Null(Print(Form, Form.Sp1RadioButton, "NORTHERN UNION"))
        Assert.Contains("you must enter the Special Name !", Messages)

        Form.SpNameTextBox.Text = "Hens"
        Dim Report = Print(Form, Form.Sp1RadioButton, "NORTHERN UNION")
        ' Only birds with Special1 set appear, and the entered name is put in capitals before the
        ' organisation.
        Assert.Equal({"LOFT A1 1", "LOFT B1 2"}, Rows(Report))
        Assert.Equal("'HENS (NORTHERN UNION)'", Formula(Report, "OrgName"))

        ' A special of one club: the list still holds the clubs chosen before.
        Form.ClubRadioButton.Checked = True
        Form.Sp1RadioButton.Checked = True
        Form.SpNameTextBox.Text = "Hens"
        ' Within BC alone, LOFT B1 is first.
        Assert.Equal({"LOFT B1 1"}, Rows(Print(Form, Form.Sp1RadioButton, "BC")))
        Form.Close()
    End Sub

    <Fact>
    Public Sub ChecklistHasTheNightsCloseAndOpenTimes()
        SeedUnion()
        Dim Data As New VelriRel.DataSet1
        ' The union row is loaded into Module1 before the form opens. It supplies the coordinates,
        ' the UTC offset and the 60-minute margins that the checklist times are built from.
        Call New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter().Fill(Data.UnionInfo)
        VelriRel.Module1.LoadUnionInfo(Data.UnionInfo.First)
        Dim Form = Open("KROONSTAD")
        Form.ClubRadioButton.Checked = True
        Form.CheckListCheckBox.Checked = True
        ' With the checklist box ticked, a club print gives the checklist report.
        Dim Report = Print(Form, Form.ClubRadioButton, "AC")
        Assert.Same(VelriRel.Module1.ChecklistRprt, Report)
        Assert.Equal("'AC - CHECKLIST'", Formula(Report, "OrgName"))
        ' Johannesburg, liberated 15 March 2024: sunset 18:24, sunrise 06:10 on the 16th, sunset
        ' 18:23, sunrise 06:10 on the 17th; clocks close an hour after sunset and open an hour
        ' before sunrise (UTC+2).
        Assert.Equal("'15/03/2024 19:24:00'", Formula(Report, "Day1CloseTime"))
        Assert.Equal("'16/03/2024 05:10:00'", Formula(Report, "Day2OpenTime"))
        ' Each dark spell runs from one evening's close to the next morning's open. From 19:24 on
        ' the 15th to 05:10 on the 16th is 9 hours 46 minutes, and from 19:23 to 05:10 is 9 hours
        ' 47 minutes.
        Assert.Equal("'09:46:00'", Formula(Report, "Day2DarkHours"))
        Assert.Equal("'16/03/2024 19:23:00'", Formula(Report, "Day2CloseTime"))
        Assert.Equal("'17/03/2024 05:10:00'", Formula(Report, "Day3OpenTime"))
        Assert.Equal("'09:47:00'", Formula(Report, "Day3DarkHours"))
        Form.Close()
    End Sub

    <Fact>
    Public Sub TruckReportTakesTheResultsOfBothRaces()
        SeedUnion()
        Dim Form = Open("KROONSTAD")
        Form.RadioButton2.Checked = True
        ' RadioButton2 switches to truck races and shows the truck list box in place of the normal
        ' one.
        Assert.True(Form.GroupBox6.Visible)
        Assert.False(Form.GroupBox1.Visible)
        Form.TruckRaceNameListBox.SelectedIndex = Form.TruckRaceNameListBox.FindStringExact("TRUCK 1")
        Dim Report = Print(Form, Form.UnionRadioButton, "NORTHERN UNION")
        ' Both races of TRUCK 1 rank together: LOFT B1's 1250 from TRUCK B beats LOFT A1's 1200
        ' from TRUCK A.
        Assert.Equal({"LOFT B1 1", "LOFT A1 2"}, Rows(Report))
        Assert.Equal("'TRUCK 1'", Formula(Report, "RaceName"))
        ' For AC alone, only LOFT A1's bird is left.
        Assert.Equal({"LOFT A1 1"}, Rows(Print(Form, Form.ClubRadioButton, "AC")))
        Form.Close()
    End Sub

End Class
