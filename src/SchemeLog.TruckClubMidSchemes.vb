' Builds a points log for the middle-distance truck races of the organisation picked in
' OrganisationComboBox and shows it as a Crystal report. For each middle-distance row of
' TruckRaceProgram, the fastest birds from its two races are ranked by velocity and given falling
' points under the first matching scheme's rules. Those points are staged in the GetSchemeLog
' table and summed per member. Each sum goes into that member's SchemeLog row, in the R column
' numbered by the race's position in the program. The same program order then names the report's
' race headings, and the race count picks the landscape report for more than eight races or the
' portrait one otherwise, both bound to DataSet1.
Imports System.Data.OleDb

Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Object
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    Sub TruckClubMidSchemes()
        ' Both tables are emptied first so a rerun does not mix this run's figures with rows left
        ' from an earlier run, since SchemeLog is later searched by MemNo to merge races.
        Me.DataSet1.GetSchemeLog.Clear()
        Me.DataSet1.SchemeLog.Clear()

        ' SchemeCurs is a deferred LINQ query, so every Count and First below runs it again over
        ' Schemes rather than reading a saved result.
        Dim SchemeCurs = From Sc In DataSet1.Schemes
    Where Sc.Organisation = OrganisationComboBox.Text
    Select Sc
        ' A missing scheme stops the method before any race is scored, leaving both log tables
        ' empty from the clears above.
        If SchemeCurs.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Only the first matching scheme is used, both for points and for the
        ' first-bird or single-bird rules.
        Dim MaxPoints As Integer = (SchemeCurs.First.MaxPoints)
        Dim MemberNo, Loft As String
        Dim Reccount As Integer
        Dim ScAmount As Integer
        If SchemeCurs.Count > 0 Then
            Dim RaceCurs As EnumerableRowCollection(Of DataSet1.TruckRaceProgramRow)
            ' Reccount counts program rows in the order this query yields them, and the heading
            ' loop below reruns the same query, so column R1 and heading Race1 refer to the same
            ' program row.
            RaceCurs = From Rr In DataSet1.TruckRaceProgram Where Rr.Category = "MIDDLE DISTANCE"
            Select Rr
            Reccount = 0

            ' Each program row pairs two race names, Race1 and Race2, whose results are ranked
            ' together as one list and earn a single column.
            For Each K In RaceCurs
                Dim Resultscurs As IEnumerable(Of DataSet1.RaceResultsRow)
                Reccount = Reccount + 1
                Resultscurs = Nothing

                ' The three conditions cover every combination of LeagueRadioButton and
                ' IncludeJuniors, so Resultscurs is always assigned; in league mode the
                ' IncludeJuniors setting plays no part.
                If Not LeagueRadioButton.Checked And Not Settings1.Default.IncludeJuniors Then
                    ' Ordering is by velocity only, and the sort is stable, so birds with equal
                    ' velocity keep their RaceResults table order and take consecutive, different
                    ' points.
                    Resultscurs = (From RC In DataSet1.RaceResults
                    Where (RC.RaceName = K.Race1 Or RC.RaceName = K.Race2) And RC.Club = OrganisationComboBox.Text And RC.Velocity > 0 And RC.League <> "JUNIORS"
                    Select RC Order By RC.Velocity Descending).Take(MaxPoints)
                End If

                If Not LeagueRadioButton.Checked And Settings1.Default.IncludeJuniors Then
                    Resultscurs = (From RC In DataSet1.RaceResults
                    Where (RC.RaceName = K.Race1 Or RC.RaceName = K.Race2) And RC.Club = OrganisationComboBox.Text And RC.Velocity > 0
                    Select RC Order By RC.Velocity Descending).Take(MaxPoints)

                End If

                If LeagueRadioButton.Checked Then
                    ' In league mode, results are also filtered by the league chosen in
                    ' SchemeComboBox.
                    Resultscurs = (From RC In DataSet1.RaceResults
                                   Where (RC.RaceName = K.Race1 Or RC.RaceName = K.Race2) And RC.League = SchemeComboBox.Text And RC.Club = OrganisationComboBox.Text And RC.Velocity > 0
                                    Select RC Order By RC.Velocity Descending).Take(MaxPoints)

                End If


                ' GetSchemeLog is scratch space for one program row, so clearing it here keeps the
                ' group sums below to this race only.
                DataSet1.GetSchemeLog.Clear()
                ' Points fall by one per place, from MaxPoints down to 1, because Take(MaxPoints)
                ' returns at most MaxPoints birds. With MaxPoints = 5 and order A, B, A, C, A,
                ' all-bird gives A 5+3+1 = 9, B 4, C 2. First-bird gives A 5+1+1 = 7. Single-bird
                ' gives A 5.
                Dim PntsRec As Integer = MaxPoints
                ' PlacedMembers is rebuilt for each program row, so the first-bird and single-bird
                ' limits apply within one race and not across the season.
                Dim PlacedMembers As New List(Of String) 'variable declaration

                For Each h11 In Resultscurs
                    Dim Rsltrec2 As DataSet1.GetSchemeLogRow
                    Rsltrec2 = DataSet1.GetSchemeLog.NewGetSchemeLogRow()
                    Rsltrec2.MemNo = h11.MemberNo
                    Rsltrec2.MemName = h11.LoftName

                    If PntsRec < 0 Then 'In Case of alot of Oth Equals check to Ensure NO negative Points
                        PntsRec = 0
                    End If
                    Rsltrec2.Points = PntsRec

                    If SchemeCurs.First.FirstBirdCounts = True Then  'SCHEMES TYPE BASED FIRST BIRD
                        If PlacedMembers.Contains(h11.MemberNo) Then 'FIRST BIRD
                            Rsltrec2.Points = 1
                        End If
                        PlacedMembers.Add(h11.MemberNo)
                    End If

                    ' SingleBird takes effect only when FirstBirdCounts is off, so with both set a
                    ' repeat bird still earns 1 point, not 0.
                    If SchemeCurs.First.SingleBird = True And Not SchemeCurs.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(h11.MemberNo) Then
                            Rsltrec2.Points = 0
                        End If
                        PlacedMembers.Add(h11.MemberNo)
                    End If

                    DataSet1.GetSchemeLog.Rows.Add(Rsltrec2)

                    ' The place counter falls for every bird, even one cut to 1 or 0 as a repeat,
                    ' so a later member still gets the points of the place actually flown; in the
                    ' example, C at fourth place keeps 2.
                    PntsRec = PntsRec - 1

                Next

                ' Sums each member's points for this race, giving one entry per member; the
                ' descending order only decides the order in which their SchemeLog rows are
                ' written.
                Dim RCurs2 = From Rt6 In DataSet1.GetSchemeLog Group Rt6 By Key = Rt6.MemNo Into Gr = Group
            Select MemNo = Key, Sum = Gr.Sum(Function(Rt6) Rt6.Points) Order By Sum Descending
                MemberNo = ""
                Loft = ""
                ScAmount = 0
                For Each h22 In RCurs2

                    ' The loft name comes from Members, else from the result row.
                    Dim MembCursY1 = From MB In DataSet1.Members
                    Where
                                  MB.MemberNo = h22.MemNo
                    Select MB

                    ' MemberNo and ScAmount are set before anything else in the row can fail, because the
                    ' catch block uses them to find this member's existing SchemeLog row and write
                    ' this race's figure into it.
                    Try
                        MemberNo = h22.MemNo
                        Loft = LoftNameOf(MembCursY1, h22.MemNo)
                        ScAmount = h22.Sum
                        Dim Rsltrec As DataSet1.SchemeLogRow
                        Rsltrec = DataSet1.SchemeLog.NewSchemeLogRow
                        Rsltrec.MemNo = MemberNo
                        Rsltrec.MemName = Loft
                        ' Reccount picks the column, so the third middle-distance program row
                        ' writes R3. Program rows past the sixteenth match no case, so the row is
                        ' added with no race figure.
                        Select Case Reccount
                            Case 1
                                Rsltrec.R1 = h22.Sum
                            Case 2
                                Rsltrec.R2 = h22.Sum
                            Case 3
                                Rsltrec.R3 = h22.Sum
                            Case 4
                                Rsltrec.R4 = h22.Sum
                            Case 5
                                Rsltrec.R5 = h22.Sum
                            Case 6
                                Rsltrec.R6 = h22.Sum
                            Case 7
                                Rsltrec.R7 = h22.Sum
                            Case 8
                                Rsltrec.R8 = h22.Sum
                            Case 9
                                Rsltrec.R9 = h22.Sum
                            Case 10
                                Rsltrec.R10 = h22.Sum
                            Case 11
                                Rsltrec.R11 = h22.Sum
                            Case 12
                                Rsltrec.R12 = h22.Sum
                            Case 13
                                Rsltrec.R13 = h22.Sum
                            Case 14
                                Rsltrec.R14 = h22.Sum
                            Case 15
                                Rsltrec.R15 = h22.Sum
                            Case 16
                                Rsltrec.R16 = h22.Sum
                        End Select
                        ' Only the catch block writes into a row that already exists, so a
                        ' member's later races reach their existing row only when something in
                        ' this Try throws.
                        Me.DataSet1.SchemeLog.Rows.Add(Rsltrec)
                        Me.SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' CancelEdit drops any pending edit on the bound source before the
                        ' existing row is changed directly.
                        Me.SchemeLogBindingSource.CancelEdit()

                        Dim Rsltrec = From SC In DataSet1.SchemeLog
                      Where SC.MemNo = MemberNo
                      Select SC

                        ' If no SchemeLog row has this MemNo, the loop does nothing and this
                        ' race's sum is not stored; on a match the other R columns are kept and
                        ' only the current race's column is overwritten.
                        For Each Ms As DataSet1.SchemeLogRow In Rsltrec
                            Select Case Reccount
                                Case 1
                                    Ms.R1 = ScAmount
                                Case 2
                                    Ms.R2 = ScAmount
                                Case 3
                                    Ms.R3 = ScAmount
                                Case 4
                                    Ms.R4 = ScAmount
                                Case 5
                                    Ms.R5 = ScAmount
                                Case 6
                                    Ms.R6 = ScAmount
                                Case 7
                                    Ms.R7 = ScAmount
                                Case 8
                                    Ms.R8 = ScAmount
                                Case 9
                                    Ms.R9 = ScAmount
                                Case 10
                                    Ms.R10 = ScAmount
                                Case 11
                                    Ms.R11 = ScAmount
                                Case 12
                                    Ms.R12 = ScAmount
                                Case 13
                                    Ms.R13 = ScAmount
                                Case 14
                                    Ms.R14 = ScAmount
                                Case 15
                                    Ms.R15 = ScAmount
                                Case 16
                                    Ms.R16 = ScAmount
                            End Select
                            Me.SchemeLogBindingSource.EndEdit()

                        Next

                    End Try

                Next

            Next

        End If
        'LANDSCAPE 

        Dim RaceHCurs As EnumerableRowCollection(Of DataSet1.TruckRaceProgramRow)
        ' Reruns the program query so headings follow the same row order as the R columns filled
        ' above; its count also picks the layout, landscape above eight races and portrait at
        ' eight or fewer.
        RaceHCurs = From Rr In DataSet1.TruckRaceProgram Where Rr.Category = "MIDDLE DISTANCE"
        Select Rr
        Dim HeadName As String
        ' Rcnt is declared once for both layout branches, but their count conditions exclude each
        ' other, so it starts at 0 in whichever branch runs.
        Dim Rcnt As Integer = 0

        If RaceHCurs.Count > 8 Then
            For Each HR In RaceHCurs
                ' A heading is the first six characters of RaceName, so "Midlands Open" shows as
                ' "Midlan"; quotes are doubled after cutting, so a quote inside those six
                ' characters becomes two.
                HeadName = Replace(Mid(HR.RaceName, 1, 6), "'", "''")
                Rcnt = Rcnt + 1
                Select Case Rcnt

                    Case 1
                        ' Values are wrapped in single quotes to form a Crystal string literal, with
                        ' the race name's single quotes doubled.
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" + HeadName + "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" + HeadName + "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" + HeadName + "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" + HeadName + "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" + HeadName + "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" + HeadName + "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" + HeadName + "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" + HeadName + "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" + HeadName + "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" + HeadName + "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" + HeadName + "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" + HeadName + "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" + HeadName + "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" + HeadName + "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" + HeadName + "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" + HeadName + "'"
                End Select
            Next

            ' This empty check comes after the headings are set, so the formula fields are already
            ' changed when the method leaves here.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim ClubsCurs = From Mb In DataSet1.Clubs
                               Where Mb.ClubName = OrganisationComboBox.Text
                               Select Mb
            ' A Clubs row named like the organisation must exist, or First throws.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(ClubsCurs.First.ClubFullName, "'", "''") & "'"
            Dim RadVal As String = ""
            If AllBirdsRadioButton.Checked Then
                RadVal = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                RadVal = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                RadVal = "OPEN RACES"

            End If
            ' The fixed title is set first and replaced in league mode by one led by the league
            ' name, with its quotes doubled so the Crystal literal stays closed.
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - MIDDLE DISTANCE LOG'"
            If LeagueRadioButton.Checked Then
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - MIDDLE DISTANCE LOG'"

            End If

            'BASED ON
            Dim BasedOn As String = ""
            ' FirstBirdCounts is tested before SingleBird, matching the points loop where
            ' single-bird rules apply only when first-bird is off, so the label names the rule
            ' that actually scored the birds.
            If SchemeCurs.First.FirstBirdCounts = True Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf SchemeCurs.First.SingleBird = True Then

                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If

            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"


            ' Every formula field is set before the data source is bound and the viewer shown.
            SchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = Module1.SchemesRprt
            Reports.Show()

        End If

        'PORTRAIT 

        If RaceHCurs.Count <= 8 Then
            ' The portrait report has heading fields only for Race1 to Race8, which covers every
            ' race here because this branch runs only for eight or fewer.
            For Each HR In RaceHCurs
                HeadName = Replace(Mid(HR.RaceName, 1, 6), "'", "''")
                Rcnt = Rcnt + 1
                Select Case Rcnt

                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" + HeadName + "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" + HeadName + "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" + HeadName + "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" + HeadName + "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" + HeadName + "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" + HeadName + "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" + HeadName + "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" + HeadName + "'"

                End Select
            Next

            ' With no middle-distance program rows at all, the count is 0, this branch runs, no
            ' SchemeLog row was made, and this message is shown.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim ClubsCurs = From Mb In DataSet1.Clubs
                               Where Mb.ClubName = OrganisationComboBox.Text
                               Select Mb
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(ClubsCurs.First.ClubFullName, "'", "''") & "'"
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - MIDDLE DISTANCE LOG'"
            If LeagueRadioButton.Checked Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - MIDDLE DISTANCE LOG'"

            End If

            'BASED ON
            Dim BasedOn As String = ""
            If SchemeCurs.First.FirstBirdCounts = True Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf SchemeCurs.First.SingleBird = True Then

                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"


            ' The portrait report gets the same DataSet1; only its headings and its report object
            ' differ from the landscape branch.
            PortraitSchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = Module1.PortraitSchemesRprt
            Reports.Show()

        End If

    End Sub

End Class
