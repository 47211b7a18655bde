' Computes a middle-distance points log for one organisation and shows it as a Crystal report.
' ClubMidSchemes reads the form's radio buttons and combo boxes and takes its scoring settings
' from the first matching Schemes row. It uses GetSchemeLog as a scratch table for one race at a
' time: the race's top birds get descending points there, and each member's total is then copied
' into that member's SchemeLog row under the race's column. Once SchemeLog holds every race, it is
' bound, with header formulas, to one of two report objects chosen by the number of races.
Imports System.Data.SqlServerCe

Imports System.Management
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the middle-distance log for the selected organisation's scheme and category. It scores
    ''' each middle-distance race of the category, writes each member's points into R1 to R20, then
    ''' fills and shows the landscape or portrait report.
    ''' </summary>
    Sub ClubMidSchemes()

        ' Stays empty if no category button is checked, and then only races whose RaceType is
        ' empty match.
        Dim RaceType As String = ""
        ' The chosen category filters the races by RaceType; "E" (All Races) takes every
        ' type.
        If AllBirdsRadioButton.Checked Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked Then
            RaceType = "TRAINING"
        End If

        ' Both tables are emptied first so no rows from an earlier run reach this log.
        ' GetSchemeLog is emptied again for each race below.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        ' Only the first matching scheme supplies points and the scoring rule.
        Dim SchemesQuery = From mSchemes In DataSet1.Schemes Where mSchemes.Organisation = OrganisationComboBox.Text Select mSchemes
        ' SchemesQuery is a deferred LINQ query, so each Count and First below runs it again over
        ' the Schemes table.
        If SchemesQuery.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' MaxPoints is both the number of birds scored in each race and the points given to the
        ' fastest one.
        Dim TopPoints As Integer = SchemesQuery.First.MaxPoints

        If SchemesQuery.Count > 0 Then

            ' Only the middle-distance races of the category are scored.
            Dim RaceQuery = From mRace In DataSet1.RaceProgram Where (mRace.RaceType = RaceType Or RaceType = "E") And mRace.Category = "MIDDLE DISTANCE" Select mRace

            ' The twenty columns R1 to R20 and headers Race1 to Race20 cap the log at twenty
            ' races. Past that the method stops, leaving SchemeLog already empty.
            If RaceQuery.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !")
                Exit Sub
            End If
            ' RaceNo numbers the races from 1 in table order and picks the R column. It also rises
            ' for a race with no results, so the columns stay in step with the headers built later
            ' from the same filter.
            Dim RaceNo As Integer = 0
            For Each x In RaceQuery
                Dim RaceName As String = x.RaceName
                RaceNo = RaceNo + 1
                ' Exactly one of the three branches below assigns this, since they cover each
                ' combination of the league button and IncludeJuniors.
                Dim ResultsQuery As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' Outside league mode the top MaxPoints birds by Velocity score. Without IncludeJuniors
                ' the JUNIORS league is left out.
                If Not LeagueRadioButton.Checked And Not Settings1.Default.IncludeJuniors Then
                    ResultsQuery = (From mResults In DataSet1.RaceResults Where mResults.Club = OrganisationComboBox.Text And mResults.RaceName = RaceName And mResults.League <> "JUNIORS" Select mResults Order By mResults.Velocity Descending).Take(TopPoints)
                End If
                If Not LeagueRadioButton.Checked And Settings1.Default.IncludeJuniors Then
                    ' Filter and ordering match the league query below; only the condition that
                    ' selects the branch differs.
                    ResultsQuery = (From mResults In DataSet1.RaceResults Where mResults.Club = OrganisationComboBox.Text And mResults.RaceName = RaceName Select mResults Order By mResults.Velocity Descending).Take(TopPoints)
                End If
                ' League mode counts the juniors too. Order By is
                ' stable, so tied birds keep their table order.
                If LeagueRadioButton.Checked Then
                    ResultsQuery = (From mResults In DataSet1.RaceResults Where mResults.Club = OrganisationComboBox.Text And mResults.RaceName = RaceName Select mResults Order By mResults.Velocity Descending).Take(TopPoints)
                End If

                ' GetSchemeLog holds only the current race's scored birds, so it is emptied before
                ' each race's rows are added.
                DataSet1.GetSchemeLog.Clear()

                ' LstMem records the members already seen in this race, in speed order, so that
                ' their later birds can be marked down.
                Dim LstMem As New List(Of String)

                ' Points fall by one per bird in speed order: with MaxPoints 5 the birds get 5, 4,
                ' 3, 2 and 1.
                Dim WinPoints As Integer = TopPoints


                For Each y In ResultsQuery

                    Dim LogRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow

                    LogRow.MemNo = y.MemberNo
                    LogRow.MemName = y.LoftName
                    If WinPoints < 0 Then WinPoints = 0
                    LogRow.Points = WinPoints
                    ' With FirstBirdCounts a member's fastest bird keeps its ladder points and
                    ' each later bird gets 1. With MaxPoints 5 and birds A, A, B in speed order, A
                    ' scores 5 + 1 = 6 and B scores 3.
                    If SchemesQuery.First.FirstBirdCounts Then
                        If LstMem.Contains(y.MemberNo) Then
                            LogRow.Points = 1
                        End If
                        LstMem.Add(y.MemberNo)
                    End If
                    ' SingleBird applies only when FirstBirdCounts is off, and then a member's
                    ' later birds score 0, so A, A, B gives A 5 and B 3. With neither flag every
                    ' bird keeps its ladder points, giving A 9 and B 3.
                    If SchemesQuery.First.SingleBird AndAlso Not SchemesQuery.First.FirstBirdCounts Then
                        If LstMem.Contains(y.MemberNo) Then
                            LogRow.Points = 0
                        End If
                        LstMem.Add(y.MemberNo)
                    End If
                    DataSet1.GetSchemeLog.Rows.Add(LogRow)

                    ' The ladder drops even for a marked-down bird, so points follow each bird's
                    ' place in the race, not its member's rank.
                    WinPoints = WinPoints - 1

                Next


                ' Sums this race's points per member. Each group gives one value for that member's
                ' column R{RaceNo}, highest total first.
                Dim GroupMembers = From mbr In DataSet1.GetSchemeLog Group By GrpMemNo = mbr.MemNo Into Sum = Sum(mbr.Points) Order By Sum Descending

                ' Declared outside the Try so the Catch can still use the current member's number
                ' and total.
                Dim MemNo As String = ""
                Dim MemName As String = ""
                Dim PointsSum As Integer = 0
                For Each z In GroupMembers

                    Dim SelQuery = From mMem In DataSet1.Members Where mMem.MemberNo = z.GrpMemNo Select mMem

                    Try
                        MemNo = z.GrpMemNo
                        ' The name comes from LoftNameOf, given the matching Members rows and the
                        ' member number.
                        MemName = LoftNameOf(SelQuery, z.GrpMemNo)
                        PointsSum = z.Sum

                        ' The new row carries only this race's column. If anything in the Try
                        ' throws, the Catch writes the total into the member's existing SchemeLog
                        ' rows instead. That Catch is the only place where a later race's total is
                        ' added to a row that already exists.
                        Dim LogRow As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        LogRow.MemNo = MemNo
                        LogRow.MemName = MemName
                        Select Case RaceNo
                            Case 1
                                LogRow.R1 = z.Sum
                            Case 2
                                LogRow.R2 = z.Sum
                            Case 3
                                LogRow.R3 = z.Sum
                            Case 4
                                LogRow.R4 = z.Sum
                            Case 5
                                LogRow.R5 = z.Sum
                            Case 6
                                LogRow.R6 = z.Sum
                            Case 7
                                LogRow.R7 = z.Sum
                            Case 8
                                LogRow.R8 = z.Sum
                            Case 9
                                LogRow.R9 = z.Sum
                            Case 10
                                LogRow.R10 = z.Sum
                            Case 11
                                LogRow.R11 = z.Sum
                            Case 12
                                LogRow.R12 = z.Sum
                            Case 13
                                LogRow.R13 = z.Sum
                            Case 14
                                LogRow.R14 = z.Sum
                            Case 15
                                LogRow.R15 = z.Sum
                            Case 16
                                LogRow.R16 = z.Sum
                            Case 17
                                LogRow.R17 = z.Sum
                            Case 18
                                LogRow.R18 = z.Sum
                            Case 19
                                LogRow.R19 = z.Sum
                            Case 20
                                LogRow.R20 = z.Sum
                        End Select
                        DataSet1.SchemeLog.Rows.Add(LogRow)
                        SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' If no SchemeLog row exists for MemNo, this query finds nothing and the
                        ' member's total for this race is not recorded.
                        SchemeLogBindingSource.CancelEdit()
                        Dim SchemMemQuery = From mSchMem In DataSet1.SchemeLog Where mSchMem.MemNo = MemNo Select mSchMem
                        For Each j In SchemMemQuery
                            Select Case RaceNo
                                Case 1
                                    j.R1 = PointsSum
                                Case 2
                                    j.R2 = PointsSum
                                Case 3
                                    j.R3 = PointsSum
                                Case 4
                                    j.R4 = PointsSum
                                Case 5
                                    j.R5 = PointsSum
                                Case 6
                                    j.R6 = PointsSum
                                Case 7
                                    j.R7 = PointsSum
                                Case 8
                                    j.R8 = PointsSum
                                Case 9
                                    j.R9 = PointsSum
                                Case 10
                                    j.R10 = PointsSum
                                Case 11
                                    j.R11 = PointsSum
                                Case 12
                                    j.R12 = PointsSum
                                Case 13
                                    j.R13 = PointsSum
                                Case 14
                                    j.R14 = PointsSum
                                Case 15
                                    j.R15 = PointsSum
                                Case 16
                                    j.R16 = PointsSum
                                Case 17
                                    j.R17 = PointsSum
                                Case 18
                                    j.R18 = PointsSum
                                Case 19
                                    j.R19 = PointsSum
                                Case 20
                                    j.R20 = PointsSum
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next

            Next

        End If

        ' Print Logsheet
        Dim RaceProgQuery = From mProg In DataSet1.RaceProgram Where (mProg.RaceType = RaceType Or RaceType = "E") And mProg.Category = "MIDDLE DISTANCE" Select mProg
        ' RaceProgQuery uses the same filter and table order as RaceQuery, so header RaceN sits
        ' above column RN. RaceCount is shared by both report branches, but the two Count tests
        ' split on 8, so only one branch runs and its count starts from 1.
        Dim RaceCount As Integer = 0


        ' More than eight races uses the landscape report, with up to twenty race headers; eight
        ' or fewer use the portrait one.
        If RaceProgQuery.Count > 8 Then

            For Each n In RaceProgQuery
                ' Header formulas are Crystal string literals in single quotes, so quotes in the
                ' first six characters of the name are doubled, and Chr(13) puts the type on a
                ' second line. A race named Northfield of type YEARLINGS gives 'Northf' & Chr(13)
                ' & 'YO'.
                Dim RNam As String = Replace(Mid(n.RaceName, 1, 6), "'", "''")
                Dim RType As String = n.RaceType
                If RType = "YEARLINGS" Then RType = "YO"
                RaceCount = RaceCount + 1
                Select Case RaceCount
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                End Select

            Next

            ' This check comes after the headers are set, so an empty log still changes the header
            ' formulas but shows no report.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' First throws if no Clubs row has a ClubName equal to the selected organisation, so
            ' such a row must exist before a report can be built.
            Dim OrgQuery = From mOrg In DataSet1.Clubs Where mOrg.ClubName = OrganisationComboBox.Text Select mOrg

            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrgQuery.First.ClubFullName, "'", "''") & "'"

            ' A non-empty ComboBox1 adds its text after " - ", with quotes doubled as in the race
            ' names.
            If ComboBox1.Text <> "" Then SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrgQuery.First.ClubFullName, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"

            Dim RTyp As String = ""
            If AllBirdsRadioButton.Checked Then
                RTyp = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                RTyp = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                RTyp = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked Then
                RTyp = "TRAINING RACES"
            End If
            ' The title names the category. In league mode it is rewritten with the selected
            ' scheme name in front.
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & RTyp & "'"
            If LeagueRadioButton.Checked Then SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & RTyp & "'"

            Dim BasedOn As String = ""
            ' The label follows the same precedence as the scoring: FirstBirdCounts wins over
            ' SingleBird.
            If SchemesQuery.First.FirstBirdCounts Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf SchemesQuery.First.SingleBird Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If
            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"
            ' SetDataSource gives the report the whole DataSet1, including the SchemeLog rows
            ' built above, before the Reports viewer shows it.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()

        End If

        ' Portrait
        If RaceProgQuery.Count <= 8 Then

            ' Builds the headers the same way as the landscape branch, but only Race1 to Race8
            ' exist here because this branch has at most eight races.
            For Each n In RaceProgQuery
                Dim RNam As String = Replace(Mid(n.RaceName, 1, 6), "'", "''")
                Dim RType As String = n.RaceType
                If RType = "YEARLINGS" Then RType = "YO"
                RaceCount = RaceCount + 1
                Select Case RaceCount
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RNam & "' & Chr(13) & '" & RType & "'"
                End Select

            Next

            ' As in the landscape branch, an empty log stops here after the headers are already
            ' set.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim OrgQuery = From mOrg In DataSet1.Clubs Where mOrg.ClubName = OrganisationComboBox.Text Select mOrg

            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrgQuery.First.ClubFullName, "'", "''") & "'"

            ' In this report ComboBox1's text is joined to the club name with " = ".
            If ComboBox1.Text <> "" Then PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrgQuery.First.ClubFullName, "'", "''") & " = " & Replace(ComboBox1.Text, "'", "''") & "'"


            Dim RTyp As String = ""
            If AllBirdsRadioButton.Checked Then
                RTyp = "ALL RACES"
            ElseIf YearlingRadioButton.Checked Then
                RTyp = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked Then
                RTyp = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked Then
                RTyp = "TRAINING RACES"
            End If
            ' The title is built as in the landscape report, with the scheme name put in front in
            ' league mode.
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & RTyp & "'"
            If LeagueRadioButton.Checked Then PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & RTyp & "'"


            Dim BasedOn As String = ""
            If SchemesQuery.First.FirstBirdCounts Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf SchemesQuery.First.SingleBird Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"

            ' The portrait report is bound and shown in the same way as the landscape one.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If

    End Sub

End Class
