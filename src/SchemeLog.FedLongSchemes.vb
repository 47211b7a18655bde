' Builds a long-distance points log for the selected organisation's scheme and shows it as a
' Crystal Reports report. For each long-distance race of the chosen race type, the fastest
' MaxPoints birds in the organisation's results are scored on a falling scale. Those points are
' summed per member in the scratch table GetSchemeLog, and each total goes into that race's column
' R1 to R20 of the member's SchemeLog row. The report's race headers are then set in the same race
' order, so column Rn and header Race n name the same race. More than eight races use SchemesRprt
' with up to twenty columns, and eight or fewer use PortraitSchemesRprt with eight.
Partial Public Class SchemeLog
    Inherits Form

    Sub FedLongSchemes()
        ' "E" acts as a wildcard: the race queries below accept any RaceType when it is "E". If no
        ' race-type button is checked, the value stays empty and only races whose RaceType is
        ' empty would match.
        Dim RaceType As String = ""
        If AllBirdsRadioButton.Checked Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked Then
            RaceType = "TRAINING"
        End If
        ' Both tables are emptied first so that rows from an earlier run cannot leak into the
        ' totals or the report. GetSchemeLog is also cleared again for each race below.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()


        ' Variables for linking to GetSchemes database
        Dim schemename As String = SchemeComboBox.Text
        ' clubname filters Schemes by Organisation and RaceResults by Fed, so the same text has to
        ' match both columns.
        Dim clubname As String = OrganisationComboBox.Text

        ' Select Scheme Details
        Dim scheme = From row In DataSet1.Schemes Where row.Organisation = clubname Select row
        ' Check there is a scheme
        If scheme.Count = 0 Then
            ' Without a scheme row there is no MaxPoints value or scoring system, so the method
            ' stops before it touches races or reports.
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Retrieve Maximnum Points for Scheme
        Dim maxpoints As Integer = scheme.First.MaxPoints
        ' Select Race for Scheme and put into Array. Limited to 20 Races. Return message if more than 20 required
        If scheme.Count > 0 Then
            ' This uses the same filter as raceArray and raceArray1 later on. All three enumerate
            ' RaceProgram in the same order, which keeps the Rn scoring columns lined up with the
            ' Race n report headers.
            Dim raceAR = From row In DataSet1.RaceProgram Where _
                (row.RaceType = RaceType Or RaceType = "E") And row.Category = "LONG DISTANCE" Select row
            ' Check race count for max of 20 races

            If raceAR.Count > 20 Then
                ' The cap of 20 matches columns R1 to R20 and formula fields Race1 to Race20.
                ' Passing this check means race never exceeds 20 in the Select Case blocks below.
                MsgBox("There are to many Races in this category for this request !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            ' Loop Through Races for Scheme and get the results
            Dim racecounter As Integer = 0
            For Each row In raceAR
                ' racecounter is the 1-based position of this race within raceAR, and it picks the
                ' SchemeLog column that receives this race's totals.
                racecounter += 1
                ' The race name is matched against RaceName in the results.
                Dim RacName As String = row.RaceName
                ' Which race are we looking at (1 - 20)
                Dim race As Integer = racecounter
                ' Get the race results into the schemelog dataset. If a junior series then dont include junior results
                Dim items As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' Exactly one of these three branches sets items. Outside a league, the
                ' IncludeJuniors setting decides whether JUNIORS league birds count. A league
                ' always counts every bird. Each branch keeps only the fastest MaxPoints birds by
                ' Velocity.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    items = (From raceItem In DataSet1.RaceResults
                                    Where raceItem.RaceName = RacName And raceItem.Fed = clubname And _
                                    raceItem.League <> "JUNIORS" Select raceItem Order By raceItem.Velocity Descending).Take(maxpoints)
                End If
                ' Get the race results into the schemelog dataset. If a not a junior series then include all results
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    items = (From raceItem In DataSet1.RaceResults
                                    Where raceItem.RaceName = RacName And raceItem.Fed = clubname Select raceItem Order By raceItem.Velocity Descending).Take(maxpoints)
                End If
                ' Get the community race results into the schemelog dataset
                If LeagueRadioButton.Checked Then
                    items = (From raceItem In DataSet1.RaceResults
                                    Where raceItem.RaceName = RacName And raceItem.Fed = clubname Select raceItem Order By raceItem.Velocity Descending).Take(maxpoints)
                End If
                ' This table is cleared per race, so the totals below cover only the current race.
                ' Running results across races are kept in SchemeLog instead.
                Me.DataSet1.GetSchemeLog.Clear()
                Dim placedMembers As New List(Of String)
                ' Points count down from maxpoints by finishing position. With maxpoints 10, the
                ' fastest bird gets 10, the second 9 and the tenth 1, and Take(maxpoints) ends the
                ' loop there.
                Dim counter As Integer = maxpoints
                For Each row1 In items
                    Dim scheme_log = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    scheme_log.MemNo = row1.MemberNo
                    scheme_log.MemName = row1.LoftName
                    ' Keeps a bird's points from going below zero as counter falls.
                    If counter < 0 Then counter = 0
                    scheme_log.Points = counter
                    ' First-bird system: a member's first bird keeps its place value, and each
                    ' later bird of the same member scores 1. With maxpoints 10 and member A at
                    ' places 1 and 3, A scores 10 and 1.
                    If scheme.First.FirstBirdCounts Then
                        If placedMembers.Contains(row1.MemberNo) Then scheme_log.Points = 1
                        placedMembers.Add(row1.MemberNo)
                    End If
                    ' Single-bird system: only a member's first bird scores, and later birds score
                    ' 0. If both flags are set, this check is skipped and first bird wins.
                    If scheme.First.SingleBird AndAlso Not scheme.First.FirstBirdCounts Then
                        If placedMembers.Contains(row1.MemberNo) Then scheme_log.Points = 0
                        placedMembers.Add(row1.MemberNo)

                    End If
                    DataSet1.GetSchemeLog.Rows.Add(scheme_log)
                    ' counter drops for every bird, even one cut to 1 or 0 by the rules above, so
                    ' the place value of a reduced bird is not passed on. In the example above,
                    ' the bird at place 4 still scores 7.
                    counter -= 1
                Next
                ' Sum the points for each bird
                Dim memberTotals = From row1 In DataSet1.GetSchemeLog Group row1 By MemNumber = row1.MemNo Into Sum = Sum(row1.Points) Order By Sum Descending
                ' Transfer to the schemelog table set for result
                Dim memno As String = ""
                Dim memname As String = ""
                Dim total As Integer = 0
                ' memberTotals groups this race's GetSchemeLog rows by member and sums Points,
                ' highest first, giving one total per member per race. Under the all-bird system,
                ' birds at places 1 and 3 with maxpoints 10 total 10 + 8 = 18.
                For Each row1 In memberTotals
                    ' The Members lookup and the member number are both handed to LoftNameOf,
                    ' whose result is the name written to the log.
                    Dim memberRows = From row2 In DataSet1.Members Where row2.MemberNo = row1.MemNumber Select row2
                    ' The Try inserts a new SchemeLog row for the member. If anything in it
                    ' throws, the Catch updates existing SchemeLog rows that have the same MemNo
                    ' instead.
                    Try
                        ' memno and total are assigned before the row is built so that the Catch
                        ' can use them.
                        memno = row1.MemNumber
                        memname = LoftNameOf(memberRows, row1.MemNumber)
                        total = row1.Sum
                        Dim scheme_log = Me.DataSet1.SchemeLog.NewSchemeLogRow
                        scheme_log.MemNo = memno
                        scheme_log.MemName = memname
                        ' race selects one of R1 to R20 for this race's total. The other race
                        ' columns of the new row are not set here.
                        Select Case race
                            Case 1
                                scheme_log.R1 = row1.Sum
                            Case 2
                                scheme_log.R2 = row1.Sum
                            Case 3
                                scheme_log.R3 = row1.Sum
                            Case 4
                                scheme_log.R4 = row1.Sum
                            Case 5
                                scheme_log.R5 = row1.Sum
                            Case 6
                                scheme_log.R6 = row1.Sum
                            Case 7
                                scheme_log.R7 = row1.Sum
                            Case 8
                                scheme_log.R8 = row1.Sum
                            Case 9
                                scheme_log.R9 = row1.Sum
                            Case 10
                                scheme_log.R10 = row1.Sum
                            Case 11
                                scheme_log.R11 = row1.Sum
                            Case 12
                                scheme_log.R12 = row1.Sum
                            Case 13
                                scheme_log.R13 = row1.Sum
                            Case 14
                                scheme_log.R14 = row1.Sum
                            Case 15
                                scheme_log.R15 = row1.Sum
                            Case 16
                                scheme_log.R16 = row1.Sum
                            Case 17
                                scheme_log.R17 = row1.Sum
                            Case 18
                                scheme_log.R18 = row1.Sum
                            Case 19
                                scheme_log.R19 = row1.Sum
                            Case 20
                                scheme_log.R20 = row1.Sum
                        End Select

                        ' If this Add throws, control passes to the Catch below with memno and
                        ' total already set.
                        Me.DataSet1.SchemeLog.Rows.Add(scheme_log)
                        SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' The Catch discards any pending edit on the binding source. It then
                        ' writes this race's total into the race column of each SchemeLog row
                        ' whose MemNo equals memno. If there is no such row, nothing is written
                        ' and the member's score for this race is lost.
                        SchemeLogBindingSource.CancelEdit()
                        ' Because these rows are only updated, the values they already hold in
                        ' other race columns are kept.
                        Dim updaterow = From row2 In DataSet1.SchemeLog Where row2.MemNo = memno Select row2
                        For Each row2 In updaterow
                            Select Case race
                                Case 1
                                    row2.R1 = total
                                Case 2
                                    row2.R2 = total
                                Case 3
                                    row2.R3 = total
                                Case 4
                                    row2.R4 = total
                                Case 5
                                    row2.R5 = total
                                Case 6
                                    row2.R6 = total
                                Case 7
                                    row2.R7 = total
                                Case 8
                                    row2.R8 = total
                                Case 9
                                    row2.R9 = total
                                Case 10
                                    row2.R10 = total
                                Case 11
                                    row2.R11 = total
                                Case 12
                                    row2.R12 = total
                                Case 13
                                    row2.R13 = total
                                Case 14
                                    row2.R14 = total
                                Case 15
                                    row2.R15 = total
                                Case 16
                                    row2.R16 = total
                                Case 17
                                    row2.R17 = total
                                Case 18
                                    row2.R18 = total
                                Case 19
                                    row2.R19 = total
                                Case 20
                                    row2.R20 = total
                            End Select

                            ' Commits the binding source after each updated row, just as the Try
                            ' path does after an insert.
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next

            Next
        End If

        ' Next Section Is For Long Log Results ==================================================
        ' Select Races for Scheme. Limited to 20 Races
        Dim raceArray = From row In DataSet1.RaceProgram Where _
        (row.RaceType = RaceType Or RaceType = "E") And row.Category = "LONG DISTANCE" Select row

        ' Continue if there are more than 8 races
        Dim racecount = 0
        ' The race list is queried again with the same filter. More than eight races take this
        ' landscape path with SchemesRprt, and the portrait block below handles eight or fewer, so
        ' at most one report is shown per call.
        If raceArray.Count > 8 Then
            For Each row In raceArray
                ' Each header keeps the first six characters of the race name, then doubles any
                ' single quote so the text stays inside a Crystal formula string literal. For
                ' example, "Lea's Bay" becomes "Lea's " after Mid and "Lea''s " after Replace.
                Dim vname As String = Replace(Mid(row.RaceName, 1, 6), "'", "''")
                Dim vtype As String = row.RaceType
                ' YEARLINGS is shortened to YO for the second header line, and other race types
                ' are printed as stored.
                If vtype = "YEARLINGS" Then vtype = "YO"
                racecount += 1
                Select Case racecount
                    Case 1
                        ' Each field becomes a formula that joins the name and the type with
                        ' Chr(13), so the header shows them on two lines, for example 'Lea''s ' &
                        ' Chr(13) & 'OPEN'.
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                End Select
            Next
            ' Check records returned
            ' Move details to report
            ' ============================
            If DataSet1.SchemeLog.Count = 0 Then
                ' This check runs after the headers are set but before the data source is bound.
                ' An empty SchemeLog ends the call here without showing a report, for example when
                ' none of the races had results for this organisation.
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' The organisation name is escaped the same way as the race names. When ComboBox1 has
            ' text, the line below replaces this value with both names joined by a dash.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            ' ============================
            If ComboBox1.Text <> "" Then
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            Dim vtype1 As String = ""
            ' Format title
            ' ==========================================
            If AllBirdsRadioButton.Checked = True Then
                vtype1 = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                vtype1 = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                vtype1 = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                vtype1 = "TRAINING RACES"
            End If
            ' vtype1 repeats the race-type choice as title text. If no race-type button is
            ' checked, it stays empty and the title ends with a dash.
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & vtype1 & "'"

            ' Format title for community comp
            If LeagueRadioButton.Checked = True Then
                ' In league mode the scheme name from SchemeComboBox is put in front of the title,
                ' overwriting the plain title set just above.
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & vtype1 & "'"
            End If
            ' Add Scheme Comments
            Dim basedOn As String = ""
            ' The order of these tests follows the scoring loop: FirstBirdCounts wins when both
            ' flags are set, so the label names the rule that was actually applied.
            If scheme.First.FirstBirdCounts = True Then
                basedOn = "FIRST BIRD SYSTEM"
            ElseIf scheme.First.SingleBird = True Then
                basedOn = "SINGLE BIRD SYSTEM"
            Else
                basedOn = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & basedOn & "'"
            ' The data source is bound only after every formula field is set. It is the whole
            ' DataSet1, so the report reads the SchemeLog rows filled above.
            SchemesRprt.SetDataSource(DataSet1)
            ' The report is shown through the viewer on Reports, which is then displayed.
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()

        End If

        ' Finish Lond Distance Series Code
        '****************************************************************
        ' Start Portrait Long Distance Code
        ' Select Races for Scheme. Limited to 8 Races
        Dim raceArray1 = From row In DataSet1.RaceProgram Where _
       (row.RaceType = RaceType Or RaceType = "E") And row.Category = "LONG DISTANCE" Select row

        ' Continue if there are less than 9 races
        Dim racecount1 = 0
        ' Eight or fewer races, including none, take the portrait path. With no races, SchemeLog
        ' stays empty and the check below shows "No Log for This Scheme !" instead of a blank
        ' report.
        If raceArray1.Count <= 8 Then
            For Each row In raceArray1
                ' Headers are built exactly as in the landscape block, but this report has only
                ' Race1 to Race8. The count test keeps racecount1 within that range.
                Dim vname As String = Replace(Mid(row.RaceName, 1, 6), "'", "''")
                Dim vtype As String = row.RaceType
                If vtype = "YEARLINGS" Then vtype = "YO"
                racecount1 += 1
                Select Case racecount1
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & vname & "' & Chr(13) & '" & vtype & "'"
                End Select
            Next
            ' Check records returned
            ' Move details to report
            ' ============================
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' The title, organisation and scoring-system fields mirror the landscape block, but
            ' here they are set on PortraitSchemesRprt.
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            ' ============================
            If ComboBox1.Text <> "" Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            Dim vtype1 As String = ""
            ' Format title
            ' ==========================================
            If AllBirdsRadioButton.Checked = True Then
                vtype1 = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                vtype1 = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                vtype1 = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                vtype1 = "TRAINING RACES"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & vtype1 & "'"

            ' Format title for community comp
            If LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & vtype1 & "'"
            End If
            ' Add Scheme Comments
            Dim basedOn As String = ""
            ' The same precedence is used as above, so the portrait label agrees with the scoring
            ' rule.
            If scheme.First.FirstBirdCounts = True Then
                basedOn = "FIRST BIRD SYSTEM"
            ElseIf scheme.First.SingleBird = True Then
                basedOn = "SINGLE BIRD SYSTEM"
            Else
                basedOn = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & basedOn & "'"
            ' As with the landscape report, binding comes after all fields are set, and the whole
            ' DataSet1 is supplied.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If

    End Sub


End Class
