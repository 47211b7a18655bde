Imports System.Reflection

''' <summary>
''' UI tests of the admin screen. Each test makes a new database with NewDatabase, seeds rows with
''' Exec, drives the form through its controls, and checks the stored rows with Query or the Module1
''' globals. Collection("UI") puts these tests in one xUnit collection, so xUnit does not run them
''' in parallel with the other classes marked the same way.
''' </summary>
<Collection("UI")>
Public Class AdminTests

    ''' <summary>
    ''' Show runs the form's Load handler, so the form is loaded before a test sets any of its
    ''' controls.
    ''' </summary>
    Private Function OpenAdmin() As VelriRel.Admin
        Dim Form As New VelriRel.Admin
        Form.Show()
        Return Form
    End Function

    ''' <summary>Raises a control's event as the user's action would (e.g. "DropDownClosed").</summary>
    Private Sub Raise(ByVal Target As Control, ByVal EventName As String)
        ' Reflection reaches the protected On<Event> method, which raises the event just as the
        ' control would. If the name has no such method, GetMethod returns Nothing and the call
        ' fails.
        Target.GetType().GetMethod("On" & EventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    Private Sub AddResult(ByVal Race As String, ByVal Club As String, ByVal Ring As String, Optional ByVal Distance As Integer = 0, Optional ByVal Velocity As Decimal = 0, Optional ByVal BirdClockDT As DateTime = Nothing)
        Exec("INSERT INTO RaceResults (RaceName, MemberNo, LoftName, RingNo, Letters, [Year], Club, Distance, Velocity, Variation, ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDT, DarkHours) " &
             "VALUES (@p0, '1', 'A ONE', @p1, 'SA', '23', @p2, @p3, @p4, 0, @p5, @p6, @p7, @p8, @p9)",
             Race, Ring, Club, Distance, Velocity, #6/1/2024 7:00:00 AM#, #6/1/2024 6:00:00 AM#, #6/1/2024 8:00:00 PM#, BirdClockDT, #6/1/2024#)
    End Sub

    <Fact>
    Public Sub AcceptSavesTheUnionInfo()
        NewDatabase()
        Dim Form = OpenAdmin()
        Form.SecPerHourTextBox.Text = "4"
        Form.DarkHoursLatTextBox.Text = "-26.25"
        Form.MinAfterSunsetTextBox.Text = "30"
        Form.Pool1TextBox.Text = "R9"
        ' Setting Text in code does not write through a binding until validation, so each
        ' binding's WriteValue pushes the typed value into the bound row before Accept.
        For Each Box As Control In {Form.SecPerHourTextBox, Form.DarkHoursLatTextBox, Form.MinAfterSunsetTextBox, Form.Pool1TextBox}
            Box.DataBindings("Text").WriteValue()
        Next
        Form.AcceptUnionButton.PerformClick()
        ' The test checks both the saved UnionInfo row and the Module1 globals, so Accept must
        ' update both.
        Dim Saved = Query("SELECT * FROM UnionInfo").Rows(0)
        Assert.Equal(4L, CLng(Saved("SecPerHour")))
        Assert.Equal(-26.25D, CDec(Saved("DarkHoursLat")))
        Assert.Equal(30L, CLng(Saved("MinAfterSunset")))
        Assert.Equal("R9", Saved("Pool1"))
        Assert.Equal("R9", VelriRel.Module1.Pools1)
        Assert.Equal(-26.25D, VelriRel.Module1.DarkHoursLocationLat)
        Form.Close()
    End Sub

    <Fact>
    Public Sub DeleteAllEmptiesResultsAndBirdsOnlyAfterYes()
        NewDatabase()
        ' Each of the four tables gets exactly one row, so Count starts at 4.
        AddResult("RACE1", "ACE", "100")
        Exec("INSERT INTO ClockDetail VALUES ('RACE1', @p0, @p0, @p0, @p0, @p0)", #6/1/2024#)
        Exec("INSERT INTO Participants VALUES ('RACE1', 'ACE', 1, 1)")
        Exec("INSERT INTO Birds (MemberNo, RingNo, RingNoVal, Letters, [Year]) VALUES ('1', '100', 100, 'SA', '23')")
        Dim Form = OpenAdmin()
        Dim Count = Function() Query("SELECT (SELECT COUNT(*) FROM RaceResults) + (SELECT COUNT(*) FROM ClockDetail) + (SELECT COUNT(*) FROM Participants) + (SELECT COUNT(*) FROM Birds)").Rows(0)(0)
        ' With No the click must leave all four rows; after Yes all four tables must be empty.
        Answer = MsgBoxResult.No
        Form.DeleteAllResultsButton.PerformClick()
        Assert.Equal(4L, CLng(Count()))
        Answer = MsgBoxResult.Yes
        Form.DeleteAllResultsButton.PerformClick()
        Assert.Equal(0L, CLng(Count()))
        Form.Close()
    End Sub

    <Fact>
    Public Sub DisqualifyRemovesTheClubFromThatRaceOnly()
        NewDatabase()
        Exec("INSERT INTO RaceProgram (RaceName) VALUES ('RACE1'), ('RACE2')")
        AddResult("RACE1", "ACE", "100")
        AddResult("RACE1", "ACE", "101")
        AddResult("RACE1", "BEE", "102")
        AddResult("RACE2", "ACE", "100")
        Dim Form = OpenAdmin()
        Form.RaceNameComboBox.SelectedIndex = Form.RaceNameComboBox.FindStringExact("RACE1")
        ' The club list fills on DropDownClosed, and setting SelectedIndex alone does not raise
        ' that event. ACE has two RACE1 results but is listed once.
        Raise(Form.RaceNameComboBox, "DropDownClosed")
        Assert.Equal({"ACE", "BEE"}, Form.ClubNameComboBox.Items.Cast(Of String).ToArray())
        Form.ClubNameComboBox.SelectedItem = "ACE"
        Answer = MsgBoxResult.Yes
        Form.Button3.PerformClick()
        ' || is SQLite string concatenation. ACE's two RACE1 rows must go, while its RACE2 row and
        ' BEE's RACE1 row stay.
        Dim Left = Query("SELECT RaceName || ' ' || Club FROM RaceResults ORDER BY RaceName, Club").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        Assert.Equal({"RACE1 BEE", "RACE2 ACE"}, Left)
        Form.Close()
    End Sub

    <Fact>
    Public Sub TheAuditListsOnlyAChangedResult()
        NewDatabase()
        Exec("INSERT INTO RacePoints (RacePointName, Latitude, Longitude) VALUES ('NORTH', 1, 0)")
        Exec("INSERT INTO Members (MemberNo, LoftName, Latitude, Longitude) VALUES ('1', 'A ONE', 0, 0)")
        Exec("INSERT INTO RaceProgram (RaceName, RacePoint) VALUES ('CHANGED', 'NORTH'), ('UNCHANGED', 'NORTH')")
        ' Distance and velocity come from the module's own formulas, so a recomputation gives the
        ' same stored value for rings 100 in both races. Ring 101 is stored 5 higher, so it should
        ' be the only one flagged.
        Dim Distance As Integer = VelriRel.Module1.RaceDistance(0, 0, 1, 0)
        Dim Clocked As DateTime = #6/1/2024 9:30:00 AM#
        Dim Velocity As Decimal = VelriRel.Module1.RaceVelocity(Distance, #6/1/2024 7:00:00 AM#, #6/1/2024 6:00:00 AM#, #6/1/2024 8:00:00 PM#, Clocked, 0, #6/1/2024#)
        AddResult("CHANGED", "ACE", "100", Distance, Velocity, Clocked)
        AddResult("CHANGED", "ACE", "101", Distance, Velocity + 5, Clocked)
        AddResult("UNCHANGED", "ACE", "100", Distance, Velocity, Clocked)
        Dim Form = OpenAdmin()
        ' The release date and time here, 07:00 on the race day, match the ReleaseDT that
        ' AddResult stores.
        Form.ReleaseDTDateTimePicker.Value = #6/1/2024#
        Form.LibHoursTxt.Text = "07"
        Form.LibMinutesTxt.Text = "00"
        Form.LibSecondsTxt.Text = "00"
        Form.BirdClockDateDateTimePicker.Value = #6/1/2024#

        Form.ComboBox2.SelectedIndex = Form.ComboBox2.FindStringExact("CHANGED")
        Form.Button7.PerformClick()
        Assert.Single(Form.ListBox1.Items)
        Assert.Contains("101", CStr(Form.ListBox1.Items(0)))

        ' A race whose results all match must leave the list empty and show no message.
        Form.ComboBox2.SelectedIndex = Form.ComboBox2.FindStringExact("UNCHANGED")
        Form.Button7.PerformClick()
        Assert.Empty(Form.ListBox1.Items)
        Assert.Empty(Messages)
        Form.Close()
    End Sub

    <Fact>
    Public Sub SetUnionNameAcceptWritesThePickedUnion()
        NewDatabase()
        ' The server is killed in Finally, so it does not outlive a failed assertion.
        Dim Server = StartUnionServer("MyUserUnions.xml")
        Try
            VelriRel.Module1.SelectedUI = "ChangeUnion"
            VelriRel.Module1.fAdmin = New VelriRel.Admin
            Dim Form As New VelriRel.SetUnionName
            Form.Show()
            ' After Button1 the combo box must hold the two union names, in this order.
            Form.Button1.PerformClick()
            Assert.Equal({"North Union", "West Union"}, Form.ComboBox1.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray())
            Form.ComboBox1.SelectedItem = "West Union"
            Form.Button3.PerformClick()
            Dim Saved = Query("SELECT UnionName, UnionAbrev FROM UnionInfo").Rows(0)
            Assert.Equal("West Union", Saved("UnionName"))
            Assert.Equal("WU", Saved("UnionAbrev"))
            ' The expected value is the lower-cased abbreviation followed by the sum of today's
            ' day, month and year.
            Assert.Equal("wu" & (Now.Day + Now.Month + Now.Year), VelriRel.Module1.PW)
        Finally
            Server.Kill()
        End Try
    End Sub
End Class
