' Builds the truck short-distance points log for the organisation chosen on the form and shows it
' as a Crystal report. For each short-distance truck race program entry, the results of its two
' races are pooled and ranked by velocity. They are scored from the scheme's MaxPoints downwards
' into the scratch table GetSchemeLog, then summed per member into that entry's R column of
' SchemeLog. GetSchemeLog is reset for every entry, while SchemeLog builds up across the whole
' loop. The race headings, organisation, title and scoring system then go to the report as formula
' fields. The landscape or portrait report is picked by whether there are more than eight entries.
Imports System.Drawing.Printing
Imports System.Globalization.DateTimeFormatInfo
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Schemes, TruckRaceProgram, RaceResults and Members from DataSet1 as they stand and
    ''' loads none of them itself, so they must already hold the data to be logged.
    ''' </summary>
    Public Sub TruckFedShortSchemes()
        ' Both output tables are emptied first, so running the log again does not add to the
        ' previous run's rows.
        Me.DataSet1.GetSchemeLog.Clear()
        Me.DataSet1.SchemeLog.Clear()

        ' Only the first scheme of the organisation is used, for both the points scale and the rule
        ' that gets printed in the report.
        Dim mySchemes = From Cx In DataSet1.Schemes Where Cx.Organisation = Me.OrganisationComboBox.Text Select Cx
        If mySchemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Pts does two jobs: it caps how many birds are scored per program entry and it is the
        ' points given to the fastest bird.
        Dim Pts As Integer = mySchemes.First.MaxPoints

        If mySchemes.Count > 0 Then
            ' Each program row names two races, and their results are ranked together as one pool.
            ' RaceCount is the row's 1-based position, which picks the R column; the headings loop
            ' further down walks the same query in the same order.
            Dim QryRace = From P In DataSet1.TruckRaceProgram Where P.Category = "SHORT DISTANCE" Select P
            Dim RaceCount As Integer = 0
            For Each row In QryRace
                Dim Race1 = row.Race1
                Dim Race2 = row.Race2
                RaceCount = RaceCount + 1

                ' Exactly one of the three branches below assigns the query, since together they
                ' cover every combination of the radio button and the setting.
                Dim QryRaceResults As IEnumerable(Of VelriRel.DataSet1.RaceResultsRow) = Nothing

                ' The birds taken depend on the league choice and on the IncludeJuniors
                ' setting. In every case only the best Pts results by Velocity are kept.
                If Me.LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    QryRaceResults = (From R In DataSet1.RaceResults Where (R.RaceName = Race1 Or R.RaceName = Race2) And R.Fed = Me.OrganisationComboBox.Text And R.League <> "JUNIORS" Order By R.Velocity Descending).Take(Pts)
                End If

                If Me.LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    QryRaceResults = (From R In DataSet1.RaceResults Where (R.RaceName = Race1 Or R.RaceName = Race2) And R.Fed = Me.OrganisationComboBox.Text Order By R.Velocity Descending).Take(Pts)
                End If

                If LeagueRadioButton.Checked = True Then
                    ' In league mode the SchemeComboBox text is matched as the league name, and
                    ' the IncludeJuniors setting plays no part.
                    QryRaceResults = (From R In DataSet1.RaceResults Where (R.RaceName = Race1 Or R.RaceName = Race2) And R.Fed = Me.OrganisationComboBox.Text And R.League = SchemeComboBox.Text Order By R.Velocity Descending).Take(Pts)
                End If

                ' GetSchemeLog only holds the current entry's scored birds, so it must be cleared
                ' before each entry or earlier races would be summed in again.
                DataSet1.GetSchemeLog.Clear()
                Dim myList As New List(Of String) ' Reset List Everytime 

                ' Points fall by one per bird in velocity order. For example, with Pts = 5 the
                ' birds get 5, 4, 3, 2, 1, and no more than five birds are returned by Take.
                Dim PointsEarned As Integer = Pts
                For Each results In QryRaceResults
                    Dim newrow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    newrow.MemNo = results.MemberNo
                    newrow.MemName = results.LoftName
                    If PointsEarned < 0 Then
                        PointsEarned = 0
                    End If
                    newrow.Points = PointsEarned
                    ' First bird system: a member's fastest bird keeps its rank points and each
                    ' later bird of theirs scores 1. With Pts = 5, member A 1st and 3rd and member
                    ' B 2nd, A gets 5 + 1 = 6 and B gets 4.
                    If mySchemes.First.FirstBirdCounts = True Then
                        If myList.Contains(results.MemberNo) = True Then
                            newrow.Points = 1
                        End If
                        myList.Add(results.MemberNo)
                    End If
                    ' Single bird system applies only when FirstBirdCounts is off: later birds of
                    ' a member score 0, so in the same example A gets 5. With neither flag set,
                    ' every bird keeps its rank points, giving A 5 + 3 = 8.
                    If mySchemes.First.SingleBird = True AndAlso mySchemes.First.FirstBirdCounts = False Then
                        If myList.Contains(results.MemberNo) = True Then
                            newrow.Points = 0
                        End If
                        myList.Add(results.MemberNo)
                    End If

                    ' The rank points still fall for a bird scored 1 or 0, so a repeat bird uses
                    ' up its place in the ranking.
                    Me.DataSet1.GetSchemeLog.Rows.Add(newrow)
                    PointsEarned = PointsEarned - 1
                Next

                ' Sum per member for this entry only, highest first, which is the order the
                ' SchemeLog rows are added in.
                Dim groups = From XX In DataSet1.GetSchemeLog _
                        Group XX By XX.MemNo Into Sum(XX.Points) _
                        Order By Sum Descending

                Dim MemberNo As String = ""
                Dim LoftName As String = ""
                Dim TotalPoints As Integer = 0

                For Each g In groups
                    Dim QueryMemberNo As String = g.MemNo
                    Dim QryNames = From NN In DataSet1.Members Where NN.MemberNo = QueryMemberNo Select NN
                    Try
                        MemberNo = g.MemNo
                        ' The name comes from Members (else from the race result), so the log shows
                        ' the member's registered loft name.
                        LoftName = LoftNameOf(QryNames, QueryMemberNo)
                        TotalPoints = g.Sum
                        Dim myrow = Me.DataSet1.SchemeLog.NewSchemeLogRow
                        myrow.MemNo = MemberNo
                        myrow.MemName = LoftName
                        ' Only positions 1 to 16 have a column. From the seventeenth entry on, no
                        ' R value is set, but a row for the member is still added when the add
                        ' succeeds.
                        Select Case RaceCount
                            Case 1
                                myrow.R1 = g.Sum
                            Case 2
                                myrow.R2 = g.Sum
                            Case 3
                                myrow.R3 = g.Sum
                            Case 4
                                myrow.R4 = g.Sum
                            Case 5
                                myrow.R5 = g.Sum
                            Case 6
                                myrow.R6 = g.Sum
                            Case 7
                                myrow.R7 = g.Sum
                            Case 8
                                myrow.R8 = g.Sum
                            Case 9
                                myrow.R9 = g.Sum
                            Case 10
                                myrow.R10 = g.Sum
                            Case 11
                                myrow.R11 = g.Sum
                            Case 12
                                myrow.R12 = g.Sum
                            Case 13
                                myrow.R13 = g.Sum
                            Case 14
                                myrow.R14 = g.Sum
                            Case 15
                                myrow.R15 = g.Sum
                            Case 16
                                myrow.R16 = g.Sum
                        End Select
                        ' EndEdit commits any pending edit on the binding source over SchemeLog.
                        Me.DataSet1.SchemeLog.Rows.Add(myrow)
                        Me.SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' These values are set before the add, so the catch can still use the
                        ' member number and sum for the update.
                        Me.SchemeLogBindingSource.CancelEdit()
                        ' Any exception from the try block is handled as the member already having
                        ' a row: each SchemeLog row with this MemNo gets this entry's total in its
                        ' R column instead of a new row being added.
                        Dim QrySchemeLog = From C In DataSet1.SchemeLog Where C.MemNo = MemberNo Select C
                        For Each rowd In QrySchemeLog
                            Select Case RaceCount
                                Case 1
                                    rowd.R1 = TotalPoints
                                Case 2
                                    rowd.R2 = TotalPoints
                                Case 3
                                    rowd.R3 = TotalPoints
                                Case 4
                                    rowd.R4 = TotalPoints
                                Case 5
                                    rowd.R5 = TotalPoints
                                Case 6
                                    rowd.R6 = TotalPoints
                                Case 7
                                    rowd.R7 = TotalPoints
                                Case 8
                                    rowd.R8 = TotalPoints
                                Case 9
                                    rowd.R9 = TotalPoints
                                Case 10
                                    rowd.R10 = TotalPoints
                                Case 11
                                    rowd.R11 = TotalPoints
                                Case 12
                                    rowd.R12 = TotalPoints
                                Case 13
                                    rowd.R13 = TotalPoints
                                Case 14
                                    rowd.R14 = TotalPoints
                                Case 15
                                    rowd.R15 = TotalPoints
                                Case 16
                                    rowd.R16 = TotalPoints
                            End Select
                            Me.SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            Next
        End If

        ' A fresh query over the same program rows, used only for the column headings. RaceCnt
        ' counts from zero again, and only one of the two report blocks below runs.
        Dim QryRac = From P In DataSet1.TruckRaceProgram Where P.Category = "SHORT DISTANCE" Select P
        Dim RaceCnt As Integer = 0

        ' More than eight entries use SchemesRprt, which has heading fields Race1 to Race16.
        ' Entries past the sixteenth get no heading.
        If QryRac.Count > 8 Then
            For Each row In QryRac
                ' The heading comes from the program row's RaceName, cut to its first six
                ' characters. Single quotes are doubled so that the value, wrapped in quotes, is a
                ' valid Crystal string formula.
                Dim fp As String = Replace(Mid$(row.RaceName, 1, 6), "'", "''")
                RaceCnt = RaceCnt + 1
                Select Case RaceCnt
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & fp & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & fp & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & fp & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & fp & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & fp & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & fp & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & fp & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & fp & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & fp & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & fp & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & fp & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & fp & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & fp & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & fp & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & fp & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & fp & "'"
                End Select
            Next
            ' This check runs after the headings are set but before anything is shown, so an empty
            ' log ends with a message and no report.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' The organisation name gets the same quote doubling and wrapping as the race
            ' headings.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(Me.OrganisationComboBox.Text, "'", "''") & "'"
            Dim RacingType As String = ""
            If Me.AllBirdsRadioButton.Checked = True Then
                RacingType = "ALL RACES"
            ElseIf Me.YearlingRadioButton.Checked = True Then
                RacingType = "YEARLING RACES"
            ElseIf Me.OtherBirdsRadioButton.Checked = True Then
                RacingType = "OPEN RACES"
            End If
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - SHORT DISTANCE LOG'"
            If Me.LeagueRadioButton.Checked = True Then
                ' In league mode the league name is put in front of the fixed title.
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(Me.SchemeComboBox.Text, "'", "''") & " - TRUCK - SHORT DISTANCE LOG'"
            End If

            Dim gd1 As String = ""
            ' FirstBirdCounts is tested before SingleBird, the same precedence the scoring loop
            ' uses, so the label matches how points were given.
            If mySchemes.First.FirstBirdCounts = True Then
                gd1 = "FIRST BIRD SYSTEM"
            ElseIf mySchemes.First.SingleBird = True Then
                gd1 = "SINGLE BIRD SYSTEM"
            Else
                gd1 = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & gd1 & "'"
            ' The whole dataset is bound after all formula fields are set, and the report reads
            ' its SchemeLog rows from it.
            SchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()
        End If

        ' Eight or fewer entries use PortraitSchemesRprt, which only has heading fields Race1 to
        ' Race8.
        If QryRac.Count <= 8 Then
            For Each row In QryRac
                ' The same six-character cut and quote doubling as in the landscape branch.
                Dim fp As String = Replace(Mid$(row.RaceName, 1, 6), "'", "''")
                RaceCnt = RaceCnt + 1
                Select Case RaceCnt
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & fp & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & fp & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & fp & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & fp & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & fp & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & fp & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & fp & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & fp & "'"
                End Select
            Next
            ' As in the landscape branch, an empty log stops here and no report is shown.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(Me.OrganisationComboBox.Text, "'", "''") & "'"
            Dim RacingType As String = ""
            If Me.AllBirdsRadioButton.Checked = True Then
                RacingType = "ALL RACES"
            ElseIf Me.YearlingRadioButton.Checked = True Then
                RacingType = "YEARLING RACES"
            ElseIf Me.OtherBirdsRadioButton.Checked = True Then
                RacingType = "OPEN RACES"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - SHORT DISTANCE LOG'"
            If Me.LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(Me.SchemeComboBox.Text, "'", "''") & " - TRUCK - SHORT DISTANCE LOG'"
            End If

            Dim gd1 As String = ""
            ' The label follows the same precedence as the scoring loop: FirstBirdCounts first,
            ' then SingleBird, otherwise all birds.
            If mySchemes.First.FirstBirdCounts = True Then
                gd1 = "FIRST BIRD SYSTEM"
            ElseIf mySchemes.First.SingleBird = True Then
                gd1 = "SINGLE BIRD SYSTEM"
            Else
                gd1 = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & gd1 & "'"
            ' The portrait report is bound and shown in the same order as the landscape one, after
            ' its formula fields are set.
            PortraitSchemesRprt.SetDataSource(Me.DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()
        End If

    End Sub

End Class
