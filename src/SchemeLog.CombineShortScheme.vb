' Scores the short distance races of the chosen organisation into a per-member log and shows it as
' a Crystal report. The radio buttons set the race type filter, and each matching RaceProgram row,
' in table order, becomes one numbered column from R1 to R20. For each race, the top results by
' velocity are scored into the scratch table GetSchemeLog, summed per member and written into
' SchemeLog. A second pass over the same race query writes the race headings and titles into
' formula fields. It then binds DataSet1 to the landscape report when there are more than eight
' races, or to the portrait report otherwise.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Data.SqlClient

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the short distance log: scores each programmed race of the category into SchemeLog,
    ''' then fills the race headings and shows the landscape or portrait report.
    ''' </summary>
    Sub CombineShortScheme()
        ' RaceType "E" matches every race type. If no button is checked, RaceType stays empty and
        ' only races whose RaceType is empty are selected.
        Dim RaceType As String = ""
        If AllBirdsRadioButton.Checked = True Then RaceType = "E"
        If OtherBirdsRadioButton.Checked = True Then RaceType = "OPEN"
        If YearlingRadioButton.Checked = True Then RaceType = "YEARLINGS"
        If TrainingRadioButton.Checked = True Then RaceType = "TRAINING"
        ' Both log tables are emptied before scoring so a rerun does not add to the previous log.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()
        ' Only the first matching scheme is read below, for MaxPoints and the bird flags, so any
        ' further schemes for the same organisation have no effect.
        Dim mSchemes = From row In Me.DataSet1.Schemes
                Where row.Organisation = OrganisationComboBox.Text
                Select row
        ' Nothing is scored or shown when the organisation has no scheme.
        If mSchemes.Count = 0 Then MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information) : Exit Sub
        ' MaxPoints does two jobs: it caps how many results each race scores, and it is the points
        ' given to the fastest bird.
        Dim mPoints As Integer = mSchemes.First.MaxPoints
        If mSchemes.Count > 0 Then
            ' The order of this query decides which R column each race fills, so it must keep the
            ' same filter and order as the heading query further down.
            Dim sRace = From rd In Me.DataSet1.RaceProgram 'Select Races for short scheme
                        Where (rd.RaceType = RaceType Or RaceType = "E") And rd.Category = "SHORT DISTANCE"
                        Select rd
            ' The log has twenty race columns, so a category with more races stops before anything
            ' is scored, leaving SchemeLog empty.
            If sRace.Count > 20 Then MsgBox("There are to many Races in this category for this request !") : Exit Sub
            ' x is the 1-based position of the current race in sRace and selects the R column its
            ' totals go into.
            Dim x As Integer = 0
            For Each rRow As DataSet1.RaceProgramRow In sRace 'Take 20 first Program Races Holding Number of Points wanted
                Dim sRac As String = rRow.RaceName
                x = x + 1
                Dim bResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' Without the league option and with juniors excluded, the JUNIORS league is
                ' left out. The other two branches keep every row of the section. One of the
                ' three always assigns bResults.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then bResults = (From Brw In Me.DataSet1.RaceResults
                    Where Brw.League <> "JUNIORS" And
                    (Brw.Combine1 = OrganisationComboBox.Text Or Brw.Combine2 = OrganisationComboBox.Text) And
                    Brw.RaceName = sRac
                    Select Brw Order By Brw.Velocity Descending).Take(mPoints)

                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then bResults = (From Brw In Me.DataSet1.RaceResults Where
                    (Brw.Combine1 = OrganisationComboBox.Text Or Brw.Combine2 = OrganisationComboBox.Text) And
                    Brw.RaceName = sRac
                    Select Brw Order By Brw.Velocity Descending).Take(mPoints)

                If LeagueRadioButton.Checked = True Then bResults = (From Brw In Me.DataSet1.RaceResults
                Where (Brw.Combine1 = OrganisationComboBox.Text Or Brw.Combine2 = OrganisationComboBox.Text) And
                    Brw.RaceName = sRac
                 Select Brw Order By Brw.Velocity Descending).Take(mPoints)
                ' GetSchemeLog holds only the current race's scored results, so the totals built
                ' from it are per race, not running totals.
                Me.DataSet1.GetSchemeLog.Clear()
                Dim PlacedMembers As New List(Of String)
                ' Points fall by one per result down the velocity order. With MaxPoints 5, the
                ' five best velocities get 5, 4, 3, 2 and 1.
                Dim Mypoints As Integer = mPoints
                ' Example with MaxPoints 5, where member A places first and third: the all bird
                ' system gives A 5 + 3 = 8, the first bird system gives 5 + 1 = 6 and the single
                ' bird system gives 5 + 0 = 5.
                For Each brd As DataSet1.RaceResultsRow In bResults
                    Dim gSchRow As DataSet1.GetSchemeLogRow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    gSchRow.MemNo = brd.MemberNo
                    gSchRow.MemName = brd.LoftName
                    If Mypoints < 0 Then Mypoints = 0
                    gSchRow.Points = Mypoints
                    ' When both flags are set, only the single bird rule below applies, because
                    ' this branch requires SingleBird to be False.
                    If mSchemes.First.FirstBirdCounts = True AndAlso mSchemes.First.SingleBird = False Then
                        If PlacedMembers.Contains(brd.MemberNo) Then gSchRow.Points = 1
                        PlacedMembers.Add(brd.MemberNo)
                    End If
                    If mSchemes.First.SingleBird = True Then
                        If PlacedMembers.Contains(brd.MemberNo) Then gSchRow.Points = 0
                        PlacedMembers.Add(brd.MemberNo)
                    End If
                    Me.DataSet1.GetSchemeLog.Rows.Add(gSchRow)
                    ' The decrement runs for every row, including a member's repeat birds, so a
                    ' repeat bird still uses up a place for the birds behind it.
                    Mypoints = Mypoints - 1
                Next
                ' Sums the race's points per member, highest first. A race with no results yields
                ' no groups, so its column is set for nobody.
                Dim memTotals = From row In Me.DataSet1.GetSchemeLog
               Group By row.MemNo Into Sum(row.Points)
                       Order By Sum Descending
                Dim MemberNo As String = ""
                Dim LoftName As String = ""
                Dim p1Points As Integer = 0
                For Each c In memTotals
                    ' These Members rows are passed to LoftNameOf to get the name stored in the
                    ' log.
                    Dim MemberRows = From row In Me.DataSet1.Members
                    Where row.MemberNo = c.MemNo
                    Select row
                    ' Adding a new row is tried first, and any exception here falls back to the Catch, which
                    ' writes p1Points into rows already in SchemeLog for MemberNo.
                    Try
                        Dim SchRow As DataSet1.SchemeLogRow = Me.DataSet1.SchemeLog.NewSchemeLogRow
                        ' MemberNo and p1Points are assigned before the Add, so the Catch updates
                        ' this member's existing row with this race's total.
                        MemberNo = c.MemNo
                        LoftName = LoftNameOf(MemberRows, c.MemNo)
                        p1Points = c.Sum
                        SchRow.MemNo = MemberNo
                        SchRow.MemName = LoftName
                        ' Only the current race's column is set, and the other R columns of a new
                        ' row keep their default.
                        Select Case x
                            Case 1 : SchRow.R1 = c.Sum
                            Case 2 : SchRow.R2 = c.Sum
                            Case 3 : SchRow.R3 = c.Sum
                            Case 4 : SchRow.R4 = c.Sum
                            Case 5 : SchRow.R5 = c.Sum
                            Case 6 : SchRow.R6 = c.Sum
                            Case 7 : SchRow.R7 = c.Sum
                            Case 8 : SchRow.R8 = c.Sum
                            Case 9 : SchRow.R9 = c.Sum
                            Case 10 : SchRow.R10 = c.Sum
                            Case 11 : SchRow.R11 = c.Sum
                            Case 12 : SchRow.R12 = c.Sum
                            Case 13 : SchRow.R13 = c.Sum
                            Case 14 : SchRow.R14 = c.Sum
                            Case 15 : SchRow.R15 = c.Sum
                            Case 16 : SchRow.R16 = c.Sum
                            Case 17 : SchRow.R17 = c.Sum
                            Case 18 : SchRow.R18 = c.Sum
                            Case 19 : SchRow.R19 = c.Sum
                            Case 20 : SchRow.R20 = c.Sum
                        End Select
                        Me.DataSet1.SchemeLog.Rows.Add(SchRow)
                        Me.SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' The new row was never added, so the pending edit is cancelled before the
                        ' existing rows are updated.
                        Me.SchemeLogBindingSource.CancelEdit()
                        Dim rts = From row In Me.DataSet1.SchemeLog
                         Where row.MemNo = MemberNo
                        For Each rt As DataSet1.SchemeLogRow In rts
                            Select Case x
                                Case 1 : rt.R1 = p1Points
                                Case 2 : rt.R2 = p1Points
                                Case 3 : rt.R3 = p1Points
                                Case 4 : rt.R4 = p1Points
                                Case 5 : rt.R5 = p1Points
                                Case 6 : rt.R6 = p1Points
                                Case 7 : rt.R7 = p1Points
                                Case 8 : rt.R8 = p1Points
                                Case 9 : rt.R9 = p1Points
                                Case 10 : rt.R10 = p1Points
                                Case 11 : rt.R11 = p1Points
                                Case 12 : rt.R12 = p1Points
                                Case 13 : rt.R13 = p1Points
                                Case 14 : rt.R14 = p1Points
                                Case 15 : rt.R15 = p1Points
                                Case 16 : rt.R16 = p1Points
                                Case 17 : rt.R17 = p1Points
                                Case 18 : rt.R18 = p1Points
                                Case 19 : rt.R19 = p1Points
                                Case 20 : rt.R20 = p1Points
                            End Select
                            Me.SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next

            Next
        End If
        ' Second pass: the race query is rebuilt with the same filter, so heading RaceN lines up
        ' with the column RN filled above.
        If mSchemes.Count > 0 Then
            Dim sRace = From rd In Me.DataSet1.RaceProgram
                        Where (rd.RaceType = RaceType Or RaceType = "E") And rd.Category = "SHORT DISTANCE"
                        Select rd
            Dim x As Integer = 0
            ' More than eight races use the landscape report, which has up to twenty heading
            ' fields. Eight or fewer use the portrait report, which has eight. The two tests are
            ' exclusive, so only one report is shown.
            If sRace.Count > 8 Then
                For Each Row As DataSet1.RaceProgramRow In sRace 'Fill races column in report
                    ' Race names are cut to six characters and single quotes are doubled, because
                    ' the heading is a Crystal formula string in single quotes. A race named
                    ' O'Neill Cup of type YEARLINGS gives 'O''Neil' & Chr(13) & 'YO', which is a
                    ' two-line heading.
                    Dim sRac As String = Mid(Row.RaceName, 1, 6).Replace("'", "''")
                    Dim ty As String = Row.RaceType
                    If ty = "YEARLINGS" Then ty = "YO"
                    x = x + 1
                    Select Case x
                        Case 1 : SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 2 : SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 3 : SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 4 : SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 5 : SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 6 : SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 7 : SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 8 : SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 9 : SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 10 : SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 11 : SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 12 : SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 13 : SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 14 : SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 15 : SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 16 : SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 17 : SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 18 : SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 19 : SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 20 : SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                    End Select

                Next
                ' The headings are already written when this check runs, but an empty log stops
                ' the method before any title is set or the report is shown.
                If Me.DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
                ' The organisation name is quoted the same way as the race names, so an apostrophe
                ' in it does not break the formula.
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"
                ' When ComboBox1 has text, it is appended after a dash, replacing the plain
                ' organisation title set above.
                If ComboBox1.Text <> "" Then SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & " - " & ComboBox1.Text.Replace("'", "''") & "'"
                Dim RaceTp As String = ""
                If AllBirdsRadioButton.Checked = True Then RaceTp = "ALL RACES"
                If YearlingRadioButton.Checked = True Then RaceTp = "YEARLING RACES"
                If OtherBirdsRadioButton.Checked = True Then RaceTp = "OPEN RACES"
                If TrainingRadioButton.Checked = True Then RaceTp = "TRAINING RACES"
                ' RaceTp mirrors the race type chosen at the top, and stays empty if no radio
                ' button is checked.
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "SHORT DISTANCE LOG - " & RaceTp & "'"
                ' With the league option, the selected scheme name is put in front of the title.
                If LeagueRadioButton.Checked = True Then SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - SHORT DISTANCE LOG - " & RaceTp & "'"
                Dim BT As String = ""
                If mSchemes.First.FirstBirdCounts = True Then BT = "FIRST BIRD SYSTEM"
                ' SingleBird is tested after FirstBirdCounts, so it wins the heading, which
                ' matches the scoring rule. With neither flag set, the log is described as all
                ' bird.
                If mSchemes.First.SingleBird = True Then BT = "SINGLE BIRD SYSTEM"
                If BT = "" Then BT = "ALL BIRD SYSTEM"
                SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BT & "'"
                ' The whole dataset is bound, so the report reads the SchemeLog rows filled above.
                SchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = SchemesRprt
                Reports.Show()
            End If
            ' The portrait report only has Race1 to Race8, which this branch's count limit
            ' guarantees are enough.
            If sRace.Count <= 8 Then
                For Each Row As DataSet1.RaceProgramRow In sRace 'Fill races column in report
                    Dim sRac As String = Mid(Row.RaceName, 1, 6).Replace("'", "''")
                    Dim ty As String = Row.RaceType
                    If ty = "YEARLINGS" Then ty = "YO"
                    x = x + 1
                    Select Case x
                        Case 1 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 2 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 3 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 4 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 5 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 6 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 7 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                        Case 8 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & sRac & "' & Chr(13) & '" & ty & "'"
                    End Select

                Next
                ' With no programmed races in the category, the loop above does nothing and
                ' SchemeLog is empty, so this message is what the user sees.
                If Me.DataSet1.SchemeLog.Count = 0 Then MsgBox("No Log for This Scheme !", MsgBoxStyle.Information) : Exit Sub
                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"
                If ComboBox1.Text <> "" Then PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & " - " & ComboBox1.Text.Replace("'", "''") & "'"
                Dim RaceTp As String = ""
                If AllBirdsRadioButton.Checked = True Then RaceTp = "ALL RACES"
                If YearlingRadioButton.Checked = True Then RaceTp = "YEARLING RACES"
                If OtherBirdsRadioButton.Checked = True Then RaceTp = "OPEN RACES"
                If TrainingRadioButton.Checked = True Then RaceTp = "TRAINING RACES"
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & "SHORT DISTANCE LOG - " & RaceTp & "'"
                ' Same title rules as the landscape branch, applied to the portrait report's own
                ' formula fields.
                If LeagueRadioButton.Checked = True Then PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - SHORT DISTANCE LOG - " & RaceTp & "'"
                Dim BT As String = ""
                If mSchemes.First.FirstBirdCounts = True Then BT = "FIRST BIRD SYSTEM"
                If mSchemes.First.SingleBird = True Then BT = "SINGLE BIRD SYSTEM"
                If BT = "" Then BT = "ALL BIRD SYSTEM"
                PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BT & "'"
                ' The portrait report is bound to the same dataset and replaces whatever source
                ' the viewer held before.
                PortraitSchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
                Reports.Show()
            End If
        End If
    End Sub
End Class
