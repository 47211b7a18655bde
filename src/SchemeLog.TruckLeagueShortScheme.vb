' Computes a per-race points log for the truck league's short-distance races and shows it as a
' Crystal report. For each short race in the program, the league's results for its two races are
' ranked by distance and given falling points. Those points are summed per member in the scratch
' table GetSchemeLog, and each total lands in column R1 to R16 of SchemeLog according to the
' race's position. The first matching Schemes row supplies the points ceiling and the
' bird-counting rules. Once the log is built, race names, organisation and counting system are
' written into the report's formula fields, then the data set is bound and the Reports form is
' shown.
Imports System.Drawing.Text
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Management
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

#Region "TruckLeagueShortScheme"
    ''' <summary>
    ''' Builds the short-distance truck league log for the selected organisation: one SchemeLog row
    ''' per member, with that member's points for the Nth short race in column RN. Then it binds a
    ''' landscape or portrait report. Both working tables are cleared first, so a rerun for another
    ''' organisation starts empty.
    ''' </summary>
    Public Sub TruckLeagueShortScheme()
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        Dim Schm = From in1 In DataSet1.Schemes Where in1.Organisation = OrganisationComboBox.Text Select in1
        ' Exits before anything else runs when the selected organisation has no scheme, leaving
        ' both tables empty.
        If Schm.Count = 0 Then MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information) : Exit Sub

        ' Only the first matching scheme is used; MaxPoints is both the points given to the top
        ' result and the number of results that score.
        Dim MaxPts As Integer = Schm.First.MaxPoints
        ' Always true here, since the zero case has already exited.
        If Schm.Count > 0 Then
            Dim ShortRaces = From in1 In DataSet1.TruckRaceProgram Where in1.Category = "SHORT DISTANCE" Select in1
            Dim Rp = 0
            Dim OrgName As String = OrganisationComboBox.Text
            ' Rp counts short races in table order, so the third short race fills column R3 and
            ' lines up with the third report header.
            For Each TruckRace In ShortRaces
                Rp = Rp + 1
                Dim Race1 As String = TruckRace.Race1
                Dim Race2 As String = TruckRace.Race2
                ' Only this league's results of the truck race's two races count, ordered by distance,
                ' highest first. With MaxPoints 0 or below, Take yields nothing.
                Dim Rslts = (From in1 In DataSet1.RaceResults Where (in1.RaceName = Race1 Or in1.RaceName = Race2) And in1.League = OrgName Order By in1.Distance Descending).Take(MaxPts)
                ' Cleared for each truck race so the totals below cover this race only; SchemeLog
                ' keeps the columns from earlier races.
                DataSet1.GetSchemeLog.Clear()
                ' Reset for each truck race, so the first-bird and single-bird rules only look at
                ' earlier results within the same truck race.
                Dim PlacedMembers As New List(Of String)
                ' Points fall by one per result: with MaxPts 3 the ranked results get 3, 2 and 1.
                Dim P = MaxPts
                For Each R In Rslts
                    Dim NewRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    NewRow.MemNo = R.MemberNo
                    NewRow.MemName = R.LoftName
                    If P < 0 Then P = 0
                    NewRow.Points = P
                    ' First-bird rule: each later result of a member in this race scores 1. With
                    ' MaxPts 3 and results A, A, B, A gets 3 + 1 = 4 and B gets 1.
                    If Schm.First.FirstBirdCounts = True Then
                        If PlacedMembers.Contains(R.MemberNo) Then
                            NewRow.Points = 1
                        End If
                        PlacedMembers.Add(R.MemberNo)
                    End If
                    ' Single-bird rule, used only when first-bird is off: later results of a
                    ' member score 0, so the same A, A, B gives A 3 and B 1. With neither flag
                    ' set, every result keeps its positional points.
                    If Schm.First.SingleBird = True AndAlso Schm.First.FirstBirdCounts <> True Then
                        If PlacedMembers.Contains(R.MemberNo) Then
                            NewRow.Points = 0
                        End If
                        PlacedMembers.Add(R.MemberNo)
                    End If
                    DataSet1.GetSchemeLog.Rows.Add(NewRow)
                    P -= 1
                Next
                ' Sums each member's points for this race, highest total first; the order only
                ' decides the order in which rows are added.
                Dim MemberTotals = From in1 In DataSet1.GetSchemeLog Group by MemNo = in1.MemNo Into Sum(in1.Points) Order By Sum Descending
                Dim MemNumber As String = ""
                Dim MemName As String = ""
                Dim Sm As Integer = 0
                For Each TR In MemberTotals
                    ' Members rows for this member number; they are passed with the number to
                    ' LoftNameOf, whose result is stored as the row's name.
                    Dim MemberRows = From in1 In DataSet1.Members Where in1.MemberNo = TR.MemNo Select in1
                    ' MemNumber and Sm are set before the row is built, so the catch path can
                    ' still use them.
                    Try
                        MemNumber = TR.MemNo
                        Sm = TR.Sum
                        MemName = LoftNameOf(MemberRows, TR.MemNo)
                        Dim NewRow As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        NewRow.MemNo = MemNumber
                        NewRow.MemName = MemName

                        ' Only this race's column is set; a 17th or later short race matches no
                        ' case, and the row is added with no race value.
                        Select Case Rp
                            Case 1
                                NewRow.R1 = TR.Sum
                            Case 2
                                NewRow.R2 = TR.Sum
                            Case 3
                                NewRow.R3 = TR.Sum
                            Case 4
                                NewRow.R4 = TR.Sum
                            Case 5
                                NewRow.R5 = TR.Sum
                            Case 6
                                NewRow.R6 = TR.Sum
                            Case 7
                                NewRow.R7 = TR.Sum
                            Case 8
                                NewRow.R8 = TR.Sum
                            Case 9
                                NewRow.R9 = TR.Sum
                            Case 10
                                NewRow.R10 = TR.Sum
                            Case 11
                                NewRow.R11 = TR.Sum
                            Case 12
                                NewRow.R12 = TR.Sum
                            Case 13
                                NewRow.R13 = TR.Sum
                            Case 14
                                NewRow.R14 = TR.Sum
                            Case 15
                                NewRow.R15 = TR.Sum
                            Case 16
                                NewRow.R16 = TR.Sum
                        End Select

                        DataSet1.SchemeLog.Rows.Add(NewRow)
                        SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        SchemeLogBindingSource.CancelEdit()
                        Dim Rows = From in1 In DataSet1.SchemeLog Where in1.MemNo = MemNumber Select in1
                        For Each rr In Rows
                            Select Case Rp
                                Case 1
                                    rr.R1 = Sm
                                Case 2
                                    rr.R2 = Sm
                                Case 3
                                    rr.R3 = Sm
                                Case 4
                                    rr.R4 = Sm
                                Case 5
                                    rr.R5 = Sm
                                Case 6
                                    rr.R6 = Sm
                                Case 7
                                    rr.R7 = Sm
                                Case 8
                                    rr.R8 = Sm
                                Case 9
                                    rr.R9 = Sm
                                Case 10
                                    rr.R10 = Sm
                                Case 11
                                    rr.R11 = Sm
                                Case 12
                                    rr.R12 = Sm
                                Case 13
                                    rr.R13 = Sm
                                Case 14
                                    rr.R14 = Sm
                                Case 15
                                    rr.R15 = Sm
                                Case 16
                                    rr.R16 = Sm
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            Next
        End If

        ' Uses the same filter and table order as the loop above, so header N names the race whose
        ' totals are in column RN.
        Dim HeaderRaces = From in1 In DataSet1.TruckRaceProgram Where in1.Category = "SHORT DISTANCE" Select in1

        Dim Rp1 As Integer = 0
        ' More than 8 short races use the landscape report with 16 header fields; 8 or fewer use
        ' the portrait report below. Only one branch runs, so Rp1 starting from zero serves
        ' either.
        If HeaderRaces.Count > 8 Then
            For Each TruckRace In HeaderRaces
                ' The header is the first six characters with apostrophes doubled, because the
                ' formula text is a single-quoted string: Kings' Cup gives Kings''.
                Dim RaceName As String = Replace(Mid(TruckRace.RaceName, 1, 6), "'", "''")
                Rp1 = Rp1 + 1

                Select Case Rp1
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RaceName & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RaceName & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RaceName & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RaceName & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RaceName & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RaceName & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RaceName & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RaceName & "'"

                End Select
            Next
            ' Checked after the headers are set; an empty log stops here, without binding or
            ' showing the report.
            If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - SHORT DISTANCE LOG'"
            Dim Bsd As String = ""
            ' First-bird wins the label when both flags are set, which matches the scoring above,
            ' where single-bird applies only without first-bird.
            If Schm.First.FirstBirdCounts = True Then
                Bsd = "FIRST BIRD SYSTEM"
            ElseIf Schm.First.SingleBird = True Then
                Bsd = "SINGLE BIRD SYSTEM"
            Else : Bsd = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Bsd & "'"
            ' Binds the whole data set only after every formula field is set, then shows the
            ' viewer form with this report.
            SchemesRprt.SetDataSource(DataSet1)

            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()
        End If
        ' Portrait path: the same steps as the landscape branch, but with only eight header
        ' fields, Race1 to Race8.
        If HeaderRaces.Count <= 8 Then
            For Each TruckRace In HeaderRaces
                Dim RaceName As String = Replace(Mid(TruckRace.RaceName, 1, 6), "'", "''")
                Rp1 = Rp1 + 1

                Select Case Rp1
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "'"
                End Select
            Next
            ' Same empty-log exit as the landscape path, after the headers are written.
            If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - SHORT DISTANCE LOG'"
            Dim Bsd As String = ""
            If Schm.First.FirstBirdCounts = True Then
                Bsd = "FIRST BIRD SYSTEM"
            ElseIf Schm.First.SingleBird = True Then
                Bsd = "SINGLE BIRD SYSTEM"
            Else : Bsd = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Bsd & "'"
            PortraitSchemesRprt.SetDataSource(DataSet1)

            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()
        End If
    End Sub

#End Region


End Class
