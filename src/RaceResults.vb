Imports System.Math
Partial Public Class RaceResults
    Inherits System.Windows.Forms.Form

    Private Sub RaceResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All tables are filled before any handler runs, because the organisation lists are read
        ' from the dataset rather than queried on demand.
        MembersTableAdapter.Fill(Me.DataSet1.Members)
        ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        CombinesTableAdapter.Fill(Me.DataSet1.Combines)
        FederationsTableAdapter.Fill(Me.DataSet1.Federations)
        ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        ' Sorted once filled: under Mono an earlier sort unbinds the form's bound boxes.
        Me.RaceProgramBindingSource.Sort = "RaceNo"
        TruckRaceProgramTableAdapter.Fill(Me.DataSet1.TruckRaceProgram)
        ' The form is borderless and pinned to the top-left corner of the screen.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        Dim UnionInfoRow = From UnionInfoRows In Me.DataSet1.UnionInfo
        ' The options start hidden and Button2 disabled; the radio-button handlers reveal what
        ' each choice needs.
        Me.Label7.Visible = False
        Me.SpNameTextBox.Visible = False
        Me.NoBoardLoftsCheckBox.Visible = False
        Me.Button2.Enabled = False
        Me.TextBox3.Visible = False
        Me.GroupBox1.Visible = False
        Me.GroupBox6.Visible = False
        Me.GroupBox4.Visible = False
        Me.GroupBox2.Visible = False
        Me.GroupBox5.Visible = False
        Me.GroupBox3.Visible = False
        Me.GroupBox7.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub UnionRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnionRadioButton.CheckedChanged

        If UnionRadioButton.Checked = True Then
            Me.NoBoardLoftsCheckBox.Visible = True
            Me.CheckListCheckBox.Visible = False

            Dim UR = From UnionInfoRows In Me.DataSet1.UnionInfo
            Dim r As DataSet1.UnionInfoRow
            ' The list is cleared first so switching between organisation types never mixes union,
            ' club and combine names.
            Me.OrganisationComboBox.Items.Clear()
            For Each r In UR

                Me.OrganisationComboBox.Items.Add(r.UnionName)
                ' Text is set on every pass, so the box ends up showing the last union row's name.
                ' If UnionInfo has no rows, the list stays empty and the previous text is kept.
                Me.OrganisationComboBox.Text = r.UnionName
            Next
            ' Every organisation choice hides the name label and empties and hides SpNameTextBox,
            ' so a name typed earlier is not reused.
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
        End If
        ' This is a separate If rather than an Else because CheckedChanged fires both when Union
        ' gains its check and when it loses it. On losing it, the places count and the board-lofts
        ' option are reset so they don't carry over to another organisation type.
        If UnionRadioButton.Checked = False Then
            Me.PlacesToPrintTextBox.Clear()
            Me.NoBoardLoftsCheckBox.Checked = False
            Me.NoBoardLoftsCheckBox.Visible = False
            Me.GroupBox3.Visible = False
        End If


    End Sub

    Private Sub ClubRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubRadioButton.CheckedChanged
        If ClubRadioButton.Checked = True Then
            Dim sr = From us In Me.DataSet1.Clubs
            Dim r As DataSet1.ClubsRow
            Me.OrganisationComboBox.Items.Clear()
            For Each r In sr
                Me.OrganisationComboBox.Items.Add(r.ClubName)
            Next
            Me.CheckListCheckBox.Visible = True
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
            ' This overrides the True set a few lines above. The check list is offered only when
            ' RadioButton2 is not checked.
            If Me.RadioButton2.Checked = True Then
                Me.CheckListCheckBox.Visible = False

            Else
                Me.CheckListCheckBox.Visible = True
            End If
        End If

    End Sub

    Private Sub CombineRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CombineRadioButton.CheckedChanged
        If CombineRadioButton.Checked = True Then
            Dim sr = From uc In Me.DataSet1.Combines
            Dim r As DataSet1.CombinesRow
            Me.OrganisationComboBox.Items.Clear()
            For Each r In sr
                Me.OrganisationComboBox.Items.Add(r.CombineName)
            Next
            ' Unlike the club and union handlers, this one leaves CheckListCheckBox as the
            ' previous choice set it.
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
        End If

    End Sub

    Private Sub LeagueRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeagueRadioButton.CheckedChanged
        If LeagueRadioButton.Checked = True Then
            ' The list is cleared before the seven fixed schemes are added, so checking League
            ' again doesn't duplicate them.
            Me.SchemeComboBox.Items.Clear()

            Me.SchemeComboBox.Items.Add("Full Team")
            Me.SchemeComboBox.Items.Add("Half Team")
            Me.SchemeComboBox.Items.Add("5 Bird Sc")
            Me.SchemeComboBox.Items.Add("10 Bird Sc")
            Me.SchemeComboBox.Items.Add("15 Bird Sc")
            Me.SchemeComboBox.Items.Add("20 Bird Sc")
            Me.SchemeComboBox.Items.Add("JUNIORS")
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
        End If
    End Sub

    ' The club whose lofts lead the no-board sheet (RaceResults.PrintReport.vb). Nothing sets it, so every
    ' loft is listed under the "LOFTS NOT MAKING THE BOARD" heading.
    Private TempClub As String

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        ' "Get Normal Race Results" shows the race list and "Get Truck Race Results" the truck
        ' race list; both need the organisation, scheme and print options.
        Me.GroupBox1.Visible = RadioButton1.Checked
        Me.GroupBox6.Visible = RadioButton2.Checked
        Me.GroupBox4.Visible = True
        Me.GroupBox2.Visible = True
        Me.GroupBox7.Visible = True
        Me.GroupBox5.Visible = True
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Without schemes no scheme is left to head the report.
        If RadioButton3.Checked = True Then
            Me.SchemeComboBox.Items.Clear()
        End If
    End Sub

    Private Sub FedRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedRadioButton.CheckedChanged
        If FedRadioButton.Checked = True Then
            Me.OrganisationComboBox.Items.Clear()
            For Each r As DataSet1.FederationsRow In Me.DataSet1.Federations
                Me.OrganisationComboBox.Items.Add(r.FedName)
            Next
            ' The division, like the union, has a no-board report; the checklist is the club's.
            Me.NoBoardLoftsCheckBox.Visible = True
            Me.CheckListCheckBox.Visible = False
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
        Else
            Me.NoBoardLoftsCheckBox.Checked = False
            Me.NoBoardLoftsCheckBox.Visible = False
        End If
    End Sub

    Private Sub Sp1RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sp1RadioButton.CheckedChanged, Sp2RadioButton.CheckedChanged, Sp3RadioButton.CheckedChanged, ClubSpRadioButton.CheckedChanged
        ' A special section's report is headed by its name, asked for while the box is shown. The
        ' organisation list keeps the names of the category chosen before.
        If CType(sender, RadioButton).Checked = True Then
            Me.Label7.Visible = True
            Me.SpNameTextBox.Visible = True
        End If
    End Sub

    Private Sub NoBoardLoftsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBoardLoftsCheckBox.CheckedChanged
        NoBoardLofts = NoBoardLoftsCheckBox.Checked
    End Sub

    ''' <summary>
    ''' Sets the checklist's overnight times for a race liberated on Day1: the clocks close
    ''' MinutesAfterSunset after sunset and open MinutesBeforeSunrise before the next sunrise, at
    ''' the union's dark-hours location. The dark hours of a night run from closing to opening and,
    ''' like RaceResults.DarkHours, are kept as a time of day.
    ''' </summary>
    Private Sub SetOverNightDetail(ByVal Day1 As Date)
        Day1CloseTime = SunTime(Day1, False).AddMinutes(MinutesAfterSunset)
        Day2OpenTime = SunTime(Day1.AddDays(1), True).AddMinutes(-MinutesBeforeSunrise)
        Day2CloseTime = SunTime(Day1.AddDays(1), False).AddMinutes(MinutesAfterSunset)
        Day3OpenTime = SunTime(Day1.AddDays(2), True).AddMinutes(-MinutesBeforeSunrise)
        Day2DarkHours = Date.MinValue.Add(Day2OpenTime - Day1CloseTime)
        Day3DarkHours = Date.MinValue.Add(Day3OpenTime - Day2CloseTime)
    End Sub

    ''' <summary>
    ''' Sunrise or sunset on Day at DarkHoursLocationLat/Long (decimal degrees, minus for south and
    ''' west), in local time (UTC + UTCadjustment hours), to the minute: the moment the sun's upper
    ''' edge meets the horizon, refraction included (zenith 90.833 degrees).
    ''' </summary>
    Private Function SunTime(ByVal Day As Date, ByVal Rising As Boolean) As Date
        Dim Rad As Double = PI / 180
        Dim Lat As Double = DarkHoursLocationLat
        Dim LongHours As Double = DarkHoursLocationLong / 15
        ' The day of the year at about 06:00 or 18:00 local solar time.
        Dim t As Double = Day.DayOfYear + ((If(Rising, 6, 18) - LongHours) / 24)
        ' The sun's mean anomaly and true longitude.
        Dim M As Double = 0.9856 * t - 3.289
        Dim L As Double = M + 1.916 * Sin(M * Rad) + 0.02 * Sin(2 * M * Rad) + 282.634
        L = L - 360 * Floor(L / 360)
        ' The right ascension, in the same quadrant as L, in hours.
        Dim RA As Double = Atan(0.91764 * Tan(L * Rad)) / Rad
        RA = RA - 360 * Floor(RA / 360)
        RA = (RA + Floor(L / 90) * 90 - Floor(RA / 90) * 90) / 15
        ' The declination and the local hour angle of the event.
        Dim SinDec As Double = 0.39782 * Sin(L * Rad)
        Dim CosDec As Double = Cos(Asin(SinDec))
        Dim CosH As Double = (Cos(90.833 * Rad) - SinDec * Sin(Lat * Rad)) / (CosDec * Cos(Lat * Rad))
        Dim H As Double = Acos(CosH) / Rad / 15
        If Rising Then H = 24 - H
        ' The local mean time of the event, then UTC, then the union's local time.
        Dim UT As Double = H + RA - 0.06571 * t - 6.622 - LongHours
        UT = UT - 24 * Floor(UT / 24)
        Return Day.Date.AddMinutes(Round((UT + UTCadjustment) * 60))
    End Function

End Class
