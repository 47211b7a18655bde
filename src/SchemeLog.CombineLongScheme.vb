' Builds a long-distance points log for the organisation in OrganisationComboBox and shows it in a
' Crystal report. Scheme settings come from the first Schemes row for that organisation. Races
' come from RaceProgram, filtered by the radio-button race type. For each race in turn, the
' fastest birds are scored into the scratch GetSchemeLog table, totalled per member, and written
' into the SchemeLog column R1 to R20 that matches the race's position. The same race filter is
' then run again to label the report columns, so headings and R columns line up only while both
' queries list RaceProgram in the same order.
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores each race of the chosen category, totals points per member into one SchemeLog row
    ''' holding columns R1 to R20, then shows the landscape report for more than eight races or the
    ''' portrait report otherwise.
    ''' </summary>
    Public Sub CombineLongScheme()

        ' If no radio button is checked this stays empty, and the race filter then matches only
        ' races whose RaceType is empty; "E" works as a wildcard through the Or in that filter.
        Dim SelectedBirdType As String = ""

        If AllBirdsRadioButton.Checked = True Then
            SelectedBirdType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            SelectedBirdType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            SelectedBirdType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            SelectedBirdType = "TRAINING"
        End If

        ' Both tables are cleared so a repeated run starts from nothing; SchemeLog then builds up
        ' across all races, while GetSchemeLog is reset again for each race.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()
        ' This is a deferred query, so each Count and First below runs it again; every scheme
        ' setting is read from the first matching row only.
        Dim SchemeDtls = From SchemeDetails In DataSet1.Schemes _
                         Where SchemeDetails.Organisation = OrganisationComboBox.Text _
                         Select SchemeDetails

        ' Stopping here keeps the First call below from throwing on an empty result.
        If SchemeDtls.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' MaxBirds is both the number of results kept per race and the points for the fastest
        ' bird: with 10, places 1 to 10 score 10, 9, ... 1.
        Dim MaxBirds As Integer = SchemeDtls.First.MaxPoints


        ' Always true at this point, because an empty SchemeDtls has already exited.
        If SchemeDtls.Count > 0 Then
            ' RaceNo follows the order this query returns races, and that order picks the R column
            ' each race's totals land in.
            Dim Prog = From RaceProgram In DataSet1.RaceProgram _
             Where (RaceProgram.RaceType = SelectedBirdType Or SelectedBirdType = "E") And RaceProgram.Category = "LONG DISTANCE" _
             Select RaceProgram

            ' Only the columns R1 to R20 exist, so more than 20 races stops the run before any
            ' report is shown.
            If Prog.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !")
                Exit Sub
            End If
            Dim RaceNo As Integer = 0
            For Each Race In Prog
                RaceNo = RaceNo + 1

                Dim Results1 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                ' The JUNIORS league is kept only when IncludeJuniors is set and the league option
                ' is off. League runs also require the scheme chosen in SchemeComboBox.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' Take(MaxBirds) runs after the velocity sort, so only the fastest MaxBirds
                    ' birds of the race score.
                    Results1 = (From RaceResults In DataSet1.RaceResults
                                  Where (RaceResults.RaceName = Race.RaceName) And (RaceResults.Combine1 = OrganisationComboBox.Text Or RaceResults.Combine2 = OrganisationComboBox.Text) And RaceResults.League <> "JUNIORS"
                                Order By RaceResults.Velocity Descending
                                Select RaceResults).Take(MaxBirds)
                End If
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    Results1 = (From RaceResults In DataSet1.RaceResults
                                  Where (RaceResults.RaceName = Race.RaceName) And (RaceResults.Combine1 = OrganisationComboBox.Text Or RaceResults.Combine2 = OrganisationComboBox.Text)
                                Order By RaceResults.Velocity Descending
                                Select RaceResults).Take(MaxBirds)
                End If
                ' In league mode IncludeJuniors is ignored: juniors are always left out, and only
                ' birds in the selected league count.
                If LeagueRadioButton.Checked = True Then
                    Results1 = (From RaceResults In DataSet1.RaceResults
                                  Where (RaceResults.RaceName = Race.RaceName) And (RaceResults.Combine1 = OrganisationComboBox.Text Or RaceResults.Combine2 = OrganisationComboBox.Text) And RaceResults.League <> "JUNIORS" And RaceResults.League = SchemeComboBox.Text
                                Order By RaceResults.Velocity Descending
                                Select RaceResults).Take(MaxBirds)
                End If

                ' GetSchemeLog holds only the current race's scored birds, so the grouping below
                ' totals a single race.
                DataSet1.GetSchemeLog.Clear()
                ' Results come in velocity order, so the first time a member is added here is that
                ' member's fastest bird in this race.
                Dim MemList As New List(Of String)
                ' Points restart at MaxBirds for every race.
                Dim Points As Integer = MaxBirds

                For Each Result In Results1

                    Dim Lrw As DataSet1.GetSchemeLogRow
                    Lrw = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    Lrw.MemNo = Result.MemberNo
                    Lrw.MemName = Result.LoftName

                    If Points < 0 Then Points = 0
                    Lrw.Points = Points


                    ' First-bird rule: a member's fastest bird keeps its rank points and each
                    ' later bird gets 1. With MaxBirds 5 and one member placing 1st and 3rd, that
                    ' member scores 5 + 1 = 6.
                    If SchemeDtls.First.FirstBirdCounts = True Then
                        If MemList.Contains(Result.MemberNo) Then
                            Lrw.Points = 1
                        End If
                        MemList.Add(Result.MemberNo)
                    End If

                    ' Single-bird rule applies only when FirstBirdCounts is off, and later birds
                    ' score 0, so the same member scores 5. With neither flag set every bird keeps
                    ' its rank points: 5 + 3 = 8.
                    If SchemeDtls.First.SingleBird = True AndAlso SchemeDtls.First.FirstBirdCounts = False Then
                        If MemList.Contains(Result.MemberNo) Then
                            Lrw.Points = 0
                        End If
                        MemList.Add(Result.MemberNo)
                    End If

                    DataSet1.GetSchemeLog.Rows.Add(Lrw)
                    ' Points drop for every bird, including ones reduced to 1 or 0, so rank points
                    ' follow the bird's placing in the race.
                    Points = Points - 1
                Next
                ' One group per member with that member's total for this race; the descending
                ' order only sets the order in which new SchemeLog rows are added.
                Dim ResultsForEachMember = From a In DataSet1.GetSchemeLog
                                           Group a By MemberNo = a.MemNo Into total = Sum(a.Points)
                                           Order By total Descending

                ' These are declared outside the Try so the Catch can still read the values copied
                ' for the current member.
                Dim MemNo As String = ""
                Dim MemName As String = ""
                Dim Sum As Integer = 0

                For Each Result In ResultsForEachMember

                    ' The name stored in SchemeLog comes from LoftNameOf over the matching Members
                    ' rows, not from the result's LoftName.
                    Dim MembersListing = From MemberDetails In DataSet1.Members _
                      Where MemberDetails.MemberNo = Result.MemberNo _
                      Select MemberDetails

                    ' The first race a member appears in adds a new SchemeLog row. If adding the
                    ' row throws, the Catch writes the total into the
                    ' member's existing rows instead.
                    Try
                        MemNo = Result.MemberNo

                        MemName = LoftNameOf(MembersListing, Result.MemberNo)
                        Sum = Result.total

                        Dim Lrw As DataSet1.SchemeLogRow
                        Lrw = DataSet1.SchemeLog.NewSchemeLogRow
                        Lrw.MemNo = MemNo
                        Lrw.MemName = MemName
                        ' RaceNo is the 1-based position of the race in Prog, so the third race's
                        ' total goes into R3.
                        Select Case RaceNo
                            Case 1 : Lrw.R1 = Result.total
                            Case 2 : Lrw.R2 = Result.total
                            Case 3 : Lrw.R3 = Result.total
                            Case 4 : Lrw.R4 = Result.total
                            Case 5 : Lrw.R5 = Result.total
                            Case 6 : Lrw.R6 = Result.total
                            Case 7 : Lrw.R7 = Result.total
                            Case 8 : Lrw.R8 = Result.total
                            Case 9 : Lrw.R9 = Result.total
                            Case 10 : Lrw.R10 = Result.total
                            Case 11 : Lrw.R11 = Result.total
                            Case 12 : Lrw.R12 = Result.total
                            Case 13 : Lrw.R13 = Result.total
                            Case 14 : Lrw.R14 = Result.total
                            Case 15 : Lrw.R15 = Result.total
                            Case 16 : Lrw.R16 = Result.total
                            Case 17 : Lrw.R17 = Result.total
                            Case 18 : Lrw.R18 = Result.total
                            Case 19 : Lrw.R19 = Result.total
                            Case 20 : Lrw.R20 = Result.total
                        End Select

                        DataSet1.SchemeLog.Rows.Add(Lrw)
                        ' EndEdit commits any edit pending on the binding source over SchemeLog.
                        SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        SchemeLogBindingSource.CancelEdit()
                        ' The Catch relies on the MemNo and Sum values copied at the top of the
                        ' Try for this member. A member who scored 12 in race 1 gets a new row
                        ' with R1 = 12; in race 2 the Add throws, and R2 is set on that existing
                        ' row.
                        Dim MemberRows = From SL In DataSet1.SchemeLog _
                          Where SL.MemNo = MemNo _
                          Select SL

                        ' The total is written into every row with this MemNo. A member with no
                        ' birds in a race keeps that R column untouched.
                        For Each SL In MemberRows

                            Select Case RaceNo
                                Case 1 : SL.R1 = Sum
                                Case 2 : SL.R2 = Sum
                                Case 3 : SL.R3 = Sum
                                Case 4 : SL.R4 = Sum
                                Case 5 : SL.R5 = Sum
                                Case 6 : SL.R6 = Sum
                                Case 7 : SL.R7 = Sum
                                Case 8 : SL.R8 = Sum
                                Case 9 : SL.R9 = Sum
                                Case 10 : SL.R10 = Sum
                                Case 11 : SL.R11 = Sum
                                Case 12 : SL.R12 = Sum
                                Case 13 : SL.R13 = Sum
                                Case 14 : SL.R14 = Sum
                                Case 15 : SL.R15 = Sum
                                Case 16 : SL.R16 = Sum
                                Case 17 : SL.R17 = Sum
                                Case 18 : SL.R18 = Sum
                                Case 19 : SL.R19 = Sum
                                Case 20 : SL.R20 = Sum
                            End Select

                            SchemeLogBindingSource.EndEdit()
                        Next

                    End Try
                Next


            Next
        End If

        ' Column headings and the choice of layout come from the same races as Prog.
        Dim ProgSt = From RaceProgram In DataSet1.RaceProgram _
                     Where (RaceProgram.RaceType = SelectedBirdType Or SelectedBirdType = "E") And RaceProgram.Category = "LONG DISTANCE" _
                     Select RaceProgram

        ' ProgCount is shared by both layouts, but only one branch can run, because ProgSt.Count
        ' is either over 8 or not, so it always starts at 0.
        Dim ProgCount As Integer = 0
        ' Over 8 races uses the landscape SchemesRprt with Race1 to Race20 headings; the earlier
        ' limit guarantees no more than 20.
        If ProgSt.Count > 8 Then
            For Each R In ProgSt
                ' The name is cut to its first 6 characters, and single quotes are doubled because
                ' it sits inside a single-quoted Crystal string. "O'Neil Cup" becomes 'O''Neil' &
                ' Chr(13) & 'YO', which puts the name and type on two lines.
                Dim RaceName As String = Replace(Mid(R.RaceName, 1, 6), "'", "''")
                Dim RaceType As String = R.RaceType
                ' Only YEARLINGS is shortened for the heading; other race types are shown as
                ' stored.
                If RaceType = "YEARLINGS" Then
                    RaceType = "YO"
                End If

                ProgCount = ProgCount + 1
                Select Case ProgCount
                    Case 1 : SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 2 : SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 3 : SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 4 : SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 5 : SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 6 : SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 7 : SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 8 : SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 9 : SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 10 : SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 11 : SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 12 : SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 13 : SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 14 : SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 15 : SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 16 : SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 17 : SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 18 : SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 19 : SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 20 : SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                End Select
            Next

            ' Headings are set before this check, but an empty log stops the run before any report
            ' is shown. With no matching races at all, the portrait branch reaches the same check
            ' instead.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The organisation is quoted in the same way as race names; ComboBox1 text, when
            ' present, is appended after " - ".
            SchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            If ComboBox1.Text <> "" Then
                SchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            ' This mirrors the radio choice behind SelectedBirdType and stays empty if none is
            ' checked.
            Dim ReportBirds As String = ""
            If AllBirdsRadioButton.Checked = True Then
                ReportBirds = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                ReportBirds = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                ReportBirds = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                ReportBirds = "TRAINING RACES"
            End If

            SchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'LONG DISTANCE LOG - " & ReportBirds & "'"
            ' In league mode the heading is prefixed with the league chosen in SchemeComboBox, the
            ' same value used to filter results.
            If LeagueRadioButton.Checked = True Then
                SchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & ReportBirds & "'"
            End If


            ' The label follows the same precedence as the scoring: FirstBirdCounts wins over
            ' SingleBird.
            Dim ReportBasedOn As String = ""
            If SchemeDtls.First.FirstBirdCounts = True Then
                ReportBasedOn = "FIRST BIRD SYSTEM"
            ElseIf SchemeDtls.First.SingleBird = True Then
                ReportBasedOn = "SINGLE BIRD SYSTEM"
            Else
                ReportBasedOn = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text = "'" & ReportBasedOn & "'"

            ' The whole DataSet1 is passed, and it holds the SchemeLog rows built above.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()

        End If

        ' Up to 8 races uses PortraitSchemesRprt, which gets only the Race1 to Race8 headings.
        If ProgSt.Count <= 8 Then
            For Each R In ProgSt
                ' The name is cut and quoted exactly as in the landscape branch, so the two
                ' layouts show the same headings.
                Dim RaceName As String = Replace(Mid(R.RaceName, 1, 6), "'", "''")
                Dim RaceType As String = R.RaceType
                If RaceType = "YEARLINGS" Then
                    RaceType = "YO"
                End If

                ProgCount = ProgCount + 1
                Select Case ProgCount
                    Case 1 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 2 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 3 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 4 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 5 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 6 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 7 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                    Case 8 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceName & "' & Chr(13) & '" & RaceType & "'"
                End Select
            Next

            ' As in the landscape branch, headings are filled before an empty log ends the run.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            If ComboBox1.Text <> "" Then
                PortraitSchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If
            Dim ReportBirds As String = ""
            If AllBirdsRadioButton.Checked = True Then
                ReportBirds = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                ReportBirds = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                ReportBirds = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                ReportBirds = "TRAINING RACES"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'LONG DISTANCE LOG - " & ReportBirds & "'"
            If LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & ReportBirds & "'"
            End If

            Dim ReportBasedOn As String = ""
            If SchemeDtls.First.FirstBirdCounts = True Then
                ReportBasedOn = "FIRST BIRD SYSTEM"
            ElseIf SchemeDtls.First.SingleBird = True Then
                ReportBasedOn = "SINGLE BIRD SYSTEM"
            Else
                ReportBasedOn = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text = "'" & ReportBasedOn & "'"
            ' This branch sets the same formula fields as the landscape one, but on the portrait
            ' report object, which then goes to the same Reports viewer.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If


    End Sub

End Class
