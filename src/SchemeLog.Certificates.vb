Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Print Certificates (from steps 1 and 2): every bird placed up to "Up to Position" in each race
    ''' of the organisation, with the race's entry totals, sorted per race or per bird. A truck race
    ''' is ranked over the results of its two races, Race1 and Race2. The certificates are the rows
    ''' of TempRaceResults, shown with WedvlugPrestasiesRprt.
    ''' </summary>
    Private Sub PrintCertificatesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCertificatesButton.Click

        If OrganisationComboBox.Text = Nothing Then
            MsgBox("you must select an Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The filters of SchemeLog.CertificateFilters.vb read the organisation and the scheme from the form.
        Dim Choices As New FormChoices With {.Form = Me}

        ' The clubs of the division or section, whose Participants rows give the entry totals.
        Dim Clubs As New List(Of String)
        For Each Clb In DataSet1.Clubs
            If (FedRadioButton.Checked And Clb.Fed = OrganisationComboBox.Text) Or (CombineRadioButton.Checked And (Clb.Combine1 = OrganisationComboBox.Text Or Clb.Combine2 = OrganisationComboBox.Text)) Then
                Clubs.Add(Clb.ClubName)
            End If
        Next

        Dim Races As New List(Of String())
        If RadioButton2.Checked Then
            For Each Truck In DataSet1.TruckRaceProgram
                Races.Add({Truck.Race1, Truck.Race2})
            Next
        Else
            For Each Race In DataSet1.RaceProgram
                Races.Add({Race.RaceName})
            Next
        End If

        DataSet1.TempRaceResults.Clear()
        For Each Race In Races
            Dim Results As New List(Of DataSet1.RaceResultsRow)
            Dim Members As Integer = 0
            Dim Birds As Integer = 0
            For Each RaceName In Race
                Dim Keys As New FormChoices.RaceKeys(Nothing) With {.RaceName = RaceName, .Choices = Choices}
                Results.AddRange(DataSet1.RaceResults.Where(CertificateResults(Keys)))
                For Each Entry In DataSet1.Participants.Where(CertificateEntries(RaceName, Clubs))
                    Members += Entry.Members
                    Birds += Entry.Birds
                Next
            Next

            ' Places go by velocity, fastest first; birds of equal velocity keep the table order.
            Dim Position As Integer = 0
            For Each Bird In Results.OrderByDescending(Function(r) r.Velocity).Take(CInt(NumericUpDown1.Value))
                Position += 1
                Dim Certificate = CType(DataSet1.TempRaceResults.Rows.Add(Bird.ItemArray), DataSet1.TempRaceResultsRow)
                Certificate.Position = Position
                Certificate.Members = Members
                Certificate.Birds = Birds
            Next
        Next

        If DataSet1.TempRaceResults.Count = 0 Then
            MsgBox("No Results For Selection", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Per bird: each bird's certificates together, in race order (the sort is stable).
        If PerBirdRadioButton.Checked Then
            Dim ByBird = (From c In DataSet1.TempRaceResults Order By c.MemberNo, c.RingNo, c.Letters, c.Year Select c.ItemArray).ToList()
            DataSet1.TempRaceResults.Clear()
            For Each Values In ByBird
                DataSet1.TempRaceResults.Rows.Add(Values)
            Next
        End If

        WedvlugPrestasiesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"
        WedvlugPrestasiesRprt.SetDataSource(DataSet1)
        Reports.CrystalReportViewer1.ReportSource = WedvlugPrestasiesRprt
        Reports.Show()

    End Sub

    ''' <summary>
    ''' The results filter of the organisation level, as the logs choose it: one league ("Use
    ''' Schemes"), or juniors included, or juniors left out.
    ''' </summary>
    Private Function CertificateResults(ByVal Keys As FormChoices.RaceKeys) As Func(Of DataSet1.RaceResultsRow, Boolean)
        If LeagueRadioButton.Checked Then
            If ClubRadioButton.Checked Then Return AddressOf Keys.ClubLeagueResults
            If FedRadioButton.Checked Then Return AddressOf Keys.FedLeagueResults
            If CombineRadioButton.Checked Then Return AddressOf Keys.CombineLeagueResults
            Return AddressOf Keys.RaceLeagueResults
        End If
        If Settings1.Default.IncludeJuniors Then
            If ClubRadioButton.Checked Then Return AddressOf Keys.ClubResultsWithJuniors
            If FedRadioButton.Checked Then Return AddressOf Keys.FedResultsWithJuniors
            If CombineRadioButton.Checked Then Return AddressOf Keys.CombineResultsWithJuniors
            Return AddressOf Keys.RaceResultsWithJuniors
        End If
        If ClubRadioButton.Checked Then Return AddressOf Keys.ClubResultsWithoutJuniors
        If FedRadioButton.Checked Then Return AddressOf Keys.FedResultsWithoutJuniors
        If CombineRadioButton.Checked Then Return AddressOf Keys.CombineResultsWithoutJuniors
        Return AddressOf Keys.RaceResultsWithoutJuniors
    End Function

    ''' <summary>
    ''' The Participants rows of one race that count for the organisation: the club's, the listed
    ''' clubs' (division or section), or every club's (union).
    ''' </summary>
    Private Function CertificateEntries(ByVal RaceName As String, ByVal Clubs As List(Of String)) As Func(Of DataSet1.ParticipantsRow, Boolean)
        If ClubRadioButton.Checked Then
            Dim ClubKeys As New ClubEntryKeys(Nothing) With {.ClubName = OrganisationComboBox.Text, .RaceName = RaceName}
            Return AddressOf ClubKeys.ClubEntries
        End If
        If FedRadioButton.Checked Then
            Dim FedKeys As New FedSelection.FedEntryKeys(Nothing) With {.RaceName = RaceName, .Selection = New FedSelection With {.ClubNames = Clubs}}
            Return AddressOf FedKeys.ListedClubEntries
        End If
        If CombineRadioButton.Checked Then
            Dim CombineKeys As New CombineSelection.CombineEntryKeys(Nothing) With {.RaceName = RaceName, .Selection = New CombineSelection With {.ClubNames = Clubs}}
            Return AddressOf CombineKeys.ListedClubEntries
        End If
        Dim UnionKeys As New UnionRaceKey(Nothing) With {.RaceName = RaceName}
        Return AddressOf UnionKeys.RaceEntries
    End Function

End Class
