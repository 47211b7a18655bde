' Turns race results into a season points log for the truck long-distance program and passes it to
' a Crystal report. For each program race, the fastest birds over its two races score falling
' points in the per-race GetSchemeLog table. Each member's sum then lands in that race's R column
' of SchemeLog, which builds up across all races. The scheme row found for the organisation sets
' how many birds score and whether a member's later birds score full points, 1 or 0. The same
' program is then walked again to write race headings, organisation, log name and scoring system
' into the landscape report when there are more than eight races, or the portrait report
' otherwise.
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the truck long-distance season log: one R1 to R16 column per race in the truck
    ''' program, then fills the landscape or portrait report.
    ''' </summary>
    Public Sub TruckClubLongSchemes()
        'Truck - Long Distance
        DataSet1.GetSchemeLog.Clear()
        ' SchemeLog is cleared only here, once per run, because it collects every race's column.
        ' GetSchemeLog is cleared again for each race further down.
        DataSet1.SchemeLog.Clear()

        'check scheme
        Dim sch = From s In DataSet1.Schemes Where s.Organisation = OrganisationComboBox.Text Select s
        ' With no scheme row for the chosen organisation nothing is built and no report is shown.
        If sch.Count = 0 Then MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information) : Exit Sub
        ' MaxPoints serves twice: it caps how many birds score in a race and it is the score of
        ' the fastest bird.
        Dim Pts = sch.First.MaxPoints

        If sch.Count > 0 Then
            ' Each program row names two races, Race1 and Race2, whose results are pooled and
            ' ranked as one.
            Dim tp = From prog In DataSet1.TruckRaceProgram Where prog.Category = "LONG DISTANCE" Select prog
            ' x is the race's position in the program and picks its R column; a race past the 16th
            ' gets no column. Headings further down walk the same program, so columns and
            ' headings line up.
            Dim x As Integer = 0
            For Each p In tp
                x = x + 1
                'result for organisation
                Dim RRs As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' The three filters below are exclusive: a league run takes the last one,
                ' otherwise IncludeJuniors picks between the first two, so RRs is always set.
                ' Here, member numbers comparing at or above "J0000" are left out.
                If Me.LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' Ordered by velocity, fastest first, over both races of the truck race.
                    RRs = (From dis In DataSet1.RaceResults
                              Where (dis.RaceName = p.Race1 Or dis.RaceName = p.Race2) And dis.Club = OrganisationComboBox.Text And dis.MemberNo < "J0000" _
                            Select dis).OrderByDescending(Function(obj) obj.Velocity).Take(Pts)
                End If


                If Me.LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    RRs = (From dis In DataSet1.RaceResults
                              Where (dis.RaceName = p.Race1 Or dis.RaceName = p.Race2) And dis.Club = OrganisationComboBox.Text _
                            Select dis).OrderByDescending(Function(obj) obj.Velocity).Take(Pts)
                End If

                If Me.LeagueRadioButton.Checked Then
                    ' A league run filters on the league, not organisation, so every organisation's
                    ' birds compete together.
                    RRs = (From dis In DataSet1.RaceResults
                              Where (dis.RaceName = p.Race1 Or dis.RaceName = p.Race2) And dis.League = SchemeComboBox.Text _
                            Select dis).OrderByDescending(Function(obj) obj.Velocity).Take(Pts)
                End If


                ' Cleared per race so the grouping below sums only this race's points.
                DataSet1.GetSchemeLog.Clear()
                Dim PlacedMembers As New List(Of String)
                ' Points drops by one per bird taken. With MaxPoints 5 the five fastest birds
                ' score 5, 4, 3, 2, 1.
                Dim Points As Integer = Pts
                For Each rs In RRs
                    Dim rw = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    rw.MemNo = rs.MemberNo
                    rw.MemName = rs.LoftName
                    If Points < 0 Then Points = 0
                    rw.Points = Points
                    ' Under FirstBirdCounts a member's second and later birds score 1 each. With
                    ' MaxPoints 3 and birds A, A, B in speed order, A scores 3 + 1 = 4 and B
                    ' scores 1.
                    If sch.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(rs.MemberNo) = True Then rw.Points = 1
                        PlacedMembers.Add(rs.MemberNo)
                    End If
                    ' Under SingleBird alone, later birds of a placed member score 0 but still use
                    ' up a place. The same A, A, B run gives A 3 and B 1.
                    If sch.First.SingleBird AndAlso Not sch.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(rs.MemberNo) = True Then rw.Points = 0
                        PlacedMembers.Add(rs.MemberNo)
                    End If
                    DataSet1.GetSchemeLog.Rows.Add(rw)
                    Points = Points - 1
                Next

                ' One entry per member with that member's points summed for this race, highest
                ' first.
                Dim Merged = (From log In DataSet1.GetSchemeLog _
                           Group By log.MemNo Into Sum(log.Points)).OrderByDescending(Function(t) t.Sum)


                ' Declared outside the Try so the Catch can still read the member and total of the
                ' row that failed.
                Dim MemberNo As String = ""
                Dim LoftName As String = ""
                Dim totx As Integer = 0
                For Each m In Merged
                    ' The log name comes from Members; a member missing from Members takes the
                    ' name from the race result.
                    Dim p1 = From mem In DataSet1.Members Where mem.MemberNo = m.MemNo Select mem
                    Try
                        ' MemberNo is set first so the catch below can find this member's rows.
                        MemberNo = m.MemNo
                        LoftName = LoftNameOf(p1, m.MemNo)
                        totx = m.Sum
                        Dim lrw = DataSet1.SchemeLog.NewSchemeLogRow
                        lrw.MemNo = MemberNo
                        lrw.MemName = LoftName
                        ' x picks the column, so a member's sum for the third program race goes to
                        ' R3.
                        Select Case x
                            Case 1 : lrw.R1 = m.Sum
                            Case 2 : lrw.R2 = m.Sum
                            Case 3 : lrw.R3 = m.Sum
                            Case 4 : lrw.R4 = m.Sum
                            Case 5 : lrw.R5 = m.Sum
                            Case 6 : lrw.R6 = m.Sum
                            Case 7 : lrw.R7 = m.Sum
                            Case 8 : lrw.R8 = m.Sum
                            Case 9 : lrw.R9 = m.Sum
                            Case 10 : lrw.R10 = m.Sum
                            Case 11 : lrw.R11 = m.Sum
                            Case 12 : lrw.R12 = m.Sum
                            Case 13 : lrw.R13 = m.Sum
                            Case 14 : lrw.R14 = m.Sum
                            Case 15 : lrw.R15 = m.Sum
                            Case 16 : lrw.R16 = m.Sum
                        End Select
                        Me.DataSet1.SchemeLog.Rows.Add(lrw)
                        ' Commits any pending edit on the binding source bound to SchemeLog.
                        SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' When adding a new row throws, the pending edit is dropped and the sum is
                        ' written into the rows already held for this member. This keeps the
                        ' member's earlier race columns and adds the current one.
                        SchemeLogBindingSource.CancelEdit()
                        Dim c = From tot In DataSet1.SchemeLog Where tot.MemNo = MemberNo Select tot
                        For Each t In c
                            Select Case x
                                Case 1 : t.R1 = totx
                                Case 2 : t.R2 = totx
                                Case 3 : t.R3 = totx
                                Case 4 : t.R4 = totx
                                Case 5 : t.R5 = totx
                                Case 6 : t.R6 = totx
                                Case 7 : t.R7 = totx
                                Case 8 : t.R8 = totx
                                Case 9 : t.R9 = totx
                                Case 10 : t.R10 = totx
                                Case 11 : t.R11 = totx
                                Case 12 : t.R12 = totx
                                Case 13 : t.R13 = totx
                                Case 14 : t.R14 = totx
                                Case 15 : t.R15 = totx
                                Case 16 : t.R16 = totx
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            Next
        End If

        'crystal report
        Dim trp = From t In DataSet1.TruckRaceProgram Where t.Category = "LONG DISTANCE" Select t
        Dim x2 As Integer = 0
        ' More than eight program races go to the landscape report with up to sixteen heading
        ' fields, and eight or fewer go to the portrait report. The two conditions are
        ' complementary, so exactly one branch runs and x2 starts at 0 in either.
        If trp.Count > 8 Then
            For Each tr In trp
                ' Headings keep the first six characters of the race name. Single quotes are
                ' doubled because the text sits inside a quoted formula literal. For example,
                ' O'Brien Cup becomes O'Brie and then O''Brie.
                Dim rn = Mid(tr.RaceName, 1, 6).Replace("'", "''")
                x2 = x2 + 1
                Select Case x2
                    Case 1 : SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rn & "'"
                    Case 2 : SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rn & "'"
                    Case 3 : SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rn & "'"
                    Case 4 : SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rn & "'"
                    Case 5 : SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rn & "'"
                    Case 6 : SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rn & "'"
                    Case 7 : SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rn & "'"
                    Case 8 : SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rn & "'"
                    Case 9 : SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & rn & "'"
                    Case 10 : SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & rn & "'"
                    Case 11 : SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & rn & "'"
                    Case 12 : SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & rn & "'"
                    Case 13 : SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & rn & "'"
                    Case 14 : SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & rn & "'"
                    Case 15 : SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & rn & "'"
                    Case 16 : SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & rn & "'"
                End Select
            Next


            ' An empty log gets a message and returns before the report is filled or shown.
            If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
            Dim Clb = From c In DataSet1.Clubs Where c.ClubName = OrganisationComboBox.Text Select c
            ' The organisation's full name comes from Clubs through the organisation box, even on
            ' a league run.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Clb.First.ClubFullName.Replace("'", "''") & "'"
            Dim rstatus As String = ""
            If AllBirdsRadioButton.Checked Then
                rstatus = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                rstatus = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                rstatus = "OPEN RACES"
            End If
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "TRUCK - LONG DISTANCE LOG" & "'"
            ' On a league run the league name is placed before the fixed log title.
            If Me.LeagueRadioButton.Checked Then SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Me.SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - LONG DISTANCE LOG" & "'"
            Dim rtype As String = ""
            ' FirstBirdCounts is checked first, matching the scoring loop, where SingleBird
            ' applies only when FirstBirdCounts is off.
            If sch.First.FirstBirdCounts Then
                rtype = "FIRST BIRD SYSTEM"
            ElseIf sch.First.SingleBird Then
                rtype = "SINGLE BIRD SYSTEM"
            Else
                rtype = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & rtype & "'"
            ' The report is handed the whole DataSet and reads the SchemeLog rows built above.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()
        End If

        'portrait
        If trp.Count <= 8 Then
            ' The portrait report has only Race1 to Race8 headings. This branch runs only for
            ' eight or fewer races, so every race gets a heading.
            For Each tr In trp
                Dim rn = Mid(tr.RaceName, 1, 6).Replace("'", "''")
                x2 = x2 + 1
                Select Case x2
                    Case 1 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rn & "'"
                    Case 2 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rn & "'"
                    Case 3 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rn & "'"
                    Case 4 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rn & "'"
                    Case 5 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rn & "'"
                    Case 6 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rn & "'"
                    Case 7 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rn & "'"
                    Case 8 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rn & "'"
                End Select
            Next


            ' The same empty-log check as the landscape branch, so no blank portrait report is
            ' shown.
            If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
            Dim Clb = From c In DataSet1.Clubs Where c.ClubName = OrganisationComboBox.Text Select c
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Clb.First.ClubFullName.Replace("'", "''") & "'"
            Dim rstatus As String = ""
            If AllBirdsRadioButton.Checked Then
                rstatus = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                rstatus = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                rstatus = "OPEN RACES"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "TRUCK - LONG DISTANCE LOG" & "'"
            ' As in the landscape branch, a league run puts the league name before the title.
            If Me.LeagueRadioButton.Checked Then PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Me.SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - LONG DISTANCE LOG" & "'"
            Dim rtype As String = ""
            If sch.First.FirstBirdCounts Then
                rtype = "FIRST BIRD SYSTEM"
            ElseIf sch.First.SingleBird Then
                rtype = "SINGLE BIRD SYSTEM"
            Else
                rtype = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & rtype & "'"
            ' The filled portrait report is shown through the same viewer form as the landscape
            ' one.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()
        End If
    End Sub

End Class
