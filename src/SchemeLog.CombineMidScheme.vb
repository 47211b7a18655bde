' Scores the middle-distance races of the chosen race type into a points log per member and hands
' it to a Crystal report. The one method reads the scoring rules of the first scheme for the
' organisation in OrganisationComboBox. For each race it ranks the results by velocity and gives
' the top MaxPoints birds falling place points. It then uses the scratch table GetSchemeLog to
' total those points per member. Each race's totals go into column Rn of SchemeLog, where n is the
' race's position in the race query, so a member's races can share one row. Finally the race
' names, organisation, race type and scoring system are written into the report's formula fields
' and the report is shown in the Reports viewer.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Math


Imports System.Data
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

#Region "LOCAL VARIABLES"


#End Region


#Region "CREATE PROGRAMME SCHEMES"
    ''' <summary>
    ''' Builds the middle-distance points log for the selected organisation. It scores each race in
    ''' qry, writes each member's race totals into SchemeLog, then shows a
    ''' landscape or portrait report.
    ''' </summary>
    Public Sub CombineMidScheme()
        ' RType must match RaceProgram.RaceType unless it is "E" (All Races). With no button
        ' checked it stays empty, and only races with an empty type match.
        Dim RType As String = ""
        ' Each later radio test overrides an earlier one, so if several buttons were checked the
        ' last match in this order wins.
        If AllBirdsRadioButton.Checked = True Then RType = "E"
        If OtherBirdsRadioButton.Checked = True Then RType = "OPEN"
        If YearlingRadioButton.Checked = True Then RType = "YEARLINGS"
        If TrainingRadioButton.Checked = True Then RType = "TRAINING"
        ' Both tables are emptied first so rows from an earlier run of the log never mix with this
        ' one; GetSchemeLog is emptied again for each race below.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()
        ' Only the first matching scheme is used, and its MaxPoints, FirstBirdCounts and
        ' SingleBird decide scoring for every race. The query is deferred, so each
        ' SchemeQuery.First below reads the Schemes table again.
        Dim SchemeQuery = From SchQry In DataSet1.Schemes _
         Where SchQry.Organisation = OrganisationComboBox.Text _
         Select SchQry
        If SchemeQuery.Count = 0 Then MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information) : Exit Sub
        ' MaxPoints is both the number of birds scored per race and the points for first place;
        ' for example, MaxPoints 10 takes the ten fastest birds and gives them 10 down to 1.
        Dim Maxbirds = SchemeQuery.First.MaxPoints


        If SchemeQuery.Count > 0 Then
            'Create the Logs


            Dim qry = From MidSchedule In DataSet1.RaceProgram
                                       Where MidSchedule.Category.Contains("MIDDLE DISTANCE") _
                                       And (MidSchedule.RaceType = RType Or RType = "E") _
                                       Select MidSchedule
            ' RCount is the position of the current race in qry, counted from 1, and picks which R
            ' column receives that race's totals.
            Dim RCount As Int32 = 0
            ' More than 20 races stops before any scoring, since SchemeLog only has R1 to R20 and
            ' the report only has Race1 to Race20 fields.
            If qry.Count > 20 Then MsgBox("There are to many Races in this category for this request !", MsgBoxStyle.OkOnly) : Exit Sub
            For Each ch As DataSet1.RaceProgramRow In qry
                RCount += 1
                'First Get the Race Results
                Dim qryResults As IEnumerable(Of DataSet1.RaceResultsRow)
                qryResults = Nothing
                ' Outside league mode, a result counts when either Combine1 or Combine2 names the
                ' organisation. With IncludeJuniors off, member numbers starting with UNC or GTA
                ' are dropped before the Take, so the next fastest birds fill their places.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    qryResults = (From RResults In DataSet1.RaceResults
                    Where (RResults.Combine1 = OrganisationComboBox.Text Or RResults.Combine2 = OrganisationComboBox.Text) _
                    And RResults.RaceName = ch.RaceName _
                    And RResults.MemberNo.StartsWith("UNC") = False _
                    And RResults.MemberNo.StartsWith("GTA") = False _
                    Select RResults Order By RResults.Velocity Descending).Take(Maxbirds)
                ElseIf LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    ' With IncludeJuniors on, every member number is kept; results with equal
                    ' Velocity keep their RaceResults table order because the LINQ ordering is
                    ' stable.
                    qryResults = (From RResults In DataSet1.RaceResults
                  Where (RResults.Combine1 = OrganisationComboBox.Text Or RResults.Combine2 = OrganisationComboBox.Text) _
                  And RResults.RaceName = ch.RaceName _
                  Select RResults Order By RResults.Velocity Descending).Take(Maxbirds)
                End If
                ' A league log scores the results of the scheme chosen in SchemeComboBox rather
                ' than those of the selected organisation.
                If LeagueRadioButton.Checked = True Then
                    ' This assignment replaces any query built above and ignores both the
                    ' organisation filter and the IncludeJuniors setting.
                    qryResults = (From RResults In DataSet1.RaceResults
                  Where RResults.League = SchemeComboBox.Text _
                  And RResults.RaceName = ch.RaceName _
                  Select RResults Order By RResults.Velocity Descending).Take(Maxbirds)
                End If


                'Get results and Create a Transaction for members scores
                DataSet1.GetSchemeLog.Clear()
                ' PlacedMembers is new for each race and GetSchemeLog was just emptied, so the
                ' first bird and single bird rules and the totals below apply to this race only.
                Dim PlacedMembers As New List(Of String)
                ' The fastest bird gets Maxbirds points and each following row gets one less;
                ' since Take limits the rows to Maxbirds, the last scored bird gets 1.
                Dim Points As Int32 = Maxbirds
                For Each rROw As DataSet1.RaceResultsRow In qryResults
                    Dim RLogRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    'Check if the Member Number Is included multitple times for one bird
                    RLogRow.MemNo = rROw.MemberNo
                    'Insert to Logrow
                    RLogRow.MemName = rROw.LoftName
                    ' Keeps the stored points at zero or more.
                    If Points < 0 Then Points = 0
                    RLogRow.Points = Points
                    'Check if This is first Bird System Then If member is already logged then set Points =1
                    If SchemeQuery.First.FirstBirdCounts = True AndAlso SchemeQuery.First.SingleBird = False Then
                        ' First bird system: a member's second and later birds in this race score
                        ' 1 each instead of their place value. For example, with MaxPoints 5 and
                        ' member A 1st and 2nd, A scores 5 + 1 = 6 and a 3rd-placed member B
                        ' scores 3. When SingleBird is also set this block is skipped.
                        If PlacedMembers.Contains(rROw.MemberNo) Then RLogRow.Points = 1
                        'Add the MemberNo to the Member List
                        PlacedMembers.Add(rROw.MemberNo)
                    End If

                    'Check if This is Single Bird System Then If member is already logged then the points Do not count
                    If SchemeQuery.First.SingleBird = True Then
                        ' Single bird system: only a member's fastest bird scores, and any later
                        ' bird is logged with 0 so it still appears in the grouping below.
                        If PlacedMembers.Contains(rROw.MemberNo) Then RLogRow.Points = 0
                        'Add the MemberNo to the Member List
                        PlacedMembers.Add(rROw.MemberNo)
                    End If
                    ' Each scored bird becomes one GetSchemeLog row, so a member can have several
                    ' rows per race until they are summed.
                    DataSet1.GetSchemeLog.Rows.Add(RLogRow)
                    ' Points drop on every row, even one scored 1 or 0 above, so later birds keep
                    ' their place value. For example, with MaxPoints 5 under the single bird
                    ' system, if member A is 1st and 2nd and member B is 3rd, A scores 5 + 0 and B
                    ' scores 3.
                    Points -= 1
                Next

                'Group the Outcome //Get the Sum of Club Points
                Dim SumSchedule =
                                   From SLog In DataSet1.GetSchemeLog
                                   Group By SLog.MemNo Into Group
                                   Select MemNo, Sum = Group.Sum(Function(p) p.Points)
                                   Order By Sum Descending
                'Insert into GetScheme Datatable
                Dim MemberNo As String = ""
                Dim LoftName As String = ""
                Dim SumValue As Int32 = 0
                ' SumSchedule gives one entry per member with the sum of their bird points for
                ' this race, highest first; the single bird example above yields A 5 and B 3.
                For Each Sumch In SumSchedule
                    ' SumMbr holds the Members rows with this number and is passed, with the
                    ' number, to LoftNameOf to get the name stored in the log.
                    Dim SumMbr = From MembersQuery In DataSet1.Members Where MembersQuery.MemberNo = Sumch.MemNo Select MembersQuery
                    ' The Try covers building and adding a new SchemeLog row; if any step throws,
                    ' the Catch writes this race's total into the rows already in SchemeLog for
                    ' the member instead.
                    Try

                        ' MemberNo is set first, so the Catch always has the member number to
                        ' look up.
                        MemberNo = Sumch.MemNo
                        LoftName = LoftNameOf(SumMbr, Sumch.MemNo)
                        SumValue = Sumch.Sum
                        'Get the Scores for the Member Numbers
                        Dim F As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        F.MemNo = MemberNo
                        F.MemName = LoftName
                        ' Only the column for the current race is set; the other R columns stay as
                        ' the new row has them.
                        Select Case RCount
                            Case 1 : F.R1 = Sumch.Sum
                            Case 2 : F.R2 = Sumch.Sum
                            Case 3 : F.R3 = Sumch.Sum
                            Case 4 : F.R4 = Sumch.Sum
                            Case 5 : F.R5 = Sumch.Sum
                            Case 6 : F.R6 = Sumch.Sum
                            Case 7 : F.R7 = Sumch.Sum
                            Case 8 : F.R8 = Sumch.Sum
                            Case 9 : F.R9 = Sumch.Sum
                            Case 10 : F.R10 = Sumch.Sum
                            Case 11 : F.R11 = Sumch.Sum
                            Case 12 : F.R12 = Sumch.Sum
                            Case 13 : F.R13 = Sumch.Sum
                            Case 14 : F.R14 = Sumch.Sum
                            Case 15 : F.R15 = Sumch.Sum
                            Case 16 : F.R16 = Sumch.Sum
                            Case 17 : F.R17 = Sumch.Sum
                            Case 18 : F.R18 = Sumch.Sum
                            Case 19 : F.R19 = Sumch.Sum
                            Case 20 : F.R20 = Sumch.Sum
                        End Select
                        ' After this Add, a later failing Add for the same member finds this row
                        ' in the Catch and sets only its own R column, so that member's R1, R2 and
                        ' so on sit in one row.
                        DataSet1.SchemeLog.Rows.Add(F)
                        SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' CancelEdit discards any pending edit on SchemeLogBindingSource before
                        ' the existing rows are changed.
                        SchemeLogBindingSource.CancelEdit()
                        ' If no SchemeLog row has this member number, the loop does nothing and
                        ' the member's total for this race is not recorded.
                        Dim SCheck = From SRow In DataSet1.SchemeLog Where SRow.MemNo = MemberNo Select SRow
                        For Each SRow In SCheck
                            ' Only the current race's column is overwritten, so totals written for
                            ' earlier races in the same row are kept.
                            Select Case RCount
                                Case 1 : SRow.R1 = SumValue
                                Case 2 : SRow.R2 = SumValue
                                Case 3 : SRow.R3 = SumValue
                                Case 4 : SRow.R4 = SumValue
                                Case 5 : SRow.R5 = SumValue
                                Case 6 : SRow.R6 = SumValue
                                Case 7 : SRow.R7 = SumValue
                                Case 8 : SRow.R8 = SumValue
                                Case 9 : SRow.R9 = SumValue
                                Case 10 : SRow.R10 = SumValue
                                Case 11 : SRow.R11 = SumValue
                                Case 12 : SRow.R12 = SumValue
                                Case 13 : SRow.R13 = SumValue
                                Case 14 : SRow.R14 = SumValue
                                Case 15 : SRow.R15 = SumValue
                                Case 16 : SRow.R16 = SumValue
                                Case 17 : SRow.R17 = SumValue
                                Case 18 : SRow.R18 = SumValue
                                Case 19 : SRow.R19 = SumValue
                                Case 20 : SRow.R20 = SumValue
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            Next

            'Next Print the Report
            Dim Check = From ch In DataSet1.RaceProgram
                                        Where ch.Category = "MIDDLE DISTANCE" _
                                        And (ch.RaceType = RType Or RType = "E") _
                                        Select ch
            ' CCount numbers the races of Check in table order, and the Nth one labels the RaceN
            ' formula field.
            Dim CCount As Int32 = 0
            Dim RName As String
            ' More than 8 races use SchemesRprt with up to 20 race fields, while 8 or fewer use
            ' PortraitSchemesRprt, which gets only Race1 to Race8. Exactly one of the two blocks
            ' runs; for example, 9 races pick SchemesRprt.
            If Check.Count > 8 Then

                For Each CheckQuery As DataSet1.RaceProgramRow In Check
                    ' Headings use the first six characters of the race name, with each single
                    ' quote doubled so it stays inside the single-quoted report string; a race
                    ' named O'Neil Cup becomes O''Neil.
                    RName = Replace(Mid(CheckQuery.RaceName, 1, 6), "'", "''")
                    Dim RType1 As String = CheckQuery.RaceType
                    ' YEARLINGS is shortened to YO in the heading, and other types print as
                    ' stored.
                    If RType1 = "YEARLINGS" Then RType1 = "YO"
                    CCount += 1
                    Select Case CCount
                        ' Each formula is a report string expression that joins the name and type
                        ' with Chr(13), so the heading shows them on two lines, as in 'O''Neil' &
                        ' Chr(13) & 'YO'.
                        Case 1 : SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 2 : SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 3 : SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 4 : SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 5 : SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 6 : SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 7 : SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 8 : SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 9 : SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 10 : SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 11 : SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 12 : SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 13 : SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 14 : SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 15 : SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 16 : SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 17 : SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 18 : SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 19 : SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 20 : SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                    End Select
                Next

                ' This check comes after the headings are set, and with no SchemeLog rows the
                ' report is not shown.
                If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
                ' The organisation name is quoted the same way as race names; when ComboBox1 has
                ' text it is appended after a dash, giving A - B.
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

                If ComboBox1.Text <> "" Then SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                Dim RType2 As String = ""
                ' RType2 is the printed form of the race type; with none of these buttons checked
                ' it stays empty and the title ends with a dash.
                If AllBirdsRadioButton.Checked = True Then RType2 = "ALL RACES"
                If YearlingRadioButton.Checked = True Then RType2 = "YEARLING RACES"
                If OtherBirdsRadioButton.Checked = True Then RType2 = "OPEN RACES"
                If TrainingRadioButton.Checked = True Then RType2 = "TRAINING RACES"
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & RType2 & "'"
                ' In league mode the title is replaced by one that starts with the scheme name
                ' from SchemeComboBox.
                If LeagueRadioButton.Checked = True Then SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & RType2 & "'"
                Dim SchemeText As String = ""
                ' If both flags are set, the label reads SINGLE BIRD SYSTEM because that line
                ' comes after this one, as the points above score it.
                If SchemeQuery.First.FirstBirdCounts = True Then SchemeText = "FIRST BIRD SYSTEM"
                If SchemeQuery.First.SingleBird = True Then SchemeText = "SINGLE BIRD SYSTEM"
                ' With neither flag set every bird keeps its place value, as scored above.
                If SchemeQuery.First.FirstBirdCounts = False And SchemeQuery.First.SingleBird = False Then SchemeText = "ALL BIRD SYSTEM"
                SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & SchemeText & "'"

                ' The whole DataSet1 is given to the report, including SchemeLog with the R
                ' columns filled above.
                SchemesRprt.SetDataSource(DataSet1)
                ' The report object is set as the viewer's source before the Reports form is
                ' shown.
                Reports.CrystalReportViewer1.ReportSource = SchemesRprt
                Reports.Show()
            End If

            ' Same steps as the landscape block, but only Race1 to Race8 are set, matching the at
            ' most 8 races this branch handles.
            If Check.Count <= 8 Then
                For Each CheckQuery As DataSet1.RaceProgramRow In Check
                    RName = Replace(Mid(CheckQuery.RaceName, 1, 6), "'", "''")
                    Dim RType1 As String = CheckQuery.RaceType
                    If RType1 = "YEARLINGS" Then RType1 = "YO"
                    CCount += 1
                    Select Case CCount
                        Case 1 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 2 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 3 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 4 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 5 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 6 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 7 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                        Case 8 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RName & "' & Chr(13) & '" & RType1 & "'"
                    End Select
                Next

                ' As above, no rows means a message and no report, and the headings already
                ' written stay on the report object.
                If DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

                If ComboBox1.Text <> "" Then PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                Dim RType2 As String = ""
                If AllBirdsRadioButton.Checked = True Then RType2 = "ALL RACES"
                If YearlingRadioButton.Checked = True Then RType2 = "YEARLING RACES"
                If OtherBirdsRadioButton.Checked = True Then RType2 = "OPEN RACES"
                If TrainingRadioButton.Checked = True Then RType2 = "TRAINING RACES"
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & RType2 & "'"
                ' Same league title rule as the landscape report, built from SchemeComboBox and
                ' RType2.
                If LeagueRadioButton.Checked = True Then PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - MIDDLE DISTANCE LOG - " & RType2 & "'"
                Dim SchemeText As String = ""
                If SchemeQuery.First.FirstBirdCounts = True Then SchemeText = "FIRST BIRD SYSTEM"
                If SchemeQuery.First.SingleBird = True Then SchemeText = "SINGLE BIRD SYSTEM"
                If SchemeQuery.First.FirstBirdCounts = False And SchemeQuery.First.SingleBird = False Then SchemeText = "ALL BIRD SYSTEM"
                PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & SchemeText & "'"

                ' PortraitSchemesRprt gets the same DataSet1 and is shown in the same viewer.
                PortraitSchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
                Reports.Show()
            End If
        End If
    End Sub


#End Region

End Class
