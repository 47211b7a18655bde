''' <summary>
''' Drives the program's forms directly: the coordinate converter in both directions, the 800x600
''' and 1920x1080 result displays paging through race rows, and the club limits grid keeping its
''' values after the form is reopened. Each database test starts with NewDatabase and fills tables
''' through Exec before it creates a form. The display tests set the shared Module1 display fields
''' before they build a form and fill its RaceResults table. Buttons are pressed with PerformClick.
''' The display's private timer handler is called through reflection, so every step of the display
''' is under the test's control.
''' </summary>
<Collection("UI")>
Public Class ScreensTests

    <Fact>
    Public Sub TheConverterWorksBothWays()
        Dim Form As New VelriRel.CoordinateConverter
        Form.Show()
        ' 33°55'12" is 33 + 55/60 + 12/3600 = 33 + 0.91667 + 0.00333, which gives 33.92, and the S
        ' hemisphere makes it negative, so the expected text is "-33.92".
        Form.DegreesTextBox.Text = "33"
        Form.MinutesTextBox.Text = "55"
        Form.SecondsTextBox.Text = "12"
        Form.HemisphereComboBox.SelectedItem = "S"
        Form.ToDecimalButton.PerformClick()
        Assert.Equal("-33.92", Form.DecimalTextBox.Text)

        Form.LongitudeRadioButton.Checked = True
        ' Worked the other way: 0.4241 × 60 = 25.446 gives 25 minutes, and 0.446 × 60 = 26.76
        ' gives the seconds. With Longitude checked, the negative sign becomes W.
        Form.DecimalTextBox.Text = "-18.4241"
        Form.ToDegreesButton.PerformClick()
        Assert.Equal({"18", "25", "26.76", "W"}, {Form.DegreesTextBox.Text, Form.MinutesTextBox.Text, Form.SecondsTextBox.Text, Form.HemisphereComboBox.Text})
        Form.Close()
    End Sub

    <Fact>
    Public Sub The800x600DisplayPagesThroughTwentyRowsAtATime()
        NewDatabase()
        ' Velocity falls from 1499 to 1455 as i rises, so the expected pages put LOFT 1 at
        ' position 1 and LOFT 41 first on the last page.
        For i As Integer = 1 To 45
            Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Club, [Union], Velocity) VALUES ('BEAUFORT', @p0, @p1, @p0, 'ZA', '2024', 'ACE', 'UNION', @p2)",
                 CStr(i), "LOFT " & i, 1500 - i)
        Next
        VelriRel.Module1.DisplayType = "Union"
        VelriRel.Module1.DisplayOrg = "UNION"
        Dim Form As New VelriRel.DisplayExt_800x600
        Form.RaceResultsTableAdapter.Fill(Form.DataSet1.RaceResults)
        Form.RaceToDisplay = "BEAUFORT"

        Dim Pages As New List(Of String)
        ' Each SelectResults call moves on one page of up to 20 rows, so 45 rows give pages of 20,
        ' 20 and 5.
        For Page As Integer = 1 To 3
            Form.SelectResults()
            Dim Rows = Form.DataSet1.RaceResultsForDisplay
            Pages.Add(Rows.Count & ":" & Rows.First().Position & "-" & Rows.Last().Position & ":" & Rows.First().LoftName)
        Next
        Assert.Equal({"20:1-20:LOFT 1", "20:21-40:LOFT 21", "5:41-45:LOFT 41"}, Pages)
        Form.Dispose()
    End Sub

    <Fact>
    Public Sub DisplayShowsTheOtherRaceAfterARacesLastPage()
        NewDatabase()
        ' All twenty KIMBERLEY 1 rows are club ALPHA, the club the display is set to. The single
        ' DE AAR 2 row is club BETA, and the expected count for that race is 0.
        For i As Integer = 1 To 20
            Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Club, [Union], Velocity) VALUES ('KIMBERLEY 1', @p0, 'LOFT', @p0, 'ZA', '24', 'ALPHA', 'UNION', @p1)", CStr(i), 1500 - i)
        Next
        Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Club, [Union], Velocity) VALUES ('DE AAR 2', '1', 'LOFT', '1', 'ZA', '24', 'BETA', 'UNION', 1400)")
        VelriRel.Module1.DisplayType = "Club"
        VelriRel.Module1.DisplayOrg = "ALPHA"
        VelriRel.Module1.DisplayRace = "KIMBERLEY 1"
        VelriRel.Module1.DisplayRace2 = "DE AAR 2"
        VelriRel.Settings1.Default.DisplayMax = 45
        Dim Form As New VelriRel.DisplayExt_1920x1080
        Form.RaceResultsTableAdapter.Fill(Form.DataSet1.RaceResults)
        Form.RaceNoToDisplay = 1
        ' Timer1_Tick is non-public, so it is found by reflection. Each Invoke below is one tick,
        ' and no real timer has to run.
        Dim Tick = GetType(VelriRel.DisplayExt_1920x1080).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim Shown As New List(Of String)
        For i As Integer = 1 To 5
            Tick.Invoke(Form, {Nothing, EventArgs.Empty})
            Dim Rows = Form.DataSet1.RaceResultsForDisplay
            ' No race's rows stand under the other race's name.
            Assert.All(Rows, Sub(Row) Assert.Equal(Form.Label1.Text, Row.RaceName))
            Shown.Add(Form.Label1.Text & " " & Rows.Count)
        Next
        ' The third tick finds race 1's pages ended and keeps its last rows.
        Assert.Equal({"KIMBERLEY 1 15", "KIMBERLEY 1 5", "KIMBERLEY 1 5", "DE AAR 2 0", "KIMBERLEY 1 15"}, Shown)
        Form.Dispose()
    End Sub

    <Fact>
    Public Sub ClubLimitsAreSaved()
        NewDatabase()
        Exec("INSERT INTO Clubs (ClubName) VALUES ('ACE'), ('BEE')")
        Dim Form As New VelriRel.ClubLimitations
        Form.Show()
        ' Cells(1) is the limit column. Rows 0 and 1 hold ACE and BEE in the order they were
        ' inserted.
        Form.ClubLimitsDataGridView.Rows(0).Cells(1).Value = 12
        Form.ClubLimitsDataGridView.Rows(1).Cells(1).Value = 30
        Form.SaveButton.PerformClick()
        Form.Close()

        ' A new form instance loads from the database, so the limits it shows prove that
        ' SaveButton stored them.
        Form = New VelriRel.ClubLimitations
        Form.Show()
        Dim Limits = From r As DataGridViewRow In Form.ClubLimitsDataGridView.Rows Select r.Cells(0).Value & "=" & r.Cells(1).Value
        Assert.Equal({"ACE=12", "BEE=30"}, Limits.ToArray())
        Form.Close()
    End Sub
End Class
