Imports System.Reflection

''' <summary>
''' UI and formula tests of race evaluation: entering a clocked bird, removing one, and the distance
''' and velocity functions.
''' </summary>
<Collection("UI")>
Public Class RaceEvaluationTests

    ''' <summary>
    ''' The release time used for every race in this class: 07:00.
    ''' </summary>
    Private ReadOnly Liberated As Date = #5/4/2024 7:00:00 AM#

    ''' <summary>Raises a control's event as the user's action would (e.g. "KeyUp", "CellClick").</summary>
    Private Sub Raise(ByVal Target As Control, ByVal EventName As String, ByVal e As EventArgs)
        ' Unlike the other classes' Raise, this one takes the event arguments, since KeyUp and
        ' CellClick need their own.
        Target.GetType().GetMethod("On" & EventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {e})
    End Sub

    ''' <summary>A race 'RACE1' from 'POINT1' (-26, 28) with one clock detail on the day of liberation.</summary>
    Private Function OpenRace() As VelriRel.RaceEvaluation
        Exec("UPDATE UnionInfo SET UnionAbrev = 'SAU'")
        Exec("INSERT INTO RacePoints VALUES ('POINT1', -26, 28)")
        Exec("INSERT INTO RaceProgram (RaceName, RacePoint) VALUES ('RACE1', 'POINT1')")
        ' The clock detail holds release 07:00, clock start 06:00, clock stop 18:00, the release
        ' date, and 10 dark hours.
        Exec("INSERT INTO ClockDetail VALUES ('RACE1', @p0, @p1, @p2, @p3, @p4)", Liberated, Liberated.AddHours(-1), Liberated.AddHours(11), Liberated.Date, #10:00:00 AM#)
        ' Pool codes for the check boxes: ClubR1 and ClubR5 give "R1 R5", and FedR2 gives "R2".
        VelriRel.Pools1 = "R1" : VelriRel.Pools2 = "R2" : VelriRel.Pools3 = "R5" : VelriRel.Pools4 = "R10" : VelriRel.Pools5 = "R20"
        Dim Form As New VelriRel.RaceEvaluation
        Form.Show()
        ' RACE1 is the only race, so index 0 selects it.
        Form.RaceNameComboBox.SelectedIndex = 0
        Return Form
    End Function

    ''' <summary>
    ''' Velocity is in metres per minute. For example, 239500 m over 14370 s, which is 239.5 min,
    ''' gives 1000. The next-day case gives 840000 m over 840 min.
    ''' </summary>
    <Fact>
    Public Sub DistanceAndVelocity()
        ' One degree of latitude on the earth's surface (radius 6371 km).
        Assert.Equal(111195, VelriRel.RaceDistance(-25D, 28D, -26D, 28D))
        Dim Day2 As Date = Liberated.AddDays(1)
        ' Same day: 100 km in 100 minutes.
        Assert.Equal(1000D, VelriRel.RaceVelocity(100000, Liberated, Liberated.AddHours(-1), Liberated.AddHours(9), Liberated.AddMinutes(100), 0, #10:00:00 AM#))
        ' A clock gaining 60 s from 06:00 to 16:00 is 30 s fast at 11:00: 14370 s flown.
        Assert.Equal(1000D, VelriRel.RaceVelocity(239500, Liberated, Liberated.AddHours(-1), Liberated.AddHours(9), Liberated.AddHours(4), 60, #10:00:00 AM#))
        ' The same clock losing 60 s is 30 s slow: 14430 s flown.
        Assert.Equal(1000D, VelriRel.RaceVelocity(240500, Liberated, Liberated.AddHours(-1), Liberated.AddHours(9), Liberated.AddHours(4), -60, #10:00:00 AM#))
        ' Clocked at 07:00 the next day: 24 hours less 10 dark hours.
        Assert.Equal(1000D, VelriRel.RaceVelocity(840000, Liberated, Liberated.AddHours(-1), Day2.AddHours(11), Day2, 0, #10:00:00 AM#))
    End Sub

    <Fact>
    Public Sub AddToRaceSavesTheBird()
        NewDatabase()
        Exec("INSERT INTO Clubs (ClubName, Fed, Combine1, Combine2) VALUES ('ACE', 'NORTH', 'CENTRAL', '')")
        Exec("INSERT INTO Members (MemberNo, LoftName, ClubAbrev, League, Latitude, Longitude) VALUES ('101', 'SMITH LOFT', 'ACE', 'Full Team', -25, 28)")
        Dim Form = OpenRace()
        ' Clicking the clock detail row opens the entry panel.
        Raise(Form.ClockDetailDataGridView, "CellClick", New DataGridViewCellEventArgs(0, 0))
        Assert.True(Form.Panel6.Visible)
        Form.MemberNoTextBox.Text = "101"
        ' Enter in the member number box loads the member. The distance from (-25, 28) to the race
        ' point at (-26, 28) is one degree of latitude.
        Raise(Form.MemberNoTextBox, "KeyUp", New KeyEventArgs(Keys.Enter))
        Assert.Equal("SMITH LOFT", Form.LoftNameTextBox.Text)
        Assert.Equal("111195", Form.DistanceTextBox.Text)
        Form.RingNoTextBox.Text = "1234"
        Form.LettersTextBox.Text = "SA"
        Form.YearTextBox.Text = "24"
        Form.ColourTextBox.Text = "BC"
        Form.SexTextBox.Text = "C"
        Form.ClockHoursTxt.Text = "08"
        Form.ClockMinutesTxt.Text = "51"
        Form.ClockSecondsTxt.Text = "12"
        ' A key-up in the seconds box computes the velocity. 07:00:00 to 08:51:12 is 6672 s.
        Raise(Form.ClockSecondsTxt, "KeyUp", New KeyEventArgs(Keys.D2))
        ' 111195 m in 111.2 minutes.
        Assert.Equal("999.955", Form.VelocityTextBox.Text)
        Form.ClubR1CheckBox.Checked = True
        Form.ClubR5CheckBox.Checked = True
        Form.FedR2CheckBox.Checked = True
        Form.Special1CheckBox.Checked = True
        Form.AddToRaceButton.PerformClick()

        Dim Saved = Query("SELECT * FROM RaceResults")
        Assert.Equal(1, Saved.Rows.Count)
        Dim Row = Saved.Rows(0)
        Assert.Equal({"RACE1", "101", "SMITH LOFT", "1234", "SA", "24", "BC", "C"}, {Row("RaceName"), Row("MemberNo"), Row("LoftName"), Row("RingNo"), Row("Letters"), Row("Year"), Row("Colour"), Row("Sex")})
        ' Union comes from UnionInfo's abbreviation, and Fed and the combines from the member's
        ' club.
        Assert.Equal({"ACE", "SAU", "NORTH", "CENTRAL", "", "Full Team"}, {Row("Club"), Row("Union"), Row("Fed"), Row("Combine1"), Row("Combine2"), Row("League")})
        Assert.Equal({"R1 R5", "R2", ""}, {Row("ClubPools"), Row("FedPools"), Row("UnionPools")})
        Assert.Equal({True, False, False, False, False}, {CBool(Row("Special1")), CBool(Row("Special2")), CBool(Row("Special3")), CBool(Row("Special4")), CBool(Row("ClubSpecial"))})
        Assert.Equal(111195, CInt(Row("Distance")))
        Assert.Equal(999.955D, CDec(Row("Velocity")))
        Assert.Equal(Liberated, CDate(Row("ReleaseDT")))
        Assert.Equal(Liberated.AddHours(-1), CDate(Row("ClockStartDT")))
        Assert.Equal(Liberated.AddHours(11), CDate(Row("ClockStopDT")))
        ' BirdClockDT is the clock date plus the typed time.
        Assert.Equal(Liberated.Date.Add(New TimeSpan(8, 51, 12)), CDate(Row("BirdClockDT")))
        Assert.Equal(#10:00:00 AM#.TimeOfDay, CDate(Row("DarkHours")).TimeOfDay)
        Assert.Equal(1, Form.DataGridView1.Rows.Count)
        ' After the add the entry fields are cleared for the next bird.
        Assert.Equal("", Form.MemberNoTextBox.Text)
        Assert.False(Form.ClubR1CheckBox.Checked)
        Form.Close()
    End Sub

    <Fact>
    Public Sub RemoveSelectedBird()
        NewDatabase()
        ' Member 101's bird is the faster one, at 1200 against 1100. The 30 values fill
        ' RaceResults by column position.
        For Each Bird In {New Object() {"101", "1111", 1200D}, New Object() {"102", "2222", 1100D}}
            Exec("INSERT INTO RaceResults VALUES ('RACE1', @p0, 'LOFT ' || @p0, @p1, 'SA', '24', '', '', 'ACE', 'SAU', '', '', '', '', @p2, 100000, 0, @p3, @p3, @p3, @p3, @p3, '', '', '', 0, 0, 0, 0, 0)", Bird(0), Bird(1), Bird(2), Liberated)
        Next
        Dim Form = OpenRace()
        Assert.Equal(2, Form.DataGridView1.Rows.Count)
        ' The grid lists the fastest first: the second row is member 102's bird.
        Form.DataGridView1.CurrentCell = Form.DataGridView1.Rows(1).Cells(0)
        Answer = MsgBoxResult.Yes
        ' With Yes, only the selected row must go, from both the table and the grid.
        Form.DeleteBirdButton.PerformClick()
        Dim Left = Query("SELECT MemberNo FROM RaceResults")
        Assert.Equal(1, Left.Rows.Count)
        Assert.Equal("101", Left.Rows(0)(0))
        Assert.Equal(1, Form.DataGridView1.Rows.Count)
        Form.Close()
    End Sub
End Class
