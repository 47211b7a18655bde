' Scores the truck race programme of one organisation into an overall log and shows it in a
' Crystal Reports viewer. The method reads the organisation's scheme settings, then makes three
' passes over the short, middle and long distance rows of TruckRaceProgram. Each pass pools the
' results of a race pair, ranks them by velocity, writes descending points into the scratch table
' GetSchemeLog, sums them per member and writes the totals into GetOverallLog. GetSchemeLog is
' cleared between passes so that each pass totals only its own category, while GetOverallLog
' collects all three passes before the report's formula fields are set.
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class SchemeLog
    Inherits Form


    ''' <summary>
    ''' Builds the overall truck log for the selected organisation. It scores the short, middle and
    ''' long distance races of the truck programme in three passes, writes each member's totals into
    ''' the Kort, Middle and Lank columns of GetOverallLog, and then shows the report.
    ''' </summary>
    Sub TruckFedOverallSchemes()

        ' Both working tables are emptied first, so rows from an earlier run or another
        ' organisation never reach the sums or the report.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.GetOverallLog.Clear()

        ' This is a deferred LINQ query, so each later Count or First call runs it again against
        ' Schemes; only the first matching scheme supplies the points and rule flags.
        Dim Founddata = From data In DataSet1.Schemes
                        Where (data.Organisation = OrganisationComboBox.Text)
                        Select data

        ' With no scheme row the method stops here: nothing is scored and no report is shown.
        If Founddata.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)

        Else

            ' MaxPoints sets both how many birds score per race pair and the top score; with 10,
            ' the fastest bird gets 10, the next 9, down to 1 for the tenth.
            Dim NumberKoreFlights As Integer = Founddata.First.MaxPoints

            'BASED ON FIRSR BIRD SYSTEM?
            If Founddata.Count > 0 Then

                ' These are shared by all three passes and reset before each member loop, so a
                ' pass never starts with the previous pass's values.
                Dim RaceCounter As Integer
                Dim MemNoStr As String
                Dim namestr As String
                Dim sumPts As Integer

                With DataSet1

                    ' The category text must match exactly, or the programme row is left out of
                    ' every pass.
                    Dim myRace = From data In DataSet1.TruckRaceProgram Where data.Category = "SHORT DISTANCE"
                            Select data

                    RaceCounter = 0


                    ' Each programme row names two races whose results are pooled, so both races
                    ' share a single points ladder rather than each giving out MaxPoints.
                    For Each row In myRace
                        Dim race1name As String = row.Race1
                        Dim race2name As String = row.Race2

                        RaceCounter += 1

                        Dim Foundrace1 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                        ' Outside league mode the IncludeJuniors setting chooses the filter: off
                        ' drops results whose loft name contains "JUNIOR"; on keeps only results
                        ' whose upper-cased loft name or member number contains "JUNIOR".
                        If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And data.Loftname.Contains("JUNIOR") = False And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And (data.Loftname.ToUpper.Contains("JUNIOR") = True Or data.MemberNo.Contains("JUNIOR")) And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        ' League mode ignores the juniors setting and keeps only results whose
                        ' League equals the selected scheme text. The three conditions cover every
                        ' combination, so Foundrace1 is always assigned before the loop below.
                        If LeagueRadioButton.Checked = True Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And (data.League = SchemeComboBox.Text) And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        ' A new list is made for each race pair, so a member's first bird in every
                        ' pair is scored at full value.
                        Dim placedMembers As New List(Of String)

                        ' The count goes down by one per bird; for example, with MaxPoints 5 the
                        ' five birds get 5, 4, 3, 2 and 1.
                        Dim CountFlights As Integer = NumberKoreFlights

                        For Each rowRace In Foundrace1
                            'DETERMINE POINTS
                            '****************
                            Dim GetSchemeLogRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                            GetSchemeLogRow.MemNo = rowRace.MemberNo
                            GetSchemeLogRow.MemName = rowRace.LoftName

                            ' This clamp keeps a score from going below zero.
                            If CountFlights < 0 Then CountFlights = 0
                            GetSchemeLogRow.Points = CountFlights

                            ' Under the first-bird rule a member's later birds score 1. With
                            ' MaxPoints 5, if member A is 1st and 3rd and member B is 2nd, A gets
                            ' 5 and 1 and B gets 4.
                            If Founddata.First.FirstBirdCounts = True Then
                                If placedMembers.Contains(rowRace.MemberNo) = True Then
                                    GetSchemeLogRow.Points = 1
                                End If
                                placedMembers.Add(rowRace.MemberNo)
                            End If

                            ' Under the single-bird rule, later birds of a member already seen in
                            ' this race score 0. The list of members seen is shared with the
                            ' first-bird block above. If both flags are set, the first-bird rule applies.
                            If Founddata.First.SingleBird = True AndAlso Founddata.First.FirstBirdCounts = False Then
                                If placedMembers.Contains(rowRace.MemberNo) = True Then
                                    GetSchemeLogRow.Points = 0
                                End If
                                placedMembers.Add(rowRace.MemberNo)
                            End If

                            ' Each bird gets its own row, and the per-member totals are built
                            ' below by grouping these rows.
                            .GetSchemeLog.Rows.Add(GetSchemeLogRow)
                            CountFlights -= 1

                        Next

                        '****************

                    Next

                    ' Totals cover every race pair of this category only. A member with 10 in one
                    ' pair and 7 in another gets 17, and rows are ordered from the highest total
                    ' down.
                    Dim FoundCombined = From data In DataSet1.GetSchemeLog
                                        Group By data.MemNo Into Sum(data.Points)
                                        Order By Sum Descending

                    ' These hold the current member's values so that the catch block can still use
                    ' them after a failed add.
                    MemNoStr = ""
                    namestr = ""
                    sumPts = 0

                    For Each i In FoundCombined

                        Dim RowMemNo As String = i.MemNo
                        Dim FoundMem = From data In DataSet1.Members
                                  Where data.MemberNo = RowMemNo
                                  Select data
                        ' If the member number is not in Members, the loft name from its results
                        ' is used. Any failed add lands in the catch, which writes the total onto
                        ' the rows already held for this member number instead of adding a new one.
                        Try
                            ' The member number and the name are assigned before the row is built,
                            ' so the catch block filters on this member.
                            MemNoStr = i.MemNo
                            namestr = LoftNameOf(FoundMem, RowMemNo)
                            sumPts = i.Sum

                            Dim GetOverallLogRow As DataSet1.GetOverallLogRow = .GetOverallLog.NewGetOverallLogRow
                            GetOverallLogRow.MemNo = MemNoStr
                            GetOverallLogRow.MemName = namestr
                            GetOverallLogRow.Kort = sumPts
                            .GetOverallLog.Rows.Add(GetOverallLogRow)
                            ' EndEdit commits any pending edit in the binding source attached to
                            ' GetOverallLog.
                            GetOverallLogBindingSource.EndEdit()

                        Catch ex As Exception
                            ' CancelEdit drops the pending binding-source edit before the existing
                            ' rows are updated.
                            GetOverallLogBindingSource.CancelEdit()

                            Dim FoundKort = From data In DataSet1.GetOverallLog
                               Where data.MemNo = MemNoStr
                               Select data

                            ' Only the Kort column is overwritten, so other columns already on the
                            ' row stay as they are.
                            For Each rw In FoundKort
                                rw.Kort = sumPts
                                GetOverallLogBindingSource.EndEdit()
                            Next
                        End Try

                    Next

                End With
                '*****************


                DataSet1.GetSchemeLog.Clear()


                ' The middle distance pass repeats the short pass with a fresh scratch table and
                ' writes its totals into the Middle column.
                With DataSet1

                    Dim myRace = From data In DataSet1.TruckRaceProgram Where data.Category = "MIDDLE DISTANCE"
                            Select data


                    RaceCounter = 0


                    For Each row In myRace
                        Dim race1name As String = row.Race1
                        Dim race2name As String = row.Race2

                        RaceCounter += 1

                        Dim Foundrace1 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                        ' The same three filters as in the short pass apply, again taking the
                        ' fastest NumberKoreFlights birds of the pooled pair.
                        If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And data.Loftname.Contains("JUNIOR") = False And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And (data.Loftname.ToUpper.Contains("JUNIOR") = True Or data.MemberNo.Contains("JUNIOR")) And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        If LeagueRadioButton.Checked = True Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And (data.League = SchemeComboBox.Text) And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        ' The set of members already placed starts empty for each middle distance
                        ' pair.
                        Dim placedMembers As New List(Of String)

                        Dim CountFlights As Integer = NumberKoreFlights

                        For Each rowRace In Foundrace1
                            'DETERMINE POINTS
                            '****************
                            Dim GetSchemeLogRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                            GetSchemeLogRow.MemNo = rowRace.MemberNo
                            GetSchemeLogRow.MemName = rowRace.LoftName

                            If CountFlights < 0 Then CountFlights = 0
                            GetSchemeLogRow.Points = CountFlights

                            ' The first-bird test runs before the single-bird test, so when both
                            ' flags are set a repeat bird keeps 1 point rather than 0.
                            If Founddata.First.FirstBirdCounts = True Then
                                If placedMembers.Contains(rowRace.MemberNo) = True Then
                                    GetSchemeLogRow.Points = 1
                                End If
                                placedMembers.Add(rowRace.MemberNo)
                            End If

                            If Founddata.First.SingleBird = True AndAlso Founddata.First.FirstBirdCounts = False Then
                                If placedMembers.Contains(rowRace.MemberNo) = True Then
                                    GetSchemeLogRow.Points = 0
                                End If
                                placedMembers.Add(rowRace.MemberNo)
                            End If

                            .GetSchemeLog.Rows.Add(GetSchemeLogRow)
                            CountFlights -= 1

                        Next

                        '****************

                    Next

                    ' Because GetSchemeLog was cleared after the short pass, these sums hold
                    ' middle distance points only.
                    Dim FoundCombined = From data In DataSet1.GetSchemeLog
                                        Group By data.MemNo Into Sum(data.Points)
                                        Order By Sum Descending

                    MemNoStr = ""
                    namestr = ""
                    sumPts = 0

                    For Each i In FoundCombined

                        Dim RowMemNo As String = i.MemNo
                        Dim FoundMem = From data In DataSet1.Members
                                  Where data.MemberNo = RowMemNo
                                  Select data
                        ' A member who already has a row from the short pass goes through the
                        ' catch path if the add fails, and the Middle total is set on that row.
                        Try
                            MemNoStr = i.MemNo
                            namestr = LoftNameOf(FoundMem, RowMemNo)
                            sumPts = i.Sum

                            Dim GetOverallLogRow As DataSet1.GetOverallLogRow = .GetOverallLog.NewGetOverallLogRow
                            GetOverallLogRow.MemNo = MemNoStr
                            GetOverallLogRow.MemName = namestr
                            GetOverallLogRow.Middle = sumPts
                            .GetOverallLog.Rows.Add(GetOverallLogRow)
                            GetOverallLogBindingSource.EndEdit()

                        Catch ex As Exception
                            GetOverallLogBindingSource.CancelEdit()

                            Dim FoundMiddle = From data In DataSet1.GetOverallLog
                               Where data.MemNo = MemNoStr
                               Select data

                            ' Only Middle is written here; a Kort value already on the row is
                            ' kept.
                            For Each rw In FoundMiddle
                                rw.Middle = sumPts
                                GetOverallLogBindingSource.EndEdit()
                            Next
                        End Try

                    Next

                End With
                ' The scratch table must be emptied again; otherwise the long distance sums would
                ' include middle distance points.
                DataSet1.GetSchemeLog.Clear()

                With DataSet1

                    ' The long distance pass follows the same steps and fills the Lank column.
                    Dim myRace = From data In DataSet1.TruckRaceProgram Where data.Category = "LONG DISTANCE"
                            Select data


                    RaceCounter = 0


                    For Each row In myRace
                        Dim race1name As String = row.Race1
                        Dim race2name As String = row.Race2

                        RaceCounter += 1

                        Dim Foundrace1 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                        If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And data.Loftname.Contains("JUNIOR") = False And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And (data.Loftname.ToUpper.Contains("JUNIOR") = True Or data.MemberNo.Contains("JUNIOR")) And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        If LeagueRadioButton.Checked = True Then
                            Foundrace1 = From data In DataSet1.RaceResults
                               Where (data.RaceName = race1name Or data.RaceName = race2name) And (data.League = SchemeComboBox.Text) And data.Fed = OrganisationComboBox.Text
                               Select data
                               Order By data.Velocity Descending
                               Take NumberKoreFlights
                        End If

                        Dim placedMembers As New List(Of String)

                        ' The points start again at MaxPoints for each long distance pair.
                        Dim CountFlights As Integer = NumberKoreFlights

                        For Each rowRace In Foundrace1
                            'DETERMINE POINTS
                            '****************
                            Dim GetSchemeLogRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                            GetSchemeLogRow.MemNo = rowRace.MemberNo
                            GetSchemeLogRow.MemName = rowRace.LoftName

                            If CountFlights < 0 Then CountFlights = 0
                            GetSchemeLogRow.Points = CountFlights

                            ' The repeat-bird rules match the other passes, so the three columns
                            ' are scored on the same system.
                            If Founddata.First.FirstBirdCounts = True Then
                                If placedMembers.Contains(rowRace.MemberNo) = True Then
                                    GetSchemeLogRow.Points = 1
                                End If
                                placedMembers.Add(rowRace.MemberNo)
                            End If

                            If Founddata.First.SingleBird = True AndAlso Founddata.First.FirstBirdCounts = False Then
                                If placedMembers.Contains(rowRace.MemberNo) = True Then
                                    GetSchemeLogRow.Points = 0
                                End If
                                placedMembers.Add(rowRace.MemberNo)
                            End If

                            .GetSchemeLog.Rows.Add(GetSchemeLogRow)
                            CountFlights -= 1

                        Next

                        '****************

                    Next


                    ' These sums hold long distance points only, grouped by member number and
                    ' ordered from the highest total down.
                    Dim FoundCombined = From data In DataSet1.GetSchemeLog
                                      Group By data.MemNo Into Sum(data.Points)
                                      Order By Sum Descending


                    MemNoStr = ""
                    namestr = ""
                    sumPts = 0

                    For Each i In FoundCombined

                        Dim RowMemNo As String = i.MemNo
                        Dim FoundMem = From data In DataSet1.Members
                                 Where data.MemberNo = RowMemNo
                                 Select data
                        ' As in the earlier passes, a failed add is handled by writing Lank onto
                        ' the rows already held for this member.
                        Try
                            MemNoStr = i.MemNo
                            namestr = LoftNameOf(FoundMem, RowMemNo)
                            sumPts = i.Sum

                            Dim GetOverallLogRow As DataSet1.GetOverallLogRow = .GetOverallLog.NewGetOverallLogRow
                            GetOverallLogRow.MemNo = MemNoStr
                            GetOverallLogRow.MemName = namestr
                            GetOverallLogRow.Lank = sumPts
                            .GetOverallLog.Rows.Add(GetOverallLogRow)
                            GetOverallLogBindingSource.EndEdit()

                        Catch ex As Exception
                            GetOverallLogBindingSource.CancelEdit()

                            Dim FoundLank = From data In DataSet1.GetOverallLog
                               Where data.MemNo = MemNoStr
                               Select data

                            ' Only Lank is written, so totals from earlier passes on the same row
                            ' are kept.
                            For Each rw In FoundLank
                                rw.Lank = sumPts
                                GetOverallLogBindingSource.EndEdit()
                            Next
                        End Try

                    Next


                End With

            End If


            ' An empty overall log means no pass found a scoring bird, so the report is not
            ' opened.
            If DataSet1.GetOverallLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If


            ' The report is bound to the dataset after all three passes have filled GetOverallLog.
            OverallSchemeRprt.SetDataSource(DataSet1)
            ' Crystal formula text must be a quoted string literal, so any single quote in the
            ' name is doubled: A'B becomes 'A''B'.
            OverallSchemeRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"



            Dim SchemeYearString As String = ""

            If AllBirdsRadioButton.Checked = True Then
                SchemeYearString = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                SchemeYearString = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                SchemeYearString = "OPEN RACES"
            End If

            ' The default title is set first and replaced in league mode, where the selected
            ' scheme name goes in front of it.
            OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - OVERALL LOG'"
            If LeagueRadioButton.Checked = True Then OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - OVERALL LOG'"

            Dim BasedOnstr As String = ""

            ' The label follows the same order as the scoring: first bird is checked before single
            ' bird, and all bird is used when neither flag is set.
            If Founddata.First.FirstBirdCounts = True Then
                BasedOnstr = "FIRST BIRD SYSTEM"

            ElseIf Founddata.First.SingleBird = True Then
                BasedOnstr = "SINGLE BIRD SYSTEM"

            Else
                BasedOnstr = "ALL BIRD SYSTEM"
            End If

            OverallSchemeRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOnstr & "'"

            ' The viewer form is given the prepared report and then shown.
            Reports.CrystalReportViewer1.ReportSource = OverallSchemeRprt
            Reports.Show()
        End If


    End Sub

End Class
