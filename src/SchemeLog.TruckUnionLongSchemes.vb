' Builds a points log for the selected organisation's long distance truck races and shows it in a
' Crystal report. For each LONG DISTANCE race in TruckRaceProgram, the fastest results are ranked
' and given falling points in GetSchemeLog. Those points are summed per member into one R column
' of SchemeLog, picked by the race's position. After all races, the race names become report
' header formulas, and DataSet1 is handed to one of two reports in the shared Reports viewer. The
' scheme's MaxPoints, FirstBirdCounts and SingleBird flags come from the first Schemes row for the
' organisation, and the league radio button and IncludeJuniors setting decide which results are
' ranked.
Imports System
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlServerCe

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Needs DataSet1 filled with Schemes, TruckRaceProgram, RaceResults and Members before the call.
  ''' Both log tables are emptied first, so calling again rebuilds the log rather than adding to it.
  ''' </summary>
  Public Sub TruckUnionLongSchemes()
  DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()
        ' Matches the organisation by exact text; when several schemes match, only the first row's
        ' settings are used below.
        Dim Schemes = (From row In Me.DataSet1.Schemes Where row.Organisation = OrganisationComboBox.Text _
        Select row)
        ' Schemes is a deferred query, so Count here and each Schemes.First below run it again
        ' against the Schemes table.
        If Schemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' MaxPoints is both the number of results kept per race and the winner's points. With 0 or
        ' less, Take yields nothing and every race adds no log rows.
        Dim MaxPoints As Integer = Schemes.First.MaxPoints
        Dim RaceCount As Integer = 0
        If Schemes.Count > 0 Then
            ' Each row is one race, matched to results by its Race1 and Race2 pair.
            Dim LongRaces = (From row In Me.DataSet1.TruckRaceProgram Where row.Category = "LONG DISTANCE" Select row)
            ' Races are numbered in the order the table yields them, and that number picks the R
            ' column. This query and races2 below must return rows in the same order for columns
            ' to line up with headers.
            For Each row In LongRaces
                Dim Race1 = row.Race1
                Dim Race2 = row.Race2
                ' RaceCount advances even when a race has no results, so later races keep their
                ' column position.
                RaceCount += 1
                Dim results As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' The three conditions cover every combination of the two flags, so results is
                ' always set before it is read. Order By is stable, so birds with equal Velocity
                ' keep their table order and the earlier one gets the higher points.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    results = (From row2 In Me.DataSet1.RaceResults.AsEnumerable() Where (row2.RaceName = Race1 Or row2.RaceName = Race2) And row2.League <> "JUNIORS" _
               Order By row2.Velocity Descending Select row2 Take (MaxPoints))
                End If
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    results = (From row2 In Me.DataSet1.RaceResults.AsEnumerable() Where (row2.RaceName = Race1 Or row2.RaceName = Race2) _
               Order By row2.Velocity Descending Select row2 Take (MaxPoints))
                End If

                If LeagueRadioButton.Checked = True Then
                    ' In league mode only results whose League equals the selected scheme text
                    ' are ranked.
                    results = (From row2 In Me.DataSet1.RaceResults.AsEnumerable() Where ((row2.RaceName = Race1 Or row2.RaceName = Race2) AndAlso row2.League = SchemeComboBox.Text) _
               Order By row2.Velocity Descending Select row2 Take (MaxPoints))
                End If

                '''''''''''''''''''''''
                'Populate Points
                DataSet1.GetSchemeLog.Clear()
                ' GetSchemeLog holds one race at a time and is emptied for each race. SchemeLog is
                ' cleared only at the start, so it gathers every race's column.
                Dim PlacedMembers As New List(Of String)()
                ' Points fall by one per ranked result: with MaxPoints 5 the five results score 5,
                ' 4, 3, 2, 1 before the bird rules adjust them.
                Dim tempPoints As Integer = MaxPoints
                For Each r In results
                    Dim gsl = DataSet1.GetSchemeLog.NewGetSchemeLogRow()
                    gsl.MemNo = r.MemberNo
                    gsl.MemName = r.LoftName
                    If tempPoints < 0 Then tempPoints = 0
                    gsl.Points = tempPoints
                    ' With MaxPoints 5 and birds A, A, B in that order, first bird system gives A
                    ' 5 then 1 and B 3, so A totals 6. Under single bird A's second bird scores 0
                    ' and A totals 5. Both rules share PlacedMembers; if both flags are set, repeat
                    ' birds score as first bird.
                    If Schemes.First.FirstBirdCounts = True Then
                        ' PlacedMembers is rebuilt for each race, so a member's first bird in
                        ' every race still scores its full ranked points.
                        If PlacedMembers.Contains(r.MemberNo) Then
                            gsl.Points = 1
                        End If
                        PlacedMembers.Add(r.MemberNo)
                    End If
                    If Schemes.First.SingleBird = True AndAlso Schemes.First.FirstBirdCounts = False Then
                        If PlacedMembers.Contains(r.MemberNo) Then
                            gsl.Points = 0
                        End If
                        PlacedMembers.Add(r.MemberNo)
                    End If
                    DataSet1.GetSchemeLog.Rows.Add(gsl)

                    tempPoints -= 1
                Next

                '''''''''''''''''''''''''''''''''''''''''
                'Add Points and Update  Members points

                Dim GroupedResults = From gsr In Me.DataSet1.GetSchemeLog _
                     Group By MemNo = gsr.MemNo Into Sum(gsr.Points) _
                     Order By Sum Descending
                ' These live outside the member loop and keep the last values set. If the failure
                ' comes from adding the row, MemPoints already holds this member's sum, which the
                ' Catch branch writes.
                Dim CurrentMemNo As String = ""
                Dim MemName As String = ""
                Dim MemPoints As Integer = 0
                '---------------------------------------------------
                For Each mem In GroupedResults
                    ' MemberNo is taken before the Try so the Catch branch can still find this
                    ' member's existing rows.
                    Dim MemberNo = mem.MemNo
                    Dim Mems = (From memRow In Me.DataSet1.Members Where memRow.MemberNo = CurrentMemNo Select memRow)
                    Try
                        CurrentMemNo = mem.MemNo
                        MemName = LoftNameOf(Mems, CurrentMemNo)
                        MemPoints = mem.Sum
                        ' A new row is built per member per race, with only the current race's
                        ' column filled, so a member scoring in the first race gets R1 only.
                        Dim slr = Me.DataSet1.SchemeLog.NewSchemeLogRow()
                        slr.MemNo = CurrentMemNo
                        slr.MemName = MemName
                        ' With RaceCount 3 the sum goes to R3. Races past the sixteenth match no
                        ' case, and their rows carry only the number and name.
                        Select Case RaceCount
                            Case 1
                                slr.R1 = mem.Sum
                            Case 2
                                slr.R2 = mem.Sum
                            Case 3
                                slr.R3 = mem.Sum
                            Case 4
                                slr.R4 = mem.Sum
                            Case 5
                                slr.R5 = mem.Sum
                            Case 6
                                slr.R6 = mem.Sum
                            Case 7
                                slr.R7 = mem.Sum
                            Case 8
                                slr.R8 = mem.Sum
                            Case 9
                                slr.R9 = mem.Sum
                            Case 10
                                slr.R10 = mem.Sum
                            Case 11
                                slr.R11 = mem.Sum
                            Case 12
                                slr.R12 = mem.Sum
                            Case 13
                                slr.R13 = mem.Sum
                            Case 14
                                slr.R14 = mem.Sum
                            Case 15
                                slr.R15 = mem.Sum
                            Case 16
                                slr.R16 = mem.Sum
                        End Select
                        ' EndEdit applies any edit still pending in the binding source to
                        ' SchemeLog.
                        DataSet1.SchemeLog.Rows.Add(slr)
                        SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' On failure the pending edit is dropped, and this race's total goes into
                        ' every SchemeLog row already held for the member. A member who scored
                        ' earlier keeps one row with several R columns filled; a member with no
                        ' row gets nothing for this race.
                        SchemeLogBindingSource.CancelEdit()
                        Dim drs = (From logRow In Me.DataSet1.SchemeLog Where logRow.MemNo = MemberNo Select logRow)

                        For Each Dr In drs
                            Select Case RaceCount
                                Case 1
                                    Dr.R1 = MemPoints
                                Case 2
                                    Dr.R2 = MemPoints
                                Case 3
                                    Dr.R3 = MemPoints
                                Case 4
                                    Dr.R4 = MemPoints
                                Case 5
                                    Dr.R5 = MemPoints
                                Case 6
                                    Dr.R6 = MemPoints
                                Case 7
                                    Dr.R7 = MemPoints
                                Case 8
                                    Dr.R8 = MemPoints
                                Case 9
                                    Dr.R9 = MemPoints
                                Case 10
                                    Dr.R10 = MemPoints
                                Case 11
                                    Dr.R11 = MemPoints
                                Case 12
                                    Dr.R12 = MemPoints
                                Case 13
                                    Dr.R13 = MemPoints
                                Case 14
                                    Dr.R14 = MemPoints
                                Case 15
                                    Dr.R15 = MemPoints
                                Case 16
                                    Dr.R16 = MemPoints
                            End Select
                            SchemeLogBindingSource.EndEdit()

                        Next
                    End Try
                Next
                '-------------------------------------------------------
            Next
        End If
        '-------------------------------------------------------------------

        Dim races2 As IEnumerable(Of DataSet1.TruckRaceProgramRow) = (From row2 In DataSet1.TruckRaceProgram Where row2.Category = "LONG DISTANCE" _
        Select row2)

        ' Num counts headers set. Only one of the two report branches runs, so it starts from zero
        ' in whichever is used.
        Dim Num As Integer = 0
        ' More than eight races use the landscape report, which has sixteen race headers.
        ' Eight or fewer use the portrait report.
        If races2.Count > 8 Then
            For Each r In races2
                ' Headers show the first six characters of the race name, with single quotes
                ' doubled and the text wrapped in quotes to form a Crystal string formula. O'Neil
                ' Cup becomes 'O''Neil'.
                Dim Race As String = Mid(r.RaceName, 1, 6).Replace("'", "''")
                Num = Num + 1
                ' Only sixteen header formulas are set, so races past the sixteenth get no header.
                Select Case Num
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race1").Text = "'" & Race & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race2").Text = "'" & Race & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race3").Text = "'" & Race & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race4").Text = "'" & Race & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race5").Text = "'" & Race & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race6").Text = "'" & Race & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race7").Text = "'" & Race & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race8").Text = "'" & Race & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race9").Text = "'" & Race & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race10").Text = "'" & Race & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race11").Text = "'" & Race & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race12").Text = "'" & Race & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race13").Text = "'" & Race & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race14").Text = "'" & Race & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race15").Text = "'" & Race & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race16").Text = "'" & Race & "'"
                End Select
            Next
            ' The empty check comes after the headers are set; with no scored results the message
            ' shows and no report opens.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            Else
                ' The organisation name is quoted the same way as race names, so an apostrophe in
                ' it cannot end the formula string.
                SchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"
                ' In league mode the default title is replaced by one that starts with the
                ' selected scheme text.
                SchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'TRUCK - LONG DISTANCE LOG'"
                If LeagueRadioButton.Checked = True Then
                    SchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - LONG DISTANCE LOG'"
                End If
                Dim BasedOn As String = ""
                ' The label uses the same precedence as the scoring loop, so the report names the
                ' rule that was actually applied.
                If Schemes.First.FirstBirdCounts = True Then
                    BasedOn = "FIRST BIRD SYSTEM"
                ElseIf Schemes.First.SingleBird = True Then
                    BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    BasedOn = "ALL BIRD SYSTEM"
                End If

                SchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text = "'" & BasedOn & "'"
                ' The whole DataSet1 goes to the report, which reads SchemeLog from it. The same
                ' Reports form and viewer serve both layouts.
                SchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = SchemesRprt
                Reports.Show()
            End If
        End If
        '----------------------------------------------------------------------------------------------------------------
        '**********************************PORTRAIT REPORT ***************************************************************
        '----------------------------------------------------------------------------------------------------------------
        If races2.Count <= 8 Then
            ' Num is still zero here because the landscape branch did not run. This branch only
            ' runs for eight or fewer races, so no race goes without a header.
            For Each r In races2
                Dim Race As String = Mid(r.RaceName, 1, 6).Replace("'", "''")
                Num = Num + 1
                Select Case Num
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race1").Text = "'" & Race & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race2").Text = "'" & Race & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race3").Text = "'" & Race & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race4").Text = "'" & Race & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race5").Text = "'" & Race & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race6").Text = "'" & Race & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race7").Text = "'" & Race & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race8").Text = "'" & Race & "'"
                End Select
            Next
            ' With no long distance races at all, this branch runs and sets no headers, then stops
            ' here because SchemeLog stays empty.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            Else
                PortraitSchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"
                Dim Race As String = ""
                If AllBirdsRadioButton.Checked = True Then
                    Race = "ALL RACES"
                ElseIf YearlingRadioButton.Checked = True Then
                    Race = "YEARLING RACES"
                ElseIf OtherBirdsRadioButton.Checked = True Then
                    Race = "OPEN RACES"
                End If

                PortraitSchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'TRUCK - LONG DISTANCE LOG'"
                If LeagueRadioButton.Checked = True Then
                    PortraitSchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - LONG DISTANCE LOG'"
                End If
                Dim BasedOn As String = ""
                If Schemes.First.FirstBirdCounts = True Then
                    BasedOn = "FIRST BIRD SYSTEM"
                ElseIf Schemes.First.SingleBird = True Then
                    BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    BasedOn = "ALL BIRD SYSTEM"
                End If

                PortraitSchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text = "'" & BasedOn & "'"

                ' The portrait report gets the same data hand-off as the landscape branch.
                PortraitSchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
                Reports.Show()
            End If
        End If
    End Sub
End Class
