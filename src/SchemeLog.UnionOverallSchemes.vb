' Scores pigeon race results into per-member points for the organisation picked in
' OrganisationComboBox, and shows the totals as a Crystal report. The first Schemes row for that
' organisation supplies the point ceiling and the bird rule. The same scoring runs three times,
' once each for short-, middle- and long-distance races. Each run ranks every race's results by
' Velocity, writes one points row per bird into GetSchemeLog, sums those rows per member and
' writes the totals into one column of GetOverallLog. GetSchemeLog is scratch space emptied before
' each run, while GetOverallLog keeps all three columns and is bound to the report only after the
' last run.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SchemeLog
    Inherits Form

    ''' <summary>
    ''' Builds the overall log in three passes, one per distance: short-distance races fill Kort,
    ''' middle-distance Middle and long-distance Lank. Each pass scores into GetSchemeLog, sums per
    ''' member, then merges into GetOverallLog.
    ''' </summary>
    Public Sub UnionOverallSchemes()
        Dim RaceType As String = ""

        ' "E" makes the race filters below match every RaceType. If no radio button is checked,
        ' RaceType stays empty and only races whose RaceType equals the empty string match.
        If AllBirdsRadioButton.Checked = True Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceType = "TRAINING"
        End If

        ' Both tables are emptied first so totals from an earlier click do not carry over;
        ' GetSchemeLog is cleared again between passes.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.GetOverallLog.Clear()

        ' Only the first matching Schemes row is ever read. qroles1 is a deferred LINQ query, so
        ' each Count and First call below runs it again over Schemes.
        Dim qroles1 As IEnumerable(Of DataSet1.SchemesRow) = _
                        From myRow6 In DataSet1.Schemes _
                            Where myRow6.Organisation = OrganisationComboBox.Text _
                                Select myRow6

        ' With no scheme there is no point ceiling and no bird rule, so nothing is scored and no
        ' report is shown.
        If qroles1.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information, Nothing)
            Exit Sub
        Else
            ' MaxPoints has two roles: it is the points for the fastest bird in a race, and
            ' through Take it is the most birds scored per race. For example, MaxPoints 10 scores
            ' at most ten birds per race, worth 10 down to 1.
            Dim BirdsScore As Integer = qroles1.First.MaxPoints

            If qroles1.Count > 0 Then


                ' Races are limited to the chosen category and to this pass's distance.
                Dim qroles2 As IEnumerable(Of DataSet1.RaceProgramRow) = _
                        From myRow In DataSet1.RaceProgram _
                            Where (myRow.RaceType = RaceType Or RaceType = "E") And myRow.Category = "SHORT DISTANCE" _
                                 Select myRow

                Dim SNo1 As Integer = 0
                ' Each short-distance race is scored on its own. Every scored bird adds one row to
                ' GetSchemeLog, so a member with several birds in several races has many rows
                ' until the grouping below.
                For Each Col As DataSet1.RaceProgramRow In qroles2

                    Dim raceName1 As String = Col.RaceName
                    SNo1 = SNo1 + 1

                    Dim qroles7 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                    ' Exactly one of the three filters below applies, so qroles7 is always set
                    ' before the loop. With IncludeJuniors off outside a league run, JUNIORS birds
                    ' are left out.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then

                        ' The highest Velocity ranks first and gets the most points. Take caps
                        ' each race at BirdsScore birds.
                        qroles7 = _
                            (From myRow7 In DataSet1.RaceResults _
                             Where myRow7.RaceName = raceName1 _
                             And myRow7.MemberNo = myRow7.MemberNo And Col.Category = "SHORT DISTANCE" And myRow7.League <> "JUNIORS" _
                             Select myRow7).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If

                    ' Including juniors drops the League test, so every result for the race
                    ' competes for the BirdsScore places.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then

                        qroles7 = _
                            (From myRow7 In DataSet1.RaceResults _
                             Where myRow7.RaceName = raceName1 _
                             Select myRow7).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If


                    ' A league run uses the same unfiltered query whatever IncludeJuniors holds,
                    ' because the two blocks above only apply when LeagueRadioButton is unchecked.
                    If LeagueRadioButton.Checked = True Then

                        qroles7 = _
                               (From myRow7 In DataSet1.RaceResults _
                                Where myRow7.RaceName = raceName1 _
                                Select myRow7).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If


                    ' A new list is made for each race, so the first-bird and single-bird rules
                    ' only compare birds of one member within this race. A member's first bird in
                    ' the next race is scored by rank again.
                    Dim raceBirds As New List(Of String)()
                    ' SNo2 holds the rank points for the next bird: BirdsScore for the fastest,
                    ' and one less for each bird after it.
                    Dim SNo2 As Integer = BirdsScore

                    ' Enumerating qroles7 runs the sort and Take here. A race with fewer than
                    ' BirdsScore results simply yields fewer rows, and the lowest ranks go unused.
                    For Each col7 As DataSet1.RaceResultsRow In qroles7


                        Dim newRow7 = DataSet1.GetSchemeLog.NewGetSchemeLogRow()
                        newRow7.MemNo = col7.MemberNo
                        newRow7.MemName = col7.LoftName


                        ' The clamp means Points never drops below zero.
                        If SNo2 < 0 Then
                            SNo2 = 0
                        End If
                        newRow7.Points = SNo2

                        ' Worked example with BirdsScore 10: member A's birds finish first and
                        ' second, and member B's bird finishes third. A's first bird gets 10. A's
                        ' second bird is found in raceBirds and gets 1 instead of 9. B's bird
                        ' still gets 8, because SNo2 falls for every bird.
                        If qroles1.First.FirstBirdCounts = True Then
                            If raceBirds.Contains(col7.MemberNo) Then
                                newRow7.Points = 1
                            End If
                            ' The MemberNo is added again on repeats. Contains stays true either
                            ' way, so the duplicate entries change nothing.
                            raceBirds.Add(col7.MemberNo)

                        End If

                        ' This runs after the first-bird check; if both flags are set, the first-bird
                        ' rule applies.
                        If qroles1.First.SingleBird = True AndAlso qroles1.First.FirstBirdCounts = False Then
                            ' Under the single-bird rule the same example gives A's second bird 0
                            ' points, so only a member's best bird in each race earns points.
                            If raceBirds.Contains(col7.MemberNo) Then
                                newRow7.Points = 0
                            End If
                            raceBirds.Add(col7.MemberNo)

                        End If

                        DataSet1.GetSchemeLog.Rows.Add(newRow7)
                        ' The decrement happens whether or not the points were replaced, so rank
                        ' points follow finishing position and not how many members have scored.
                        SNo2 = SNo2 - 1
                    Next

                Next


                ' Groups every short-distance row by MemNo and sums Points, largest total first;
                ' this order becomes the order of rows added to GetOverallLog. For example, A
                ' scoring 10+1 in one race and 7 in another gets Sum 18.
                Dim qMember = From row In DataSet1.GetSchemeLog _
                    Group row By row.MemNo Into Sum(row.Points) Order By Sum Descending


                Dim memberRows1 As IEnumerable(Of DataSet1.MembersRow)
                ' These are declared outside the loop so the catch block can read the member
                ' number and total set in the Try.
                Dim gNo As String = ""
                Dim gName As String = ""
                Dim gTotal As Integer = 0

                For Each Col5 In qMember

                    Dim memNo1 As String = Col5.MemNo
                    ' Looks the member up by MemNo. If no row matches, the name
                    ' comes from GetSchemeLog.
                    memberRows1 = From myRow4 In DataSet1.Members _
                            Where myRow4.MemberNo = memNo1 _
                            Select myRow4


                    ' In this pass GetOverallLog starts empty and each MemNo appears once in
                    ' qMember, so each member normally gets a new row with only Kort set.
                    Try
                        gNo = Col5.MemNo
                        gName = LoftNameOf(memberRows1, memNo1)
                        gTotal = Col5.Sum

                        Dim newRowGrand = DataSet1.GetOverallLog.NewGetOverallLogRow()
                        newRowGrand.MemNo = gNo
                        newRowGrand.MemName = gName
                        ' Kort holds the short-distance pass total.
                        newRowGrand.Kort = gTotal
                        DataSet1.GetOverallLog.Rows.Add(newRowGrand)
                        Me.GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' On any exception the pending edit is cancelled, and the total is written
                        ' into whatever GetOverallLog rows already carry this MemNo. If no row
                        ' does, this member's Kort total is not recorded.
                        Me.GetOverallLogBindingSource.CancelEdit()

                        Dim overallRows = From myRow11 In DataSet1.GetOverallLog _
                                      Where myRow11.MemNo = gNo _
                                            Select myRow11

                        For Each Col6 In overallRows
                            Col6.Kort = gTotal
                            Me.GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try


                Next


                ' Cleared so the middle-distance totals do not include the short-distance points scored above.
                DataSet1.GetSchemeLog.Clear()

                ' Race selection is the same as in the short pass, but for MIDDLE DISTANCE. The
                ' first scheme row still supplies BirdsScore and the bird rules.
                Dim qroles11 As IEnumerable(Of DataSet1.RaceProgramRow) = _
                        From myRow11 In DataSet1.RaceProgram _
                            Where (myRow11.RaceType = RaceType Or RaceType = "E") And myRow11.Category = "MIDDLE DISTANCE" _
                                Select myRow11

                Dim SNo5 As Integer = 0

                For Each Col11 As DataSet1.RaceProgramRow In qroles11

                    Dim raceName2 As String = Col11.RaceName
                    SNo5 = SNo5 + 1

                    Dim qroles71 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                    ' Same three-way choice as the first pass, for middle-distance races.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then

                        ' Col11.Category is already MIDDLE DISTANCE through qroles11, so that test
                        ' always holds; only RaceName and League narrow the results.
                        qroles71 = _
                             (From myRow71 In DataSet1.RaceResults _
                              Where myRow71.RaceName = raceName2 _
                                         And Col11.Category = "MIDDLE DISTANCE" And myRow71.League <> "JUNIORS" _
                             Select myRow71).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If

                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then

                        qroles71 = _
                             (From myRow71 In DataSet1.RaceResults _
                              Where myRow71.RaceName = raceName2 _
                             Select myRow71).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If


                    If LeagueRadioButton.Checked = True Then

                        qroles71 = _
                                 (From myRow71 In DataSet1.RaceResults _
                                  Where myRow71.RaceName = raceName2 _
                                          Select myRow71).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If


                    Dim raceBirds1 As New List(Of String)()
                    ' Like SNo2, SNo6 restarts at BirdsScore for each race.
                    Dim SNo6 As Integer = BirdsScore

                    For Each col71 As DataSet1.RaceResultsRow In qroles71


                        Dim newRow71 = DataSet1.GetSchemeLog.NewGetSchemeLogRow()
                        newRow71.MemNo = col71.MemberNo
                        newRow71.MemName = col71.LoftName


                        If SNo6 < 0 Then
                            SNo6 = 0
                        End If
                        newRow71.Points = SNo6

                        ' Same first-bird and single-bird rules as the first pass, applied per
                        ' race to middle-distance races.
                        If qroles1.First.FirstBirdCounts = True Then
                            If raceBirds1.Contains(col71.MemberNo) Then
                                newRow71.Points = 1
                            End If
                            raceBirds1.Add(col71.MemberNo)

                        End If

                        If qroles1.First.SingleBird = True AndAlso qroles1.First.FirstBirdCounts = False Then
                            If raceBirds1.Contains(col71.MemberNo) Then
                                newRow71.Points = 0
                            End If
                            raceBirds1.Add(col71.MemberNo)

                        End If

                        DataSet1.GetSchemeLog.Rows.Add(newRow71)
                        SNo6 = SNo6 - 1
                    Next

                Next


                ' The sums cover middle-distance rows only, because GetSchemeLog was cleared after
                ' the short pass.
                Dim qMember2 = From row In DataSet1.GetSchemeLog _
                           Group row By row.MemNo Into Sum(row.Points) Order By Sum Descending

                Dim memberRows2 As IEnumerable(Of DataSet1.MembersRow)
                ' These variables are shared with the short pass and are reset here before the
                ' middle totals are written.
                gNo = ""
                gName = ""
                gTotal = 0

                For Each Col8 In qMember2

                    Dim memNo2 As String = Col8.MemNo
                    memberRows2 = From myRow9 In DataSet1.Members _
                            Where myRow9.MemberNo = memNo2 _
                            Select myRow9


                    Try
                        gNo = Col8.MemNo
                        gName = LoftNameOf(memberRows2, memNo2)
                        gTotal = Col8.Sum

                        Dim newRowGrand1 = DataSet1.GetOverallLog.NewGetOverallLogRow()
                        newRowGrand1.MemNo = gNo
                        newRowGrand1.MemName = gName
                        ' Middle holds the middle-distance pass total.
                        newRowGrand1.Middle = gTotal
                        ' A member already added in the short pass is merged only through the
                        ' catch below. If Rows.Add throws for the repeated MemNo, the existing row
                        ' gets Middle; if it does not throw, the member has a second row.
                        DataSet1.GetOverallLog.Rows.Add(newRowGrand1)
                        Me.GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' For a repeated member, the existing row keeps its Kort value and gains
                        ' Middle = gTotal.
                        Me.GetOverallLogBindingSource.CancelEdit()

                        Dim overallRows = From myRow11 In DataSet1.GetOverallLog _
                                          Where myRow11.MemNo = gNo _
                                                Select myRow11

                        For Each Col10 In overallRows
                            Col10.Middle = gTotal
                            Me.GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try


                Next


                ' Cleared so the long-distance totals count only long-distance races.
                DataSet1.GetSchemeLog.Clear()

                ' Long-distance races are selected with the same RaceType rule. The three
                ' categories are matched by exact text, so a race with any other Category value is
                ' never scored.
                Dim qroles21 As IEnumerable(Of DataSet1.RaceProgramRow) = _
                       From myRow21 In DataSet1.RaceProgram _
                           Where (myRow21.RaceType = RaceType Or RaceType = "E") And myRow21.Category = "LONG DISTANCE" _
                               Select myRow21

                Dim SNo11 As Integer = 0

                For Each Col21 As DataSet1.RaceProgramRow In qroles21

                    Dim raceName3 As String = Col21.RaceName
                    SNo11 = SNo11 + 1

                    Dim qroles72 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                    ' Unlike the earlier passes, this runs for every non-league run. When
                    ' IncludeJuniors is set, the next block replaces it with the query that keeps
                    ' the JUNIORS birds.
                    If LeagueRadioButton.Checked = False Then

                        ' Col21.Category always equals LONG DISTANCE here through qroles21, so
                        ' RaceName and League are what filter the results.
                        qroles72 = _
                             (From myRow72 In DataSet1.RaceResults _
                              Where myRow72.RaceName = raceName3 _
                                         And Col21.Category = "LONG DISTANCE" And myRow72.League <> "JUNIORS" _
                             Select myRow72).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If

                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then

                        qroles72 = _
                             (From myRow72 In DataSet1.RaceResults _
                              Where myRow72.RaceName = raceName3 _
                             Select myRow72).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If

                    ' As in the other passes, a league run keeps every result, juniors included.
                    If LeagueRadioButton.Checked = True Then

                        qroles72 = _
                                 (From myRow72 In DataSet1.RaceResults _
                                  Where myRow72.RaceName = raceName3 _
                                          Select myRow72).OrderByDescending(Function(n) n.Velocity).Take(BirdsScore)

                    End If


                    Dim raceBirds2 As New List(Of String)()
                    ' SNo12 restarts at BirdsScore for each long-distance race, giving the same
                    ' scale of points as the other passes.
                    Dim SNo12 As Integer = BirdsScore

                    ' Long-distance scoring repeats the same steps as the earlier passes: rank
                    ' points, the clamp, then the first-bird or single-bird override.
                    For Each col72 As DataSet1.RaceResultsRow In qroles72


                        Dim newRow72 = DataSet1.GetSchemeLog.NewGetSchemeLogRow()
                        newRow72.MemNo = col72.MemberNo
                        newRow72.MemName = col72.LoftName


                        If SNo12 < 0 Then
                            SNo12 = 0
                        End If
                        newRow72.Points = SNo12

                        ' Same per-race rules as the earlier passes, applied to long-distance races.
                        If qroles1.First.FirstBirdCounts = True Then
                            If raceBirds2.Contains(col72.MemberNo) Then
                                newRow72.Points = 1
                            End If
                            raceBirds2.Add(col72.MemberNo)

                        End If

                        If qroles1.First.SingleBird = True AndAlso qroles1.First.FirstBirdCounts = False Then
                            If raceBirds2.Contains(col72.MemberNo) Then
                                newRow72.Points = 0
                            End If
                            raceBirds2.Add(col72.MemberNo)

                        End If

                        DataSet1.GetSchemeLog.Rows.Add(newRow72)
                        SNo12 = SNo12 - 1
                    Next

                Next


                ' Sums long-distance points per member; GetSchemeLog holds only this pass's rows
                ' after the clear above.
                Dim qMember3 = From row In DataSet1.GetSchemeLog _
                           Group row By row.MemNo Into Sum(row.Points) Order By Sum Descending


                Dim memberRows3 As IEnumerable(Of DataSet1.MembersRow)
                gNo = ""
                gName = ""
                gTotal = 0

                For Each Col11 In qMember3

                    Dim memNo3 As String = Col11.MemNo
                    memberRows3 = From myRow12 In DataSet1.Members _
                            Where myRow12.MemberNo = memNo3 _
                            Select myRow12


                    Try
                        gNo = Col11.MemNo
                        gName = LoftNameOf(memberRows3, memNo3)
                        gTotal = Col11.Sum

                        Dim newRowGrand2 = DataSet1.GetOverallLog.NewGetOverallLogRow()
                        newRowGrand2.MemNo = gNo
                        newRowGrand2.MemName = gName
                        ' Lank holds the long-distance pass total.
                        newRowGrand2.Lank = gTotal
                        ' A member who scores only in long races gets a new row holding just Lank.
                        ' A member already present from either earlier pass is merged only if Add
                        ' throws, through the catch below.
                        DataSet1.GetOverallLog.Rows.Add(newRowGrand2)
                        Me.GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' The catch writes Lank into the existing row and leaves its Kort and
                        ' Middle values unchanged.
                        Me.GetOverallLogBindingSource.CancelEdit()

                        Dim overallRows = From myRow11 In DataSet1.GetOverallLog _
                                          Where myRow11.MemNo = gNo _
                                                Select myRow11

                        For Each Col13 In overallRows
                            Col13.Lank = gTotal
                            Me.GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try


                Next


            End If


            ' The log is empty when no pass wrote a row. The report is then skipped, after the
            ' message.
            If DataSet1.GetOverallLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information, Nothing)
                Exit Sub
            End If

            ' The whole DataSet is passed, so the report reads GetOverallLog as filled by the
            ' three passes.
            OverallSchemeRprt.SetDataSource(DataSet1)
            ' Formula text must be a quoted literal, so single quotes in the name are doubled; for
            ' example, Bird's Club becomes 'Bird''s Club'.
            OverallSchemeRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            ' When ComboBox1 has text, the title is replaced by organisation, a dash and that
            ' text, with the same quote doubling.
            If ComboBox1.Text <> "" Then
                OverallSchemeRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            ' If no category button is checked, the label stays empty to match the empty RaceType
            ' filter above, and the title ends in OVERALL LOG - with nothing after it.
            Dim raceCategory As String = ""
            If AllBirdsRadioButton.Checked = True Then
                raceCategory = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                raceCategory = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                raceCategory = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                raceCategory = "TRAINING RACES"
            End If

            OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'OVERALL LOG - " & raceCategory & "'"
            ' A league run puts the SchemeComboBox text in front of the same title, with its
            ' quotes doubled the same way.
            If LeagueRadioButton.Checked = True Then
                OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - OVERALL LOG - " & raceCategory & "'"
            End If

            Dim schemeType1 As String = ""

            ' If both flags are set, the label says first bird, as the points above do.
            If qroles1.First.FirstBirdCounts = True Then
                schemeType1 = "FIRST BIRD SYSTEM"
            ElseIf qroles1.First.SingleBird = True Then
                schemeType1 = "SINGLE BIRD SYSTEM"
            Else
                schemeType1 = "ALL BIRD SYSTEM"
            End If

            ' BasedOn shows the bird rule taken from the same first scheme row that drove the
            ' scoring.
            OverallSchemeRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & schemeType1 & "'"

            ' The report goes to the viewer on the Reports form, which is then shown.
            Reports.CrystalReportViewer1.ReportSource = OverallSchemeRprt
            Reports.Show()

        End If
    End Sub

End Class
