Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

#Region "Truck Club Short Schemes"
    ''' <summary>
    ''' Builds the truck short-distance log for the selected scheme. Each short-distance race is
    ''' ranked by velocity and points are awarded. Per-member totals fill one R column per race in
    ''' SchemeLog, and then the report is shown.
    ''' </summary>
    Sub TruckClubShortSchemes()
        ' Both tables are cleared so a rerun does not keep rows from a previous scheme.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()


        'GET the Max Points
        Dim x = From item In DataSet1.Schemes Where item.Organisation = OrganisationComboBox.Text
        ' Schemes are matched on the organisation's name. With no match nothing is built and no
        ' report is shown.
        If (x.Count = 0) Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)

            Exit Sub
        End If
        ' Only the first matching scheme supplies MaxPoints and the bird rules.
        Dim MaxPoint = x.First.MaxPoints

        If x.Count > 0 Then

            ' Every short-distance truck race of the program is scored.
            Dim z = From rc In DataSet1.TruckRaceProgram Where rc.Category = "SHORT DISTANCE"
            Dim y = 0
            For Each RC As DataSet1.TruckRaceProgramRow In z

                Dim Race1 = RC.Race1
                Dim Race2 = RC.Race2

                y = y + 1

                'for the Creation of Rows in THE GetSchemeLog TABLE
                'velocity would be descending...but rank ascending due to points


                'to order this Race by Velocity descending

                'this results in a List variable qr
                Dim qr As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' The three filters cover every combination. Outside League mode juniors (the
                ' JUNIORS league) are excluded only when IncludeJuniors is off. In League mode only
                ' the league chosen in SchemeComboBox counts.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    qr = (From rsr In DataSet1.RaceResults
                      Where (rsr.RaceName = Race1 Or rsr.RaceName = Race2) And rsr.Club = OrganisationComboBox.Text And
                      rsr.League <> "JUNIORS"
                      Order By rsr.Velocity Descending).Take(MaxPoint)
                End If

                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    qr = (From rsr In DataSet1.RaceResults
                      Where (rsr.RaceName = Race1 Or rsr.RaceName = Race2) And rsr.Club = OrganisationComboBox.Text
                      Order By rsr.Velocity Descending).Take(MaxPoint)
                End If

                If LeagueRadioButton.Checked = True Then
                    qr = (From rsr In DataSet1.RaceResults
                   Where (rsr.RaceName = Race1 Or rsr.RaceName = Race2) And rsr.Club = OrganisationComboBox.Text And
                    rsr.League = SchemeComboBox.Text
                   Order By rsr.Velocity Descending).Take(MaxPoint)
                End If
                ' Cleared for every race so the grouping below totals only this race's birds.
                ' SchemeLog is not cleared here and collects one row per member across all races.
                DataSet1.GetSchemeLog.Clear()
                '    'to add the Processed Results to the GetSchemeLog TABLE

                Dim BirdList As New List(Of String)
                ' Take(MaxPoint) limits the birds, so the first bird scores MaxPoint and the last
                ' scores 1. With MaxPoint 5 the places score 5, 4, 3, 2, 1.
                Dim points As Integer = MaxPoint
                For Each drr In qr

                    Dim frow1 As DataSet1.GetSchemeLogRow
                    frow1 = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow()

                    frow1.MemNo = drr.MemberNo
                    frow1.MemName = drr.LoftName
                    If points < 0 Then points = 0
                    frow1.Points = points
                    'FirstBirdCounts, if ticked in Scheme, just allocates 1 point to the first bird of a Member
                    If x.First.FirstBirdCounts = True Then
                        ' Under FirstBirdCounts a member's first bird keeps its falling points and
                        ' each later bird scores 1. With MaxPoint 5 and birds A, A, B, member A
                        ' totals 5 + 1 = 6 and B gets 3.
                        If BirdList.Contains(drr.MemberNo) = True Then
                            frow1.Points = 1
                        End If
                        BirdList.Add(drr.MemberNo)

                    End If

                    'SingleBird System takes the best Bird Only to the SchemeLog Table
                    If x.First.SingleBird = True And x.First.FirstBirdCounts = False Then
                        ' Under SingleBird a member's later birds are still written, but with 0
                        ' points, so the member's race total is only the best bird's points.
                        If BirdList.Contains(drr.MemberNo) = True Then
                            frow1.Points = 0
                        End If
                        BirdList.Add(drr.MemberNo)
                    End If
                    Me.DataSet1.GetSchemeLog.Rows.Add(frow1)

                    ' The points fall by one for every bird taken, including a member's repeat
                    ' birds, so extra birds still use up places. With MaxPoint 5 and birds A, A, B
                    ' in that order, B scores 3, not 4.
                    points = points - 1
                Next
                '    'results in the Creation of the GetSchemeLog TABLE

                '    'the following construct  is for Sums and Order

                '    'SUMS to be grouped by MemNo
                '    'it is ORDERED and the Sums (a property of Group by) to be sorted

                Dim qs = From n In DataSet1.GetSchemeLog
                Group n By MNo = n.MemNo Into Sum(n.Points)
                   Order By Sum Descending

                'Creating the Rows in SchemeLog Table

                Dim MemNo As String = ""
                Dim MemName As String = ""
                Dim MemPoints As Integer = 0
                For Each m In qs
                    ' Adding a second SchemeLog row for the same MemNo is expected to throw, which
                    ' is how a member's row from an earlier race is detected. Any other exception
                    ' raised inside this Try also goes to the Catch.
                    Try
                        ' MemNo and MemPoints are set before the Add so the Catch branch can find
                        ' the member's existing row and write this race's total into it.
                        MemNo = m.MNo
                        MemPoints = m.Sum
                        MemName = LoftNameOf(From fb In DataSet1.Members
                                   Where fb.MemberNo = m.MNo, m.MNo)

                        Dim rows1 As DataSet1.SchemeLogRow
                        rows1 = Me.DataSet1.SchemeLog.NewSchemeLogRow()
                        rows1.MemNo = MemNo
                        rows1.MemName = MemName
                        ' y is the 1-based position of the race in the program, so it picks the R
                        ' column. Races past the sixteenth match no Case, and their points are
                        ' never stored.
                        Select Case y
                            Case 1
                                rows1.R1 = m.Sum
                            Case 2
                                rows1.R2 = m.Sum
                            Case 3
                                rows1.R3 = m.Sum
                            Case 4
                                rows1.R4 = m.Sum
                            Case 5
                                rows1.R5 = m.Sum
                            Case 6
                                rows1.R6 = m.Sum
                            Case 7
                                rows1.R7 = m.Sum
                            Case 8
                                rows1.R8 = m.Sum
                            Case 9
                                rows1.R9 = m.Sum
                            Case 10
                                rows1.R10 = m.Sum
                            Case 11
                                rows1.R11 = m.Sum
                            Case 12
                                rows1.R12 = m.Sum
                            Case 13
                                rows1.R13 = m.Sum
                            Case 14
                                rows1.R14 = m.Sum
                            Case 15
                                rows1.R15 = m.Sum
                            Case 16
                                rows1.R16 = m.Sum


                        End Select
                        Me.DataSet1.SchemeLog.Rows.Add((rows1))
                        SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        'the Member already has a Row in the SchemeLog Table, so update it
                        SchemeLogBindingSource.CancelEdit()
                        Dim qe = From sl In DataSet1.SchemeLog Where sl.MemNo = MemNo
                        For Each rows2 In qe
                            Select Case y
                                Case 1
                                    rows2.R1 = MemPoints
                                Case 2
                                    rows2.R2 = MemPoints
                                Case 3
                                    rows2.R3 = MemPoints
                                Case 4
                                    rows2.R4 = MemPoints
                                Case 5
                                    rows2.R5 = MemPoints
                                Case 6
                                    rows2.R6 = MemPoints
                                Case 7
                                    rows2.R7 = MemPoints
                                Case 8
                                    rows2.R8 = MemPoints
                                Case 9
                                    rows2.R9 = MemPoints
                                Case 10
                                    rows2.R10 = MemPoints
                                Case 11
                                    rows2.R11 = MemPoints
                                Case 12
                                    rows2.R12 = MemPoints
                                Case 13
                                    rows2.R13 = MemPoints
                                Case 14
                                    rows2.R14 = MemPoints
                                Case 15
                                    rows2.R15 = MemPoints
                                Case 16
                                    rows2.R16 = MemPoints
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try

                    'SCHEMELOG TABLE got populated 
                Next
            Next
        End If

        '    200512 to deal with the SummarySchemeLog
        'Create the RACE HEADINGS obtained from the Race Program
        Dim qr1 = From rc1 In DataSet1.TruckRaceProgram Where rc1.Category = "SHORT DISTANCE"

        Dim Y1 = 0
        ' More than eight races goes to SchemesRprt, which has heading formulas Race1 to Race16.
        ' Eight or fewer goes to PortraitSchemesRprt, which has Race1 to Race8. Only one of the
        ' two blocks runs, so Y1 starts from 0 in either.
        If qr1.Count > 8 Then
            For Each rc1 In qr1
                ' Headings keep only the first six characters of the race name, e.g. "ABCDEFGHIJ"
                ' becomes "ABCDEF".
                Dim Race = Replace(Mid(rc1.RaceName, 1, 6), "'", "''")
                Y1 = Y1 + 1

                Select Case Y1
                    Case 1
                        ' The heading is wrapped in single quotes so the formula text is a string
                        ' literal.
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
            ' The headings are already set, but an empty log exits here without showing the
            ' report.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If
            'to get the Organisation Name
            Dim qorg = From aa In DataSet1.Clubs Where aa.ClubName = OrganisationComboBox.Text
            'RESULT is an object of type {DataSet1.ClubsRow}
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(qorg.First.ClubFullName, "'", "''") & "'"
            Dim RaceName As String = ""
            If AllBirdsRadioButton.Checked = True Then
                RaceName = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RaceName = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RaceName = "OPEN RACES"
            End If
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "TRUCK - SHORT DISTANCE LOG" & "'"
            If LeagueRadioButton.Checked = True Then
                ' In League mode the scheme text is put in front of the default title set just
                ' above.
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - SHORT DISTANCE LOG'"
            End If

            Dim BasedOn As String = ""
            ' FirstBirdCounts is tested first, so a scheme with both flags set is labelled FIRST
            ' BIRD SYSTEM.
            If x.First.FirstBirdCounts = True Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf x.First.SingleBird = True Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"


            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt

            Reports.Show()
        End If
        ' No Race Program Apart from Race Data was entered for the Years  2018 & 2019 & 2020
        ' and even then, SOMETIMES i have HAD TO BYPASS the Adding of a Race and race Program for the 
        ' SPECIAL TOY & MEAT RACES...Therefore a different report will have to be used , which DOES
        ' NOT have a CROSSTAB Object
        If qr1.Count <= 8 Then

            For Each rc1 In qr1
                Dim Race = Replace(Mid(rc1.RaceName, 1, 6), "'", "''")
                Y1 = Y1 + 1

                Select Case Y1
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
            If DataSet1.SchemeLog.Count = 0 Then
                'no Race Log Created should Mean No Scheme Log
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If
            'to get the Organisation Name
            Dim qorg = From aa In DataSet1.Clubs Where aa.ClubName = OrganisationComboBox.Text
            'RESULT is an object of type {DataSet1.ClubsRow}
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(qorg.First.ClubFullName, "'", "''") & "'"
            Dim RaceName As String = ""
            If AllBirdsRadioButton.Checked = True Then
                RaceName = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RaceName = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RaceName = "OPEN RACES"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "TRUCK - SHORT DISTANCE LOG" & "'"
            If LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - SHORT DISTANCE LOG'"
            End If

            Dim Based As String = ""
            If x.First.FirstBirdCounts = True Then
                Based = "FIRST BIRD SYSTEM"
            ElseIf x.First.SingleBird = True Then
                Based = "SINGLE BIRD SYSTEM"
            Else
                Based = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Based & "'"

            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt

            Reports.Show()


        End If

    End Sub
#End Region

End Class
