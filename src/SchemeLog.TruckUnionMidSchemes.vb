' Builds a truck middle-distance points log for the organisation chosen on the form and shows it
' as a Crystal report. For each middle-distance entry in TruckRaceProgram, it ranks the matching
' RaceResults rows by velocity and awards falling points into the scratch table GetSchemeLog. It
' then totals those points per member and writes each total into that race's R column of
' SchemeLog. The first matching scheme row supplies the point count and the first-bird or
' single-bird rules for every race. Race headers, organisation, scheme title and scoring system
' then go into report formula fields: a landscape report is used for more than eight races and a
' portrait one otherwise, and the report is shown bound to the whole DataSet1.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both result tables are emptied first, so each call rebuilds the log from scratch rather than
    ''' adding to an earlier run.
    ''' </summary>
    Public Sub TruckUnionMidSchemes()

        Me.DataSet1.GetSchemeLog.Clear()
        Me.DataSet1.SchemeLog.Clear()
        ' Matches the combo box text exactly; when several schemes match, only qr.First is ever
        ' read, both for scoring and for the report labels.
        Dim qr = From sc In Me.DataSet1.Schemes Where sc.Organisation = Me.OrganisationComboBox.Text _
                 Select sc

        If qr.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim NumPoints As Integer
        ' MaxPoints is both the number of birds taken per race and the points of the fastest bird;
        ' for example, 10 gives 10, 9 and so on down to 1 for the tenth bird.
        NumPoints = (qr.First.MaxPoints)

        If qr.Count > 0 Then
            ' Rows come in the table's order, and that order decides which R column each race
            ' fills, so it must agree with the header loop further down.
            Dim qrTrp = From rp In Me.DataSet1.TruckRaceProgram Where rp.Category = "MIDDLE DISTANCE" _
                     Select rp

            Dim ctr As Integer = 0
            For Each rp In qrTrp

                ' Each program row pairs two race names; Like with a trailing "*" matches any
                ' RaceName starting with either name, so one entry can pull in results from
                ' several races named alike.
                Dim N1 As String = rp.Race1
                Dim N2 As String = rp.Race2
                ' ctr is the 1-based race column number that the Select Case blocks below use to
                ' pick R1 to R16.
                ctr = ctr + 1

                Dim qRes As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' These three If blocks cover every combination of the two flags,
                ' so qRes is always assigned.
                If Me.LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' Ordering comes before Take, so the top NumPoints birds are chosen across
                    ' both races together, by velocity.
                    qRes = From r In Me.DataSet1.RaceResults Where (r.RaceName Like N1 & "*" Or r.RaceName Like N2 & "*") And r.League <> "JUNIORS" _
                           Select r _
                           Order By r.Velocity Descending _
                           Take NumPoints

                End If
                If Me.LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    ' With juniors included the JUNIORS birds are ranked with the others.
                    qRes = From r In Me.DataSet1.RaceResults Where r.RaceName Like N1 & "*" Or r.RaceName Like N2 & "*" _
                            Select r _
                            Order By r.Velocity Descending _
                            Take NumPoints

                End If

                ' Checked on its own, so in league mode the IncludeJuniors setting plays no part.
                If Me.LeagueRadioButton.Checked = True Then

                    ' In league mode only the birds of the league chosen in SchemeComboBox
                    ' count.
                    qRes = From r In Me.DataSet1.RaceResults Where (r.RaceName Like N1 & "*" Or r.RaceName Like N2 & "*") _
                           And r.League = Me.SchemeComboBox.Text _
                           Select r _
                           Order By r.Velocity Descending _
                           Take NumPoints

                End If
                ' Clearing per program row keeps the grouped sums below limited to this race's
                ' birds.
                Me.DataSet1.GetSchemeLog.Clear()

                ' Holds every member already scored in this race, so a member's second and later
                ' birds can be recognised.
                Dim PlacedMembers As New List(Of String)

                Dim nPoints As Integer = NumPoints

                For Each s In qRes
                    Dim r As DataSet1.GetSchemeLogRow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow

                    r.MemNo = s.MemberNo
                    r.MemName = s.LoftName

                    If nPoints < 0 Then
                        nPoints = 0
                    End If
                    ' Points fall by one per bird in velocity order, so the bird at rank k gets
                    ' NumPoints minus k plus 1 unless a rule below overrides it.
                    r.Points = nPoints

                    ' First-bird system: a member's fastest bird keeps its rank points and each
                    ' later bird scores 1. With NumPoints 5 and the order A, B, A, C, D, member A
                    ' gets 5 + 1 = 6 instead of 5 + 3 = 8.
                    If qr.First.FirstBirdCounts = True Then
                        If PlacedMembers.Contains(s.MemberNo) Then
                            r.Points = 1
                        End If
                        PlacedMembers.Add(s.MemberNo)
                    End If

                    ' Single-bird system applies only when first-bird is off, and later birds of
                    ' the same member score 0, so in the same example A ends with 5. With neither
                    ' flag set, every bird keeps its rank points.
                    If qr.First.SingleBird = True And qr.First.FirstBirdCounts = False Then
                        If PlacedMembers.Contains(s.MemberNo) Then
                            r.Points = 0
                        End If
                        PlacedMembers.Add(s.MemberNo)
                    End If

                    Me.DataSet1.GetSchemeLog.Rows.Add(r)

                    ' The decrement runs even for birds whose points were overridden, so a repeat
                    ' bird still uses up its place and the next member scores by rank (C gets 2,
                    ' not 3, in the example).
                    nPoints = nPoints - 1
                Next

                ' Gives one total per member for this race, highest first; members with no bird in
                ' the top NumPoints get no row for this race.
                Dim qSum = From g In Me.DataSet1.GetSchemeLog Group g By MNo = g.MemNo Into Sum = Sum(g.Points) _
                           Order By Sum Descending

                Dim MemNo As String = ""
                Dim LoftName As String = ""
                Dim MemSum As Integer = 0
                For Each s In qSum
                    Dim CurMemNo As String = s.MNo

                    Dim qMem = From m In Me.DataSet1.Members Where _
                        m.MemberNo = CurMemNo Select m

                    ' Any exception in this block falls back to the Catch. The Catch writes MemSum into the member's
                    ' existing SchemeLog rows. If there are none, this race's total is not
                    ' recorded for that member.
                    Try
                        ' MemNo and MemSum live outside the Try so the Catch can reuse this
                        ' member's number and total.
                        MemNo = s.MNo
                        LoftName = LoftNameOf(qMem, s.MNo)
                        MemSum = s.Sum
                        Dim r As DataSet1.SchemeLogRow = Me.DataSet1.SchemeLog.NewSchemeLogRow

                        r.MemNo = MemNo
                        r.MemName = LoftName

                        ' Races past the sixteenth match no case, so the row is still added but
                        ' carries only number and name.
                        Select Case ctr
                            Case 1
                                r.R1 = (s.Sum)
                            Case 2
                                r.R2 = (s.Sum)
                            Case 3
                                r.R3 = (s.Sum)
                            Case 4
                                r.R4 = (s.Sum)
                            Case 5
                                r.R5 = (s.Sum)
                            Case 6
                                r.R6 = (s.Sum)
                            Case 7
                                r.R7 = (s.Sum)
                            Case 8
                                r.R8 = (s.Sum)
                            Case 9
                                r.R9 = (s.Sum)
                            Case 10
                                r.R10 = (s.Sum)
                            Case 11
                                r.R11 = (s.Sum)
                            Case 12
                                r.R12 = (s.Sum)
                            Case 13
                                r.R13 = (s.Sum)
                            Case 14
                                r.R14 = (s.Sum)
                            Case 15
                                r.R15 = (s.Sum)
                            Case 16
                                r.R16 = (s.Sum)
                        End Select
                        Me.DataSet1.SchemeLog.Rows.Add(r)

                        Me.SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' Drops any pending edit on the bound source before the total is written
                        ' into rows that already exist.
                        Me.SchemeLogBindingSource.CancelEdit()

                        ' Only this race's column is set on each of the member's rows, so totals
                        ' from earlier races in those rows stay as they were.
                        Dim qr1 = From r1 In Me.DataSet1.SchemeLog Where r1.MemNo = MemNo Select r1

                        For Each r1 In qr1
                            Select Case ctr
                                Case 1
                                    r1.R1 = MemSum
                                Case 2
                                    r1.R2 = MemSum
                                Case 3
                                    r1.R3 = MemSum
                                Case 4
                                    r1.R4 = MemSum
                                Case 5
                                    r1.R5 = MemSum
                                Case 6
                                    r1.R6 = MemSum
                                Case 7
                                    r1.R7 = MemSum
                                Case 8
                                    r1.R8 = MemSum
                                Case 9
                                    r1.R9 = MemSum
                                Case 10
                                    r1.R10 = MemSum
                                Case 11
                                    r1.R11 = MemSum
                                Case 12
                                    r1.R12 = MemSum
                                Case 13
                                    r1.R13 = MemSum
                                Case 14
                                    r1.R14 = MemSum
                                Case 15
                                    r1.R15 = MemSum
                                Case 16
                                    r1.R16 = MemSum
                            End Select


                            Me.SchemeLogBindingSource.EndEdit()
                        Next

                    End Try

                Next

            Next


        End If

        ' Same filter as qrTrp, so enumeration order lines up header RaceK with data column RK.
        Dim qrTrpM = From r In Me.DataSet1.TruckRaceProgram Where r.Category = "MIDDLE DISTANCE" _
                 Select r
        Dim ctrM As Integer = 0
        ' More than eight races go on SchemesRprt, which takes sixteen race headers; eight or
        ' fewer use the portrait report with eight headers.
        If qrTrpM.Count > 8 Then

            For Each r In qrTrpM
                ' The header is the first six characters of RaceName; single quotes are doubled
                ' because the value is wrapped in single quotes as a Crystal string-literal
                ' formula.
                Dim RPHead As String = Microsoft.VisualBasic.Mid(r.RaceName, 1, 6).Replace("'", "''")
                ctrM = ctrM + 1
                Select Case ctrM
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RPHead & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RPHead & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RPHead & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RPHead & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RPHead & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RPHead & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RPHead & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RPHead & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RPHead & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RPHead & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RPHead & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RPHead & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RPHead & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RPHead & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RPHead & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RPHead & "'"
                End Select

            Next

            ' Checked only after the headers are set; an empty log shows the message and no report
            ' opens.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If



            ' The organisation name is quoted the same way as the race headers.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Me.OrganisationComboBox.Text.Replace("'", "''") & "'"
            Dim rbSt As String = ""
            If Me.AllBirdsRadioButton.Checked = True Then
                rbSt = "ALL RACES"
            ElseIf Me.YearlingRadioButton.Checked = True Then
                rbSt = "YEARLING RACES"
            ElseIf Me.OtherBirdsRadioButton.Checked = True Then
                rbSt = "OPEN RACES"
            End If
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - MIDDLE DISTANCE LOG'"
            If Me.LeagueRadioButton.Checked = True Then
                ' League mode puts the chosen league name in front of the fixed title.
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Me.SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - MIDDLE DISTANCE LOG'"
            End If

            Dim BasedOnSt As String = ""
            ' Precedence mirrors the scoring loop: first-bird wins when both flags are set on the
            ' scheme.
            If qr.First.FirstBirdCounts = True Then
                BasedOnSt = "FIRST BIRD SYSTEM"
            ElseIf qr.First.SingleBird = True Then
                BasedOnSt = "SINGLE BIRD SYSTEM"
            Else
                BasedOnSt = "ALL BIRD SYSTEM"
            End If


            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOnSt & "'"


            ' The report is given the whole dataset, including the SchemeLog rows built above.
            SchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()

        End If

        ' Exclusive with the branch above, so only one report is shown per call, and ctrM still
        ' starts at zero here.
        If qrTrpM.Count <= 8 Then

            For Each r In qrTrpM
                Dim RPHead As String = Microsoft.VisualBasic.Mid(r.RaceName, 1, 6).Replace("'", "''")
                ctrM = ctrM + 1
                ' Only eight cases are needed because this branch runs only for eight or fewer
                ' races.
                Select Case ctrM
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RPHead & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RPHead & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RPHead & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RPHead & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RPHead & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RPHead & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RPHead & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RPHead & "'"

                End Select

            Next

            ' The same empty-log check as the landscape branch, again made after the headers are
            ' filled.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Me.OrganisationComboBox.Text.Replace("'", "''") & "'"
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - MIDDLE DISTANCE LOG'"
            If Me.LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Me.SchemeComboBox.Text.Replace("'", "''") & " - TRUCK - MIDDLE DISTANCE LOG'"
            End If

            Dim BasedOnSt As String = ""
            ' Same precedence as the scoring loop and the landscape branch.
            If qr.First.FirstBirdCounts = True Then
                BasedOnSt = "FIRST BIRD SYSTEM"
            ElseIf qr.First.SingleBird = True Then
                BasedOnSt = "SINGLE BIRD SYSTEM"
            Else
                BasedOnSt = "ALL BIRD SYSTEM"
            End If


            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOnSt & "'"


            ' Bound like the landscape report, so both layouts read the same SchemeLog rows.
            PortraitSchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If


    End Sub

End Class
