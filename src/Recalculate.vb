''' <summary>
''' Tools › Recalculate RaceResults: for the chosen race, recomputes each result's distance from the
''' member's current co-ordinates and the race point, and its velocity from the result's own clock
''' times, then saves them.
''' </summary>
Public Class Recalculate

    ''' <summary>
    ''' Fills all four tables here, because the click handler looks up races, points, members and
    ''' results only in DataSet1.
    ''' </summary>
    Private Sub Recalculate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        Me.RacePointsTableAdapter.Fill(Me.DataSet1.RacePoints)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub RecalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecalculateButton.Click
        Dim Race = DataSet1.RaceProgram.FirstOrDefault(Function(r) r.RaceName = RaceNameComboBox.Text)
        ' An unknown race name and a race whose RacePoint matches no point both end at the same
        ' message.
        Dim Point = If(Race Is Nothing, Nothing, DataSet1.RacePoints.FirstOrDefault(Function(p) p.RacePointName = Race.RacePoint))
        If Point Is Nothing Then
            MsgBox("Please select a Race with a Race Point !")
            Exit Sub
        End If
        Dim Count As Integer = 0
        Try
            ' Results whose member number matches no member are skipped, keeping their old
            ' distance and velocity and not counting.
            For Each Result In DataSet1.RaceResults.Where(Function(r) r.RaceName = Race.RaceName)
                Dim Member = DataSet1.Members.FirstOrDefault(Function(m) m.MemberNo = Result.MemberNo)
                If Member Is Nothing Then Continue For
                Result.Distance = RaceDistance(Member.Latitude, Member.Longitude, Point.Latitude, Point.Longitude)
                ' Velocity reads the distance stored on the line above, so these two lines must
                ' stay in this order.
                Result.Velocity = RaceVelocity(Result.Distance, Result.ReleaseDT, Result.ClockStartDT, Result.ClockStopDT, Result.BirdClockDT, Result.Variation, Result.DarkHours)
                Count = Count + 1
            Next
            ' Saves once after the loop; if the loop throws, this is skipped and the edits made so
            ' far stay unsaved in DataSet1.
            RaceResultsTableAdapter.Update(DataSet1.RaceResults)
            MsgBox("Done, " & Count & " results of " & Race.RaceName & " have been recalculated.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
