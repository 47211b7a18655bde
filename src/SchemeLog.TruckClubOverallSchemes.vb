' Turns the race results of one organisation's truck scheme into a points log per member and shows
' it in a Crystal Reports viewer. For each distance category, the race pairs come from
' TruckRaceProgram. Each pair's club results are ranked by velocity, scored into the scratch table
' GetSchemeLog, and then summed per member into GetOverallLog. GetSchemeLog is emptied between
' categories, so each column holds only its own category's points, while GetOverallLog builds up
' across all three passes. The scheme row's MaxPoints, FirstBirdCounts and SingleBird values
' decide the scoring and the report's "BasedOn" heading.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds GetOverallLog for the club's scheme in three passes over its short, middle and long
    ''' distance truck races, writing the per-member totals into Kort, Middle and Lank in turn,
    ''' then shows the report. Only the first scheme found for the club is used.
    ''' </summary>
    Sub TruckClubOverallSchemes()
        ' Both tables are emptied first so that a repeat run does not add to the rows of the
        ' previous run.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.GetOverallLog.Clear()
        ' The scheme is matched on the organisation text in the combo box. The query is deferred,
        ' so Count and each UnitsQy(0) evaluate it again against Schemes.
        Dim UnitsQy = From UNR In DataSet1.Schemes Where UNR.Organisation = OrganisationComboBox.Text
                      Select UNR
        ' When no scheme matches, only the message appears; the report is not opened and both
        ' tables stay empty.
        If UnitsQy.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
        Else
            ' MaxPts does two jobs: it caps how many birds are taken from each race pair, and it
            ' is the score of the fastest bird, which falls by one for each place after it.
            Dim MaxPts = UnitsQy(0).MaxPoints
            If UnitsQy.Count > 0 Then
                ' Each program row names two races, and their results are pooled and ranked
                ' together. A pair therefore yields at most MaxPts scored birds in total, not
                ' MaxPts per race. The category text must match exactly.
                Dim Racing3QueryRace = From PR In DataSet1.TruckRaceProgram Where PR.Category = "SHORT DISTANCE" _
                                       Select PR
                Dim NewSubID As Integer = 0
                For Each PRR In Racing3QueryRace
                    Dim DDR1 = PRR.Race1
                    Dim DDR2 = PRR.Race2
                    Dim Race2Qy As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                    NewSubID = NewSubID + 1
                    ' These three conditions cover every combination, so Race2Qy is always set.
                    ' All three rank the club's birds of both races by Velocity; with juniors off,
                    ' JUNIORS birds are left out.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' Take(MaxPts) keeps only the fastest birds after the descending sort;
                        ' when MaxPts is 0, the pair adds no rows.
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) And RRO.League <> "JUNIORS" Order By RRO.Velocity Descending
                                   Select RRO).Take(MaxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) Order By RRO.Velocity Descending
                                  Select RRO).Take(MaxPts)
                    End If
                    ' League mode ignores the IncludeJuniors setting and keeps JUNIORS birds.
                    If LeagueRadioButton.Checked = True Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) Order By RRO.Velocity Descending
                                   Select RRO).Take(MaxPts)
                    End If
                    ' FastList is created anew for each race pair, so the first-bird and
                    ' single-bird rules only compare birds within one pair. A member's first bird
                    ' in the next pair scores at full place value again.
                    Dim FastList As New List(Of String)
                    ' Worked example with MaxPts = 5: the five birds taken score 5, 4, 3, 2 and 1
                    ' in velocity order.
                    Dim Points = MaxPts
                    For Each SN In Race2Qy
                        Dim SrRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        SrRow.MemNo = SN.MemberNo
                        SrRow.MemName = SN.LoftName
                        If Points < 0 Then
                            Points = 0
                        End If
                        SrRow.Points = Points
                        ' Under the first-bird rule, a member's fastest bird in the pair keeps its
                        ' place score and each further bird gets 1. With MaxPts = 5 and member A
                        ' in places 1 and 3, A scores 5 + 1, and the bird in place 4 still gets 2,
                        ' because Points falls for every bird, repeated or not.
                        If UnitsQy(0).FirstBirdCounts = True Then
                            If FastList.Contains(SN.MemberNo) Then
                                SrRow.Points = 1
                            End If
                            FastList.Add(SN.MemberNo)
                        End If
                        ' The single-bird rule applies only when the first-bird flag is off, so
                        ' when both flags are set the first-bird rule wins. A member's later birds
                        ' score 0 here but still use up a place.
                        If UnitsQy(0).SingleBird = True And UnitsQy(0).FirstBirdCounts = False Then
                            If FastList.Contains(SN.MemberNo) Then
                                SrRow.Points = 0
                            End If
                            FastList.Add(SN.MemberNo)
                        End If
                        ' Rows from every pair in the category build up in GetSchemeLog until the
                        ' totals below are taken.
                        DataSet1.GetSchemeLog.Rows.Add(SrRow)
                        Points = Points - 1
                    Next
                Next
                ' Sums each member's points over all pairs of the category, highest total first.
                ' The order only decides which member's row is handled first.
                Dim AverageQuery = (From LG In DataSet1.GetSchemeLog Group By LG.MemNo _
                                    Into Sum = Sum(LG.Points) Order By Sum Descending)
                Dim HandledMemberNo = ""
                Dim LoftName As String = ""
                Dim TotalPoints As Integer = 0
                For Each RR In AverageQuery
                    Dim QueryMemberNo = RR.MemNo
                    ' The Members rows for this number are passed, together with the number, to
                    ' LoftNameOf for the name written to the log.
                    Dim Mem1Qy = From MQ In DataSet1.Members Where MQ.MemberNo = QueryMemberNo
                                 Select MQ
                    ' If adding the row throws, the catch writes the total onto any row already
                    ' held for this member, so a member met in an earlier pass ends up with one
                    ' row carrying several columns. HandledMemberNo is set before the member lookup so the
                    ' catch still knows which member it was handling.
                    Try
                        HandledMemberNo = RR.MemNo
                        LoftName = LoftNameOf(Mem1Qy, QueryMemberNo)
                        TotalPoints = RR.Sum
                        ' A row created in this pass sets only MemNo, MemName and Kort; Middle and
                        ' Lank are not set here.
                        Dim SrRow As DataSet1.GetOverallLogRow = DataSet1.GetOverallLog.NewGetOverallLogRow
                        SrRow.MemNo = HandledMemberNo
                        SrRow.MemName = LoftName
                        SrRow.Kort = TotalPoints
                        DataSet1.GetOverallLog.Rows.Add(SrRow)
                        ' EndEdit commits any pending edit held by GetOverallLogBindingSource
                        ' after the row is added.
                        GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        GetOverallLogBindingSource.CancelEdit()
                        Dim ChangeRows = From CR In DataSet1.GetOverallLog Where CR.MemNo = HandledMemberNo
                                        Select CR
                        ' Every GetOverallLog row whose MemNo matches receives this pass's total
                        ' in Kort.
                        For Each Chg In ChangeRows
                            Chg.Kort = TotalPoints
                            GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
                ' Without this clear, the middle-distance sums would also count the short-distance
                ' rows still in the scratch table.
                DataSet1.GetSchemeLog.Clear()
                ' Second pass, the middle-distance races; totals go to Middle.
                Dim Racing3QueryRace2 = From PR In DataSet1.TruckRaceProgram Where PR.Category = "MIDDLE DISTANCE" _
                                        Select PR
                NewSubID = 0
                ' Scoring here matches the short-distance pass: velocity rank within the pair,
                ' capped at MaxPts, with the same first-bird and single-bird rules and a fresh
                ' FastList per pair.
                For Each PRR In Racing3QueryRace2
                    Dim DDR1 = PRR.Race1
                    Dim DDR2 = PRR.Race2
                    Dim Race2Qy As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                    NewSubID = NewSubID + 1
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) And RRO.League <> "JUNIORS" Order By RRO.Velocity Descending
                                   Select RRO).Take(MaxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) Order By RRO.Velocity Descending
                                  Select RRO).Take(MaxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) Order By RRO.Velocity Descending
                                                    Select RRO).Take(MaxPts)
                    End If
                    Dim FastList As New List(Of String)
                    Dim Points = MaxPts
                    For Each SN In Race2Qy
                        Dim SrRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        SrRow.MemNo = SN.MemberNo
                        SrRow.MemName = SN.LoftName
                        If Points < 0 Then
                            Points = 0
                        End If
                        SrRow.Points = Points
                        If UnitsQy(0).FirstBirdCounts = True Then
                            If FastList.Contains(SN.MemberNo) Then
                                SrRow.Points = 1
                            End If
                            FastList.Add(SN.MemberNo)
                        End If
                        If UnitsQy(0).SingleBird = True And UnitsQy(0).FirstBirdCounts = False Then
                            If FastList.Contains(SN.MemberNo) Then
                                SrRow.Points = 0
                            End If
                            FastList.Add(SN.MemberNo)
                        End If
                        DataSet1.GetSchemeLog.Rows.Add(SrRow)
                        Points = Points - 1
                    Next
                Next
                ' Middle totals come from middle-distance rows only, because the scratch table was
                ' cleared above.
                Dim AverageQuery2 = (From LG In DataSet1.GetSchemeLog Group By LG.MemNo _
                                     Into Sum = Sum(LG.Points) Order By Sum Descending)
                HandledMemberNo = ""
                LoftName = ""
                TotalPoints = 0
                For Each RR In AverageQuery2
                    Dim QueryMemberNo = RR.MemNo
                    Dim Mem1Qy = From MQ In DataSet1.Members Where MQ.MemberNo = QueryMemberNo
                                 Select MQ
                    Try
                        HandledMemberNo = RR.MemNo
                        LoftName = LoftNameOf(Mem1Qy, QueryMemberNo)
                        TotalPoints = RR.Sum
                        ' A row created here sets only Middle, so Kort stays unset for a member
                        ' who had no short-distance row.
                        Dim SrRow As DataSet1.GetOverallLogRow = DataSet1.GetOverallLog.NewGetOverallLogRow
                        SrRow.MemNo = HandledMemberNo
                        SrRow.MemName = LoftName
                        SrRow.Middle = TotalPoints
                        DataSet1.GetOverallLog.Rows.Add(SrRow)
                        GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        GetOverallLogBindingSource.CancelEdit()
                        Dim ChangeRows = From CR In DataSet1.GetOverallLog Where CR.MemNo = HandledMemberNo
                                         Select CR
                        For Each Chg In ChangeRows
                            ' The middle-distance total lands beside any Kort value already on the
                            ' member's row.
                            Chg.Middle = TotalPoints
                            GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
                ' Clearing again keeps the long-distance totals apart from the middle-distance
                ' rows.
                DataSet1.GetSchemeLog.Clear()
                ' Third pass, the long-distance races; totals go to Lank.
                Dim Racing3QueryRace3 = From PR In DataSet1.TruckRaceProgram Where PR.Category = "LONG DISTANCE" _
                                        Select PR
                NewSubID = 0
                ' The same scoring is applied once more, this time to the long-distance race
                ' pairs.
                For Each PRR In Racing3QueryRace3
                    Dim DDR1 = PRR.Race1
                    Dim DDR2 = PRR.Race2
                    Dim Race2Qy As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                    NewSubID = NewSubID + 1
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) And RRO.League <> "JUNIORS" Order By RRO.Velocity Descending
                                   Select RRO).Take(MaxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) Order By RRO.Velocity Descending
                                  Select RRO).Take(MaxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        Race2Qy = (From RRO In DataSet1.RaceResults Where RRO.Club = UnitsQy(0).Organisation And (RRO.RaceName = DDR1 Or RRO.RaceName = DDR2) Order By RRO.Velocity Descending
                                                    Select RRO).Take(MaxPts)
                    End If
                    Dim FastList As New List(Of String)
                    Dim Points = MaxPts
                    For Each SN In Race2Qy
                        Dim SrRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        SrRow.MemNo = SN.MemberNo
                        SrRow.MemName = SN.LoftName
                        If Points < 0 Then
                            Points = 0
                        End If
                        SrRow.Points = Points
                        If UnitsQy(0).FirstBirdCounts = True Then
                            If FastList.Contains(SN.MemberNo) Then
                                SrRow.Points = 1
                            End If
                            FastList.Add(SN.MemberNo)
                        End If
                        If UnitsQy(0).SingleBird = True And UnitsQy(0).FirstBirdCounts = False Then
                            If FastList.Contains(SN.MemberNo) Then
                                SrRow.Points = 0
                            End If
                            FastList.Add(SN.MemberNo)
                        End If
                        DataSet1.GetSchemeLog.Rows.Add(SrRow)
                        Points = Points - 1
                    Next
                Next
                ' Lank totals come from long-distance rows only.
                Dim AverageQuery3 = (From LG In DataSet1.GetSchemeLog Group By LG.MemNo _
                                     Into Sum = Sum(LG.Points) Order By Sum Descending)
                HandledMemberNo = ""
                LoftName = ""
                TotalPoints = 0
                For Each RR In AverageQuery3
                    Dim QueryMemberNo = RR.MemNo
                    Dim Mem1Qy = From MQ In DataSet1.Members Where MQ.MemberNo = QueryMemberNo
                                 Select MQ
                    Try
                        HandledMemberNo = RR.MemNo
                        LoftName = LoftNameOf(Mem1Qy, QueryMemberNo)
                        TotalPoints = RR.Sum
                        Dim SrRow As DataSet1.GetOverallLogRow = DataSet1.GetOverallLog.NewGetOverallLogRow
                        SrRow.MemNo = HandledMemberNo
                        SrRow.MemName = LoftName
                        ' A row created here sets only Lank; a member with no earlier row has Kort
                        ' and Middle unset.
                        SrRow.Lank = TotalPoints
                        DataSet1.GetOverallLog.Rows.Add(SrRow)
                        GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        GetOverallLogBindingSource.CancelEdit()
                        Dim ChangeRows = From CR In DataSet1.GetOverallLog Where CR.MemNo = HandledMemberNo
                                         Select CR
                        For Each Chg In ChangeRows
                            Chg.Lank = TotalPoints
                            GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            End If
            ' The count covers rows from all three passes, so the report opens if any category
            ' produced at least one result row.
            If DataSet1.GetOverallLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
            Else

                ' The report is bound to the whole DataSet1 rather than to a single table.
                OverallSchemeRprt.SetDataSource(DataSet1)

                Dim Clubs1x = From ORG In DataSet1.Clubs Where ORG.ClubName = OrganisationComboBox.Text
                              Select ORG
                ' Crystal formula text must be a quoted string literal, so the club's full name is
                ' wrapped in single quotes and each apostrophe inside it is doubled. A name with
                ' one apostrophe reaches the formula with two in its place. The club is found by
                ' the same combo text used to find the scheme.
                OverallSchemeRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Clubs1x(0).ClubFullName.Replace("'", "''") & "'"
                OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - OVERALL LOG'"
                If LeagueRadioButton.Checked = True Then
                    ' In league mode, the fixed heading is replaced by the selected scheme name in
                    ' front of the same text, with apostrophes escaped the same way.
                    OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - OVERALL LOG" & "'"
                End If

                Dim BsdVal As String = ""
                ' The label follows the same precedence as the scoring: first-bird before
                ' single-bird, and all-bird when neither flag is set, in which case every bird
                ' scores by its place.
                If UnitsQy(0).FirstBirdCounts = True Then
                    BsdVal = "FIRST BIRD SYSTEM"
                ElseIf UnitsQy(0).SingleBird = True Then
                    BsdVal = "SINGLE BIRD SYSTEM"
                Else
                    BsdVal = "ALL BIRD SYSTEM"
                End If
                OverallSchemeRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BsdVal & "'"

                ' The report is given to the viewer on the Reports form before the form is shown,
                ' so the form opens with this log loaded.
                Reports.CrystalReportViewer1.ReportSource = OverallSchemeRprt
                Reports.Show()
            End If
        End If
    End Sub
End Class
