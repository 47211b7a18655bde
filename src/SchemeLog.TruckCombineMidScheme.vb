' Builds a middle-distance points log for the organisation or league chosen on the form and shows
' it as a report. For each MIDDLE DISTANCE row in TruckRaceProgram, it ranks the results of that
' row's two races by velocity and awards points from the scheme's MaxPoints downward into the
' scratch table GetSchemeLog. It then sums those points per member and writes each sum into column
' R1 to R16 of SchemeLog, one row per member. Finally, it fills the race-name and heading formula
' fields of a landscape or portrait report, depending on the race count, binds DataSet1 and shows
' the Reports viewer.
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every early exit jumps to label 100, so no report is shown when the organisation has no
    ''' scheme or the log ends up empty.
    ''' </summary>
    Public Sub TruckCombineMidScheme()

        ' Both tables are emptied first so a rerun does not add onto the previous log; SchemeLog
        ' then collects all races, while GetSchemeLog only ever holds one race's scoring.
        Me.DataSet1.GetSchemeLog.Clear()
        Me.DataSet1.SchemeLog.Clear()

        ' The query is deferred, so each later s.Count and s.First runs it again; only the first
        ' matching scheme supplies MaxPoints and the bird-counting flags.
        Dim s = From q In Me.DataSet1.Schemes
                Where q.Organisation = OrganisationComboBox.Text
                Select q

        ' With no scheme the tables stay empty and the jump skips the report.
        If s.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            GoTo 100
        End If

        Dim MaxPts = s.First.MaxPoints
        If s.Count > 0 Then
            ' Each program row becomes one log column; Ct counts rows in enumeration order, so the
            ' first row fills R1, the second R2, and so on.
            Dim MidRaces = From p In Me.DataSet1.TruckRaceProgram Where p.Category = "MIDDLE DISTANCE"
                      Select p
            Dim Ct = 0
            For Each r In MidRaces
                Dim Race1 = r.Race1
                Dim Race2 = r.Race2
                Ct = Ct + 1
                ' The three conditions below cover every combination of league mode and
                ' IncludeJuniors, so rslt is always assigned before the scoring loop.
                Dim rslt As IEnumerable(Of VelriRel.DataSet1.RaceResultsRow) = Nothing
                ' Outside league mode, results are matched on the section (Combine1 or Combine2), and
                ' the JUNIORS league is left out unless IncludeJuniors is set.
                If Not LeagueRadioButton.Checked And Not Settings1.Default.IncludeJuniors Then
                    ' Results of Race1 and Race2 are pooled into one list before Take, so MaxPts
                    ' is the number of placings across both races together, not per race.
                    rslt = (From p In Me.DataSet1.RaceResults
                         Where (p.Combine1 = OrganisationComboBox.Text Or p.Combine2 = OrganisationComboBox.Text) _
                         And (p.RaceName = Race1 Or p.RaceName = Race2) _
                         And p.League <> "JUNIORS" Select p
                         Order By p.Velocity Descending).Take(MaxPts)
                End If
                If Not LeagueRadioButton.Checked And Settings1.Default.IncludeJuniors Then
                    rslt = (From p In Me.DataSet1.RaceResults
                       Where (p.Combine1 = OrganisationComboBox.Text Or p.Combine2 = OrganisationComboBox.Text) _
                       And (p.RaceName = Race1 Or p.RaceName = Race2) _
                       Select p
                       Order By p.Velocity Descending).Take(MaxPts)
                End If
                ' League mode matches on the League chosen in SchemeComboBox.
                If LeagueRadioButton.Checked Then
                    ' Unlike the section branches, this one applies no JUNIORS filter.
                    rslt = (From p In Me.DataSet1.RaceResults
                           Where p.League = SchemeComboBox.Text _
                           And (p.RaceName = Race1 Or p.RaceName = Race2) _
                           Select p
                           Order By p.Velocity Descending).Take(MaxPts)
                End If

                ' GetSchemeLog is cleared for every program row, so the grouping below sums only
                ' this row's points.
                Me.DataSet1.GetSchemeLog.Clear()
                ' A new list is made for each program row, so a member who scored in an earlier
                ' row counts as unplaced again here.
                Dim PlacedMembers As New List(Of String)

                ' With MaxPts = 5, the five ranked birds get 5, 4, 3, 2 and 1 points in velocity
                ' order.
                Dim Points = MaxPts
                For Each item In rslt
                    Dim NewRw = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    NewRw.MemNo = item.MemberNo
                    NewRw.MemName = item.LoftName
                    If Points < 0 Then Points = 0
                    NewRw.Points = Points

                    ' First-bird rule: a member's later birds keep only 1 point each. For example,
                    ' with MaxPts = 5 and members A, B, A, C, D, A gets 5 + 1 = 6, while with
                    ' neither flag A would get 5 + 3 = 8.
                    If s.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(item.MemberNo) Then
                            NewRw.Points = 1
                        End If
                        PlacedMembers.Add(item.MemberNo)
                    End If
                    ' Single-bird rule: only a member's first bird scores, so the same member
                    ' would get 5 + 0 = 5. When both flags are set, the first-bird rule applies.
                    If s.First.SingleBird AndAlso Not s.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(item.MemberNo) Then
                            NewRw.Points = 0
                        End If
                        PlacedMembers.Add(item.MemberNo)
                    End If
                    Me.DataSet1.GetSchemeLog.Rows.Add(NewRw)

                    ' The countdown goes on for repeat birds too, so a member's later bird still
                    ' uses up a placing and lowers the points of the birds ranked after it.
                    Points = Points - 1
                Next

                ' Each member's points for this program row are totalled from GetSchemeLog, giving
                ' one entry per member number.
                Dim MemberTotals = From p In Me.DataSet1.GetSchemeLog
                         Group By MemNo = p.MemNo Into Sum = Sum(p.Points)
                         Order By Sum Descending

                ' These values are set at the start of the Try block so the Catch block can still
                ' write lSum when adding the new row fails.
                Dim lMemNo = "" : Dim lMemName = "" : Dim lSum = 0
                For Each mbr In MemberTotals
                    Dim mNo = mbr.MemNo
                    ' The member rows are passed to LoftNameOf together with the number to get the
                    ' name stored in the log.
                    Dim m = Me.DataSet1.Members.Where(Function(p) p.MemberNo = mNo).Select(Function(p) p)
                    Try
                        lMemNo = mbr.MemNo
                        lSum = mbr.Sum
                        lMemName = LoftNameOf(m, mNo)
                        Dim NewRw = Me.DataSet1.SchemeLog.NewSchemeLogRow
                        NewRw.MemNo = lMemNo
                        NewRw.MemName = lMemName
                        ' Only Ct from 1 to 16 maps to a column; from the seventeenth program row
                        ' on, a new row gets just MemNo and MemName.
                        Select Case Ct
                            Case 1
                                NewRw.R1 = mbr.Sum
                            Case 2
                                NewRw.R2 = mbr.Sum
                            Case 3
                                NewRw.R3 = mbr.Sum
                            Case 4
                                NewRw.R4 = mbr.Sum
                            Case 5
                                NewRw.R5 = mbr.Sum
                            Case 6
                                NewRw.R6 = mbr.Sum
                            Case 7
                                NewRw.R7 = mbr.Sum
                            Case 8
                                NewRw.R8 = mbr.Sum
                            Case 9
                                NewRw.R9 = mbr.Sum
                            Case 10
                                NewRw.R10 = mbr.Sum
                            Case 11
                                NewRw.R11 = mbr.Sum
                            Case 12
                                NewRw.R12 = mbr.Sum
                            Case 13
                                NewRw.R13 = mbr.Sum
                            Case 14
                                NewRw.R14 = mbr.Sum
                            Case 15
                                NewRw.R15 = mbr.Sum
                            Case 16
                                NewRw.R16 = mbr.Sum
                        End Select

                        ' A new row is added only when Rows.Add succeeds; the Catch branch below
                        ' treats a failed add as a member already logged from an earlier program
                        ' row.
                        Me.DataSet1.SchemeLog.Rows.Add(NewRw)
                        SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' The failed add is abandoned, and the member's existing SchemeLog rows
                        ' get this program row's sum in column Ct instead.
                        SchemeLogBindingSource.CancelEdit()

                        Dim MemberRows = From p In Me.DataSet1.SchemeLog
                                   Where p.MemNo = mNo
                                   Select p
                        ' Every row with this MemNo is updated, so a member who already has a row
                        ' from earlier races gets this race's points added to it.
                        For Each w In MemberRows
                            Select Case Ct
                                Case 1
                                    w.R1 = lSum
                                Case 2
                                    w.R2 = lSum
                                Case 3
                                    w.R3 = lSum
                                Case 4
                                    w.R4 = lSum
                                Case 5
                                    w.R5 = lSum
                                Case 6
                                    w.R6 = lSum
                                Case 7
                                    w.R7 = lSum
                                Case 8
                                    w.R8 = lSum
                                Case 9
                                    w.R9 = lSum
                                Case 10
                                    w.R10 = lSum
                                Case 11
                                    w.R11 = lSum
                                Case 12
                                    w.R12 = lSum
                                Case 13
                                    w.R13 = lSum
                                Case 14
                                    w.R14 = lSum
                                Case 15
                                    w.R15 = lSum
                                Case 16
                                    w.R16 = lSum
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next

            Next
        End If

        ' The same program query runs again, so the header names appear in the same order as the
        ' R1 to R16 columns filled above.
        Dim HeaderRaces = From p In Me.DataSet1.TruckRaceProgram Where p.Category = "MIDDLE DISTANCE"
                   Select p

        Dim Cnt = 0
        ' More than eight races use the landscape report with up to 16 race columns; eight or
        ' fewer use the portrait report below.
        If HeaderRaces.Count > 8 Then
            For Each rc In HeaderRaces
                ' Each heading is the first six characters of the race name, with apostrophes
                ' doubled because the formula text is wrapped in single quotes as a string
                ' literal.
                Dim rName = Replace(Mid(rc.RaceName, 1, 6), "'", "''")
                Cnt = Cnt + 1
                Select Case Cnt
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rName & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rName & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rName & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rName & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rName & "'"

                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rName & "'"

                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rName & "'"

                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rName & "'"

                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & rName & "'"

                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & rName & "'"

                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & rName & "'"

                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & rName & "'"

                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & rName & "'"

                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & rName & "'"

                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & rName & "'"

                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & rName & "'"

                End Select
            Next

            ' This check comes after the race headings are set, so an empty log still leaves those
            ' formula fields changed, but no report is shown.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                GoTo 100
            End If

            ' The organisation name is quoted and escaped in the same way as the race headings.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            Dim rb = ""
            If AllBirdsRadioButton.Checked Then
                rb = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                rb = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                rb = "OPEN RACES"
            End If

            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "TRUCK - MIDDLE DISTANCE LOG" & "'"
            ' In league mode the title is replaced by one that starts with the league name from
            ' SchemeComboBox.
            If LeagueRadioButton.Checked Then _
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - MIDDLE DISTANCE LOG" & "'"


            Dim bs = ""
            ' The label follows the same precedence as the scoring: FirstBirdCounts wins over
            ' SingleBird, and neither flag means every bird scores its full points.
            If s.First.FirstBirdCounts Then
                bs = "FIRST BIRD SYSTEM"
            ElseIf s.First.SingleBird Then
                bs = "SINGLE BIRD SYSTEM"
            Else
                bs = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & bs & "'"

            ' The whole DataSet1 is bound, so the report reads the SchemeLog rows built above.
            SchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()
        End If
        ' Only one of the two branches runs, so Cnt is still zero here, and at most eight Race
        ' fields are set.
        If HeaderRaces.Count <= 8 Then
            For Each rc In HeaderRaces
                Dim rName = Replace(Mid(rc.RaceName, 1, 6), "'", "''")
                Cnt = Cnt + 1
                Select Case Cnt
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rName & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rName & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rName & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rName & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rName & "'"

                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rName & "'"

                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rName & "'"

                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rName & "'"

                End Select
            Next

            ' Same empty-log exit as in the landscape branch, again after the race headings have
            ' been written.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                GoTo 100
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            Dim rb = ""
            If AllBirdsRadioButton.Checked Then
                rb = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                rb = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                rb = "OPEN RACES"
            End If

            ' The portrait title writes "Truck" in mixed case, while the landscape title uses
            ' "TRUCK".
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "Truck - MIDDLE DISTANCE LOG" & "'"
            If LeagueRadioButton.Checked Then _
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - Truck - MIDDLE DISTANCE LOG" & "'"


            Dim bs = ""
            If s.First.FirstBirdCounts Then
                bs = "FIRST BIRD SYSTEM"
            ElseIf s.First.SingleBird Then
                bs = "SINGLE BIRD SYSTEM"
            Else
                bs = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & bs & "'"

            ' The portrait report takes the same dataset and replaces whatever report the shared
            ' viewer was showing.
            PortraitSchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If
100:
    End Sub
End Class
