' Builds a points log for short-distance truck races of the organisation chosen on the form, then
' shows it in a Crystal report. Each SHORT DISTANCE program row pairs two races. The results of
' both races for the organisation's combine are ranked together by velocity, and the top birds get
' points counting down from the scheme's MaxPoints; repeat birds of a member are scored by the
' first-bird or single-bird rule. Per-pair member sums are staged in GetSchemeLog, which is reset
' for each pair, and then written into the Rn column of the member's SchemeLog row, so SchemeLog
' gathers every pair. The race names become report column titles: the wider report is used when
' there are more than eight program rows, and the portrait report otherwise.
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    '=======================================================================================================================================================
    '=======================================================================================================================================================

    'PORTRAIT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT 
    Public Sub TruckCombineShortScheme()
        ' Both working tables start empty on each run. SchemeLog is not cleared again, so its rows
        ' gather the sums of every program row processed below, while GetSchemeLog is cleared
        ' again for each race pair.
        Me.DataSet1.GetSchemeLog.Clear()
        Me.DataSet1.SchemeLog.Clear()

        '============================================================================================================================================================================================================
        '   SCHEME INFO
        '============================================================================================================================================================================================================
        Dim SchemeQ = From X In Me.DataSet1.Schemes Where X.Organisation = OrganisationComboBox.Text Select X
        ' SchemeQ is a deferred query, so Count here and each later SchemeQ.First re-run it over
        ' Schemes. Every scheme setting used below comes from the first matching row.
        If SchemeQ.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information) : Exit Sub
        Else

            ' Max is both the number of birds scored per race pair and the points given to the
            ' fastest one. For example, MaxPoints 10 scores the ten fastest birds 10, 9, and so on
            ' down to 1.
            Dim Max As Integer = SchemeQ.First.MaxPoints

            '===========================================================================================================================================================================================================
            '   LOOP THRU TRUCK RACE PROGRAM TABLE TO GET ITS TWO RACES
            '===========================================================================================================================================================================================================
            If SchemeQ.Count > 0 Then
                ' Program rows are taken in the table's own order. That order sets RaceCount,
                ' which picks the Rn column a pair's sums land in, and it matches the order of the
                ' report titles set later.
                Dim TruckQ = From X In Me.DataSet1.TruckRaceProgram Where X.Category = "SHORT DISTANCE" Select X

                ' RaceCount is 1 for the first program row. Values above 16 match no Case below,
                ' so the sums of a seventeenth or later row are not written anywhere.
                Dim RaceCount As Integer = 0
                For Each Ro In TruckQ
                    ' The race names are copied into locals that the LINQ filters below capture;
                    ' each query is built and enumerated within this pass of the loop.
                    Dim Race1 As String = Ro.Race1
                    Dim Race2 As String = Ro.Race2

                    RaceCount = RaceCount + 1
                    '===========================================================================================================================================================================================================
                    '  GET TOP RESULTS - (TRUCK SHORT SCHEME - ALL BIRD SYSTEM/ FIRST BIRD SYSTEM - NO VELOCITY)
                    '=========================================================================================================================================================================================================
                    Dim ResultsQuery As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                    ' Results come from both races. The JUNIORS league is dropped unless
                    ' IncludeJuniors is set. A league scheme takes every row of the combine.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' Both races are ranked in one list by velocity, so the Max birds scored
                        ' are the fastest across the pair, not per race. A result counts when
                        ' either combine column names the organisation.
                        ResultsQuery = (From X In Me.DataSet1.RaceResults Where (X.RaceName = Race1 Or X.RaceName = Race2) And (X.Combine1 = OrganisationComboBox.Text Or X.Combine2 = OrganisationComboBox.Text) And X.League <> "JUNIORS" Select X Order By X.Velocity Descending).Take(Max)
                    End If
                    ' The three If blocks cover every mix of the league button and IncludeJuniors,
                    ' so ResultsQuery is always set before the loop below enumerates it.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        ResultsQuery = (From X In Me.DataSet1.RaceResults Where (X.RaceName = Race1 Or X.RaceName = Race2) And (X.Combine1 = OrganisationComboBox.Text Or X.Combine2 = OrganisationComboBox.Text) Select X Order By X.Velocity Descending).Take(Max)
                    End If

                    If LeagueRadioButton.Checked = True Then
                        ResultsQuery = (From X In Me.DataSet1.RaceResults Where (X.RaceName = Race1 Or X.RaceName = Race2) And (X.Combine1 = OrganisationComboBox.Text Or X.Combine2 = OrganisationComboBox.Text) Select X Order By X.Velocity Descending).Take(Max)
                    End If

                    '===========================================================================================================================================================================================================
                    '   GO THRU - GET PIGEON NO - GET POINTS - GO THRU GET SCHEME LOG TABLE AND ASSIGN VALUES
                    '=========================================================================================================================================================================================================
                    Me.DataSet1.GetSchemeLog.Clear()

                    ' PlacedMembers holds the member numbers already seen in this pair, in rank
                    ' order. It is rebuilt for each program row, so the repeat-bird rules do not
                    ' reach across pairs.
                    Dim PlacedMembers As New List(Of String)

                    ' Points counts down by one per bird in rank order, whatever score that bird
                    ' actually receives, so a repeat bird still uses up a place.
                    Dim Points As Integer = Max
                    For Each N In ResultsQuery
                        ' NewGetSchemeLogRow makes a detached row, which joins the table only at
                        ' Rows.Add below.
                        Dim LogRow As DataSet1.GetSchemeLogRow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        LogRow.MemNo = N.MemberNo
                        LogRow.MemName = N.LoftName

                        If Points < 0 Then Points = 0
                        LogRow.Points = Points
                        ' First-bird rule worked example: with Max 5 and ranked members A, B, A,
                        ' C, the scores are A 5, B 4, A 1, C 2, so A totals 6 for the pair.
                        If SchemeQ.First.FirstBirdCounts = True Then
                            If PlacedMembers.Contains(N.MemberNo) = True Then LogRow.Points = 1
                            PlacedMembers.Add(N.MemberNo)
                        End If

                        ' Single-bird rule: only a member's first bird in this race scores, and
                        ' later birds score 0. If both flags are set, the first-bird rule applies.
                        If SchemeQ.First.SingleBird = True AndAlso SchemeQ.First.FirstBirdCounts = False Then
                            ' Under the single-bird rule the same order A, B, A, C scores A 5, B
                            ' 4, A 0, C 2, so A totals 5.
                            If PlacedMembers.Contains(N.MemberNo) = True Then LogRow.Points = 0
                            PlacedMembers.Add(N.MemberNo)
                        End If

                        ' One GetSchemeLog row is added per scored bird, and the grouping below
                        ' turns these rows into one sum per member.
                        Me.DataSet1.GetSchemeLog.Rows.Add(LogRow)

                        Points = Points - 1

                    Next
                    '======================================================================================================================================================================================================
                    ' END 
                    '======================================================================================================================================================================================================

                    '=========================================================================================================================================================================================================
                    ' FILL SCHEME LOG TABLE
                    Dim LogQuery = From X In Me.DataSet1.GetSchemeLog Group X By X.MemNo Into Sum = Sum(X.Points) Order By Sum Descending

                    ' LogQuery groups this pair's staged rows by member number and sums their
                    ' points, highest sum first. These three variables carry the current member's
                    ' data into the Catch.
                    Dim SavedMemNo As String = ""
                    Dim LoftName As String = ""
                    Dim TotalPoints As Integer = 0

                    ' Each member in LogQuery gets their pair sum written into the Rn column
                    ' chosen by RaceCount, either on a new SchemeLog row or on the row they
                    ' already hold.
                    For Each M In LogQuery
                        Dim MemberNo As String = M.MemNo
                        ' Mem is a deferred query over Members for this member number. It is
                        ' handed to LoftNameOf together with the number itself to supply the name
                        ' written to the row.
                        Dim Mem = From X In Me.DataSet1.Members Where X.MemberNo = MemberNo Select X

                        ' A member who cannot be added as a new row falls to the Catch, which writes this race's sum into
                        ' any SchemeLog row already held for that member number. Later races thus
                        ' fill further columns of the row made by an earlier race.
                        Try
                            ' SavedMemNo is set before the Members lookup, so the Catch can still
                            ' find this member's existing row if the lookup throws.
                            SavedMemNo = M.MemNo
                            LoftName = LoftNameOf(Mem, M.MemNo)
                            ' TotalPoints holds the same value as M.Sum so that the Catch can
                            ' write it to the member's existing row.
                            TotalPoints = M.Sum

                            ' A new row has only MemNo, MemName and the current race column set
                            ' here. Its other R columns keep their defaults until a later pair
                            ' fills them through the Catch.
                            Dim Yy As DataSet1.SchemeLogRow = Me.DataSet1.SchemeLog.NewSchemeLogRow

                            Yy.MemNo = SavedMemNo
                            Yy.MemName = LoftName
                            Select RaceCount
                                Case 1
                                    Yy.R1 = M.Sum
                                Case 2
                                    Yy.R2 = M.Sum
                                Case 3
                                    Yy.R3 = M.Sum
                                Case 4
                                    Yy.R4 = M.Sum
                                Case 5
                                    Yy.R5 = M.Sum
                                Case 6
                                    Yy.R6 = M.Sum
                                Case 7
                                    Yy.R7 = M.Sum
                                Case 8
                                    Yy.R8 = M.Sum
                                Case 9
                                    Yy.R9 = M.Sum
                                Case 10
                                    Yy.R10 = M.Sum
                                Case 11
                                    Yy.R11 = M.Sum
                                Case 12
                                    Yy.R12 = M.Sum
                                Case 13
                                    Yy.R13 = M.Sum
                                Case 14
                                    Yy.R14 = M.Sum
                                Case 15
                                    Yy.R15 = M.Sum
                                Case 16
                                    Yy.R16 = M.Sum
                            End Select

                            ' If the table refuses the row, Add throws and control moves to the
                            ' Catch with this row not added. Otherwise EndEdit commits any pending
                            ' edit on the bound source.
                            Me.DataSet1.SchemeLog.Rows.Add(Yy)
                            Me.SchemeLogBindingSource.EndEdit()

                        Catch ex As Exception
                            ' CancelEdit drops any pending edit on the binding source before the
                            ' existing row is changed directly.
                            Me.SchemeLogBindingSource.CancelEdit()

                            ' Every SchemeLog row with this member number gets TotalPoints in the
                            ' same Rn column the new row would have used. If no row matches, this
                            ' pair's sum for the member is not kept.
                            Dim DbQuery = From X In Me.DataSet1.SchemeLog Where X.MemNo = SavedMemNo Select X
                            For Each Ro2 In DbQuery
                                Select Case RaceCount
                                    Case 1
                                        Ro2.R1 = TotalPoints
                                    Case 2
                                        Ro2.R2 = TotalPoints
                                    Case 3
                                        Ro2.R3 = TotalPoints
                                    Case 4
                                        Ro2.R4 = TotalPoints
                                    Case 5
                                        Ro2.R5 = TotalPoints
                                    Case 6
                                        Ro2.R6 = TotalPoints
                                    Case 7
                                        Ro2.R7 = TotalPoints
                                    Case 8
                                        Ro2.R8 = TotalPoints
                                    Case 9
                                        Ro2.R9 = TotalPoints
                                    Case 10
                                        Ro2.R10 = TotalPoints
                                    Case 11
                                        Ro2.R11 = TotalPoints
                                    Case 12
                                        Ro2.R12 = TotalPoints
                                    Case 13
                                        Ro2.R13 = TotalPoints
                                    Case 14
                                        Ro2.R14 = TotalPoints
                                    Case 15
                                        Ro2.R15 = TotalPoints
                                    Case 16
                                        Ro2.R16 = TotalPoints
                                End Select
                                ' EndEdit runs once per matched row to commit the change through
                                ' the bound source.
                                Me.SchemeLogBindingSource.EndEdit()
                            Next
                        End Try
                    Next
                Next
            End If

            '*******************************************************************************************************************************************************************
            ' SCHEME LOG FINISHED - NOW DISPLAY REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT REPORT
            '*******************************************************************************************************************************************************************
            '============================================================================================================================================================================================================

            '  'GET RACE NUMBER - PLACE IN COLUMN FOR TITLES


            Dim QueryTrkRace1 = From X In Me.DataSet1.TruckRaceProgram Where X.Category = "SHORT DISTANCE" Select X

            ' Numb numbers the program rows again in the same order as RaceCount, so title RaceN
            ' lines up with column RN. Both report branches share it, but only one branch runs
            ' because their counts do not overlap.
            Dim Numb As Integer
            Numb = 0

            ' More than eight program rows use SchemesRprt, whose title fields go up to Race16.
            ' Eight or fewer use the portrait report, which sets Race1 to Race8.
            If QueryTrkRace1.Count > 8 Then

                For Each N In QueryTrkRace1
                    ' Each title is the first six characters of the race name with single quotes
                    ' doubled, then wrapped in single quotes to form a formula string literal. For
                    ' example, King's Cup gives King's, then King''s, then 'King''s'.
                    Dim Race As String = Replace(Mid(N.RaceName, 1, 6), "'", "''")
                    Numb = Numb + 1

                    Select Case Numb

                        Case 1
                            SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & Race & "'"
                        Case 2
                            SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & Race & "'"
                        Case 3
                            SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & Race & "'"
                        Case 4
                            SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & Race & "'"
                        Case 5
                            SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & Race & "'"
                        Case 6
                            SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & Race & "'"
                        Case 7
                            SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & Race & "'"
                        Case 8
                            SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & Race & "'"
                        Case 9
                            SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & Race & "'"
                        Case 10
                            SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & Race & "'"
                        Case 11
                            SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & Race & "'"
                        Case 12
                            SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & Race & "'"
                        Case 13
                            SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & Race & "'"
                        Case 14
                            SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & Race & "'"
                        Case 15
                            SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & Race & "'"
                        Case 16
                            SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & Race & "'"
                    End Select

                Next


                ' The empty check runs after the titles are set but before the report is bound, so
                ' a log with no rows exits without opening the viewer.
                If Me.DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub

                ' The organisation name is escaped the same way as the race titles, so a quote in
                ' it stays inside the formula literal.
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

                Dim RaceType As String = ""
                If AllBirdsRadioButton.Checked = True Then
                    RaceType = "ALL RACES"
                ElseIf YearlingRadioButton.Checked = True Then
                    RaceType = "YEARLING RACES"
                ElseIf OtherBirdsRadioButton.Checked = True Then
                    RaceType = "OPEN RACES"
                End If

                ' Outside league mode the heading is fixed text. In league mode the chosen scheme
                ' name, escaped the same way, is put in front of it.
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'Truck - SHORT DISTANCE LOG - '"
                If LeagueRadioButton.Checked = True Then
                    SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - Truck - SHORT DISTANCE LOG - '"
                End If

                Dim SchemeType As String = ""
                ' When both flags are set, the label reads first bird system, as the points loop
                ' scores it.
                If SchemeQ.First.FirstBirdCounts = True Then
                    SchemeType = "FIRST BIRD SYSTEM"
                ElseIf SchemeQ.First.SingleBird = True Then
                    SchemeType = "SINGLE BIRD SYSTEM"
                Else
                    SchemeType = "ALL BIRD SYSTEM"
                End If

                SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & SchemeType & "'"

                ' The report receives the whole DataSet1, including the SchemeLog rows built
                ' above, and the viewer on the Reports form then shows it.
                SchemesRprt.SetDataSource(Me.DataSet1)

                Reports.CrystalReportViewer1.ReportSource = SchemesRprt

                Reports.Show()
            End If

            '******************************************************************************************************************************************************************
            ' PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT PORTRAIT 

            If QueryTrkRace1.Count <= 8 Then


                ' The title setup is the same as in the wide report, limited to Race1 to Race8
                ' because this branch only runs for eight or fewer program rows.
                For Each N In QueryTrkRace1
                    Dim Race As String = Replace(Mid(N.RaceName, 1, 6), "'", "''")
                    Numb = Numb + 1

                    Select Case Numb

                        Case 1
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & Race & "'"
                        Case 2
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & Race & "'"
                        Case 3
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & Race & "'"
                        Case 4
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & Race & "'"
                        Case 5
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & Race & "'"
                        Case 6
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & Race & "'"
                        Case 7
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & Race & "'"
                        Case 8
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & Race & "'"
                    End Select

                Next

                ' The empty-log exit is placed the same way as in the wide branch: titles are
                ' already set, but nothing is bound or shown.
                If Me.DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub

                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

                Dim RaceType As String = ""
                If AllBirdsRadioButton.Checked = True Then
                    RaceType = "ALL RACES"
                ElseIf YearlingRadioButton.Checked = True Then
                    RaceType = "YEARLING RACES"
                ElseIf OtherBirdsRadioButton.Checked = True Then
                    RaceType = "OPEN RACES"
                End If

                ' The portrait heading differs from the wide one in letter case and has no
                ' trailing dash.
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - SHORT DISTANCE LOG'"
                If LeagueRadioButton.Checked = True Then
                    PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - SHORT DISTANCE LOG'"
                End If


                Dim SchemeType As String = ""
                ' The precedence matches the wide branch: the first-bird flag wins over single
                ' bird, as in the points loop.
                If SchemeQ.First.FirstBirdCounts = True Then
                    SchemeType = "FIRST BIRD SYSTEM"
                ElseIf SchemeQ.First.SingleBird = True Then
                    SchemeType = "SINGLE BIRD SYSTEM"
                Else
                    SchemeType = "ALL BIRD SYSTEM"
                End If

                PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & SchemeType & "'"


                ' The binding and display steps mirror the wide branch, with the portrait report
                ' as the viewer source.
                PortraitSchemesRprt.SetDataSource(Me.DataSet1)

                Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt

                Reports.Show()

            End If

        End If
    End Sub
End Class
