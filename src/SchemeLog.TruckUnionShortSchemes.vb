' Builds the truck short-distance scheme log for the organisation picked in OrganisationComboBox
' and shows it as a Crystal report. TruckUnionShortSchemes goes through each SHORT DISTANCE truck
' race program in turn. For each one it takes the fastest results of its two races and gives them
' descending points in the scratch GetSchemeLog table. It then sums the points per member and
' writes each total into that race's numbered column of SchemeLog. Finally it fills the report's
' heading, title and scoring-system formula fields, picks a landscape or portrait report by race
' count, binds DataSet1 and shows the Reports form.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the league name used to filter results and to prefix the report title when
    ''' LeagueRadioButton is checked.
    ''' </summary>
    Friend WithEvents SchemeComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' When checked, only results of the league in SchemeComboBox count; otherwise every league of
    ''' the organisation counts, with JUNIORS depending on the IncludeJuniors setting.
    ''' </summary>
    Friend WithEvents LeagueRadioButton As System.Windows.Forms.RadioButton

    Private Sub OrganisationComboBox_DropDownClosed(sender As Object, e As EventArgs) Handles OrganisationComboBox.DropDownClosed
        If LeagueRadioButton.Checked And OrganisationComboBox.Text = "JUNIORS" Then
            Exit Sub

        End If

    End Sub

    Private Sub OrganisationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OrganisationComboBox.SelectedIndexChanged

    End Sub
    Sub TruckUnionShortSchemes()


        ' Both tables are emptied so a repeated run does not mix totals or members from an earlier
        ' organisation or league into the new log.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        ' The races are scored in the order this query yields them, and that order fixes which R
        ' column each race fills.
        Dim TRPRows = From TRP In DataSet1.TruckRaceProgram Where TRP.Category = "SHORT DISTANCE"
                      Select TRP

        'Get Scheme Maximum Races in Scheme
        Dim SchemeRows = From S In DataSet1.Schemes
                         Where S.Organisation = OrganisationComboBox.Text
                         Select S

        ' The scheme's settings (MaxPoints, FirstBirdCounts, SingleBird) are read from the first
        ' matching row, so an organisation without a scheme cannot be scored at all.
        If SchemeRows.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' MaxPoints is both how many finishers are taken per race and the points for the fastest.
        ' Take(MaxPoints) keeps the award from MaxPoints down to 1.
        Dim MaxPoints = SchemeRows.First.MaxPoints


        ' Declared outside the race loop but reset for every race; the three conditions below
        ' cover every combination of the radio button and IncludeJuniors, so one of them always
        ' assigns it.
        Dim ResultsRows As System.Collections.Generic.IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
        Dim MemberRows As System.Collections.Generic.IEnumerable(Of DataSet1.MembersRow) = Nothing

        ' Always true once the guard above has returned on zero schemes.
        If SchemeRows.Count > 0 Then 'Scheme in League

            Dim Rc As Integer

            For Each iRow In TRPRows '(Sorted Date and Time Order)


                Dim Race1 = iRow.Race1
                Dim Race2 = iRow.Race2

                ' Rc is the 1-based position of the current race and selects its R1 to R16 column
                ' below.
                Rc = Rc + 1

                ResultsRows = Nothing

                ' Non-league runs take the results of the truck race's two races (Race1, Race2),
                ' leaving out the JUNIORS league.
                If Not LeagueRadioButton.Checked And Not Settings1.Default.IncludeJuniors Then


                    ' Results of both races are pooled before ranking, so the fastest MaxPoints
                    ' birds of the pair score. With MaxPoints 3 and velocities 1500, 1450, 1400
                    ' and 1300, only the first three are kept.
                    ResultsRows = (From RR In DataSet1.RaceResults
                                      Where (RR.RaceName = Race1 Or RR.RaceName = Race2) And RR.League <> "JUNIORS"
                                      Order By RR.Velocity Descending
                                      ).Take(MaxPoints)

                End If

                ' With juniors included, the JUNIORS league counts too.
                If Not LeagueRadioButton.Checked And Settings1.Default.IncludeJuniors Then


                    ResultsRows = (From RR In DataSet1.RaceResults
                                      Where (RR.RaceName = Race1 Or RR.RaceName = Race2)
                                      Order By RR.Velocity Descending
                                      ).Take(MaxPoints)

                End If

                ' League runs take only the results of the league chosen in SchemeComboBox.
                If LeagueRadioButton.Checked Then
                    ResultsRows = (From RR In DataSet1.RaceResults
                                      Where (RR.RaceName = Race1 Or RR.RaceName = Race2) And RR.League = SchemeComboBox.Text
                                      Order By RR.Velocity Descending
                                      ).Take(MaxPoints)

                End If


                'Put Members in Scheme Log
                DataSet1.GetSchemeLog.Clear()

                ' Starts empty for every race, so the first-bird and single-bird rules only look
                ' at repeats within the same race.
                Dim PlacedMembers As List(Of String) = New List(Of String)

                ' The fastest bird gets MaxPoints, and each later bird gets one point less.
                Dim Point As Integer = MaxPoints

                For Each Row In ResultsRows 'Get Sorted List by Speed
                    Dim iMemRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow

                    iMemRow.MemNo = Row.MemberNo
                    iMemRow.MemName = Row.LoftName

                    If Point < 0 Then
                        Point = 0
                    End If

                    iMemRow.Points = Point

                    ' Under the first-bird system a member's first bird keeps its place points and
                    ' every later bird of that member in the race earns 1. With MaxPoints 5 and
                    ' birds placed first and third, the member gets 5 + 1 = 6 instead of 5 + 3 =
                    ' 8.
                    If SchemeRows.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(Row.MemberNo) Then
                            iMemRow.Points = 1
                        End If
                        PlacedMembers.Add(Row.MemberNo)
                    End If

                    ' The single-bird system applies only when FirstBirdCounts is off; it gives
                    ' later birds of the same member 0, so that example scores 5. With neither
                    ' flag set, every bird keeps its place points.
                    If SchemeRows.First.SingleBird AndAlso Not SchemeRows.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(Row.MemberNo) Then
                            iMemRow.Points = 0
                        End If
                        PlacedMembers.Add(Row.MemberNo)
                    End If

                    DataSet1.GetSchemeLog.Rows.Add(iMemRow)
                    Point = Point - 1

                Next

                'Sort Total Points Here and Put in scheme Log

                Dim SortedTotal = From PL In DataSet1.GetSchemeLog
                       Group PL By PL.MemNo Into Sum(PL.Points)
                       Order By Sum Descending

                ' The grouped query above turns GetSchemeLog into one total per member for the
                ' current race only, because GetSchemeLog is cleared before every race.
                Dim MemNum As String = ""
                Dim CurrentTotal As Integer = 0



                Dim MemName As String = ""

                ' Each member's race total goes into SchemeLog; the descending order only affects
                ' the order rows are added in.
                For Each Row In SortedTotal 'Get Sorted List by Speed


                    MemNum = Row.MemNo

                    ' Every Members row with this member number is passed with the number to
                    ' LoftNameOf, whose result becomes the name stored in the log.
                    MemberRows = (From M In DataSet1.Members
                                         Where M.MemberNo = MemNum
                                         Select M
                                         )

                    Try

                        MemName = LoftNameOf(MemberRows, MemNum)
                        ' CurrentTotal is stored before the row is created so the Catch branch can
                        ' still write this member's total.
                        CurrentTotal = Row.Sum

                        Dim iSchemeLogRow As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        iSchemeLogRow.MemNo = MemNum
                        iSchemeLogRow.MemName = MemName


                        ' Races past the sixteenth match no case, so their totals are not stored
                        ' in any column.
                        Select Case Rc

                            Case Is = 1
                                iSchemeLogRow.R1 = Row.Sum
                            Case Is = 2
                                iSchemeLogRow.R2 = Row.Sum
                            Case Is = 3
                                iSchemeLogRow.R3 = Row.Sum
                            Case Is = 4
                                iSchemeLogRow.R4 = Row.Sum
                            Case Is = 5
                                iSchemeLogRow.R5 = Row.Sum
                            Case Is = 6
                                iSchemeLogRow.R6 = Row.Sum
                            Case Is = 7
                                iSchemeLogRow.R7 = Row.Sum
                            Case Is = 8
                                iSchemeLogRow.R8 = Row.Sum
                            Case Is = 9
                                iSchemeLogRow.R9 = Row.Sum
                            Case Is = 10
                                iSchemeLogRow.R10 = Row.Sum
                            Case Is = 11
                                iSchemeLogRow.R11 = Row.Sum
                            Case Is = 12
                                iSchemeLogRow.R12 = Row.Sum
                            Case Is = 13
                                iSchemeLogRow.R13 = Row.Sum
                            Case Is = 14
                                iSchemeLogRow.R14 = Row.Sum
                            Case Is = 15
                                iSchemeLogRow.R15 = Row.Sum
                            Case Is = 16
                                iSchemeLogRow.R16 = Row.Sum

                        End Select


                        DataSet1.SchemeLog.Rows.Add(iSchemeLogRow)
                        ' Commits any pending edit on the binding source bound to SchemeLog.
                        SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception

                        ' Any exception in the Try block lands here. The pending edit is dropped,
                        ' and the race total is written into the member's existing SchemeLog rows
                        ' instead of a new row.
                        SchemeLogBindingSource.CancelEdit()

                        ' If no SchemeLog row carries this member number, the loop does nothing
                        ' and this race's total for the member is not recorded.
                        For Each iRegRow In From REs In DataSet1.SchemeLog
                                         Where REs.MemNo = MemNum
                                         Select REs

                            Select Case Rc

                                Case Is = 1
                                    iRegRow.R1 = CurrentTotal
                                Case Is = 2
                                    iRegRow.R2 = CurrentTotal
                                Case Is = 3
                                    iRegRow.R3 = CurrentTotal
                                Case Is = 4
                                    iRegRow.R4 = CurrentTotal
                                Case Is = 5
                                    iRegRow.R5 = CurrentTotal
                                Case Is = 6
                                    iRegRow.R6 = CurrentTotal
                                Case Is = 7
                                    iRegRow.R7 = CurrentTotal
                                Case Is = 8
                                    iRegRow.R8 = CurrentTotal
                                Case Is = 9
                                    iRegRow.R9 = CurrentTotal
                                Case Is = 10
                                    iRegRow.R10 = CurrentTotal
                                Case Is = 11
                                    iRegRow.R11 = CurrentTotal
                                Case Is = 12
                                    iRegRow.R12 = CurrentTotal
                                Case Is = 13
                                    iRegRow.R13 = CurrentTotal
                                Case Is = 14
                                    iRegRow.R14 = CurrentTotal
                                Case Is = 15
                                    iRegRow.R15 = CurrentTotal
                                Case Is = 16
                                    iRegRow.R16 = CurrentTotal

                            End Select


                            SchemeLogBindingSource.EndEdit()

                        Next


                    End Try

                Next

            Next


        End If

        ' Uses the same filter as the scoring loop, so the Nth heading labels the same race whose
        ' totals went into column RN.
        Dim TRacePrograms = From TRR In DataSet1.TruckRaceProgram Where TRR.Category = "SHORT DISTANCE"
                     Select TRR

        Dim HeadingCount As Integer = 0

        ' More than 8 races needs the landscape sheet with 16 heading fields. The portrait sheet
        ' has only 8. The two conditions exclude each other, so HeadingCount starts at 0 in whichever
        ' branch runs.
        If TRacePrograms.Count > 8 Then 'Use Landscape Sheme Sheet

            ' HeadingCount counts races up to 16, and each heading feeds the matching Race formula
            ' field.
            For Each iRow In TRacePrograms


                ' Each heading uses the first six characters of the race name with single quotes
                ' doubled, wrapped in quotes as a Crystal string literal. A race named O'Brien Cup
                ' becomes O'Brie, then O''Brie, giving the formula text 'O''Brie'.
                Dim RaceName As String = Replace(Mid(iRow.RaceName, 1, 6), "'", "''")
                HeadingCount = HeadingCount + 1

                Select Case HeadingCount

                    Case Is = 1
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race1").Text() = "'" & RaceName & "'"
                    Case Is = 2
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race2").Text() = "'" & RaceName & "'"
                    Case Is = 3
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race3").Text() = "'" & RaceName & "'"
                    Case Is = 4
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race4").Text() = "'" & RaceName & "'"
                    Case Is = 5
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race5").Text() = "'" & RaceName & "'"
                    Case Is = 6
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race6").Text() = "'" & RaceName & "'"
                    Case Is = 7
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race7").Text() = "'" & RaceName & "'"
                    Case Is = 8
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race8").Text() = "'" & RaceName & "'"
                    Case Is = 9
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race9").Text() = "'" & RaceName & "'"
                    Case Is = 10
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race10").Text() = "'" & RaceName & "'"
                    Case Is = 11
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race11").Text() = "'" & RaceName & "'"
                    Case Is = 12
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race12").Text() = "'" & RaceName & "'"
                    Case Is = 13
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race13").Text() = "'" & RaceName & "'"
                    Case Is = 14
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race14").Text() = "'" & RaceName & "'"
                    Case Is = 15
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race15").Text() = "'" & RaceName & "'"
                    Case Is = 16
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race16").Text() = "'" & RaceName & "'"

                End Select

            Next

            ' The headings are set first, but nothing is shown when no member was logged. This
            ' also covers organisations whose races had no qualifying results.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Quotes in the organisation name are doubled so the value stays one valid string
            ' literal in the formula.
            SchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text() = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            ' The default title is used for organisation-wide runs; league runs replace it with
            ' the league name placed in front.
            SchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text() = "'TRUCK - SHORT DISTANCE LOG'"

            If LeagueRadioButton.Checked Then

                SchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text() = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - SHORT DISTANCE LOG'"

            End If

            Dim BasedOn As String = ""

            ' FirstBirdCounts takes precedence over SingleBird, matching the order the scoring
            ' loop applied them in, so the label describes the points actually awarded.
            If SchemeRows.First.FirstBirdCounts Then
                BasedOn = "FIRST BIRD SYSTEM"
            Else
                If SchemeRows.First.SingleBird Then
                    BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    BasedOn = "ALL BIRD SYSTEM"
                End If

            End If

            SchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text() = "'" & BasedOn & "'"

            ' The report receives the whole DataSet1, including the SchemeLog rows built above.
            SchemesRprt.SetDataSource(DataSet1)

            ' Reports is the form holding the viewer; the report is attached before the form is
            ' shown.
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt

            Reports.Show()

        End If


        ' Also covers zero races, where SchemeLog stays empty and the no-log message is shown.
        ' Only eight heading fields exist on this report.
        If TRacePrograms.Count <= 8 Then 'Use Portait Sheme Sheet

            For Each iRow In TRacePrograms

                ' Same six-character, quote-doubled heading text as the landscape branch.
                Dim RaceName As String = Replace(Mid(iRow.RaceName, 1, 6), "'", "''")
                HeadingCount = HeadingCount + 1

                Select Case HeadingCount

                    Case Is = 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race1").Text() = "'" & RaceName & "'"
                    Case Is = 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race2").Text() = "'" & RaceName & "'"
                    Case Is = 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race3").Text() = "'" & RaceName & "'"
                    Case Is = 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race4").Text() = "'" & RaceName & "'"
                    Case Is = 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race5").Text() = "'" & RaceName & "'"
                    Case Is = 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race6").Text() = "'" & RaceName & "'"
                    Case Is = 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race7").Text() = "'" & RaceName & "'"
                    Case Is = 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race8").Text() = "'" & RaceName & "'"

                End Select

            Next

            ' Same empty-log check as the landscape branch, made after the headings are set.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text() = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            Dim Scheme As String = ""
            ' Same default title and league override as the landscape report.
            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text() = "'TRUCK - SHORT DISTANCE LOG'"
            If LeagueRadioButton.Checked Then

                PortraitSchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text() = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - SHORT DISTANCE LOG'"

            End If

            Dim BasedOn As String = ""

            ' Same precedence as the landscape branch: first bird, then single bird, otherwise all
            ' birds.
            If SchemeRows.First.FirstBirdCounts Then
                BasedOn = "FIRST BIRD SYSTEM"
            Else
                If SchemeRows.First.SingleBird Then
                    BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    BasedOn = "ALL BIRD SYSTEM"
                End If

            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text() = "'" & BasedOn & "'"

            ' Binds the whole dataset and shows it through the same Reports viewer as the
            ' landscape branch.
            PortraitSchemesRprt.SetDataSource(DataSet1)

            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt

            Reports.Show()

        End If


    End Sub

End Class
