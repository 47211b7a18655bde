' Builds a short-distance points log for the selected organisation and shows it as a Crystal
' report. FedShortSchemes reads the first Schemes row for that organisation to get its points
' rules. It then walks each short-distance race of the chosen category, scores that race's fastest
' birds into the scratch table GetSchemeLog, and totals them per member into one column of
' SchemeLog, one column per race in program order. A second pass over the same race filter writes
' the column headings and titles into the report's formula fields. It uses the landscape report
' for more than eight races and the portrait one otherwise, then binds the report to DataSet1.
Imports AutoUpdaterDotNET
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing


Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    Sub FedShortSchemes()

        ' Stays empty if no category radio button is checked, and the race queries then match only
        ' RaceType = "".
        Dim RaceCategory As String = ""
        '----------------------------------------------------------------------
        If AllBirdsRadioButton.Checked = True Then
            ' The race filters below treat "E" as "any RaceType", so the all-birds choice takes
            ' every short-distance race.
            RaceCategory = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceCategory = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceCategory = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked Then
            RaceCategory = "TRAINING"
        End If
        '----------------------------------------------------------------------
        Me.DataSet1.GetSchemeLog.Clear()
        ' Both tables are emptied first. GetSchemeLog is a per-race scratch table, and SchemeLog
        ' collects member rows across all races, so rows from a previous run would mix into this
        ' report.
        Me.DataSet1.SchemeLog.Clear()
        '----------------------------------------------------------------------
        Dim SchemeRows = (From Schm In DataSet1.Schemes
                          Where Schm.Organisation = OrganisationComboBox.Text
                          Select Schm)

        ' Returning here leaves both log tables cleared and shows no report.
        If SchemeRows.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Return
        End If

        ' Only the first matching scheme row is used, here and below for FirstBirdCounts and
        ' SingleBird. MaxPoints does double duty: it caps how many birds score in each race and is
        ' the points given to the fastest bird.
        Dim PointsToCount = SchemeRows.First.MaxPoints

        '----------------------------CREATE RACE SELECTION TABLE-----------------
        If SchemeRows.Count > 0 Then

            ' The query is deferred, so Count and the For Each below each run it against
            ' RaceProgram. Its row order fixes which race goes into which log column.
            Dim Schemeprogram = (From Race In DataSet1.RaceProgram
                                 Where (Race.RaceType = RaceCategory Or RaceCategory = "E") And Race.Category = "SHORT DISTANCE"
                                 Select Race)

            ' The log has only columns R1 to R20 and the reports only headings Race1 to Race20, so
            ' a 21st race would have nowhere to go. The check stops before any race is scored.
            If Schemeprogram.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !")
                Return
            End If

            ' R is the 1-based position of the current race in Schemeprogram and picks the
            ' SchemeLog column, R1 to R20, that receives this race's totals.
            Dim R As Integer = 0

            For Each TheRace In Schemeprogram
                Dim RaceName As String = TheRace.RaceName
                '----------------------------ADD NEW ROW TO RACE
                R = R + 1

                ' Exactly one of the three queries below sets this, because the League and
                ' IncludeJuniors tests cover all four combinations.
                Dim RaceMemberResults As IEnumerable(Of VelriRel.DataSet1.RaceResultsRow) = Nothing

                ' Non-league results are the division's birds, matched to the race by RaceName.
                ' Juniors are left out unless IncludeJuniors is set.
                ' Highest Velocity comes first, and only the top MaxPoints birds are kept.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    RaceMemberResults = (From res In DataSet1.RaceResults
                                         Where res.Fed = OrganisationComboBox.Text And
                                          res.League <> "JUNIORS" And
                                          res.RaceName = RaceName
                                         Order By res.Velocity Descending).Take(PointsToCount)
                End If

                ' Same as above with juniors included. Take returns every bird when the race has
                ' fewer than PointsToCount results, and none when PointsToCount is zero.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    RaceMemberResults = (From res In DataSet1.RaceResults
                                         Where res.Fed = OrganisationComboBox.Text And
                                          res.RaceName = RaceName
                                         Order By res.Velocity Descending).Take(PointsToCount)
                End If

                ' League results are the division's birds of the scheme chosen in SchemeComboBox,
                ' juniors included.
                If LeagueRadioButton.Checked = True Then
                    ' SchemeComboBox's text is matched against each result's League value.
                    RaceMemberResults = (From res In DataSet1.RaceResults
                    Where res.Fed = OrganisationComboBox.Text And
                                             res.League = SchemeComboBox.Text And
                                             res.RaceName = RaceName
                                         Order By res.Velocity Descending).Take(PointsToCount)
                End If

                ' Clearing GetSchemeLog for every race means the grouping below sums only this
                ' race's points.
                DataSet1.GetSchemeLog.Clear()

                '----------Assign points--------------------
                Dim FirstBirdMemnos As List(Of String) = New List(Of String)()
                ' PlacePoints counts down from MaxPoints: with MaxPoints 5 the fastest bird gets
                ' 5, the next 4, down to 1 for the fifth. Take has already cut the list to
                ' MaxPoints birds.
                Dim PlacePoints = PointsToCount

                ' Results arrive fastest first, so FirstBirdMemnos holds the members whose faster
                ' bird has already been scored in this race.
                For Each G In RaceMemberResults
                    Dim Getrows = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    Getrows.MemNo = (G.MemberNo)
                    Getrows.MemName = (G.LoftName)

                    If PlacePoints < 0 Then PlacePoints = 0
                    Getrows.Points = PlacePoints

                    ' First-bird rule: a member's fastest bird keeps its place points and each
                    ' later bird of that member scores 1. Example with MaxPoints 5, member A
                    ' placing 1st and 3rd and member B 2nd: A gets 5 + 1 = 6 and B gets 4.
                    If SchemeRows.First.FirstBirdCounts Then
                        If FirstBirdMemnos.Contains(G.MemberNo) Then
                            Getrows.Points = 1
                        End If
                        FirstBirdMemnos.Add(G.MemberNo)
                    End If

                    ' The single-bird rule applies only when FirstBirdCounts is off: a member's
                    ' later birds score 0, so in the same example A gets 5 and B 4. With neither
                    ' flag set, every bird keeps its place points and A gets 5 + 3 = 8.
                    If SchemeRows.First.SingleBird AndAlso Not SchemeRows.First.FirstBirdCounts Then
                        If FirstBirdMemnos.Contains(G.MemberNo) Then
                            Getrows.Points = 0
                        End If
                        FirstBirdMemnos.Add(G.MemberNo)
                    End If

                    Me.DataSet1.GetSchemeLog.Rows.Add(Getrows)
                    ' PlacePoints drops after every bird, including a member's second one, so
                    ' points follow position rather than member. In the example B, in 2nd place,
                    ' gets 4 under every rule.
                    PlacePoints = PlacePoints - 1
                Next

                ' Gives one total per member for this race only, largest first. This order is the
                ' order in which new members' rows are added to SchemeLog.
                Dim GdResults = (From LogRow In DataSet1.GetSchemeLog
                        Group By MemNo = LogRow.MemNo Into Sum = Sum(LogRow.Points)
                        Order By Sum Descending)

                '-------------------------------------optimizing schemelog
                Dim CurrentMemNo As String = ""
                ' CurrentMemNo, Curname and CurPoints are declared outside the Try so the Catch
                ' block can read the member and total being processed.
                Dim Curname As String = ""
                Dim CurPoints As Integer = 0

                For Each G1 In GdResults
                    ' The match may be empty. LoftNameOf receives both these Members rows and the
                    ' MemNo.
                    Dim Member = (From mem In DataSet1.Members
                                  Where mem.MemberNo = G1.MemNo
                                  Select mem)

                    Try
                        CurrentMemNo = G1.MemNo
                        Curname = LoftNameOf(Member, G1.MemNo)
                        CurPoints = G1.Sum

                        ' The new row gets only this race's column. Columns for other races are
                        ' not set here.
                        Dim newrows = Me.DataSet1.SchemeLog.NewSchemeLogRow

                        newrows.MemNo = CurrentMemNo
                        newrows.MemName = Curname

                        ' R is at most 20 because of the earlier race limit, so every race lands
                        ' in one of these cases.
                        Select Case R
                            Case 1
                                newrows.R1 = G1.Sum
                            Case 2
                                newrows.R2 = G1.Sum
                            Case 3
                                newrows.R3 = G1.Sum
                            Case 4
                                newrows.R4 = G1.Sum
                            Case 5
                                newrows.R5 = G1.Sum
                            Case 6
                                newrows.R6 = G1.Sum
                            Case 7
                                newrows.R7 = G1.Sum
                            Case 8
                                newrows.R8 = G1.Sum
                            Case 9
                                newrows.R9 = G1.Sum
                            Case 10
                                newrows.R10 = G1.Sum
                            Case 11
                                newrows.R11 = G1.Sum
                            Case 12
                                newrows.R12 = G1.Sum
                            Case 13
                                newrows.R13 = G1.Sum
                            Case 14
                                newrows.R14 = G1.Sum
                            Case 15
                                newrows.R15 = G1.Sum
                            Case 16
                                newrows.R16 = G1.Sum
                            Case 17
                                newrows.R17 = G1.Sum
                            Case 18
                                newrows.R18 = G1.Sum
                            Case 19
                                newrows.R19 = G1.Sum
                            Case 20
                                newrows.R20 = G1.Sum
                        End Select

                        ' If this Add or anything above it in the Try throws, control goes to the
                        ' Catch, which writes the total into the member's existing SchemeLog rows
                        ' instead. Existing rows are updated only on that path.
                        Me.DataSet1.SchemeLog.Rows.Add(newrows)
                        SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' CancelEdit discards any pending edit on the binding source before rows
                        ' are changed directly.
                        SchemeLogBindingSource.CancelEdit()

                        ' Every SchemeLog row with this MemNo gets the current race's column set.
                        ' If none match, nothing is written for this member in this race.
                        Dim MemberRows = (From Log In DataSet1.SchemeLog
                                   Where Log.MemNo = CurrentMemNo
                                   Select Log)

                        For Each G2 In MemberRows
                            Select Case R
                                Case 1
                                    G2.R1 = CurPoints
                                Case 2
                                    G2.R2 = CurPoints
                                Case 3
                                    G2.R3 = CurPoints
                                Case 4
                                    G2.R4 = CurPoints
                                Case 5
                                    G2.R5 = CurPoints
                                Case 6
                                    G2.R6 = CurPoints
                                Case 7
                                    G2.R7 = CurPoints
                                Case 8
                                    G2.R8 = CurPoints
                                Case 9
                                    G2.R9 = CurPoints
                                Case 10
                                    G2.R10 = CurPoints
                                Case 11
                                    G2.R11 = CurPoints
                                Case 12
                                    G2.R12 = CurPoints
                                Case 13
                                    G2.R13 = CurPoints
                                Case 14
                                    G2.R14 = CurPoints
                                Case 15
                                    G2.R15 = CurPoints
                                Case 16
                                    G2.R16 = CurPoints
                                Case 17
                                    G2.R17 = CurPoints
                                Case 18
                                    G2.R18 = CurPoints
                                Case 19
                                    G2.R19 = CurPoints
                                Case 20
                                    G2.R20 = CurPoints
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            Next
        End If

        ' Headings come from this query, which has the same filter as Schemeprogram, so heading N
        ' matches column RN.
        Dim Schemeraces = (From Race In DataSet1.RaceProgram
                                 Where (Race.RaceType = RaceCategory Or RaceCategory = "E") And Race.Category = "SHORT DISTANCE"
                                 Select Race)

        '----------Populate layout-------------------------------------------------
        Dim R1 As Integer = 0

        ' More than eight races use SchemesRprt, which is given up to twenty heading fields. Eight
        ' or fewer use PortraitSchemesRprt, which is only given Race1 to Race8.
        If Schemeraces.Count > 8 Then

            For Each T In Schemeraces
                ' Each heading is a Crystal formula: the race name's first six characters, or all
                ' of it if shorter, then a Chr(13) line break, then the race type. Single quotes
                ' are doubled so the name stays inside the quoted literal. Example: a YEARLINGS
                ' race named Brookside gives 'Brooks' & Chr(13) & 'YO'.
                Dim TN As String = Replace(Mid(T.RaceName, 1, 6), "'", "''")
                Dim Td As String = T.RaceType
                ' YEARLINGS is shown as YO; every other RaceType is shown unchanged.
                If Td = "YEARLINGS" Then
                    Td = "YO"
                End If

                ' R1 counts races in the same order R did, so heading RaceN belongs to the race
                ' whose totals went into column RN.
                R1 = R1 + 1
                Select Case R1
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                End Select
            Next

            '--------------------------------------------------------------------------
            If Me.DataSet1.SchemeLog.Count = 0 Then
                ' An empty log, for example when no race had any results, stops here without
                ' showing the report, though the headings have already been set.
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Return
            End If

            ' The organisation name is set first and is replaced by "organisation - ComboBox1
            ' text" when ComboBox1 has text. Quotes are doubled as in the headings.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            If ComboBox1.Text <> "" Then
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            ' RCat names the race category in the title. If no category radio button is checked it
            ' stays empty and the title ends with "SHORT DISTANCE LOG - ".
            Dim RCat As String = ""

            If AllBirdsRadioButton.Checked = True Then
                RCat = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RCat = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RCat = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                RCat = "TRAINING RACES"
            End If

            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "SHORT DISTANCE LOG - " & RCat & "'"

            ' For league logs, the chosen scheme name is put in front of the title.
            If LeagueRadioButton.Checked = True Then
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - " & "SHORT DISTANCE LOG - " & RCat & "'"
            End If

            Dim Based As String = ""

            ' FirstBirdCounts is tested before SingleBird, matching the scoring above, where
            ' SingleBird takes effect only when FirstBirdCounts is off.
            If SchemeRows.First.FirstBirdCounts = True Then
                Based = "FIRST BIRD SYSTEM"
            ElseIf SchemeRows.First.SingleBird = True Then
                Based = "SINGLE BIRD SYSTEM"
            Else
                Based = "ALL BIRD SYSTEM"
            End If

            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Based & "'"
            '--------------------------------------------------------------------------
            SchemesRprt.SetDataSource(Me.DataSet1)
            ' The report is bound to the whole DataSet1 only after all formula fields are set,
            ' then shown in the Reports form's viewer.
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()
        End If

        ' This branch repeats the steps above for PortraitSchemesRprt. R1 is still 0 here, because
        ' the first branch runs only for more than eight races.
        If Schemeraces.Count <= 8 Then

            For Each T1 In Schemeraces
                Dim TN As String = Replace(Mid(T1.RaceName, 1, 6), "'", "''")
                Dim Td As String = T1.RaceType
                If Td = "YEARLINGS" Then
                    Td = "YO"
                End If

                R1 = R1 + 1
                Select Case R1
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & TN & "' & Chr(13) & '" & Td & "'"
                End Select

            Next
            '--------------------------------------------------------------------------
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Return
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            If ComboBox1.Text <> "" Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
            End If

            Dim RCat As String = ""

            If AllBirdsRadioButton.Checked = True Then
                RCat = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RCat = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RCat = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                RCat = "TRAINING RACES"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "SHORT DISTANCE LOG - " & RCat & "'"

            If LeagueRadioButton.Checked = True Then
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - " & "SHORT DISTANCE LOG - " & RCat & "'"
            End If

            Dim Based As String = ""

            If SchemeRows.First.FirstBirdCounts = True Then
                Based = "FIRST BIRD SYSTEM"
            ElseIf SchemeRows.First.SingleBird = True Then
                Based = "SINGLE BIRD SYSTEM"
            Else
                Based = "ALL BIRD SYSTEM"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & Based & "'"
            '--------------------------------------------------------------------------
            PortraitSchemesRprt.SetDataSource(Me.DataSet1)
            ' As in the landscape branch, the portrait report is shown only after its formula
            ' fields and data source are set.
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()
            End If


    End Sub

End Class
