Imports CrystalDecisions.CrystalReports.Engine

<Collection("UI")>
Public Class ResultsFilesTests

    Private Sub AddResult(ByVal Race As String, ByVal No As String, ByVal Loft As String, ByVal Ring As String, ByVal Club As String, ByVal Velocity As Decimal)
        Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Club, Velocity, Distance, Variation, ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDT, DarkHours) " &
             "VALUES (@p0, @p1, @p2, @p3, 'SA', '2024', @p4, @p5, 250000, -30, '2024-03-15 07:00:00', '2024-03-14 18:00:00', '2024-03-15 20:00:00', '2024-03-15 10:00:00', '2024-03-15 09:45:00')",
             Race, No, Loft, Ring, Club, Velocity)
    End Sub

    ''' <summary>
    ''' Drives the import form as a user would, one file per call; the form is closed after each
    ''' import, so every call starts on a new form.
    ''' </summary>
    Private Sub Import(ByVal FileName As String)
        Dim Form As New VelriRel.ImportResults
        Form.Show()
        Form.FileTextBox.Text = FileName
        Form.ImportButton.PerformClick()
        Form.Close()
    End Sub

    <Fact>
    Public Sub ExportedResultsComeBackOnceOnImport()
        ' The folder returned here is used as the export folder.
        Dim Folder = NewDatabase()
        Exec("INSERT INTO RaceProgram (RaceName) VALUES ('KROONSTAD'), ('OTHER')")
        Exec("INSERT INTO Participants (RaceName, Club, Members, Birds) VALUES ('KROONSTAD', 'AC', 2, 20), ('KROONSTAD', 'BC', 1, 10)")
        Exec("INSERT INTO ClockDetail (RaceName, ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDate, NightHours) VALUES ('KROONSTAD', '2024-03-15 07:00:00', '2024-03-14 18:00:00', '2024-03-15 20:00:00', '2024-03-15', '2024-03-15 09:45:00')")
        AddResult("KROONSTAD", "1", "LOFT A1", "1001", "AC", 1450.5D)
        AddResult("KROONSTAD", "2", "LOFT A2", "1002", "AC", 1300D)
        AddResult("KROONSTAD", "3", "LOFT B1", "2001", "BC", 1400D)
        ' OTHER keeps its result through the delete below. Four rows in all therefore means the
        ' two imports restored KROONSTAD's three rows exactly once.
        AddResult("OTHER", "1", "LOFT A1", "1003", "AC", 1200D)

        Dim Export As New VelriRel.ExportResults
        Export.Show()
        Export.RaceNameComboBox.SelectedIndex = Export.RaceNameComboBox.FindStringExact("KROONSTAD")
        Export.FolderTextBox.Text = Folder
        Export.ExportButton.PerformClick()
        Export.Close()
        ' The export file is named after the race, followed by " Results.xml".
        Dim FileName = Path.Combine(Folder, "KROONSTAD Results.xml")
        Assert.True(File.Exists(FileName))

        ' Admin's new-season clear-out, then the file is imported twice; the second import
        ' replaces a result changed in between.
        Exec("DELETE FROM RaceResults WHERE RaceName = 'KROONSTAD'")
        Exec("DELETE FROM Participants")
        Exec("DELETE FROM ClockDetail")
        Import(FileName)
        ' Setting ring 1001 to velocity 1 between the imports checks that the second import
        ' overwrites the row rather than adding one; the top velocity must be 1450.5 again.
        Exec("UPDATE RaceResults SET Velocity = 1 WHERE RingNo = '1001'")
        Import(FileName)
        Dim Results = Query("SELECT LoftName, Club, Velocity, BirdClockDT FROM RaceResults WHERE RaceName = 'KROONSTAD' ORDER BY Velocity DESC")
        Assert.Equal({"LOFT A1 AC", "LOFT B1 BC", "LOFT A2 AC"}, Results.Rows.Cast(Of DataRow).Select(Function(r) r("LoftName") & " " & r("Club")).ToArray())
        Assert.Equal(1450.5D, CDec(Results.Rows(0)("Velocity")))
        Assert.Equal(#3/15/2024 10:00:00 AM#, CDate(Results.Rows(0)("BirdClockDT")))
        ' The count is 4 because it holds three KROONSTAD rows plus OTHER. Participants and
        ' ClockDetail are likewise restored once, not twice.
        Assert.Equal(4, Query("SELECT * FROM RaceResults").Rows.Count)
        Assert.Equal(2, Query("SELECT * FROM Participants").Rows.Count)
        Assert.Equal(1, Query("SELECT * FROM ClockDetail").Rows.Count)

        Dim NotResults = Path.Combine(Folder, "notes.xml")
        File.WriteAllText(NotResults, "<notes><note>hello</note></notes>")
        ' A well-formed XML file of another shape is refused with a message.
        Import(NotResults)
        Assert.Contains("This is not a results file !", Messages)
    End Sub

    <Fact>
    Public Sub AuditShowsOnlyBirdsClockedForTwoLofts()
        NewDatabase()
        AddResult("KROONSTAD", "1", "LOFT A1", "1001", "AC", 1450.5D)
        ' Ring 1001 is clocked from both LOFT A1 and LOFT A2, while ring 1002 is clocked twice but
        ' always from LOFT A1.
        AddResult("VILJOENSKROON", "2", "LOFT A2", "1001", "AC", 1300D)
        AddResult("KROONSTAD", "1", "LOFT A1", "1002", "AC", 1400D)
        AddResult("VILJOENSKROON", "1", "LOFT A1", "1002", "AC", 1350D)
        Dim Form As New VelriRel.BirdSearch
        Form.Show()

        Form.RingNoTextBox.Text = "1002"
        Form.SearchButton.PerformClick()
        ' The search lists each race in which ring 1002 was clocked.
        Assert.Equal(2, Form.ResultsDataGridView.Rows.Count)
        Form.RingNoTextBox.Text = "9999"
        Form.SearchButton.PerformClick()
        Assert.Contains("Ring 9999 has not been clocked in any race.", Messages)

        ' The audit lists only ring 1001, once per loft, because 1002 never left one loft.
        Form.AuditButton.PerformClick()
        Dim Report = CType(VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.ReportSource, ReportDocument)
        Assert.Same(VelriRel.Module1.BirdsFlownInMultipleLoftsRprt, Report)
        Dim Shown = CType(Report.DataSource, DataSet).Tables("TempRaceResults").Rows.Cast(Of DataRow)
        Assert.Equal({"1001 LOFT A1", "1001 LOFT A2"}, Shown.Select(Function(r) r("RingNo") & " " & r("LoftName")).ToArray())
        Form.Close()
    End Sub

    <Fact>
    Public Sub RecalculateFollowsAMovedLoft()
        NewDatabase()
        Exec("INSERT INTO RacePoints (RacePointName, Latitude, Longitude) VALUES ('KROONSTAD POINT', -27.65, 27.23)")
        Exec("INSERT INTO RaceProgram (RaceName, RacePoint) VALUES ('KROONSTAD', 'KROONSTAD POINT')")
        Exec("INSERT INTO Members (MemberNo, LoftName, Latitude, Longitude) VALUES ('1', 'LOFT A1', -26.2, 28.05)")
        AddResult("KROONSTAD", "1", "LOFT A1", "1001", "AC", 1450.5D)
        ' The loft moves after its result was saved, so the stored 250000 no longer fits. The
        ' recalculation must use the new coordinates.
        Exec("UPDATE Members SET Latitude = -26.3, Longitude = 28.1")

        Dim Form As New VelriRel.Recalculate
        Form.Show()
        Form.RaceNameComboBox.SelectedIndex = Form.RaceNameComboBox.FindStringExact("KROONSTAD")
        Form.RecalculateButton.PerformClick()
        Form.Close()

        Dim Distance = VelriRel.Module1.RaceDistance(-26.3D, 28.1D, -27.65D, 27.23D)
        Dim Saved = Query("SELECT Distance, Velocity FROM RaceResults").Rows(0)
        Assert.Equal(Distance, CInt(Saved("Distance")))
        ' Velocity is recomputed from the new distance, using the row's own release, clock and
        ' dark-hour times and its Variation of -30.
        Assert.Equal(VelriRel.Module1.RaceVelocity(Distance, #3/15/2024 7:00:00 AM#, #3/14/2024 6:00:00 PM#, #3/15/2024 8:00:00 PM#, #3/15/2024 10:00:00 AM#, -30, #3/15/2024 9:45:00 AM#), CDec(Saved("Velocity")))
        Assert.NotEqual(250000, Distance)
    End Sub
End Class
