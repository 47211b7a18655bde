Imports System.IO.Ports
Imports System.Management


Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form

    Friend WithEvents FedR10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PleaseWaitPanel As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents InputModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LoftNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdClockDTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VelocityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RingNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LettersDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FedPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnionPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Special1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special3DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special4DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ClubSpecialDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TopigeonClockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TPraceNumberTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fills every table in DataSet1 before any control is reset, so the screen starts with birds,
    ''' members, clubs, race points, results, clock details and the race programme loaded.
    ''' </summary>
    Private Sub RaceEvaluation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BirdsTableAdapter.Fill(Me.DataSet1.Birds)
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.RacePointsTableAdapter.Fill(Me.DataSet1.RacePoints)
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.ClockDetailTableAdapter.Fill(Me.DataSet1.ClockDetail)
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)

        ' Borderless and pinned to the top-left corner of the screen.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        ' Both grids start with no data source, so no rows show when the screen opens.
        Me.ClockDetailDataGridView.DataSource = Nothing
        Me.RaceNameComboBox.SelectedItem = Nothing
        ' Input panels, the add button and the race-number controls start hidden or disabled.
        Panel6.Visible = False
        Panel5.Enabled = False
        Panel4.Enabled = False
        Panel7.Enabled = False
        AddToRaceButton.Enabled = False
        RaceNoComboBox.Visible = False
        Label2.Visible = False
        ComboBox1.Visible = False
        Label25.Visible = False
        TPraceNumberTextBox.Visible = False
        ' Club and federation checkboxes take the same five captions, Pools1 to Pools5, so the two
        ' pool sets are always labelled alike.
        ClubR1CheckBox.Text = Pools1
        ClubR2CheckBox.Text = Pools2
        ClubR5CheckBox.Text = Pools3
        ClubR10CheckBox.Text = Pools4
        ClubR20CheckBox.Text = Pools5
        FedR1CheckBox.Text = Pools1
        FedR2CheckBox.Text = Pools2
        FedR5CheckBox.Text = Pools3
        FedR10CheckBox.Text = Pools4
        FedR20CheckBox.Text = Pools5
        InputModeComboBox.SelectedIndex = InputModeComboBox.FindStringExact("Manual Input")
        DataGridView1.DataSource = Nothing
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Only digits and backspace reach the hours box. Every other key is swallowed by setting
    ''' Handled. The ring, year and race number boxes take digits the same way.
    ''' </summary>
    Private Sub ClockHoursTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockHoursTxt.KeyPress, RingNoTextBox.KeyPress, YearTextBox.KeyPress, TPraceNumberTextBox.KeyPress

        ' Character code 8 is backspace. It is let through so the user can still delete digits.
        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' KeyUp fires after the text has changed, so a second digit moves focus straight to the
    ''' minutes box.
    ''' </summary>
    Private Sub ClockHoursTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockHoursTxt.KeyUp
        If Len(ClockHoursTxt.Text) = 2 Then
            Me.ClockMinutesTxt.Focus()
        End If
    End Sub
    ''' <summary>
    ''' An empty box may be left freely. Otherwise focus returns until the box holds a two-digit
    ''' hour from 00 to 23.
    ''' </summary>
    Private Sub ClockHoursTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockHoursTxt.Leave
        If ClockHoursTxt.Text <> Nothing Then
            ' Input is digits only, so Val yields the plain number. For example, "25" is cleared
            ' and refocused.
            If Val(ClockHoursTxt.Text) > 23 Then
                ClockHoursTxt.Clear()
                Refocus(ClockHoursTxt)
            End If
            ' This also catches a single digit: "7" keeps focus until it is typed as "07". After
            ' the clear above, the empty text has length 0, so focus is held there as well.
            If Len(ClockHoursTxt.Text) <> 2 Then
                Refocus(ClockHoursTxt)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same digits-and-backspace filter as the hours box.
    ''' </summary>
    Private Sub ClockMinutesTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockMinutesTxt.KeyPress
        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' A second minute digit moves focus on to the seconds box.
    ''' </summary>
    Private Sub ClockMinutesTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockMinutesTxt.KeyUp
        If Len(ClockMinutesTxt.Text) = 2 Then
            Me.ClockSecondsTxt.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same rule as hours, with a range of 00 to 59. For example, "60" is cleared, and "5" must be
    ''' entered as "05". An empty box may be left.
    ''' </summary>
    Private Sub ClockMinutesTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockMinutesTxt.Leave
        If ClockMinutesTxt.Text <> Nothing Then
            If Val(ClockMinutesTxt.Text) > 59 Then
                ClockMinutesTxt.Clear()
                Refocus(ClockMinutesTxt)
            End If
            If Len(ClockMinutesTxt.Text) <> 2 Then
                Refocus(ClockMinutesTxt)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same digits-and-backspace filter as the hours and minutes boxes.
    ''' </summary>
    Private Sub ClockSecondsTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockSecondsTxt.KeyPress

        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Gives the focus back to a box from its Leave handler. Under Mono a Focus() made inside Leave
    ''' is undone by the focus change in progress, so the box is selected once that change is done.
    ''' </summary>
    Private Sub Refocus(ByVal Box As TextBox)
        BeginInvoke(New MethodInvoker(AddressOf Box.Select))
    End Sub

    ' The member whose bird is being entered, found from the member number typed.
    Private SelectedMember As DataSet1.MembersRow

    ''' <summary>
    ''' Choosing a race shows its clock details and its results. A clock detail must then be
    ''' chosen before a bird can be entered. The load's reset to no race (index -1) does nothing.
    ''' </summary>
    Private Sub RaceNameComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaceNameComboBox.SelectedIndexChanged
        If RaceNameComboBox.SelectedIndex < 0 Then Exit Sub
        ' Mono finds a BindingSource's relation only once the parent list has rows, so the two child
        ' lists are pointed at their relations again now that the races are loaded.
        FKRaceProgramClockDetailBindingSource.DataMember = ""
        FKRaceProgramClockDetailBindingSource.DataMember = "FK_RaceProgram_ClockDetail"
        FKRaceProgramRaceResultsBindingSource.DataMember = ""
        FKRaceProgramRaceResultsBindingSource.DataMember = "FK_RaceProgram_RaceResults"
        ClockDetailDataGridView.DataSource = FKRaceProgramClockDetailBindingSource
        DataGridView1.DataSource = FKRaceProgramRaceResultsBindingSource
        Panel7.Enabled = True
        Button2_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Clicking a clock detail selects it: Panel6 shows it over the grid and the bird entry opens.
    ''' </summary>
    Private Sub ClockDetailDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClockDetailDataGridView.CellClick
        If e.RowIndex < 0 Then Exit Sub
        FKRaceProgramClockDetailBindingSource.Position = e.RowIndex
        Panel6.Visible = True
        Panel5.Enabled = True
        Panel4.Enabled = True
        MemberNoTextBox.Focus()
    End Sub
    ''' <summary>
    ''' "Change" goes back to choosing a clock detail; the bird entry closes until one is chosen.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel6.Visible = False
        Panel5.Enabled = False
        Panel4.Enabled = False
        ClearEntry()
    End Sub
    ''' <summary>
    ''' Empties the bird entry and the pool ticks, ready for the next bird.
    ''' </summary>
    Private Sub ClearEntry()
        For Each Box As TextBox In New TextBox() {MemberNoTextBox, LoftNameTextBox, DistanceTextBox, RingNoTextBox, LettersTextBox, YearTextBox, ColourTextBox, VariationTextBox, SexTextBox, ClockHoursTxt, ClockMinutesTxt, ClockSecondsTxt, VelocityTextBox}
            Box.Clear()
        Next
        For Each Box As CheckBox In New CheckBox() {ClubNomCheckBox, ClubR1CheckBox, ClubR2CheckBox, ClubR5CheckBox, ClubR10CheckBox, ClubR20CheckBox, ClubSpecialCheckBox, FedNomCheckBox, FedR1CheckBox, FedR2CheckBox, FedR5CheckBox, FedR10CheckBox, FedR20CheckBox, Special1CheckBox, Special2CheckBox, Special3CheckBox}
            Box.Checked = False
        Next
        SelectedMember = Nothing
        DataSet1.TempBirds.Clear()
        AddToRaceButton.Enabled = False
        MemberNoTextBox.Focus()
    End Sub
    Private Sub CancelAddToRaceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelAddToRaceButton.Click
        ClearEntry()
    End Sub
    Private Sub MemberNoTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemberNoTextBox.Enter
        MemberNoTextBox.SelectAll()
    End Sub
    ''' <summary>
    ''' Member numbers are letters and digits. Enter is swallowed here and acted on in KeyUp.
    ''' </summary>
    Private Sub MemberNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MemberNoTextBox.KeyPress
        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not Char.IsLetterOrDigit(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Each key looks the member up. When found, the loft name, the distance from the loft to the
    ''' race point of the race and the member's known birds (TempBirds, DataGridView2) appear, and
    ''' Enter moves on to the ring number.
    ''' </summary>
    Private Sub MemberNoTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MemberNoTextBox.KeyUp
        SelectedMember = DataSet1.Members.FirstOrDefault(Function(m) m.MemberNo.ToUpper = MemberNoTextBox.Text)
        LoftNameTextBox.Clear()
        DistanceTextBox.Clear()
        DataSet1.TempBirds.Clear()
        If SelectedMember Is Nothing Then
            If e.KeyCode = Keys.Enter And MemberNoTextBox.Text <> "" Then MsgBox("Member " & MemberNoTextBox.Text & " was not found !")
            Exit Sub
        End If
        Dim Race As DataSet1.RaceProgramRow = CType(CType(RaceProgramBindingSource.Current, DataRowView).Row, DataSet1.RaceProgramRow)
        Dim Point As DataSet1.RacePointsRow = DataSet1.RacePoints.FindByRacePointName(Race.RacePoint)
        LoftNameTextBox.Text = SelectedMember.LoftName
        If Point Is Nothing Then
            DistanceTextBox.Text = "0"
        Else
            DistanceTextBox.Text = RaceDistance(SelectedMember.Latitude, SelectedMember.Longitude, Point.Latitude, Point.Longitude).ToString
        End If
        For Each Bird As DataSet1.BirdsRow In SelectedMember.GetBirdsRows
            DataSet1.TempBirds.ImportRow(Bird)
        Next
        If e.KeyCode = Keys.Enter Then RingNoTextBox.Focus()
    End Sub
    ''' <summary>
    ''' Enter moves on to the letters. A ring that is one of the member's known birds fills its
    ''' letters, year, colour and sex from TempBirds.
    ''' </summary>
    Private Sub RingNoTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RingNoTextBox.KeyUp
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim Bird As DataSet1.TempBirdsRow = DataSet1.TempBirds.FirstOrDefault(Function(b) b("RingNo").ToString = RingNoTextBox.Text)
        If Bird IsNot Nothing Then
            LettersTextBox.Text = Bird.Letters
            YearTextBox.Text = Bird.Year
            ColourTextBox.Text = Bird("Colour").ToString
            SexTextBox.Text = Bird("Sex").ToString
        End If
        LettersTextBox.Focus()
    End Sub
    ''' <summary>
    ''' Letters and backspace only, for the letters, colour and sex boxes.
    ''' </summary>
    Private Sub LettersTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LettersTextBox.KeyPress, ColourTextBox.KeyPress, SexTextBox.KeyPress
        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not Char.IsLetter(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub LettersTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LettersTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then Me.YearTextBox.Focus()
    End Sub
    Private Sub YearTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles YearTextBox.KeyUp
        If Len(YearTextBox.Text) = 2 Then
            Me.ColourTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' An empty box may be left; otherwise focus returns until the year has two digits.
    ''' </summary>
    Private Sub YearTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearTextBox.Leave
        If YearTextBox.Text <> Nothing Then
            If Len(YearTextBox.Text) <> 2 Then
                Refocus(YearTextBox)
            End If
        End If
    End Sub
    Private Sub ColourTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ColourTextBox.KeyUp
        If e.KeyCode = Keys.Enter Or Len(ColourTextBox.Text) = 4 Then
            Me.VariationTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The variation is in seconds: digits and backspace, and a minus for a losing clock.
    ''' </summary>
    Private Sub VariationTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VariationTextBox.KeyPress
        If Asc(e.KeyChar) = 8 Or e.KeyChar = "-" Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Enter moves on to the sex. A velocity already shown is worked out again for the new variation.
    ''' </summary>
    Private Sub VariationTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VariationTextBox.KeyUp
        If VelocityTextBox.Text <> "" Then VelocityTextBox.Text = Format(BirdVelocity(), "0.000")
        If e.KeyCode = Keys.Enter Then Me.SexTextBox.Focus()
    End Sub
    Private Sub SexTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SexTextBox.KeyUp
        If Len(SexTextBox.Text) = 1 Then
            Me.ClockHoursTxt.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The second seconds digit completes the clock time: the velocity is worked out and shown,
    ''' and Add To Race is enabled and focused. A missing member, hour or minute is asked for first.
    ''' </summary>
    Private Sub ClockSecondsTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockSecondsTxt.KeyUp
        If Len(ClockSecondsTxt.Text) <> 2 Then Exit Sub
        If Val(ClockSecondsTxt.Text) > 59 Then
            ClockSecondsTxt.Clear()
        ElseIf SelectedMember Is Nothing Then
            MemberNoTextBox.Focus()
        ElseIf Len(ClockHoursTxt.Text) <> 2 Then
            ClockHoursTxt.Focus()
        ElseIf Len(ClockMinutesTxt.Text) <> 2 Then
            ClockMinutesTxt.Focus()
        Else
            VelocityTextBox.Text = Format(BirdVelocity(), "0.000")
            AddToRaceButton.Enabled = True
            AddToRaceButton.Focus()
        End If
    End Sub
    Private Function SelectedClockDetail() As DataSet1.ClockDetailRow
        Return CType(CType(FKRaceProgramClockDetailBindingSource.Current, DataRowView).Row, DataSet1.ClockDetailRow)
    End Function
    ''' <summary>
    ''' The bird's clock time: the clock date of the selected clock detail at the hh mm ss typed.
    ''' </summary>
    Private Function BirdClockDT() As DateTime
        Return SelectedClockDetail.BirdClockDate.Date.Add(New TimeSpan(CInt(ClockHoursTxt.Text), CInt(ClockMinutesTxt.Text), CInt(ClockSecondsTxt.Text)))
    End Function
    Private Function BirdVelocity() As Decimal
        Dim Detail As DataSet1.ClockDetailRow = SelectedClockDetail()
        Return RaceVelocity(CInt(DistanceTextBox.Text), Detail.ReleaseDT, Detail.ClockStartDT, Detail.ClockStopDT, BirdClockDT(), CInt(Val(VariationTextBox.Text)), Detail.NightHours)
    End Function
    ''' <summary>
    ''' The captions of the ticked boxes, e.g. "Nom R1 R5": the pools text of a result.
    ''' </summary>
    Private Function TickedPools(ByVal ParamArray Boxes() As CheckBox) As String
        Return String.Join(" ", Boxes.Where(Function(b) b.Checked).Select(Function(b) b.Text))
    End Function
    ''' <summary>
    ''' A ticked pool or special turns gold, so the bird's choices can be seen at a glance.
    ''' </summary>
    Private Sub PoolCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubNomCheckBox.CheckedChanged, ClubR1CheckBox.CheckedChanged, ClubR2CheckBox.CheckedChanged, ClubR5CheckBox.CheckedChanged, ClubR10CheckBox.CheckedChanged, ClubR20CheckBox.CheckedChanged, ClubSpecialCheckBox.CheckedChanged, FedNomCheckBox.CheckedChanged, FedR1CheckBox.CheckedChanged, FedR2CheckBox.CheckedChanged, FedR5CheckBox.CheckedChanged, FedR10CheckBox.CheckedChanged, FedR20CheckBox.CheckedChanged, Special1CheckBox.CheckedChanged, Special2CheckBox.CheckedChanged, Special3CheckBox.CheckedChanged
        Dim Box As CheckBox = CType(sender, CheckBox)
        If Box.Checked Then
            Box.BackColor = Color.Gold
        Else
            Box.BackColor = Color.LightSteelBlue
        End If
    End Sub
    ''' <summary>
    ''' Saves the bird as a RaceResults row of the race: the member's club with that club's division
    ''' (Fed) and combines, the union's abbreviation, the member's league, the bird, its distance,
    ''' variation and velocity, the selected clock detail's times and the ticked pools and specials.
    ''' The row shows at once in the race's grid, and the entry is cleared for the next bird.
    ''' </summary>
    Private Sub AddToRaceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToRaceButton.Click
        If SelectedMember Is Nothing Or RingNoTextBox.Text = "" Or LettersTextBox.Text = "" Or Len(YearTextBox.Text) <> 2 Then
            MsgBox("Please enter the member, ring number, letters and year of the bird !")
            Exit Sub
        End If
        Dim Detail As DataSet1.ClockDetailRow = SelectedClockDetail()
        Dim MemberClub As DataSet1.ClubsRow = DataSet1.Clubs.FindByClubName(SelectedMember("ClubAbrev").ToString)
        Try
            Dim newRow As DataSet1.RaceResultsRow = DataSet1.RaceResults.NewRaceResultsRow
            newRow.RaceName = Detail.RaceName
            newRow.MemberNo = SelectedMember.MemberNo
            newRow.LoftName = SelectedMember.LoftName
            newRow.RingNo = RingNoTextBox.Text
            newRow.Letters = LettersTextBox.Text
            newRow.Year = YearTextBox.Text
            newRow.Colour = ColourTextBox.Text
            newRow.Sex = SexTextBox.Text
            newRow.Club = SelectedMember("ClubAbrev").ToString
            newRow.Union = DataSet1.UnionInfo.First.UnionAbrev
            newRow.Fed = ""
            newRow.Combine1 = ""
            newRow.Combine2 = ""
            If MemberClub IsNot Nothing Then
                newRow.Fed = MemberClub("Fed").ToString
                newRow.Combine1 = MemberClub("Combine1").ToString
                newRow.Combine2 = MemberClub("Combine2").ToString
            End If
            newRow.League = SelectedMember("League").ToString
            newRow.Distance = CInt(DistanceTextBox.Text)
            newRow.Variation = CInt(Val(VariationTextBox.Text))
            newRow.Velocity = BirdVelocity()
            newRow.ReleaseDT = Detail.ReleaseDT
            newRow.ClockStartDT = Detail.ClockStartDT
            newRow.ClockStopDT = Detail.ClockStopDT
            newRow.BirdClockDT = BirdClockDT()
            newRow.DarkHours = Detail.NightHours
            newRow.ClubPools = TickedPools(ClubNomCheckBox, ClubR1CheckBox, ClubR2CheckBox, ClubR5CheckBox, ClubR10CheckBox, ClubR20CheckBox)
            newRow.FedPools = TickedPools(FedNomCheckBox, FedR1CheckBox, FedR2CheckBox, FedR5CheckBox, FedR10CheckBox, FedR20CheckBox)
            newRow.UnionPools = ""
            newRow.Special1 = Special1CheckBox.Checked
            newRow.Special2 = Special2CheckBox.Checked
            newRow.Special3 = Special3CheckBox.Checked
            newRow.Special4 = False
            newRow.ClubSpecial = ClubSpecialCheckBox.Checked
            ' A bird already in the race breaks the table's key and is reported by the Catch.
            DataSet1.RaceResults.Rows.Add(newRow)
            RaceResultsTableAdapter.Update(Me.DataSet1.RaceResults)
        Catch ex As Exception
            MsgBox(ex.Message)
            DataSet1.RaceResults.RejectChanges()
            Exit Sub
        End Try
        ClearEntry()
    End Sub
    ''' <summary>
    ''' Removes the bird selected in the race's grid from the race, after a Yes.
    ''' </summary>
    Private Sub DeleteBirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBirdButton.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Are you sure you want to remove the selected bird from this race ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row.Delete()
                RaceResultsTableAdapter.Update(Me.DataSet1.RaceResults)
            Catch ex As Exception
                MsgBox(ex.Message)
                DataSet1.RaceResults.RejectChanges()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' On a multi-fancier clock the fancier chosen becomes the current one.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        CurrentUnikonFancier = ComboBox1.SelectedIndex
    End Sub

End Class
