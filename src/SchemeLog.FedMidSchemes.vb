' Builds a middle-distance points log for the organisation chosen in OrganisationComboBox and
' shows it as a Crystal report. FedMidSchemes picks a race type from the radio buttons and ranks
' each matching race's results by velocity. It awards falling points to each bird under the
' organisation's scheme rules, then sums them per member into one column, R1 to R20, per race of
' SchemeLog. GetSchemeLog is a scratch table refilled for each race, while SchemeLog builds up
' across races. The same race filter then labels the report's race columns, using the landscape
' report for more than eight races and the portrait one otherwise.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no parameters and reads everything from form controls, Settings1 and DataSet1. Every
    ''' run ends either with a message box and an early exit or with the Reports form shown.
    ''' </summary>
    Public Sub FedMidSchemes()
        ' If no category button is checked, RaceType stays empty, no RaceType matches and no race is
        ' logged.
        Dim RaceType As String = ""
        ' These codes are compared with RaceProgram.RaceType, except "E", which is never compared
        ' as a type but makes the race filter accept every type.
        If AllBirdsRadioButton.Checked = True Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceType = "TRAINING"
        End If

        ' Both tables are emptied before any check below, so an exit for too many races still
        ' leaves the log empty.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        Dim MaxPoints As Integer
        ' Only the first matching scheme is used for MaxPoints and the bird rules; any further
        ' schemes for the same organisation are ignored.
        Dim Schemes = From all In DataSet1.Schemes Where all.Organisation = OrganisationComboBox.Text Select all
        If Schemes.Count = 0 Then MsgBox("No Scheme for This Organisation !", vbInformation) : Exit Sub

        ' MaxPoints is both the score of the fastest bird in each race and the number of results
        ' taken from each race.
        MaxPoints = Schemes.First.MaxPoints

        Dim Races, RaceList As EnumerableRowCollection(Of DataSet1.RaceProgramRow)
        ' Schemes cannot be empty here because of the exit above, so this block always runs.
        If Schemes.Count > 0 Then
            ' Races is a deferred LINQ query, so Count and the For Each below each evaluate it
            ' again against RaceProgram.
            Races = From all In DataSet1.RaceProgram _
                    Where (all.RaceType = RaceType Or RaceType = "E") And all.Category = "MIDDLE DISTANCE" _
                    Select all
            ' The log has only the twenty columns R1 to R20 and the landscape report twenty race
            ' headers, so this cap keeps RaceCount inside the Select Case cases below.
            If Races.Count > 20 Then MsgBox("There are to many Races in this category for this request !") : Exit Sub

            Dim RaceCount As Integer = 0
            Dim Result As IEnumerable(Of DataSet1.RaceResultsRow)
            For Each row In Races
                ' RaceCount is the 1-based position of this race in Races and picks which R column
                ' receives its points.
                RaceCount += 1
                Result = Nothing
                ' Exactly one of the three queries runs, because the conditions cover every
                ' combination of the league button and IncludeJuniors, so Result always holds a
                ' query when it is iterated.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' VB's And binds tighter than Or, so each line pairs the race name with one
                    ' sex code: adult pairs, COCK, HEN and COCKHEN only. The second Where then
                    ' keeps this organisation, the results are sorted fastest first, and the list
                    ' is cut to MaxPoints birds.
                    Result = From all In DataSet1.RaceResults _
                                      Where all.RaceName = row.RaceName And all.Sex = "Pair BP" _
                                     Or all.RaceName = row.RaceName And all.Sex = "Pair GC" _
                                     Or all.RaceName = row.RaceName And all.Sex = "Pair GP" _
                                     Or all.RaceName = row.RaceName And all.Sex = "COCK" _
                                     Or all.RaceName = row.RaceName And all.Sex = "HEN" _
                                     Or all.RaceName = row.RaceName And all.Sex = "COCKHEN" _
                                      Where all.Fed = OrganisationComboBox.Text Order By all.Velocity Descending Take MaxPoints
                End If
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    ' Same as the query above, with the junior pair and junior cock and hen codes
                    ' also accepted.
                    Result = From all In DataSet1.RaceResults _
                                      Where all.RaceName = row.RaceName And all.Sex = "Pair BP" _
                                     Or all.RaceName = row.RaceName And all.Sex = "Pair GC" _
                                     Or all.RaceName = row.RaceName And all.Sex = "Pair GP" _
                                     Or all.RaceName = row.RaceName And all.Sex = "JUN BP" _
                                     Or all.RaceName = row.RaceName And all.Sex = "JUN GC" _
                                     Or all.RaceName = row.RaceName And all.Sex = "JUN GP" _
                                     Or all.RaceName = row.RaceName And all.Sex = "JUN COCK" _
                                     Or all.RaceName = row.RaceName And all.Sex = "JUN HEN" _
                                     Or all.RaceName = row.RaceName And all.Sex = "COCK" _
                                     Or all.RaceName = row.RaceName And all.Sex = "HEN" _
                                     Or all.RaceName = row.RaceName And all.Sex = "COCKHEN" _
                                      Where all.Fed = OrganisationComboBox.Text Order By all.Velocity Descending Take MaxPoints
                End If
                If LeagueRadioButton.Checked = True Then
                    ' League mode ignores the sex code and takes every result of the race for this
                    ' organisation.
                    Result = From all In DataSet1.RaceResults _
                              Where all.RaceName = row.RaceName _
                              Where all.Fed = OrganisationComboBox.Text Order By all.Velocity Descending Take MaxPoints
                End If

                ' GetSchemeLog holds only the current race, so the per-member sums below are per
                ' race, not running totals.
                DataSet1.GetSchemeLog.Clear()
                ' Records members already scored in this race; the first-bird and single-bird
                ' rules use it.
                Dim MemNoList As New List(Of String)
                ' Points fall by one per bird in velocity order, so with MaxPoints 5 the birds
                ' score 5, 4, 3, 2, 1. Take MaxPoints caps the count, so the last bird scores 1.
                Dim RankPoints As Integer = MaxPoints
                For Each item In Result
                    Dim GetScheme As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow

                    GetScheme.MemNo = item.MemberNo
                    GetScheme.MemName = item.LoftName

                    ' Keeps a bird's points from going below zero.
                    If RankPoints < 0 Then RankPoints = 0
                    GetScheme.Points = RankPoints

                    ' First-bird rule: each later bird of a member in this race scores 1. Example
                    ' with MaxPoints 5 and member A at ranks 1 and 3: A gets 5 + 1 = 6, where with
                    ' neither rule A would get 5 + 3 = 8.
                    If Schemes.First.FirstBirdCounts = True Then
                        If MemNoList.Contains(item.MemberNo) Then GetScheme.Points = 1
                        MemNoList.Add(item.MemberNo)
                    End If
                    ' The single-bird rule applies only when the first-bird rule is off; later
                    ' birds of a member score 0, so A in the example gets 5.
                    If Schemes.First.SingleBird = True AndAlso Schemes.First.FirstBirdCounts = False Then
                        If MemNoList.Contains(item.MemberNo) Then GetScheme.Points = 0
                        MemNoList.Add(item.MemberNo)
                    End If

                    DataSet1.GetSchemeLog.Rows.Add(GetScheme)
                    ' RankPoints drops even for a repeated member's bird, so the next member's
                    ' score is not moved up by the rules above.
                    RankPoints = RankPoints - 1
                Next

                ' Adds each member's points for this race, highest total first; in the example
                ' with no rule, A's two rows make one group with Sum 8.
                Dim GetLogSum = From all In DataSet1.GetSchemeLog _
                                Group all By all.MemNo Into Sum = Sum(all.Points) _
                                Order By Sum Descending

                ' Declared outside the Try so the Catch can reuse the member number and sum read
                ' inside it.
                Dim MemberNo As String = ""
                Dim MemberLoft As String = ""
                Dim LogSum As Integer = 0
                For Each row2 In GetLogSum
                    ' The matching Members rows are passed with the number to LoftNameOf, whose
                    ' result becomes MemName.
                    Dim Member = From all In DataSet1.Members _
                                 Where all.MemberNo = row2.MemNo
                    ' A member's first scored race adds a new SchemeLog row. Whatever throws in
                    ' here sends control to the Catch, which writes the sum into that member's
                    ' rows already in the table.
                    Try
                        MemberNo = row2.MemNo
                        MemberLoft = LoftNameOf(Member, row2.MemNo)
                        LogSum = row2.Sum

                        Dim LogRow As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        LogRow.MemNo = MemberNo
                        LogRow.MemName = MemberLoft
                        ' Only the current race's column is set; the new row's other R columns are
                        ' left unset.
                        Select Case RaceCount
                            Case 1
                                LogRow.R1 = row2.Sum
                            Case 2
                                LogRow.R2 = row2.Sum
                            Case 3
                                LogRow.R3 = row2.Sum
                            Case 4
                                LogRow.R4 = row2.Sum
                            Case 5
                                LogRow.R5 = row2.Sum
                            Case 6
                                LogRow.R6 = row2.Sum
                            Case 7
                                LogRow.R7 = row2.Sum
                            Case 8
                                LogRow.R8 = row2.Sum
                            Case 9
                                LogRow.R9 = row2.Sum
                            Case 10
                                LogRow.R10 = row2.Sum
                            Case 11
                                LogRow.R11 = row2.Sum
                            Case 12
                                LogRow.R12 = row2.Sum
                            Case 13
                                LogRow.R13 = row2.Sum
                            Case 14
                                LogRow.R14 = row2.Sum
                            Case 15
                                LogRow.R15 = row2.Sum
                            Case 16
                                LogRow.R16 = row2.Sum
                            Case 17
                                LogRow.R17 = row2.Sum
                            Case 18
                                LogRow.R18 = row2.Sum
                            Case 19
                                LogRow.R19 = row2.Sum
                            Case 20
                                LogRow.R20 = row2.Sum
                        End Select
                        DataSet1.SchemeLog.Rows.Add(LogRow)
                        ' Commits pending edits on the binding source over SchemeLog.
                        SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' Discards pending binding-source edits before the existing rows are
                        ' updated.
                        SchemeLogBindingSource.CancelEdit()
                        ' Finds the row or rows this member got in earlier races, so one row can
                        ' collect columns R1 to R20 across races.
                        Dim EditRow = From all In DataSet1.SchemeLog _
                                      Where all.MemNo = MemberNo
                        For Each LogRow In EditRow
                            ' Writes LogSum, captured in the Try, into the current race's column
                            ' of each matching row.
                            Select Case RaceCount
                                Case 1
                                    LogRow.R1 = LogSum
                                Case 2
                                    LogRow.R2 = LogSum
                                Case 3
                                    LogRow.R3 = LogSum
                                Case 4
                                    LogRow.R4 = LogSum
                                Case 5
                                    LogRow.R5 = LogSum
                                Case 6
                                    LogRow.R6 = LogSum
                                Case 7
                                    LogRow.R7 = LogSum
                                Case 8
                                    LogRow.R8 = LogSum
                                Case 9
                                    LogRow.R9 = LogSum
                                Case 10
                                    LogRow.R10 = LogSum
                                Case 11
                                    LogRow.R11 = LogSum
                                Case 12
                                    LogRow.R12 = LogSum
                                Case 13
                                    LogRow.R13 = LogSum
                                Case 14
                                    LogRow.R14 = LogSum
                                Case 15
                                    LogRow.R15 = LogSum
                                Case 16
                                    LogRow.R16 = LogSum
                                Case 17
                                    LogRow.R17 = LogSum
                                Case 18
                                    LogRow.R18 = LogSum
                                Case 19
                                    LogRow.R19 = LogSum
                                Case 20
                                    LogRow.R20 = LogSum
                            End Select
                            ' Commits each updated row through the binding source.
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next

            Next
        End If

        ' //////////////// PRINT SCHEMES LOG /////////////////
        RaceList = From all In DataSet1.RaceProgram _
            Where (all.RaceType = RaceType Or RaceType = "E") And all.Category = "MIDDLE DISTANCE" _
                Select all
        ' RaceList repeats the scoring filter over the same RaceProgram rows, so header N labels
        ' the race whose points went into column RN; RaceCount2 counts the same way.
        Dim RaceCount2 As Integer = 0
        Dim RaceName As String
        ' More than eight races use the landscape SchemesRprt, which has up to twenty race
        ' headers. Eight or fewer use PortraitSchemesRprt, which has eight. The earlier exit keeps
        ' the count at twenty or fewer.
        If RaceList.Count > 8 Then
            For Each row In RaceList
                ' The header is a Crystal formula string in single quotes, so quotes in the name
                ' are doubled. Example: Bird's Cup keeps its first six characters, Bird's, and the
                ' formula becomes 'Bird''s' & Chr(13) & 'OPEN', a two-line header.
                RaceName = Replace(Mid(row.RaceName, 1, 6), "'", "''")
                Dim R As String = row.RaceType
                ' YEARLINGS is shortened to YO for the header; other types are used unchanged.
                If R = "YEARLINGS" Then R = "YO"
                RaceCount2 += 1
                Select Case RaceCount2
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"

                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                End Select


            Next
            ' The race headers are already set, but an empty log ends here with nothing shown.
            If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", vbInformation) : Exit Sub

            ' The organisation title is quoted the same way. When ComboBox1 has text, it is
            ' appended after a dash and the whole title is escaped again.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            If ComboBox1.Text <> "" Then
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text & " - " & ComboBox1.Text, "'", "''") & "'"
            End If

            ' Names the race selection for the title; RaceHead stays empty if no category button
            ' is checked.
            Dim RaceHead As String = ""
            If AllBirdsRadioButton.Checked = True Then
                RaceHead = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RaceHead = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RaceHead = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                RaceHead = "TRAINING RACES"
            End If
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & RaceHead & "'"
            ' League mode puts the escaped SchemeComboBox text in front of the title.
            If LeagueRadioButton.Checked = True Then
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & RaceHead & "'"
            End If
            Dim BasedOn As String = ""
            ' FirstBirdCounts is tested before SingleBird, matching the scoring above, where the
            ' single-bird rule applies only when the first-bird rule is off.
            If Schemes.First.FirstBirdCounts = True Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf Schemes.First.SingleBird = True Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"

            ' The whole DataSet1 is bound only after every formula has been set.
            SchemesRprt.SetDataSource(DataSet1)


            ' Shows the landscape report in the Reports form's viewer.
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()
        End If
        ' RaceCount2 is still 0 here, because the two branches exclude each other.
        If RaceList.Count <= 8 Then
            For Each row In RaceList
                RaceName = Replace(Mid(row.RaceName, 1, 6), "'", "''")
                Dim R As String = row.RaceType
                If R = "YEARLINGS" Then R = "YO"
                RaceCount2 += 1
                Select Case RaceCount2
                    Case 1
                        ' Same header formula as the landscape branch, limited to the eight
                        ' portrait columns.
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "' & Chr(13) & '" & R & "'"
                End Select
            Next

            ' As in the landscape branch, an empty log exits after the headers are set.
            If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", vbInformation) : Exit Sub

            ' Same escaping and optional ComboBox1 suffix as the landscape title.
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            If ComboBox1.Text <> "" Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text & " - " & ComboBox1.Text, "'", "''") & "'"
            End If

            Dim RaceHead As String = ""
            If AllBirdsRadioButton.Checked = True Then
                RaceHead = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RaceHead = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RaceHead = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                RaceHead = "TRAINING RACES"
            End If
            ' Same RaceHead and league prefix rules as the landscape branch.
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & RaceHead & "'"
            If LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & RaceHead & "'"
            End If
            Dim BasedOn As String = ""
            ' Same rule order as the scoring: first-bird, then single-bird, else all birds.
            If Schemes.First.FirstBirdCounts = True Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf Schemes.First.SingleBird = True Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"

            ' Binds DataSet1 once all portrait formulas are set.
            PortraitSchemesRprt.SetDataSource(DataSet1)


            ' Shows the portrait report in the Reports form's viewer.
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()
        End If
    End Sub
End Class
