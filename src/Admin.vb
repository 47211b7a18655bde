''' <summary>
''' The union race secretary's screen, opened from Tools › Admin after the password: the union's
''' settings, the new-season clear-out, backup and upload of the database, disqualifying a club
''' from a race and the audit of a race's results.
''' </summary>
Public Class Admin

    ''' <summary>
    ''' The database file, in the folder Form1 points DataDirectory at.
    ''' </summary>
    Private ReadOnly DBPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VelriRel\LanraRenDB.sdf"

    Private Sub Admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.ClockDetailTableAdapter.Fill(Me.DataSet1.ClockDetail)
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.BirdsTableAdapter.Fill(Me.DataSet1.Birds)
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.RacePointsTableAdapter.Fill(Me.DataSet1.RacePoints)
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        ' Borderless and pinned to the top-left corner, as the other full-screen forms.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        ' The backup targets: every drive (mount point) the machine has.
        For Each Drive As IO.DriveInfo In IO.DriveInfo.GetDrives()
            ComboBox1.Items.Add(Drive.Name)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the Union Info group, then reloads the settings the other screens read from it.
    ''' </summary>
    Private Sub AcceptUnionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcceptUnionButton.Click
        Try
            UnionInfoBindingSource.EndEdit()
            UnionInfoTableAdapter.Update(Me.DataSet1.UnionInfo)
            LoadUnionInfo(Me.DataSet1.UnionInfo.First())
        Catch ex As Exception
            MsgBox(ex.Message)
            UnionInfoBindingSource.CancelEdit()
        End Try
    End Sub

    ''' <summary>
    ''' The name is read-only here; focus moves on to "Change Union Name", the way to change it.
    ''' </summary>
    Private Sub UnionNameTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnionNameTextBox.Enter
        Button5.Focus()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        SelectedUI = "ChangeUnion"
        Password.ShowDialog()
    End Sub

    ''' <summary>
    ''' New season: after a Yes, empties RaceResults, ClockDetail, Participants and Birds.
    ''' </summary>
    Private Sub DeleteAllResultsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllResultsButton.Click
        If MsgBox("Are you sure you want to permanently DELETE all the Race Results and Bird Data ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        Try
            For Each Table As DataTable In New DataTable() {DataSet1.RaceResults, DataSet1.ClockDetail, DataSet1.Participants, DataSet1.Birds}
                For Each Row As DataRow In Table.Select()
                    Row.Delete()
                Next
            Next
            RaceResultsTableAdapter.Update(DataSet1.RaceResults)
            ClockDetailTableAdapter.Update(DataSet1.ClockDetail)
            ParticipantsTableAdapter.Update(DataSet1.Participants)
            BirdsTableAdapter.Update(DataSet1.Birds)
            ClubNameComboBox.Items.Clear()
            MsgBox("All Race Results and Bird Data have been deleted.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A drive that is not ready (e.g. a card reader without a card) is not kept as the target.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex >= 0 AndAlso Not New IO.DriveInfo(ComboBox1.Text).IsReady Then
            MsgBox("Drive " & ComboBox1.Text & " is not ready !")
            ComboBox1.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Copies the database file to the drive chosen in ComboBox1.
    ''' </summary>
    Private Sub ExportToFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToFileButton.Click
        If ComboBox1.Text = "" Then
            MsgBox("Please select the drive to backup to !")
            Exit Sub
        End If
        Try
            IO.File.Copy(DBPath, IO.Path.Combine(ComboBox1.Text, "LanraRenDB.sdf"), True)
            MsgBox("The Database has been backed up to " & ComboBox1.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uploads the database file to the union's web server, from where Download / Restore Database
    ''' fetches it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureBox1.Visible = True
        Me.Refresh()
        Try
            Using Client As New Net.WebClient
                Client.UploadFile("http://racefiles.example/Database/LanraRenDB.sdf", "PUT", DBPath)
            End Using
            MsgBox("The Database has been uploaded.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Lists the clubs that have results in the chosen race.
    ''' </summary>
    Private Sub RaceNameComboBox_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceNameComboBox.DropDownClosed
        ClubNameComboBox.Items.Clear()
        For Each RaceClub As String In (From r In DataSet1.RaceResults Where r.RaceName = RaceNameComboBox.Text AndAlso Not r.IsClubNull Select r.Club Order By Club).Distinct()
            ClubNameComboBox.Items.Add(RaceClub)
        Next
    End Sub

    ''' <summary>
    ''' After a Yes, removes the chosen club's results from the chosen race.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ClubNameComboBox.Text = "" Then
            MsgBox("Please select the Race and the Club !")
            Exit Sub
        End If
        Dim Race As String = RaceNameComboBox.Text
        Dim Club As String = ClubNameComboBox.Text
        If MsgBox("Are you sure you want to disqualify " & Club & " from " & Race & " ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        PictureBox2.Visible = True
        Me.Refresh()
        Try
            For Each Row In (From r In DataSet1.RaceResults Where r.RaceName = Race AndAlso Not r.IsClubNull AndAlso r.Club = Club).ToList()
                Row.Delete()
            Next
            RaceResultsTableAdapter.Update(DataSet1.RaceResults)
            ClubNameComboBox.Items.Remove(Club)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        PictureBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Recomputes each result of the chosen race clocked on the clock day, from the liberation and
    ''' dark hours typed in, and lists every bird whose stored distance or velocity differs.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ListBox1.Items.Clear()
        Dim Point = DataSet1.RacePoints.FirstOrDefault(Function(p) p.RacePointName = HiddenRacePointTextBox.Text)
        If ComboBox2.Text = "" OrElse Point Is Nothing Then
            MsgBox("Please select a Race with a Race Point !")
            Exit Sub
        End If
        Dim ReleaseDT As DateTime = ReleaseDTDateTimePicker.Value.Date.Add(New TimeSpan(Val(LibHoursTxt.Text), Val(LibMinutesTxt.Text), Val(LibSecondsTxt.Text)))
        Dim DarkHours As DateTime = BirdClockDateDateTimePicker.Value.Date.Add(New TimeSpan(Val(DarkHoursTxt.Text), Val(DarkMinutesTxt.Text), Val(DarkSecondsTxt.Text)))
        Try
            For Each Result In DataSet1.RaceResults.Where(Function(r) r.RaceName = ComboBox2.Text AndAlso r.BirdClockDT.Date = BirdClockDateDateTimePicker.Value.Date)
                Dim Member = DataSet1.Members.FirstOrDefault(Function(m) m.MemberNo = Result.MemberNo)
                Dim Distance As Integer = 0
                If Member IsNot Nothing Then Distance = RaceDistance(Member.Latitude, Member.Longitude, Point.Latitude, Point.Longitude)
                Dim Velocity As Decimal = RaceVelocity(Distance, ReleaseDT, Result.ClockStartDT, Result.ClockStopDT, Result.BirdClockDT, Result.Variation, DarkHours)
                If Distance <> Result.Distance OrElse Velocity <> Math.Round(Result.Velocity, 3) Then
                    ListBox1.Items.Add(Result.LoftName & "  " & Result.RingNo & " " & Result.Letters & " " & Result.Year &
                        ":  Distance " & Result.Distance & " (should be " & Distance & "),  Velocity " & Result.Velocity & " (should be " & Velocity & ")")
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only digits and backspace reach the liberation and dark-hours boxes, as in RaceEvaluation's
    ''' clock boxes.
    ''' </summary>
    Private Sub TimeTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LibHoursTxt.KeyPress, LibMinutesTxt.KeyPress, LibSecondsTxt.KeyPress, DarkHoursTxt.KeyPress, DarkMinutesTxt.KeyPress, DarkSecondsTxt.KeyPress
        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub

    Private Sub LibHoursTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LibHoursTxt.KeyUp
        If Len(LibHoursTxt.Text) = 2 Then
            Me.LibMinutesTxt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' An empty box may be left; otherwise focus returns until it holds a two-digit hour, 00 to 23.
    ''' </summary>
    Private Sub LibHoursTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LibHoursTxt.Leave
        If LibHoursTxt.Text <> Nothing Then
            If Val(LibHoursTxt.Text) > 23 Then
                LibHoursTxt.Clear()
                LibHoursTxt.Focus()
            End If
            If Len(LibHoursTxt.Text) <> 2 Then
                LibHoursTxt.Focus()
            End If
        End If
    End Sub

    Private Sub LibMinutesTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LibMinutesTxt.KeyUp
        If Len(LibMinutesTxt.Text) = 2 Then
            Me.LibSecondsTxt.Focus()
        End If
    End Sub

    Private Sub DarkHoursTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DarkHoursTxt.KeyUp
        If Len(DarkHoursTxt.Text) = 2 Then
            Me.DarkMinutesTxt.Focus()
        End If
    End Sub

    Private Sub DarkMinutesTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DarkMinutesTxt.KeyUp
        If Len(DarkMinutesTxt.Text) = 2 Then
            Me.DarkSecondsTxt.Focus()
        End If
    End Sub
End Class
