' Builds a short-distance points log for the organisation chosen on the form and shows it in a
' report. For each "SHORT DISTANCE" race in RaceProgram, it ranks the race results by velocity,
' gives the top birds falling points under the organisation's scheme rules, and sums those points
' per member. Each race's sums go into column R1 to R20 of SchemeLog, chosen by the race's
' position. Column headings and titles are then written as report formula fields, and SchemeLog is
' bound to a landscape report for more than eight races or a portrait report for fewer.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Threading.Thread


Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form


    Public Sub UnionShortSchemes()

        Dim RaceCategory As String = ""

        If AllBirdsRadioButton.Checked = True Then
            RaceCategory = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceCategory = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceCategory = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceCategory = "TRAINING"

        End If


        ' Emptying these tables first means rows left from an earlier run never mix into this log;
        ' SchemeLog in particular is only ever added to below.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()
        DataSet1.TempRaceResults.Clear()

        ' The query runs lazily, so each later Count or First call runs it again against the
        ' current Schemes table; only an exact match on the organisation text counts.
        Dim SchemeRows = From mn In DataSet1.Schemes Where mn.Organisation = OrganisationComboBox.Text

        If SchemeRows.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", vbInformation)
            Exit Sub
        End If

        ' When several schemes share the organisation, only the first one's MaxPoints and flags
        ' are used. The first-placed bird scores this many points.
        Dim maxpoints As Integer = SchemeRows.First.MaxPoints

        ' Always true at this point, because the zero case has already returned.
        If SchemeRows.Count > 0 Then
            ' Only short-distance races are counted.
            Dim RacesList As EnumerableRowCollection(Of DataSet1.RaceProgramRow) = From rc In DataSet1.RaceProgram Where rc.Category = "SHORT DISTANCE" Select rc
            ' The limit of 20 matches the R1 to R20 columns in SchemeLog and the Race1 to Race20
            ' report fields; a 21st race would have no column to fill.
            If RacesList.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !", vbOKOnly)
                Exit Sub
            End If

            ' c is the race's 1-based position in RaceProgram order. It picks the SchemeLog column
            ' below. The heading loop later walks the same query in the same order, so column Rn
            ' sits under heading Racen.
            Dim c As Integer = 0

            For Each xRace In RacesList
                c = c + 1
                Dim RaceName = xRace.RaceName
                Dim results As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' The three branches cover every combination of the league flag and
                ' IncludeJuniors, so results is always assigned. Each branch takes the fastest
                ' maxpoints birds by velocity. Without juniors, the JUNIORS league is
                ' left out.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    results = (From bz In DataSet1.RaceResults Where bz.RaceName = RaceName And bz.League <> "JUNIORS" Select bz Order By bz.Velocity Descending).Take(maxpoints)
                End If
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    results = (From bz In DataSet1.RaceResults Where bz.RaceName = RaceName Select bz Order By bz.Velocity Descending).Take(maxpoints)
                End If
                ' In league mode only the results of the scheme chosen in SchemeComboBox
                ' count.
                If LeagueRadioButton.Checked = True Then
                    results = (From bz In DataSet1.RaceResults Where bz.RaceName = RaceName And bz.League = SchemeComboBox.Text Select bz Order By bz.Velocity Descending).Take(maxpoints)
                End If


                ' Cleared for every race, so the grouping below only sums points from this race.
                DataSet1.GetSchemeLog.Clear()

                ' mem holds the members already scored in this race, so repeat birds can be
                ' spotted. It is rebuilt per race, so the first bird of each race scores in full
                ' again.
                Dim mem As New List(Of String)
                ' Points slide down by one per bird in velocity order. With maxpoints 5, the birds
                ' score 5, 4, 3, 2 and 1.
                Dim pointsgiven As Integer = maxpoints


                For Each audrow In results

                        Dim dataenrow As DataSet1.GetSchemeLogRow
                        dataenrow = DataSet1.GetSchemeLog.NewGetSchemeLogRow()
                        dataenrow.MemNo = audrow.MemberNo
                        dataenrow.MemName = audrow.LoftName
                        ' Clamping keeps a point value from ever being stored below zero.
                        If pointsgiven < 0 Then
                            pointsgiven = 0
                        End If
                    dataenrow.Points = pointsgiven
                    ' Under the first-bird rule, a member's second and later birds in this race
                    ' score 1 instead of their place points. Only the first bird earns the full
                    ' sliding value.
                    If SchemeRows.First.FirstBirdCounts = True Then
                        If mem.Contains(audrow.MemberNo) Then
                            dataenrow.Points = 1
                        End If
                        mem.Add(audrow.MemberNo)
                    End If

                    ' Under the single-bird rule, and only when first-bird is off, a member's
                    ' extra birds score 0. With neither flag set, every bird keeps its place
                    ' points.
                    If SchemeRows.First.SingleBird = True AndAlso SchemeRows.First.FirstBirdCounts = False Then
                        If mem.Contains(audrow.MemberNo) Then
                            dataenrow.Points = 0
                        End If
                        mem.Add(audrow.MemberNo)
                    End If
                    DataSet1.GetSchemeLog.Rows.Add(dataenrow)

                    ' The decrement happens even for a bird scored 1 or 0 above. A later member's
                    ' bird still drops a place behind a repeated bird: with maxpoints 5, member A,
                    ' A, then B give 5, 0, 3 under single-bird.
                    pointsgiven = pointsgiven - 1


                Next

                ' Reporting Function Starts Here
                Dim LogList = From xre In DataSet1.GetSchemeLog Group By xre.MemNo Into Sum = Sum(xre.Points) Order By Sum Descending

                ' LogList groups the race's scored birds by member number and totals their points,
                ' highest first. These locals carry one member's values into the catch block.
                Dim MemberNo As String = ""
                Dim LoftName As String = ""
                Dim theSumme As Integer = 0


                ' Rows.Add can fail for a member who already has a SchemeLog row from an earlier
                ' race. The catch then writes this race's sum into that member's existing row(s)
                ' instead. MemberNo is set before anything that can throw, so the catch always
                ' targets the current member.
                For Each RR In LogList
                    Dim memb As String = RR.MemNo
                    ' Collects this member's Members rows so LoftNameOf can look up the loft name
                    ' to show.
                    Dim memberRows = From zy In DataSet1.Members Where zy.MemberNo = memb
                    Try
                        MemberNo = RR.MemNo
                        LoftName = LoftNameOf(memberRows, memb)
                        theSumme = RR.Sum
                        Dim DataRow As DataSet1.SchemeLogRow
                        DataRow = DataSet1.SchemeLog.NewSchemeLogRow()
                        DataRow.MemNo = MemberNo
                        DataRow.MemName = LoftName
                        ' Only the column for the current race is set on a new row. A member first
                        ' seen in a later race leaves the earlier race columns at their defaults.
                        Select Case c
                            Case 1
                                DataRow.R1 = RR.Sum
                            Case 2
                                DataRow.R2 = RR.Sum
                            Case 3
                                DataRow.R3 = RR.Sum
                            Case 4
                                DataRow.R4 = RR.Sum
                            Case 5
                                DataRow.R5 = RR.Sum
                            Case 6
                                DataRow.R6 = RR.Sum
                            Case 7
                                DataRow.R7 = RR.Sum
                            Case 8
                                DataRow.R8 = RR.Sum
                            Case 9
                                DataRow.R9 = RR.Sum
                            Case 10
                                DataRow.R10 = RR.Sum
                            Case 11
                                DataRow.R11 = RR.Sum
                            Case 12
                                DataRow.R12 = RR.Sum
                            Case 13
                                DataRow.R13 = RR.Sum
                            Case 14
                                DataRow.R14 = RR.Sum
                            Case 15
                                DataRow.R15 = RR.Sum
                            Case 16
                                DataRow.R16 = RR.Sum
                            Case 17
                                DataRow.R17 = RR.Sum
                            Case 18
                                DataRow.R18 = RR.Sum
                            Case 19
                                DataRow.R19 = RR.Sum
                            Case 20
                                DataRow.R20 = RR.Sum

                        End Select

                        DataSet1.SchemeLog.Rows.Add(DataRow)
                        ' Commits any pending edit on the binding source that shows SchemeLog.
                        Me.SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' Drops the pending edit left by the failed add before the member's
                        ' existing row is updated instead.
                        SchemeLogBindingSource.CancelEdit()
                        ' Every SchemeLog row with this member number gets the race column. This
                        ' is the path by which one member collects totals across several races on
                        ' a single row.
                        For Each rne In (From ms In DataSet1.SchemeLog Where ms.MemNo = MemberNo Select ms)
                            Select Case c
                                Case 1
                                    rne.R1 = theSumme
                                Case 2
                                    rne.R2 = theSumme
                                Case 3
                                    rne.R3 = theSumme
                                Case 4
                                    rne.R4 = theSumme
                                Case 5
                                    rne.R5 = theSumme
                                Case 6
                                    rne.R6 = theSumme
                                Case 7
                                    rne.R7 = theSumme
                                Case 8
                                    rne.R8 = theSumme
                                Case 9
                                    rne.R9 = theSumme
                                Case 10
                                    rne.R10 = theSumme
                                Case 11
                                    rne.R11 = theSumme
                                Case 12
                                    rne.R12 = theSumme
                                Case 13
                                    rne.R13 = theSumme
                                Case 14
                                    rne.R14 = theSumme
                                Case 15
                                    rne.R15 = theSumme
                                Case 16
                                    rne.R16 = theSumme
                                Case 17
                                    rne.R17 = theSumme
                                Case 18
                                    rne.R18 = theSumme
                                Case 19
                                    rne.R19 = theSumme
                                Case 20
                                    rne.R20 = theSumme
                            End Select
                            Me.SchemeLogBindingSource.EndEdit()
                        Next
                    End Try

                Next


            Next
        End If
        ' Reporting
        Dim raceNames = From rc In DataSet1.RaceProgram Where rc.Category = "SHORT DISTANCE" Select rc

        ' d counts heading slots, so the nth race in RaceProgram order fills formula field Racen.
        Dim d As Integer = 0

        ' More than eight races use the landscape report SchemesRprt, which has headings Race1 to
        ' Race20. Eight or fewer use the portrait report below.
        If raceNames.Count > 8 Then

            For Each re In raceNames
                ' Keeps the first nine characters and doubles each apostrophe, so the name stays
                ' inside the single-quoted Crystal formula string. For example, Bird's Hill
                ' becomes Bird''s Hi.
                Dim Racenn As String = Replace(Mid(re.RaceName, 1, 9), "'", "''")
                Dim Racetype As String = re.RaceType
                ' The shorter label YO keeps the second heading line narrow.
                If Racetype = "YEARLINGS" Then Racetype = "YO"
                d = d + 1
                Select Case d
                    Case 1
                        ' The formula joins the name and the type with Chr(13), so each column
                        ' heading shows on two lines.
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                End Select

            Next

            ' Checked after the headings are set but before the report is bound. An empty log
            ' shows a message and leaves the report unshown.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", vbInformation)
                Exit Sub
            End If
            ' The organisation name is quoted and its apostrophes doubled in the same way as the
            ' race names. When ComboBox1 has text, it is added after a single space.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            If ComboBox1.Text <> "" Then SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " " & Replace(ComboBox1.Text, "'", "''") & "'"

            Dim passage1 As String = ""

            ' The title phrase follows the checked radio button. If none is checked, passage1
            ' stays empty and the title ends with "- ".
            If AllBirdsRadioButton.Checked = True Then
                passage1 = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                passage1 = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                passage1 = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                passage1 = "TRAINING RACES"
            End If

            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'SHORT DISTANCE LOG - " & passage1 & "'"

            ' In league mode the title is prefixed with the chosen scheme name, matching the
            ' league filter used on the results.
            If LeagueRadioButton.Checked = True Then
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - SHORT DISTANCE LOG - " & passage1 & "'"
            End If

            Dim pass As String = ""

            ' FirstBirdCounts is tested before SingleBird, the same precedence the scoring loop
            ' uses. The label therefore describes the rule that was actually applied.
            If SchemeRows.First.FirstBirdCounts = True Then
                pass = "FIRST BIRD SYSTEM"
            ElseIf SchemeRows.First.SingleBird = True Then
                pass = "SINGLE BIRD SYSTEM"
            Else
                pass = "ALL BIRD SYSTEM"
            End If

            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & pass & "'"

            ' The whole DataSet1 is handed to the report, which reads the SchemeLog rows built
            ' above.
            SchemesRprt.SetDataSource(DataSet1)

            ' The viewer on the Reports form is pointed at this report and the form is shown
            ' non-modally. The procedure does not wait for the viewer.
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()

        End If


        ' Exclusive with the branch above, so exactly one report is prepared per call.
        If raceNames.Count <= 8 Then

            For Each re In raceNames
                ' The portrait layout has narrower columns, so only six characters of the race
                ' name are kept, with apostrophes doubled as above.
                Dim Racenn As String = Replace(Mid(re.RaceName, 1, 6), "'", "''")
                Dim Racetype As String = re.RaceType
                If Racetype = "YEARLINGS" Then Racetype = "YO"
                d = d + 1
                ' This report has only Race1 to Race8. Because more than eight races never reach
                ' this branch, each race gets a heading.
                Select Case d
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & Racenn & "' & Chr(13) & '" & Racetype & "'"
                   End Select
            Next


            ' The same empty-log guard as the landscape path: headings are set, but the report is
            ' not bound or shown.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", vbInformation)
                Exit Sub
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            ' Unlike the landscape report, the portrait title separates the organisation and the
            ' ComboBox1 text with " - ".
            If ComboBox1.Text <> "" Then PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"

            Dim passage1 As String = ""

            ' Built the same way as the landscape title phrase, with an empty phrase when no
            ' category button is checked.
            If AllBirdsRadioButton.Checked = True Then
                passage1 = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                passage1 = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                passage1 = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                passage1 = "TRAINING RACES"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'SHORT DISTANCE LOG - " & passage1 & "'"

            If LeagueRadioButton.Checked = True Then
                ' League mode again puts the selected scheme name in front of the title.
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - SHORT DISTANCE LOG - " & passage1 & "'"
            End If

            Dim pass As String = ""

            ' The same precedence as the scoring loop: a scheme with both flags set is labelled
            ' first-bird.
            If SchemeRows.First.FirstBirdCounts = True Then
                pass = "FIRST BIRD SYSTEM"
            ElseIf SchemeRows.First.SingleBird = True Then
                pass = "SINGLE BIRD SYSTEM"
            Else
                pass = "ALL BIRD SYSTEM"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & pass & "'"

            ' Binds the dataset holding the finished SchemeLog rows to the portrait report before
            ' it is shown.
            PortraitSchemesRprt.SetDataSource(DataSet1)

            ' Reuses the same Reports form and viewer as the landscape path; only the report
            ' object assigned differs.
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If

    End Sub

End Class
