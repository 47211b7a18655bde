Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    Private Sub SchemeLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The log subs read these tables from the dataset, so all are filled before any choice is
        ' made.
        RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        SchemesTableAdapter.Fill(Me.DataSet1.Schemes)
        UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        CombinesTableAdapter.Fill(Me.DataSet1.Combines)
        FederationsTableAdapter.Fill(Me.DataSet1.Federations)
        MembersTableAdapter.Fill(Me.DataSet1.Members)
        ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        TruckRaceProgramTableAdapter.Fill(Me.DataSet1.TruckRaceProgram)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub UnionRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnionRadioButton.CheckedChanged
        ' CheckedChanged also fires when the button loses its check, so only the newly checked
        ' category refills the list, and the list is cleared so categories do not mix.
        If UnionRadioButton.Checked Then
            OrganisationComboBox.Items.Clear()
            For Each p As DataSet1.UnionInfoRow In DataSet1.UnionInfo
                Me.OrganisationComboBox.Items.Add(p.UnionName)
            Next p
        End If
    End Sub

    Private Sub ClubRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubRadioButton.CheckedChanged
        If ClubRadioButton.Checked Then
            OrganisationComboBox.Items.Clear()
            For Each p As DataSet1.ClubsRow In DataSet1.Clubs
                Me.OrganisationComboBox.Items.Add(p.ClubName)
            Next p
        End If
    End Sub

    Private Sub FedRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedRadioButton.CheckedChanged
        If FedRadioButton.Checked Then
            OrganisationComboBox.Items.Clear()
            For Each p As DataSet1.FederationsRow In DataSet1.Federations
                Me.OrganisationComboBox.Items.Add(p.FedName)
            Next p
        End If
    End Sub

    Private Sub CombineRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CombineRadioButton.CheckedChanged
        If CombineRadioButton.Checked Then
            OrganisationComboBox.Items.Clear()
            For Each p As DataSet1.CombinesRow In DataSet1.Combines
                Me.OrganisationComboBox.Items.Add(p.CombineName)
            Next p
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Truck results have subs for the members log only, so the birds and babies logs are
        ' offered for normal results alone.
        If RadioButton2.Checked Then MembersLogRadioButton.Checked = True
        BirdsLogRadioButton.Enabled = Not RadioButton2.Checked
        BabiesLogRadioButton.Enabled = Not RadioButton2.Checked
    End Sub

    Private Sub LeagueRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeagueRadioButton.CheckedChanged
        ' The same scheme values as the members' Scheme/JUNIOR list; cleared first so checking
        ' again doesn't duplicate them.
        If LeagueRadioButton.Checked = True Then
            Me.SchemeComboBox.Items.Clear()
            Me.SchemeComboBox.Items.Add("Full Team")
            Me.SchemeComboBox.Items.Add("Half Team")
            Me.SchemeComboBox.Items.Add("5 Bird Sc")
            Me.SchemeComboBox.Items.Add("10 Bird Sc")
            Me.SchemeComboBox.Items.Add("15 Bird Sc")
            Me.SchemeComboBox.Items.Add("20 Bird Sc")
            Me.SchemeComboBox.Items.Add("JUNIORS")
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' "Don't Use Schemes" empties the list, which also leaves no scheme selected.
        If RadioButton3.Checked = True Then Me.SchemeComboBox.Items.Clear()
    End Sub

    ''' <summary>
    ''' Calls the one log sub named by the choices: step 1 (normal or truck results), step 2 (the
    ''' organisation category), step 5 (the distance) and the log type. A combination that has no
    ''' sub does nothing. The League subs are not chosen by any control and stay uncalled.
    ''' </summary>
    Private Sub PrintLogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintLogButton.Click
        ' The list is filled by the category radios, so a name also means a category is checked,
        ' which the birds and babies logs need.
        If OrganisationComboBox.Text = Nothing Then
            MsgBox("you must select an Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Filled again for each log, so that a babies log's Ring Year leaves the other logs all results.
        RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        If RadioButton2.Checked Then
            If Not MembersLogRadioButton.Checked Then Exit Sub
            If UnionRadioButton.Checked And ShortRadioButton.Checked Then TruckUnionShortSchemes()
            If UnionRadioButton.Checked And MidRadioButton.Checked Then TruckUnionMidSchemes()
            If UnionRadioButton.Checked And LongRadioButton.Checked Then TruckUnionLongSchemes()
            If ClubRadioButton.Checked And ShortRadioButton.Checked Then TruckClubShortSchemes()
            If ClubRadioButton.Checked And MidRadioButton.Checked Then TruckClubMidSchemes()
            If ClubRadioButton.Checked And LongRadioButton.Checked Then TruckClubLongSchemes()
            If ClubRadioButton.Checked And OverallRadioButton.Checked Then TruckClubOverallSchemes()
            If FedRadioButton.Checked And ShortRadioButton.Checked Then TruckFedShortSchemes()
            If FedRadioButton.Checked And LongRadioButton.Checked Then TruckFedLongSchemes()
            If FedRadioButton.Checked And OverallRadioButton.Checked Then TruckFedOverallSchemes()
            If CombineRadioButton.Checked And ShortRadioButton.Checked Then TruckCombineShortScheme()
            If CombineRadioButton.Checked And MidRadioButton.Checked Then TruckCombineMidScheme()
        ElseIf BabiesLogRadioButton.Checked Then
            ' The babies logs score only the birds of the Ring Year, when one is given.
            If BabyYearTextBox.Text <> "" Then
                For Each Result In DataSet1.RaceResults.Where(Function(r) r.Year <> BabyYearTextBox.Text).ToList()
                    DataSet1.RaceResults.RemoveRaceResultsRow(Result)
                Next
            End If
            ' BabiesLog reads the distance radios itself.
            If OverallRadioButton.Checked Then BabiesOverallLog() Else BabiesLog()
        ElseIf BirdsLogRadioButton.Checked Then
            If OverallRadioButton.Checked Then BirdsOverallLog()
        Else
            If UnionRadioButton.Checked And ShortRadioButton.Checked Then UnionShortSchemes()
            If UnionRadioButton.Checked And MidRadioButton.Checked Then UnionMidSchemes()
            If UnionRadioButton.Checked And LongRadioButton.Checked Then UnionLongSchemes()
            If UnionRadioButton.Checked And OverallRadioButton.Checked Then UnionOverallSchemes()
            If ClubRadioButton.Checked And MidRadioButton.Checked Then ClubMidSchemes()
            If ClubRadioButton.Checked And LongRadioButton.Checked Then ClubLongSchemes()
            If FedRadioButton.Checked And ShortRadioButton.Checked Then FedShortSchemes()
            If FedRadioButton.Checked And MidRadioButton.Checked Then FedMidSchemes()
            If FedRadioButton.Checked And LongRadioButton.Checked Then FedLongSchemes()
            If FedRadioButton.Checked And OverallRadioButton.Checked Then FedOverallSchemes()
            If CombineRadioButton.Checked And ShortRadioButton.Checked Then CombineShortScheme()
            If CombineRadioButton.Checked And MidRadioButton.Checked Then CombineMidScheme()
            If CombineRadioButton.Checked And LongRadioButton.Checked Then CombineLongScheme()
        End If
    End Sub

End Class
