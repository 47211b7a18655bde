' Builds a middle-distance points log for the organisation chosen on the form and shows it as a
' Crystal report. The first scheme found for that organisation supplies the maximum points and the
' scoring rule. Each matching race's results are ranked by velocity and scored into the
' GetSchemeLog work table, which is cleared for each race. They are then summed per member into
' one R1 to R20 column of SchemeLog, so race order decides the column. A second pass over the same
' race query writes the race headers and other formula fields into a landscape report when there
' are more than eight races, and into a portrait report otherwise.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Data.SqlServerCe
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the form's radio buttons and combo boxes and fills DataSet1's SchemeLog table, one row
    ''' per member with a points column per race. It exits with a message when the organisation has
    ''' no scheme, when more than 20 races match, or when no log rows were produced.
    ''' </summary>
    Sub UnionMidSchemes()

        ' "E" acts as a wildcard in the race filters below, so All Birds selects every
        ' middle-distance race. If no button is checked, RaceType stays empty and only races whose
        ' RaceType is the empty string match.
        Dim RaceType As String = ""
        If AllBirdsRadioButton.Checked = True Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceType = "TRAINING"
        End If

        ' Both tables are cleared so rows from an earlier run cannot mix into this log.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        Dim OrgScheme = From sc In DataSet1.Schemes.Where(Function(r) r.Organisation = OrganisationComboBox.Text) _
                            Select sc

        If OrgScheme.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim ptx As Integer
        ' Only the first matching scheme is used, here for MaxPoints and later for the
        ' FirstBirdCounts and SingleBird flags.
        ptx = OrgScheme.First.MaxPoints

        Dim TRProgram As IEnumerable(Of DataSet1.RaceProgramRow)

        ' This always holds, because an organisation with no scheme has already exited.
        If OrgScheme.Count > 0 Then
            ' The same filter is repeated for RProgram further down. Both queries enumerate the
            ' same unchanged table, so the race scored into column Rn is the race whose name is
            ' written to formula field Racen.
            TRProgram = From c In DataSet1.RaceProgram.Where(Function(r) (r.RaceType = RaceType Or RaceType = "E") And r.Category = "MIDDLE DISTANCE") _
                            Select c

            ' The log has only twenty race columns, R1 to R20, so a larger program is refused
            ' rather than overflowing the Select Case below.
            If TRProgram.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !")
                Exit Sub
            End If

            ' intr is the 1-based position of the current race and picks which R column receives
            ' its points.
            Dim intr As Integer = 0
            For Each tr In TRProgram
                intr += 1

                ' NoJuniorResults leaves out the JUNIORS league, while WithJuniorResults and LeagueResults take every
                ' bird of the race.
                Dim NoJuniorResults = From sc In DataSet1.RaceResults.Where(Function(r) r.RaceName = tr.RaceName _
                        And r.League <> "JUNIORS") _
                        Select sc

                Dim WithJuniorResults = From sc In DataSet1.RaceResults.Where(Function(r) r.RaceName = tr.RaceName) _
                        Select sc

                Dim LeagueResults = From sc In DataSet1.RaceResults.Where(Function(r) r.RaceName = tr.RaceName) _
                        Select sc

                Dim RankedResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' The three conditions cover every combination of the league button and the
                ' IncludeJuniors setting, so RankedResults is always assigned. A league log always
                ' includes juniors.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' Results are ranked by Velocity, highest first, and only the top ptx rows are
                    ' scored.
                    RankedResults = (From r In NoJuniorResults Order By r.Velocity Descending Select r).Take(ptx)
                End If

                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    RankedResults = (From r In WithJuniorResults Order By r.Velocity Descending Select r).Take(ptx)
                End If

                If LeagueRadioButton.Checked = True Then
                    RankedResults = (From r In LeagueResults Order By r.Velocity Descending Select r).Take(ptx)
                End If

                ' The work table holds one race at a time, so the grouping below sums only this
                ' race's points.
                DataSet1.GetSchemeLog.Clear()
                ' MembrNum records members already scored in this race and is recreated for each
                ' race.
                Dim MembrNum As New List(Of String)
                ' Points count down from MaxPoints by rank. With ptx = 10 the fastest bird gets
                ' 10, the second 9 and the tenth 1; Take(ptx) stops after that tenth bird.
                Dim xPt As Integer = ptx
                For Each rs In RankedResults
                    Dim GSR As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow

                    GSR.MemNo = rs.MemberNo
                    GSR.MemName = rs.LoftName
                    ' Floors the points at zero so a rank beyond MaxPoints can never score
                    ' negatively.
                    If xPt < 0 Then xPt = 0
                    GSR.Points = xPt

                    ' Under the first-bird rule a member's first ranked bird keeps its rank points
                    ' and each later bird scores 1. With ptx = 10, a member placed 1st and 3rd
                    ' gets 10 + 1 rather than 10 + 8.
                    If OrgScheme.First.FirstBirdCounts = True Then
                        If MembrNum.Contains(rs.MemberNo) = True Then
                            GSR.Points = 1
                        End If
                        MembrNum.Add(rs.MemberNo)
                    End If

                    ' Under the single-bird rule only the member's first bird scores, and later
                    ' birds get 0. The FirstBirdCounts test makes the first-bird rule win when
                    ' both flags are set.
                    If OrgScheme.First.SingleBird = True AndAlso OrgScheme.First.FirstBirdCounts = False Then
                        If MembrNum.Contains(rs.MemberNo) = True Then
                            GSR.Points = 0
                        End If
                        MembrNum.Add(rs.MemberNo)
                    End If

                    DataSet1.GetSchemeLog.Rows.Add(GSR)
                    ' A bird that scored only 1 or 0 under the rules above still uses up its rank,
                    ' so the next bird gets one point less.
                    xPt -= 1
                Next

                ' Totals each member's points for this race and orders members from highest total
                ' down, which is the order their SchemeLog rows are first added.
                Dim LogQry = From row In DataSet1.GetSchemeLog _
                Group By row.MemNo Into Sum(row.Points) _
                Order By Sum Descending

                ' These are declared outside the loop so the Catch block can still read the
                ' current member's number and total.
                Dim MemberNo As String = "", LoftName As String = "", MemPt As Integer = 0
                For Each t In LogQry
                    Dim SchMemb = From m In DataSet1.Members.Where(Function(ss) ss.MemberNo = t.MemNo)
                    Try
                        ' MemberNo is set before any step that can throw, so the catch always looks
                        ' up the current member.
                        MemberNo = t.MemNo
                        ' SchMemb holds the Members rows whose MemberNo equals this member's
                        ' number and is passed with that number to LoftNameOf.
                        LoftName = LoftNameOf(SchMemb, t.MemNo)
                        MemPt = t.Sum
                        Dim SR As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        SR.MemNo = MemberNo
                        SR.MemName = LoftName

                        ' A new SchemeLog row carries points only in the current race's column.
                        ' Earlier races' columns stay unset on this row.
                        Select Case intr
                            Case 1 : SR.R1 = t.Sum
                            Case 2 : SR.R2 = t.Sum
                            Case 3 : SR.R3 = t.Sum
                            Case 4 : SR.R4 = t.Sum
                            Case 5 : SR.R5 = t.Sum
                            Case 6 : SR.R6 = t.Sum
                            Case 7 : SR.R7 = t.Sum
                            Case 8 : SR.R8 = t.Sum
                            Case 9 : SR.R9 = t.Sum
                            Case 10 : SR.R10 = t.Sum
                            Case 11 : SR.R11 = t.Sum
                            Case 12 : SR.R12 = t.Sum
                            Case 13 : SR.R13 = t.Sum
                            Case 14 : SR.R14 = t.Sum
                            Case 15 : SR.R15 = t.Sum
                            Case 16 : SR.R16 = t.Sum
                            Case 17 : SR.R17 = t.Sum
                            Case 18 : SR.R18 = t.Sum
                            Case 19 : SR.R19 = t.Sum
                            Case 20 : SR.R20 = t.Sum
                        End Select

                        ' If building or adding this row throws, the Catch block takes over and
                        ' writes the total into the existing rows for this member instead.
                        DataSet1.SchemeLog.Rows.Add(SR)
                        Me.SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' The binding source's pending edit is discarded before the existing rows
                        ' are updated.
                        Me.SchemeLogBindingSource.CancelEdit()

                        ' Selects every existing SchemeLog row whose MemNo equals this member's
                        ' number. Each one gets this race's total in column intr, so a member
                        ' already logged for an earlier race gains a further filled column.
                        Dim updlog = From xp In DataSet1.SchemeLog.Where(Function(k) k.MemNo = MemberNo)
                        For Each up In updlog
                            Select Case intr
                                Case 1 : up.R1 = MemPt
                                Case 2 : up.R2 = MemPt
                                Case 3 : up.R3 = MemPt
                                Case 4 : up.R4 = MemPt
                                Case 5 : up.R5 = MemPt
                                Case 6 : up.R6 = MemPt
                                Case 7 : up.R7 = MemPt
                                Case 8 : up.R8 = MemPt
                                Case 9 : up.R9 = MemPt
                                Case 10 : up.R10 = MemPt
                                Case 11 : up.R11 = MemPt
                                Case 12 : up.R12 = MemPt
                                Case 13 : up.R13 = MemPt
                                Case 14 : up.R14 = MemPt
                                Case 15 : up.R15 = MemPt
                                Case 16 : up.R16 = MemPt
                                Case 17 : up.R17 = MemPt
                                Case 18 : up.R18 = MemPt
                                Case 19 : up.R19 = MemPt
                                Case 20 : up.R20 = MemPt
                            End Select

                            Me.SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            Next

        End If


        ' The race list is queried again because TRProgram is declared only inside the scoring
        ' block. It uses the same filter, so races keep the same order and count.
        Dim RProgram As IEnumerable(Of DataSet1.RaceProgramRow)

        RProgram = From c In DataSet1.RaceProgram.Where(Function(r) (r.RaceType = RaceType Or RaceType = "E") And r.Category = "MIDDLE DISTANCE") _
                       Select c

        Dim RCount As Integer = 0
        ' More than eight races use the landscape report with twenty header fields; eight or fewer
        ' use the portrait report, which has fields Race1 to Race8. The two blocks exclude each
        ' other, so RCount starts at 0 in whichever runs.
        If RProgram.Count > 8 Then

            For Each rc In RProgram
                ' The header shows the first six characters of the race name. Each apostrophe is
                ' doubled so the name stays inside the single-quoted formula string.
                Dim rnm As String = Replace(Mid(rc.RaceName, 1, 6), "'", "''")
                Dim rtp As String = rc.RaceType
                ' YEARLINGS is shortened to YO to fit the column header.
                If rtp = "YEARLINGS" Then rtp = "YO"
                RCount += 1
                Select Case RCount
                    ' Each header formula joins the short name and the race type with Chr(13), so
                    ' the column title shows the two on separate lines.
                    Case 1 : SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 2 : SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 3 : SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 4 : SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 5 : SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 6 : SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 7 : SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 8 : SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 9 : SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 10 : SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 11 : SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 12 : SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 13 : SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 14 : SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 15 : SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 16 : SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 17 : SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 18 : SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 19 : SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 20 : SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                End Select

            Next

            ' The check comes after the headers are set, but it exits before the report is bound
            ' or shown, so an empty log never opens the viewer.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Quotes in the organisation name are doubled for the same reason as in the race
            ' names.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            ' When ComboBox1 has text, it is appended after a dash and replaces the plain
            ' organisation title.
            If ComboBox1.Text <> "" Then SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            Dim headtx As String = ""
            If AllBirdsRadioButton.Checked = True Then
                headtx = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                headtx = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                headtx = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                headtx = "TRAINING RACES"
            End If

            ' The heading mirrors the race-type choice made at the top; a league log also puts the
            ' scheme name in front.
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & headtx & "'"
            If LeagueRadioButton.Checked = True Then
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & headtx & "'"
            End If

            ' The label follows the same precedence as the scoring: the first-bird rule wins over
            ' single-bird, and neither flag means every bird scored its rank points.
            Dim Schtyp As String = ""
            If OrgScheme.First.FirstBirdCounts = True Then
                Schtyp = "FIRST BIRD SYSTEM"
            ElseIf OrgScheme.First.SingleBird = True Then
                Schtyp = "SINGLE BIRD SYSTEM"
            Else
                Schtyp = "ALL BIRD SYSTEM"
            End If

            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Schtyp & "'"

            ' The report is given the whole DataSet1 and is shown only after all formula fields
            ' have been set.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt

            Reports.Show()

        End If


        ' This test is the exact complement of the landscape test above, so exactly one report is
        ' produced.
        If RProgram.Count <= 8 Then

            For Each rc In RProgram
                Dim rnm As String = Replace(Mid(rc.RaceName, 1, 6), "'", "''")
                Dim rtp As String = rc.RaceType
                If rtp = "YEARLINGS" Then rtp = "YO"
                ' RProgram holds at most eight races here, which matches the eight Race fields on
                ' the portrait report.
                RCount += 1
                Select Case RCount
                    Case 1 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 2 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 3 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 4 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 5 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 6 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 7 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                    Case 8 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rnm & "' & Chr(13) & '" & rtp & "'"
                End Select

            Next

            ' The portrait path repeats the landscape path's empty-log check, titles and scoring
            ' label, but writes them to PortraitSchemesRprt.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            If ComboBox1.Text <> "" Then PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            Dim headtx As String = ""
            If AllBirdsRadioButton.Checked = True Then
                headtx = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                headtx = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                headtx = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                headtx = "TRAINING RACES"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & headtx & "'"
            If LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & headtx & "'"
            End If

            Dim Schtyp As String = ""
            If OrgScheme.First.FirstBirdCounts = True Then
                Schtyp = "FIRST BIRD SYSTEM"
            ElseIf OrgScheme.First.SingleBird = True Then
                Schtyp = "SINGLE BIRD SYSTEM"
            Else
                Schtyp = "ALL BIRD SYSTEM"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Schtyp & "'"

            ' As in the landscape path, the data source is bound and the viewer shown only after
            ' every formula field is set.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt

            Reports.Show()

        End If


    End Sub


End Class
