' Builds an overall points log for the organisation chosen on the form and shows it in a Crystal
' report. It finds that organisation's scheme, then makes three passes over the chosen races. In
' each pass every race's results are ranked by velocity, and the first MaxPoints birds get
' descending points under the first-bird, single-bird or all-bird rule. Those points are gathered
' in GetSchemeLog and then totalled per member into the Kort, Middle and Lank columns of
' GetOverallLog. GetSchemeLog is cleared before each pass because the totals sum the whole table,
' while GetOverallLog is cleared once and gathers all three columns. The radio buttons, combo
' boxes and the IncludeJuniors setting steer both the selection and the report's formula fields.
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public Class SchemeLog
    Inherits Form

    'DONE BOTH BY RACE AND MEMBER WHEN FIRST BIRD OR SINGLE BIRD
    Sub FedOverallSchemes()

        ' The race type follows the checked radio button. With none checked it stays empty, so
        ' only races whose RaceType is empty could match below.
        Dim RaceType = ""
        ' With "E" set, the race queries below accept every race whatever its RaceType.
        If AllBirdsRadioButton.Checked = True Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceType = "TRAINING"
        End If

        ' Both working tables are emptied so rows from an earlier run don't join this run's
        ' totals; GetOverallLog is not cleared again later, since the three passes fill its
        ' columns in turn.
        Me.DataSet1.GetSchemeLog.Clear()
        Me.DataSet1.GetOverallLog.Clear()

       
        ' GET DETAILS OF SCHEME FIRSR
        Dim Scheme = From Row In DataSet1.Schemes Where Row.Organisation = OrganisationComboBox.Text Select Row
        ' Scheme is a deferred query, so Count and every later First run it again against Schemes;
        ' when several schemes share the organisation, only the first one's settings are used.
        If Scheme.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' MaxPoints does two jobs: it caps how many birds score per race, and it is the points for
        ' the fastest bird. With MaxPoints 5 the top five birds get 5, 4, 3, 2 and 1.
        Dim NoRecs As Integer = Scheme.First.MaxPoints

        ''''''''''''''''''''''' BY RACE ''''''''''''''''''''''''''
        If Scheme.Count > 0 Then

            'DO EACH RACE
            Dim Races = From Row In DataSet1.RaceProgram Where (Row.RaceType = RaceType Or RaceType = "E") Select Row
            Dim RaceCount = 0
            ' Each race adds its own scored rows to GetSchemeLog; totals are made only after every
            ' race is done.
            For Each tot As DataSet1.RaceProgramRow In Races
                RaceCount += 1

                ''''''''''''''''''''''''''''''' TAKE FIRST BIRDS FIRST 'X' '''''''''''''
                Dim RaceResults1 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' The three conditions are exclusive, so exactly one query is chosen. Outside
                ' league mode, member numbers containing "J" are dropped unless IncludeJuniors is
                ' set. Take(NoRecs) keeps the fastest NoRecs birds after the descending Velocity
                ' sort.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text And Not Row.MemberNo.Contains("J") Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                ' In league mode only birds of the chosen league count, ranked by Velocity, and
                ' juniors stay in whatever the setting says.
                If LeagueRadioButton.Checked Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text And Row.League = SchemeComboBox.Text Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                Dim NoBirds = NoRecs

                ' PlacedMembers is rebuilt for every race, so the first-bird and single-bird rules
                ' only see repeats within one race, never across races.
                Dim PlacedMembers As New List(Of String)
                ' points restarts at the scheme maximum for each race and drops by one per bird
                ' taken.
                Dim points = NoBirds
                For Each idv As DataSet1.RaceResultsRow In RaceResults1


                    Dim TotRow As DataSet1.GetSchemeLogRow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    TotRow.MemNo = idv.MemberNo
                    TotRow.MemName = idv.LoftName
                    If points < 0 Then
                        points = 0
                    End If

                    TotRow.Points = points
                    'FOR FIRST BIRD OR SINGLE BIRD OR NOT
                    If Scheme.First.FirstBirdCounts = True Then
                        ' First-bird rule: a member's fastest bird keeps its placing points and
                        ' each later bird of that member scores 1. Example with MaxPoints 5 and
                        ' order A, B, A, C: A 5, B 4, A 1, C 2, so A totals 6.
                        If PlacedMembers.Contains(idv.MemberNo) Then
                            TotRow.Points = 1
                        End If
                        PlacedMembers.Add(idv.MemberNo)
                    End If
                    ' Single-bird rule applies only while FirstBirdCounts is off: later birds of
                    ' an already placed member score 0, so in the same example A totals 5. With
                    ' neither flag set every bird keeps its placing points and A totals 8.
                    If Scheme.First.SingleBird = True AndAlso Scheme.First.FirstBirdCounts = False Then
                        If PlacedMembers.Contains(idv.MemberNo) Then
                            TotRow.Points = 0
                        End If
                        PlacedMembers.Add(idv.MemberNo)
                    End If

                    ' The row is added as soon as it is scored, so by the end of a pass
                    ' GetSchemeLog holds one row per scored bird of every race.
                    Me.DataSet1.GetSchemeLog.Rows.Add(TotRow)

                    ' The decrement also runs for repeat birds, so they still use up a place; in
                    ' the example C gets 2, not 3.
                    points -= 1

                Next

            Next

            ' Groups the scored rows of all races by member and sums them, parsing Points back to
            ' Integer, so a value that isn't a whole number throws here. The descending sort sets
            ' the order in which members are added to GetOverallLog.
            Dim GetTotals = From x In Me.DataSet1.GetSchemeLog
                                          Group By MemNo = x.MemNo Into y = Group
                                          Select MemNo, Sum = y.Sum(Function(x) Integer.Parse(x.Points))
                                         Order By Sum Descending


            ' Declared outside the Try so the Catch block can still read TotalPoints for the
            ' member in hand.
            Dim MemberNo = "" : Dim LoftName = ""
            Dim TotalPoints As Integer = 0
            For Each x In GetTotals
                ' Members are matched on number only; LoftNameOf gets these rows with the number
                ' and returns the name stored on the log row.
                Dim MemberRows = (From Row In DataSet1.Members Where Row.MemberNo = x.MemNo Select Row)
                ' Adds a new GetOverallLog row carrying this pass's total in Kort; Middle and Lank
                ' are written by the later passes.
                Try
                    MemberNo = x.MemNo : LoftName = LoftNameOf(MemberRows, x.MemNo)
                    TotalPoints = x.Sum
                    Dim row2 As DataSet1.GetOverallLogRow = Me.DataSet1.GetOverallLog.NewGetOverallLogRow
                    row2.MemNo = MemberNo
                    row2.MemName = LoftName
                    row2.Kort = TotalPoints
                    Me.DataSet1.GetOverallLog.Rows.Add(row2)
                    Me.GetOverallLogBindingSource.EndEdit()
                Catch myerror As Exception
                    ' When any step in the Try throws, the pending edit is cancelled and the total
                    ' goes into every GetOverallLog row already holding this member number
                    ' instead.
                    Me.GetOverallLogBindingSource.CancelEdit()
                    Dim OverallRows = From Row In Me.DataSet1.GetOverallLog Where Row.MemNo = x.MemNo Select Row
                    For Each OverallRow In OverallRows
                        OverallRow.Kort = TotalPoints
                        Me.GetOverallLogBindingSource.EndEdit()
                    Next
                End Try

            Next

        End If


        ''''''''''''''''''''''' BY AVERAGE SPEED ''''''''''''''''''''''''''
        Me.DataSet1.GetSchemeLog.Clear()
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If Scheme.Count > 0 Then
            'DO EACH RACE
            Dim Races = From Row In DataSet1.RaceProgram Where (Row.RaceType = RaceType Or RaceType = "E") Select Row
            Dim RaceCount = 0
            ' The race loop, selection and scoring here match the first pass step for step; only
            ' the column that receives the totals differs.
            For Each tot As DataSet1.RaceProgramRow In Races
                RaceCount += 1

                ''''''''''''''''''''''''''''''' TAKE FIRST BIRDS FIRST 'X' '''''''''''''
                Dim RaceResults1 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' This is the same selection as the by-result pass, ranked by Velocity in every
                ' mode, league included.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text And Not Row.MemberNo.Contains("J") Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                If LeagueRadioButton.Checked Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text And Row.League = SchemeComboBox.Text Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                Dim NoBirds = NoRecs

                Dim PlacedMembers As New List(Of String)
                Dim points = NoBirds
                For Each idv As DataSet1.RaceResultsRow In RaceResults1


                    Dim TotRow As DataSet1.GetSchemeLogRow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    TotRow.MemNo = idv.MemberNo
                    TotRow.MemName = idv.LoftName
                    If points < 0 Then
                        points = 0
                    End If

                    TotRow.Points = points
                    'FOR FIRST BIRD OR SINGLE BIRD OR NOT
                    If Scheme.First.FirstBirdCounts = True Then
                        If PlacedMembers.Contains(idv.MemberNo) Then
                            TotRow.Points = 1
                        End If
                        PlacedMembers.Add(idv.MemberNo)
                    End If
                    If Scheme.First.SingleBird = True AndAlso Scheme.First.FirstBirdCounts = False Then
                        If PlacedMembers.Contains(idv.MemberNo) Then
                            TotRow.Points = 0
                        End If
                        PlacedMembers.Add(idv.MemberNo)
                    End If

                    Me.DataSet1.GetSchemeLog.Rows.Add(TotRow)

                    points -= 1

                Next

            Next

            ' Same per-member sum as the first pass, over GetSchemeLog as cleared just before this
            ' pass, so it holds only this pass's rows.
            Dim GetTotals = From x In Me.DataSet1.GetSchemeLog Group By MemNo = x.MemNo Into y = Group Select MemNo, Sum = y.Sum(Function(x) Integer.Parse(x.Points)) Order By Sum Descending
            Dim MemberNo = "" : Dim LoftName = ""
            Dim TotalPoints As Integer = 0
            For Each x In GetTotals
                Dim MemberRows = (From Row In DataSet1.Members Where Row.MemberNo = x.MemNo Select Row)
                Try
                    MemberNo = x.MemNo : LoftName = LoftNameOf(MemberRows, x.MemNo)
                    TotalPoints = x.Sum
                    Dim row2 As DataSet1.GetOverallLogRow = Me.DataSet1.GetOverallLog.NewGetOverallLogRow
                    row2.MemNo = MemberNo
                    row2.MemName = LoftName
                    ' This pass writes Middle; a member who reaches the Catch below has Middle set
                    ' on the rows already in the table.
                    row2.Middle = TotalPoints
                    Me.DataSet1.GetOverallLog.Rows.Add(row2)
                    Me.GetOverallLogBindingSource.EndEdit()
                Catch myerror As Exception
                    Me.GetOverallLogBindingSource.CancelEdit()
                    Dim OverallRows = From Row In Me.DataSet1.GetOverallLog Where Row.MemNo = x.MemNo Select Row
                    For Each OverallRow In OverallRows
                        OverallRow.Middle = TotalPoints
                        Me.GetOverallLogBindingSource.EndEdit()
                    Next
                End Try

            Next

        End If


        ''''''''''''''''''''''' BY OVERALL MPH ''''''''''''''''''''''''''
        Me.DataSet1.GetSchemeLog.Clear()
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If Scheme.Count > 0 Then
            'DO EACH RACE
            Dim Races = From Row In DataSet1.RaceProgram Where (Row.RaceType = RaceType Or RaceType = "E") Select Row
            Dim RaceCount = 0
            ' Third pass with the same race selection and scoring as the first two; its totals go
            ' to Lank.
            For Each tot As DataSet1.RaceProgramRow In Races
                RaceCount += 1

                ''''''''''''''''''''''''''''''' TAKE FIRST BIRDS FIRST 'X' '''''''''''''
                Dim RaceResults1 As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' Ranked by Velocity in every mode, league included.
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text And Not Row.MemberNo.Contains("J") Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                If LeagueRadioButton.Checked Then
                    RaceResults1 = (From Row In DataSet1.RaceResults Where Row.RaceName = tot.RaceName And Row.Fed = OrganisationComboBox.Text And Row.League = SchemeComboBox.Text Order By Row.Velocity Descending Select Row).Take(NoRecs)
                End If
                Dim NoBirds = NoRecs

                Dim PlacedMembers As New List(Of String)
                Dim points = NoBirds
                For Each idv As DataSet1.RaceResultsRow In RaceResults1


                    Dim TotRow As DataSet1.GetSchemeLogRow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    TotRow.MemNo = idv.MemberNo
                    TotRow.MemName = idv.LoftName
                    If points < 0 Then
                        points = 0
                    End If

                    TotRow.Points = points
                    'FOR FIRST BIRD OR SINGLE BIRD OR NOT
                    If Scheme.First.FirstBirdCounts = True Then
                        If PlacedMembers.Contains(idv.MemberNo) Then
                            TotRow.Points = 1
                        End If
                        PlacedMembers.Add(idv.MemberNo)
                    End If
                    If Scheme.First.SingleBird = True AndAlso Scheme.First.FirstBirdCounts = False Then
                        If PlacedMembers.Contains(idv.MemberNo) Then
                            TotRow.Points = 0
                        End If
                        PlacedMembers.Add(idv.MemberNo)
                    End If

                    Me.DataSet1.GetSchemeLog.Rows.Add(TotRow)

                    points -= 1

                Next

            Next

            ' Per-member sum over the rows of this pass only, since GetSchemeLog was cleared
            ' before it.
            Dim GetTotals = From x In Me.DataSet1.GetSchemeLog Group By MemNo = x.MemNo Into y = Group Select MemNo, Sum = y.Sum(Function(x) Integer.Parse(x.Points)) Order By Sum Descending
            Dim MemberNo = "" : Dim LoftName = ""
            Dim TotalPoints As Integer = 0
            For Each x In GetTotals
                Dim MemberRows = (From Row In DataSet1.Members Where Row.MemberNo = x.MemNo Select Row)
                Try
                    MemberNo = x.MemNo : LoftName = LoftNameOf(MemberRows, x.MemNo)
                    TotalPoints = x.Sum
                    Dim row2 As DataSet1.GetOverallLogRow = Me.DataSet1.GetOverallLog.NewGetOverallLogRow
                    row2.MemNo = MemberNo
                    row2.MemName = LoftName
                    ' Lank holds the third pass's total; the Catch below writes it into existing
                    ' rows for this member when the Try fails.
                    row2.Lank = TotalPoints
                    Me.DataSet1.GetOverallLog.Rows.Add(row2)
                    Me.GetOverallLogBindingSource.EndEdit()
                Catch myerror As Exception
                    Me.GetOverallLogBindingSource.CancelEdit()
                    Dim OverallRows = From Row In Me.DataSet1.GetOverallLog Where Row.MemNo = x.MemNo Select Row
                    For Each OverallRow In OverallRows
                        OverallRow.Lank = TotalPoints
                        Me.GetOverallLogBindingSource.EndEdit()
                    Next
                End Try

            Next

        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If Me.DataSet1.GetOverallLog.Count = 0 Then
            ' Stops before the report is touched when all three passes added nothing, for example
            ' when no race matches the chosen type or no result matches the organisation.
            MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
            Exit Sub
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''


        OverallSchemeRprt.SetDataSource(Me.DataSet1)

        ' Formula text must be a Crystal string literal, so the value is wrapped in single quotes
        ' and each quote inside is doubled; organisation text A'B becomes 'A''B'.
        OverallSchemeRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"
        ' When ComboBox1 holds text it follows the organisation after " - " in the same quoted
        ' literal, replacing the plain name set above.
        If ComboBox1.Text <> "" Then
            OverallSchemeRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & " - " & ComboBox1.Text.Replace("'", "''") & "'"
        End If

        Dim ScName As String = ""
        ' With no race-type button checked, ScName stays empty and the heading ends right after
        ' the dash.
        If AllBirdsRadioButton.Checked = True Then
            ScName = "ALL RACES"
        ElseIf YearlingRadioButton.Checked = True Then
            ScName = "YEARLING RACES"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            ScName = "OPEN RACES"
        ElseIf TrainingRadioButton.Checked = True Then
            ScName = "TRAINING RACES"
        End If
        OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'OVERALL LOG - " & ScName & "'"
        ' In league mode the chosen league's name leads the heading, matching the league filter
        ' used in all three passes.
        If LeagueRadioButton.Checked Then
            OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - OVERALL LOG - " & ScName & "'"
        End If

        Dim Basedon As String = ""
        ' FirstBirdCounts is tested before SingleBird, the same precedence the scoring used, so
        ' the label names the rule that actually scored the birds.
        If Scheme.First.FirstBirdCounts = True Then
            Basedon = "FIRST BIRD SYSTEM"
        ElseIf Scheme.First.SingleBird = True Then
            Basedon = "SINGLE BIRD SYSTEM"
        Else
            Basedon = "ALL BIRD SYSTEM"
        End If

        OverallSchemeRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Basedon & "'"
        ' The viewer gets the report only after every formula field is set; then the Reports form
        ' is shown.
        Reports.CrystalReportViewer1.ReportSource = OverallSchemeRprt
        Reports.Show()

    End Sub

End Class
