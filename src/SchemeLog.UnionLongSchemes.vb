' Builds a long-distance points log for the selected organisation's scheme and shows it in a
' Crystal Reports viewer. UnionLongSchemes takes the race mode from the radio buttons and selects
' the long-distance races from RaceProgram. For each race it ranks the filtered RaceResults by
' velocity and awards points in the scratch table GetSchemeLog, starting at MaxPoints and falling
' by one per place. Each member's total for that race goes into the R column matching the race's
' position in SchemeLog. The same race list then supplies the report's column headings: a
' landscape report for more than 8 races, a portrait one otherwise.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlServerCe
Imports System.Data.Odbc
Imports VelriRel.DataSet1

Partial Public Class SchemeLog
    Inherits Form


    ''' <summary>
    ''' RaceMode is later compared with RaceProgram.RaceType, except that "E" disables that filter
    ''' so races of every type are included. GrpDesc is built from the same buttons further down, so
    ''' the two If chains must be kept in step.
    ''' </summary>
    Sub UnionLongSchemes()
        Dim RaceMode As String = ""
        If AllBirdsRadioButton.Checked Then
            RaceMode = "E"
        ElseIf OtherBirdsRadioButton.Checked Then
            RaceMode = "OPEN"
        ElseIf YearlingRadioButton.Checked Then
            RaceMode = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked Then
            RaceMode = "TRAINING"
        End If

        ' Both tables start empty so that no earlier run leaks into this report. SchemeLog
        ' collects results across all races, while GetSchemeLog only holds the current race and is
        ' cleared again inside the loop.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        ' Matches the selected organisation. The deferred query reruns each time
        ' Schms.First is read below.
        Dim Schms = From schms_row In DataSet1.Schemes
                         Where schms_row.Organisation = OrganisationComboBox.Text
                         Select schms_row

        ' Without a scheme there is no MaxPoints or scoring flags to read, so the routine stops
        ' before touching any results.
        If Schms.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' AllowedPts sets both the number of places scored per race and the points for first
        ' place.
        Dim AllowedPts As Integer = Schms.First.MaxPoints
        If Schms.Count > 0 Then
            ' The order in which this query lists races fixes which R column each race fills.
            ' SchRows below uses the same filter over the same table, so its headings line up with
            ' these columns.
            Dim RaceProg = From RaceProgram_row In DataSet1.RaceProgram
                           Where (RaceProgram_row.RaceType = RaceMode Or RaceMode = "E") And RaceProgram_row.Category = "LONG DISTANCE"
                           Select RaceProgram_row

            ' SchemeLog only has the columns R1 to R20, and the landscape report only has Race1 to
            ' Race20, so more races could not be shown.
            If RaceProg.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            ' i is the race's 1-based position and selects the R column used in both Select Case
            ' blocks below.
            Dim i As Integer = 0
            For Each row As DataSet1.RaceProgramRow In RaceProg
                Dim RaceName As String = row.RaceName
                i = i + 1

                ' SchResult is set by exactly one of the three blocks below. It stays a deferred
                ' query until the For Each below reads it.
                Dim SchResult As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                ' The three conditions cover every combination of LeagueRadioButton and
                ' IncludeJuniors, so SchResult is always assigned. They differ only in the JUNIORS
                ' league filter, which is dropped only outside league mode with IncludeJuniors
                ' set.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' Results are ordered by Velocity, highest first, then cut to MaxPoints rows, so
                    ' the top bird gets the most points. LINQ ordering is stable, so tied
                    ' values keep table order.
                    SchResult = (From rc_rslt In DataSet1.RaceResults
                    Where (rc_rslt.LoftName <> "") And _
                    (rc_rslt.RaceName = RaceName) And _
                    (rc_rslt.League <> "JUNIORS") And _
                    (rc_rslt.MemberNo <> "X~X") And _
                    (rc_rslt.MemberNo <> "X~X N") And _
                    (rc_rslt.RingNo <> "XXXXXXXX") And _
                    (rc_rslt.RingNo <> "99999999") And _
                    (rc_rslt.Club <> "") And _
                    (rc_rslt.Velocity <> 0)
                    Order By rc_rslt.Velocity Descending
                    Select rc_rslt).Take(AllowedPts)
                End If

                ' This block repeats the previous query without the League filter.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    SchResult = (From rc_rslt In DataSet1.RaceResults
                  Where (rc_rslt.LoftName <> "") And _
                  (rc_rslt.RaceName = RaceName) And _
                  (rc_rslt.MemberNo <> "X~X") And _
                  (rc_rslt.MemberNo <> "X~X N") And _
                  (rc_rslt.RingNo <> "XXXXXXXX") And _
                  (rc_rslt.RingNo <> "99999999") And _
                  (rc_rslt.Club <> "") And _
                  (rc_rslt.Velocity <> 0)
                  Order By rc_rslt.Velocity Descending
                  Select rc_rslt).Take(AllowedPts)
                End If

                If LeagueRadioButton.Checked = True Then
                    SchResult = (From rc_rslt In DataSet1.RaceResults
                 Where (rc_rslt.LoftName <> "") And _
                 (rc_rslt.RaceName = RaceName) And _
                 (rc_rslt.League <> "JUNIORS") And _
                 (rc_rslt.MemberNo <> "X~X") And _
                 (rc_rslt.MemberNo <> "X~X N") And _
                 (rc_rslt.RingNo <> "XXXXXXXX") And _
                 (rc_rslt.RingNo <> "99999999") And _
                 (rc_rslt.Club <> "") And _
                 (rc_rslt.Velocity <> 0)
                 Order By rc_rslt.Velocity Descending
                 Select rc_rslt).Take(AllowedPts)
                End If
                ' Clearing here means the grouping below sums points for the current race only.
                DataSet1.GetSchemeLog.Clear()
                Dim PlacedMembers As New List(Of String)
                ' Points fall by one per place. With MaxPoints 5, places 1 to 5 score 5, 4, 3, 2
                ' and 1, and Take(AllowedPts) stops after the fifth row.
                Dim SchPoints As Integer = AllowedPts
                For Each rows As DataSet1.RaceResultsRow In SchResult
                    Dim GetRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    GetRow.MemNo = rows.MemberNo
                    GetRow.MemName = rows.LoftName

                    If SchPoints < 0 Then SchPoints = 0

                    GetRow.Points = SchPoints

                    ' With FirstBirdCounts, only a member's first (fastest) bird keeps its place
                    ' points, and each later bird scores 1. With MaxPoints 5, a member placed 1st
                    ' and 3rd gets 5 + 1, where the all-bird system would give 5 + 3.
                    If Schms.First.FirstBirdCounts = True Then
                        If PlacedMembers.Contains(rows.MemberNo) Then
                            GetRow.Points = 1
                        End If
                        ' Duplicates added to the list do no harm, because it is only checked with
                        ' Contains.
                        PlacedMembers.Add(rows.MemberNo)
                    End If

                    ' With SingleBird, a member's later birds score 0, giving 5 + 0 in the same
                    ' example. If both flags are set, the first-bird rule applies.
                    If Schms.First.SingleBird = True AndAlso Schms.First.FirstBirdCounts = False Then
                        If PlacedMembers.Contains(rows.MemberNo) Then
                            GetRow.Points = 0
                        End If
                        PlacedMembers.Add(rows.MemberNo)
                    End If


                    ' SchPoints drops after every row, including repeat birds, so a repeat bird
                    ' still takes up its place and the next member scores lower.
                    DataSet1.GetSchemeLog.Rows.Add(GetRow)
                    SchPoints = SchPoints - 1
                Next

                ' All of a member's scoring birds in this race are summed into one total. In the
                ' all-bird example above that is 5 + 3 = 8. The descending order decides the order
                ' in which new SchemeLog rows are added.
                Dim TotalPts = From SchemeLog_row In DataSet1.GetSchemeLog
                               Group By MemNo = SchemeLog_row.MemNo Into Sum = Sum(SchemeLog_row.Points)
                               Order By Sum Descending
                ' MemberNo, LoftName and num are declared outside the Try so that the Catch can
                ' reuse the values captured for the current member.
                Dim MemberNo = ""
                Dim LoftName = ""
                Dim num As Integer = 0

                For Each line In TotalPts
                    Dim LineMemNo As String = line.MemNo
                    ' The Members query is deferred and is handed, together with the member
                    ' number, to LoftNameOf to get the name stored in the log.
                    Dim Members = (From Members_row In DataSet1.Members
                                   Where Members_row.MemberNo = LineMemNo
                                   Select Members_row)
                    Try
                        MemberNo = line.MemNo
                        LoftName = LoftNameOf(Members, LineMemNo)
                        num = line.Sum
                        Dim NewRow As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        NewRow.MemNo = MemberNo
                        NewRow.MemName = LoftName
                        ' Only the column for race i is filled in a new row. A member's other
                        ' races reach the same row through the Catch path when that member also
                        ' scores in them.
                        Select Case i
                            Case 1
                                NewRow.R1 = line.Sum
                            Case 2
                                NewRow.R2 = line.Sum
                            Case 3
                                NewRow.R3 = line.Sum
                            Case 4
                                NewRow.R4 = line.Sum
                            Case 5
                                NewRow.R5 = line.Sum
                            Case 6
                                NewRow.R6 = line.Sum
                            Case 7
                                NewRow.R7 = line.Sum
                            Case 8
                                NewRow.R8 = line.Sum
                            Case 9
                                NewRow.R9 = line.Sum
                            Case 10
                                NewRow.R10 = line.Sum
                            Case 11
                                NewRow.R11 = line.Sum
                            Case 12
                                NewRow.R12 = line.Sum
                            Case 13
                                NewRow.R13 = line.Sum
                            Case 14
                                NewRow.R14 = line.Sum
                            Case 15
                                NewRow.R15 = line.Sum
                            Case 16
                                NewRow.R16 = line.Sum
                            Case 17
                                NewRow.R17 = line.Sum
                            Case 18
                                NewRow.R18 = line.Sum
                            Case 19
                                NewRow.R19 = line.Sum
                            Case 20
                                NewRow.R20 = line.Sum
                        End Select

                        ' If the add throws, for example because SchemeLog already holds a row for
                        ' this member from an earlier race, control moves to the Catch and the
                        ' pending edit is discarded.
                        DataSet1.SchemeLog.Rows.Add(NewRow)
                        Me.SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' After the failed add, the race total num is written into column i of the
                        ' member's existing SchemeLog row or rows instead. This is how one row
                        ' gathers points from several races.
                        Me.SchemeLogBindingSource.CancelEdit()
                        Dim LogRows = From gb_row In DataSet1.SchemeLog
                                        Where gb_row.MemNo = MemberNo
                                        Select gb_row
                        For Each line2 In LogRows
                            Select Case i
                                Case 1
                                    line2.R1 = num
                                Case 2
                                    line2.R2 = num
                                Case 3
                                    line2.R3 = num
                                Case 4
                                    line2.R4 = num
                                Case 5
                                    line2.R5 = num
                                Case 6
                                    line2.R6 = num
                                Case 7
                                    line2.R7 = num
                                Case 8
                                    line2.R8 = num
                                Case 9
                                    line2.R9 = num
                                Case 10
                                    line2.R10 = num
                                Case 11
                                    line2.R11 = num
                                Case 12
                                    line2.R12 = num
                                Case 13
                                    line2.R13 = num
                                Case 14
                                    line2.R14 = num
                                Case 15
                                    line2.R15 = num
                                Case 16
                                    line2.R16 = num
                                Case 17
                                    line2.R17 = num
                                Case 18
                                    line2.R18 = num
                                Case 19
                                    line2.R19 = num
                                Case 20
                                    line2.R20 = num
                            End Select
                            ' EndEdit is called after each update so the binding source commits
                            ' the changed row.
                            Me.SchemeLogBindingSource.EndEdit()
                        Next

                    End Try
                Next

            Next
        End If

        ' This is the same filter as RaceProg, so the p-th heading names the race whose points are
        ' in column Rp. The query is deferred, so Count and For Each each run it again.
        Dim SchRows = From schm_row In DataSet1.RaceProgram
                         Where (schm_row.RaceType = RaceMode Or RaceMode = "E") And schm_row.Category = "LONG DISTANCE"
                         Select schm_row
        Dim p As Integer = 0
        ' Logs with more than 8 races use the landscape report, which has up to 20 race columns.
        ' Otherwise the portrait report with 8 columns is used, as in the branch further down.
        If SchRows.Count > 8 Then
            For Each row As DataSet1.RaceProgramRow In SchRows
                ' Only the first 6 characters of the name are used as a heading. Single quotes are
                ' doubled because the text goes inside a single-quoted Crystal string literal. For
                ' example, "O'NEILL" is cut to "O'NEIL" and becomes "O''NEIL".
                Dim RaceName As String = Replace(Mid(row.RaceName, 1, 6), "'", "''")
                Dim RaceType As String = row.RaceType
                ' YEARLINGS is shortened to YO so the race type fits under the name in a narrow
                ' column.
                If RaceType = "YEARLINGS" Then
                    RaceType = "YO"
                End If
                p = p + 1
                Select Case p
                    Case 1
                        ' The formula joins the name and the type with Chr(13), which gives a
                        ' two-line column heading: the race name above its type.
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"

                End Select
            Next

            ' This check runs only after the headings are set. An empty log shows a message and no
            ' report is opened.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' OrgName starts as the organisation alone. The next block replaces it with
            ' "organisation - ComboBox1 text" when that box is not empty, and quotes are escaped
            ' the same way as in the headings.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            If ComboBox1.Text <> "" Then
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            Dim GrpDesc As String = ""
            If AllBirdsRadioButton.Checked Then
                GrpDesc = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                GrpDesc = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                GrpDesc = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked Then
                GrpDesc = "TRAINING RACES"
            End If
            ' The default title names the race group only. League mode replaces it with the scheme
            ' name followed by the same title.
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & GrpDesc & "'"
            If LeagueRadioButton.Checked = True Then
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & GrpDesc & "'"
            End If
            Dim bas As String = ""

            ' FirstBirdCounts is checked before SingleBird, which matches the scoring loop: when
            ' both flags are set, the first-bird rule is used there too.
            If Schms.First.FirstBirdCounts = True Then
                bas = "FIRST BIRD SYSTEM"
            ElseIf Schms.First.SingleBird = True Then
                bas = "SINGLE BIRD SYSTEM"
            Else
                bas = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & bas & "'"
            ' The whole dataset is bound to the report, so the report reads the SchemeLog rows
            ' built above. The shared Reports viewer then displays it.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()
        End If
        ' This condition is checked separately, and the deferred query is run again, but it is the
        ' exact opposite of the one above, so only one report is built. With no matching races,
        ' the count is 0, this branch runs, and the empty-log check below stops it.
        If SchRows.Count <= 8 Then
            For Each row As DataSet1.RaceProgramRow In SchRows
                ' Heading text is built the same way as for the landscape report: a 6-character
                ' name with quotes doubled and YEARLINGS shortened to YO.
                Dim RaceName As String = Replace(Mid(row.RaceName, 1, 6), "'", "''")
                Dim RaceType As String = row.RaceType
                If RaceType = "YEARLINGS" Then
                    RaceType = "YO"
                End If
                p = p + 1
                Select Case p
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                End Select
            Next

            ' As above, the routine stops with a message instead of showing an empty portrait
            ' report.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' OrgName, SchemeName and BasedOn are set with the same rules as the landscape branch,
            ' but on the portrait report.
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            If ComboBox1.Text <> "" Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            Dim GrpDesc As String = ""
            If AllBirdsRadioButton.Checked Then
                GrpDesc = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                GrpDesc = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                GrpDesc = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked Then
                GrpDesc = "TRAINING RACES"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & GrpDesc & "'"
            If LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & GrpDesc & "'"
            End If
            Dim bas As String = ""

            ' FirstBirdCounts again takes precedence over SingleBird, as in the scoring loop.
            If Schms.First.FirstBirdCounts = True Then
                bas = "FIRST BIRD SYSTEM"
            ElseIf Schms.First.SingleBird = True Then
                bas = "SINGLE BIRD SYSTEM"
            Else
                bas = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & bas & "'"
            ' The dataset is bound and the portrait report replaces whatever the shared viewer was
            ' showing before.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If

    End Sub


End Class
