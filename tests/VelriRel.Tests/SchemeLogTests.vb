Imports CrystalDecisions.CrystalReports.Engine

<Collection("UI")>
Public Class SchemeLogTests

    ''' <summary>
    ''' The club AC (division NORTH) with members 1 and 2, the club BC with member 3; a short, a
    ''' middle and a long race. In the short race only member 2 clocks; in the middle race member
    ''' 1 clocks first, second and fourth and member 2 third, behind a faster bird of BC; in the
    ''' long race member 1's second bird wins.
    ''' </summary>
    Private Sub SeedClub(ByVal Rule As String)
        NewDatabase()
        ' IncludeJuniors is a shared setting. It is reset here so that a test which turned it on
        ' does not carry over into the next.
        VelriRel.Settings1.Default.IncludeJuniors = False
        Exec("INSERT INTO Clubs (ClubName, [Union], Fed, Combine1, Combine2, ClubFullName) VALUES ('AC', 'NU', 'NORTH', 'CENTRAL', '', 'ALPHA CLUB'), ('BC', 'NU', 'SOUTH', 'CENTRAL', '', 'BETA CLUB')")
        Exec("INSERT INTO Federations (FedName) VALUES ('NORTH'), ('SOUTH')")
        Exec("INSERT INTO Members (MemberNo, LoftName) VALUES ('1', 'LOFT A'), ('2', 'LOFT B'), ('3', 'LOFT C')")
        Exec("INSERT INTO RaceProgram (RaceName, Category, RaceType, RaceNo) VALUES ('SHORT1', 'SHORT DISTANCE', 'OPEN', 1), ('MID1', 'MIDDLE DISTANCE', 'OPEN', 2), ('LONG1', 'LONG DISTANCE', 'YEARLINGS', 3)")
        ' Rule is a column name placed straight into the SQL, so only AllBird, FirstBirdCounts or
        ' SingleBird are passed. AC and the division NORTH both get that rule, with 5 points for
        ' first.
        Exec("INSERT INTO Schemes (Organisation, MaxPoints, " & Rule & ") VALUES ('AC', 5, 1), ('NORTH', 5, 1)")
        AddResult("SHORT1", "2", "LOFT B", "2001", "AC", 1000D)
        AddResult("MID1", "1", "LOFT A", "1001", "AC", 1500D)
        AddResult("MID1", "1", "LOFT A", "1002", "AC", 1400D)
        AddResult("MID1", "2", "LOFT B", "2001", "AC", 1300D)
        AddResult("MID1", "1", "LOFT A", "1003", "AC", 1200D)
        ' The middle race in velocity order is 3001 (BC) at 1600, 1001 at 1500, 1002 at 1400, 2001
        ' at 1300 and 1003 at 1200.
        AddResult("MID1", "3", "LOFT C", "3001", "BC", 1600D)
        AddResult("LONG1", "1", "LOFT A", "1002", "AC", 1100D)
    End Sub

    Private Sub AddResult(ByVal Race As String, ByVal No As String, ByVal Loft As String, ByVal Ring As String, ByVal Club As String, ByVal Velocity As Decimal)
        Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Colour, Sex, Club, [Union], Fed, Combine1, Combine2, League, Velocity, Distance) " &
             "VALUES (@p0, @p1, @p2, @p3, 'SA', '2024', 'BB', 'COCK', @p4, 'NU', @p5, 'CENTRAL', '', '', @p6, 250000)",
             Race, No, Loft, Ring, Club, If(Club = "AC", "NORTH", "SOUTH"), Velocity)
    End Sub

    ''' <summary>Prints the log for the choices as a user makes them on normal results.</summary>
    Private Function Print(ByVal Log As RadioButton, ByVal Category As RadioButton, ByVal Organisation As String, ByVal Distance As RadioButton) As ReportDocument
        ' The form is found from the radio button, so the helper needs no form argument.
        Dim Form As VelriRel.SchemeLog = CType(Log.FindForm(), VelriRel.SchemeLog)
        ' Normal races are chosen first. The category is then set before the organisation, because
        ' the category decides which names the organisation box holds.
        Form.RadioButton1.Checked = True
        Category.Checked = True
        Form.OrganisationComboBox.SelectedItem = Organisation
        Distance.Checked = True
        Log.Checked = True
        ' The source is cleared so that a click which prints nothing leaves Nothing to return.
        VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource = Nothing
        Form.PrintLogButton.PerformClick()
        Return CType(VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource, ReportDocument)
    End Function

    Private Function Open() As VelriRel.SchemeLog
        Dim Form As New VelriRel.SchemeLog
        Form.Show()
        Return Form
    End Function

    ''' <summary>The rows of a report's table as "key column", in the order shown.</summary>
    Private Function Rows(ByVal Report As ReportDocument, ByVal Table As String, ByVal Key As String, ByVal Column As String) As String()
        ' Values are read with ToString, so numbers compare as text, such as "11".
        Return CType(Report.DataSource, DataSet).Tables(Table).Rows.Cast(Of DataRow).Select(Function(r) r(Key).ToString & " " & r(Column).ToString).ToArray()
    End Function

    ''' <summary>
    ''' Member 1 holds places 5, 4 and 2, and member 2 holds place 3. AllBird sums 5 + 4 + 2 = 11
    ''' for member 1 and SingleBird keeps only member 1's best 5, while member 2 scores 3 under
    ''' every rule.
    ''' </summary>
    <Theory>
    <InlineData("AllBird", "'ALL BIRD SYSTEM'", "1 11", "2 3")>
    <InlineData("FirstBirdCounts", "'FIRST BIRD SYSTEM'", "1 7", "2 3")>
    <InlineData("SingleBird", "'SINGLE BIRD SYSTEM'", "1 5", "2 3")>
    Public Sub ClubMiddleDistanceLogScoresByTheSchemeRule(ByVal Rule As String, ByVal BasedOn As String, ByVal First As String, ByVal Second As String)
        SeedClub(Rule)
        Dim Form = Open()
        ' Places 5, 4, 3, 2 go to 1, 1, 2, 1: the club's birds of the middle-distance race only.
        Dim Report = Print(Form.MembersLogRadioButton, Form.ClubRadioButton, "AC", Form.MidRadioButton)
        ' The members log uses the portrait schemes report, and BasedOn names the rule that scored
        ' it.
        Assert.Same(VelriRel.Module1.PortraitSchemesRprt, Report)
        Assert.Equal({First, Second}, Rows(Report, "SchemeLog", "MemNo", "R1"))
        Assert.Equal(BasedOn, Report.DataDefinition.FormulaFields("BasedOn").Text)
        Assert.Equal("'ALPHA CLUB'", Report.DataDefinition.FormulaFields("OrgName").Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub ClubLogScoresBothFlagsAsItsLabelAndMembersNoLongerListed()
        SeedClub("SingleBird")
        ' Both FirstBirdCounts and SingleBird are set here. The expected 7 and "FIRST BIRD SYSTEM"
        ' match the FirstBirdCounts case of the theory.
        Exec("UPDATE Schemes SET FirstBirdCounts = 1")
        ' Member 2 is removed from Members but still gets a row, named LOFT B after the result's
        ' loft.
        Exec("DELETE FROM Members WHERE MemberNo = '2'")
        Dim Form = Open()
        Dim Report = Print(Form.MembersLogRadioButton, Form.ClubRadioButton, "AC", Form.MidRadioButton)
        Assert.Equal({"1 7", "2 3"}, Rows(Report, "SchemeLog", "MemNo", "R1"))
        Assert.Equal({"1 LOFT A", "2 LOFT B"}, Rows(Report, "SchemeLog", "MemNo", "MemName"))
        Assert.Equal("'FIRST BIRD SYSTEM'", Report.DataDefinition.FormulaFields("BasedOn").Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub PrintLogCallsTheSubOfTheChoices()
        SeedClub("AllBird")
        Dim Form = Open()
        Dim Report = Print(Form.MembersLogRadioButton, Form.ClubRadioButton, "AC", Form.MidRadioButton)
        ' SchemeName follows the distance radio button.
        Assert.Equal("'MIDDLE DISTANCE LOG - ALL RACES'", Report.DataDefinition.FormulaFields("SchemeName").Text)
        Report = Print(Form.MembersLogRadioButton, Form.ClubRadioButton, "AC", Form.LongRadioButton)
        Assert.Equal("'LONG DISTANCE LOG - ALL RACES'", Report.DataDefinition.FormulaFields("SchemeName").Text)
        Report = Print(Form.MembersLogRadioButton, Form.FedRadioButton, "NORTH", Form.ShortRadioButton)
        Assert.Equal("'SHORT DISTANCE LOG - ALL RACES'", Report.DataDefinition.FormulaFields("SchemeName").Text)
        Assert.Equal("'NORTH'", Report.DataDefinition.FormulaFields("OrgName").Text)

        ' No club short-distance sub exists, so nothing is printed.
        Assert.Null(Print(Form.MembersLogRadioButton, Form.ClubRadioButton, "AC", Form.ShortRadioButton))
        ' No warning is shown when the distance has no sub, unlike the missing scheme below.
        Assert.Empty(Messages)
        ' BC has no Schemes row, so the print stops with exactly one message.
        Assert.Null(Print(Form.MembersLogRadioButton, Form.ClubRadioButton, "BC", Form.MidRadioButton))
        Assert.Equal({"No Scheme for This Organisation !"}, Messages)
        Form.Close()
    End Sub

    <Fact>
    Public Sub BirdsOverallLogAddsEachBirdsPlacesPerDistance()
        SeedClub("AllBird")
        Dim Form = Open()
        Dim Report = Print(Form.BirdsLogRadioButton, Form.ClubRadioButton, "AC", Form.OverallRadioButton)
        Assert.Same(VelriRel.Module1.BirdsOverallLogRprt, Report)
        ' Short, middle and long races each fill their own column; BC's bird is not listed.
        Assert.Equal({"2001 5", "1001 0", "1002 0", "1003 0"}, Rows(Report, "BirdsOverallLog", "RingNo", "Kort"))
        Assert.Equal({"2001 3", "1001 5", "1002 4", "1003 2"}, Rows(Report, "BirdsOverallLog", "RingNo", "Middle"))
        Assert.Equal({"2001 0", "1001 0", "1002 5", "1003 0"}, Rows(Report, "BirdsOverallLog", "RingNo", "Lank"))
        Assert.Equal("'BIRDS LOG'", Report.DataDefinition.FormulaFields("LogName").Text)
        Assert.Equal("'ALPHA CLUB'", Report.DataDefinition.FormulaFields("OrgName").Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub ClubLogsListOnlyTheClubsBirds()
        SeedClub("AllBird")
        ' TRUCK 1 joins MID1 and LONG1 as one truck race.
        Exec("INSERT INTO TruckRaceProgram (RaceName, Category, RaceNo, Race1, Race2) VALUES ('TRUCK 1', 'SHORT DISTANCE', 1, 'MID1', 'LONG1')")
        Dim Form = Open()
        ' BC's 3001, the fastest of the middle race, is left out of AC's babies log.
        Dim Report = Print(Form.BabiesLogRadioButton, Form.ClubRadioButton, "AC", Form.MidRadioButton)
        ' Within AC, the four birds of the middle race take 5 down to 2 in velocity order.
        Assert.Equal({"1001 5", "1002 4", "2001 3", "1003 2"}, Rows(Report, "BirdsLog", "RingNo", "R1"))
        ' And out of AC's truck log over the truck race's two races: 5 + 4 + 2 + 1 and 3.
        Form.RadioButton2.Checked = True
        Form.ShortRadioButton.Checked = True
        Form.PrintLogButton.PerformClick()
        Report = CType(VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource, ReportDocument)
        ' The five AC birds of both races rank in one list: 1001 at 1500, 1002 at 1400, 2001 at
        ' 1300, 1003 at 1200 and 1002 at 1100. Member 1 therefore holds places 1, 2, 4 and 5.
        Assert.Equal({"1 12", "2 3"}, Rows(Report, "SchemeLog", "MemNo", "R1"))
        Form.Close()
    End Sub

    <Fact>
    Public Sub BabiesLogScoresOnlyTheRingYearsBirds()
        SeedClub("AllBird")
        ' Only ring 1003 is given the ring year 23.
        Exec("UPDATE RaceResults SET [Year] = CASE RingNo WHEN '1003' THEN '23' ELSE '24' END")
        Dim Form = Open()
        ' The baby year must match the Year column as it is stored, here the two-digit "24".
        Form.BabyYearTextBox.Text = "24"
        Dim Report = Print(Form.BabiesLogRadioButton, Form.ClubRadioButton, "AC", Form.MidRadioButton)
        ' Ring 1003 drops out, and the other birds keep the points they had among all of AC's
        ' birds.
        Assert.Equal({"1001 5", "1002 4", "2001 3"}, Rows(Report, "BirdsLog", "RingNo", "R1"))
        ' A log printed next still counts the birds of every year.
        Report = Print(Form.BirdsLogRadioButton, Form.ClubRadioButton, "AC", Form.OverallRadioButton)
        ' The overall birds log printed afterwards still lists 1003, so the year filter applies to
        ' the babies log alone.
        Assert.Equal({"2001 3", "1001 5", "1002 4", "1003 2"}, Rows(Report, "BirdsOverallLog", "RingNo", "Middle"))
        Form.Close()
    End Sub

    <Fact>
    Public Sub DistanceLogsTakeOnlyTheirDistancesRacesByVelocity()
        SeedClub("AllBird")
        ' A slower bird of member 2 in the long race, from a farther loft.
        AddResult("LONG1", "2", "LOFT B", "2002", "AC", 1000D)
        Exec("UPDATE RaceResults SET Distance = 260000 WHERE RingNo = '2002'")
        ' The union is picked as "Not Set" below, so that name needs its own scheme row.
        Exec("INSERT INTO Schemes (Organisation, MaxPoints, AllBird) VALUES ('Not Set', 5, 1)")
        Dim Form = Open()
        Dim Report = Print(Form.MembersLogRadioButton, Form.FedRadioButton, "NORTH", Form.ShortRadioButton)
        ' The short race holds only member 2's bird, so NORTH's short log has a single row.
        Assert.Equal({"2 5"}, Rows(Report, "SchemeLog", "MemNo", "R1"))
        Report = Print(Form.MembersLogRadioButton, Form.ClubRadioButton, "AC", Form.LongRadioButton)
        Assert.Equal({"1 5", "2 4"}, Rows(Report, "SchemeLog", "MemNo", "R1"))
        ' The union's middle log: the middle race of both clubs, 5 + 4 + 3 + 2 + 1.
        Report = Print(Form.MembersLogRadioButton, Form.UnionRadioButton, "Not Set", Form.MidRadioButton)
        ' The union ranks both clubs together: 3001 takes 5, member 1 gets 4 + 3 + 1 = 8, and
        ' member 2 gets 2.
        Assert.Equal({"1 8", "3 5", "2 2"}, Rows(Report, "SchemeLog", "MemNo", "R1"))
        ' Its overall log with juniors included: each column takes only its distance's races.
        VelriRel.Settings1.Default.IncludeJuniors = True
        Report = Print(Form.MembersLogRadioButton, Form.UnionRadioButton, "Not Set", Form.OverallRadioButton)
        ' The setting is turned off again at once, so later prints and tests see it off.
        VelriRel.Settings1.Default.IncludeJuniors = False
        ' Each row reads as member, short, middle, long; for example, member 2 has 5 short, 2
        ' middle and 4 long.
        Assert.Equal({"2 5 2 4", "1 0 8 5", "3 0 5 0"}, CType(Report.DataSource, DataSet).Tables("GetOverallLog").Rows.Cast(Of DataRow).Select(Function(r) r("MemNo").ToString & " " & r("Kort").ToString & " " & r("Middle").ToString & " " & r("Lank").ToString).ToArray())
        Form.Close()
    End Sub
End Class
