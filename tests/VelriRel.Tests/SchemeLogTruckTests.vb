Imports CrystalDecisions.CrystalReports.Engine

<Collection("UI")>
Public Class SchemeLogTruckTests

    ''' <summary>
    ''' Clubs AC and BC; the races KROONSTAD and WELKOM, and the truck race TRUCK 1 made of the races
    ''' TRUCK A and TRUCK B; a scheme for AC (three places, all bird).
    ''' </summary>
    Private Sub Seed()
        NewDatabase()
        Exec("INSERT INTO Clubs (ClubName, [Union], Fed, Combine1, Combine2, ClubFullName) VALUES ('AC', 'NU', 'NORTH', '', '', 'ALPHA CLUB'), ('BC', 'NU', 'SOUTH', '', '', 'BETA CLUB')")
        Exec("INSERT INTO Members (MemberNo, LoftName) VALUES ('1', 'LOFT A1'), ('2', 'LOFT A2'), ('3', 'LOFT B1')")
        Exec("INSERT INTO RaceProgram (RaceName, Category, RaceType, RaceNo) VALUES ('KROONSTAD', 'SHORT DISTANCE', 'OPEN', 1), ('WELKOM', 'MIDDLE DISTANCE', 'OPEN', 2)")
        Exec("INSERT INTO TruckRaceProgram (RaceName, Category, RaceNo, Race1, Race2) VALUES ('TRUCK 1', 'MIDDLE DISTANCE', 1, 'TRUCK A', 'TRUCK B')")
        ' MaxPoints 3 means that under AllBird the first bird scores 3 and the second 2.
        Exec("INSERT INTO Schemes (Organisation, MaxPoints, FirstBirdCounts, AllBird, SingleBird) VALUES ('AC', 3, 0, 1, 0)")
        ' The Birds counts 20 and 12 are the numbers the certificates show after the slash.
        Exec("INSERT INTO Participants (RaceName, Club, Members, Birds) VALUES ('KROONSTAD', 'AC', 2, 20), ('KROONSTAD', 'BC', 1, 10), ('WELKOM', 'AC', 2, 12)")
        AddResult("KROONSTAD", "1", "1001", "AC", 1450D)
        AddResult("KROONSTAD", "3", "3001", "BC", 1440D)
        AddResult("KROONSTAD", "2", "2001", "AC", 1300D)
        AddResult("KROONSTAD", "1", "1002", "AC", 1280D)
        AddResult("WELKOM", "1", "1001", "AC", 1100D)
        AddResult("WELKOM", "2", "2001", "AC", 1500D)
        AddResult("TRUCK A", "1", "1001", "AC", 1200D)
        AddResult("TRUCK B", "3", "3001", "BC", 1250D)
        ' The results of the truck races do not appear on the certificates below, which list only
        ' KROONSTAD and WELKOM.
        AddResult("TRUCK B", "2", "2001", "AC", 1100D)
    End Sub

    ''' <summary>
    ''' Every row gets the loft name "LOFT", so the loft names shown in the truck log come from
    ''' Members.
    ''' </summary>
    Private Sub AddResult(ByVal Race As String, ByVal No As String, ByVal Ring As String, ByVal Club As String, ByVal Velocity As Decimal)
        Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Club, [Union], Fed, Combine1, Combine2, League, Velocity) " &
             "VALUES (@p0, @p1, 'LOFT', @p2, 'SA', '2024', @p3, 'NU', '', '', '', '', @p4)", Race, No, Ring, Club, Velocity)
    End Sub

    ''' <summary>The Points Log as the Menu opens it, with the club AC chosen.</summary>
    Private Function Open() As VelriRel.SchemeLog
        Dim Form As New VelriRel.SchemeLog
        Form.Show()
        Form.ClubRadioButton.Checked = True
        Form.OrganisationComboBox.SelectedItem = "AC"
        ' The source is cleared so that each test reads only what its own click put in the viewer.
        VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource = Nothing
        Return Form
    End Function

    Private Function Report() As ReportDocument
        Return CType(VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource, ReportDocument)
    End Function

    <Fact>
    Public Sub CertificatesGoUpToThePositionPerRaceOrPerBird()
        Seed()
        Dim Form = Open()
        ' Certificates go up to position 2 within AC. In KROONSTAD, 1001 (1450) and 2001 (1300)
        ' take 1 and 2, 1002 (1280) is third, and BC's 3001 does not count.
        Form.NumericUpDown1.Value = 2
        Form.PrintCertificatesButton.PerformClick()
        Assert.Same(VelriRel.Module1.WedvlugPrestasiesRprt, Report())
        Assert.Equal("'AC'", Report.DataDefinition.FormulaFields("OrgName").Text)
        Dim Shown = Function() CType(Report.DataSource, DataSet).Tables("TempRaceResults").Rows.Cast(Of DataRow).Select(Function(r) r("RaceName").ToString & " " & r("RingNo").ToString & " " & r("Position").ToString & "/" & r("Birds").ToString).ToArray()
        Assert.Equal({"KROONSTAD 1001 1/20", "KROONSTAD 2001 2/20", "WELKOM 2001 1/12", "WELKOM 1001 2/12"}, Shown())

        ' Per bird groups the same rows by ring: 1001's two rows first, then 2001's two.
        Form.PerBirdRadioButton.Checked = True
        Form.PrintCertificatesButton.PerformClick()
        Assert.Equal({"KROONSTAD 1001 1/20", "WELKOM 1001 2/12", "KROONSTAD 2001 2/20", "WELKOM 2001 1/12"}, Shown())
        Form.Close()
    End Sub

    <Fact>
    Public Sub TruckLogScoresTheClubsBirdsOfBothRaces()
        Seed()
        ' A junior's bird, fastest of all, scores nothing while juniors are left out.
        VelriRel.Settings1.Default.IncludeJuniors = False
        ' This bird, with League JUNIORS at 1300, is the fastest in TRUCK A, yet it gets no points
        ' while IncludeJuniors is off.
        Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Club, League, Velocity) VALUES ('TRUCK A', '4', 'LOFT J', '4001', 'SA', '2024', 'AC', 'JUNIORS', 1300)")
        Dim Form = Open()
        Form.RadioButton2.Checked = True
        Form.MidRadioButton.Checked = True
        Form.PrintLogButton.PerformClick()
        Assert.Same(VelriRel.Module1.PortraitSchemesRprt, Report())
        Assert.Equal("'TRUCK - MIDDLE DISTANCE LOG'", Report.DataDefinition.FormulaFields("SchemeName").Text)
        Assert.Equal("'TRUCK '", Report.DataDefinition.FormulaFields("Race1").Text)
        ' DataSource is the typed DataSet1 here, so its rows are read through their typed columns.
        Dim Log = CType(Report.DataSource, VelriRel.DataSet1).SchemeLog
        ' Among AC's birds of both races, 1001 at 1200 gets 3 and 2001 at 1100 gets 2. BC's 3001
        ' at 1250 and the junior are left out.
        Assert.Equal({"LOFT A1 3", "LOFT A2 2"}, Log.Select(Function(r) r.MemName & " " & r.R1.ToString).ToArray())
        Form.Close()
    End Sub

End Class
