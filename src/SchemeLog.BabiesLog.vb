' Fills the BirdsLog table of DataSet1 with a babies log and hands it to a Crystal report. The
' radio buttons pick a race type, a distance prefix and an organisation level. The matching
' scheme's MaxPoints sets both how many finishers score in each race and how many points the
' winner gets. Races from RaceProgram are walked in order, and each race's fastest results are
' scored from MaxPoints downward into that race's R column; a bird that is already logged takes
' the score on its existing row through the Catch path. The same race filter is then run again to
' write the column headers, so header N names the race scored in RN, and only after that does the
' report get DataSet1 and the Reports form appear.
Imports System.Data.OleDb
Imports System.Management
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Linq

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the babies log for the selected organisation's scheme, scoring each race's top finishers, then shows
    ''' it in the landscape report when there are more than eight races and in the portrait report
    ''' otherwise.
    ''' </summary>
    Sub BabiesLog()
        ' These hold the current result's fields outside the result loop because the Catch block
        ' searches BirdsLog with the values they hold when the exception is raised.
        Dim sex As String
        Dim colour As String
        Dim letters As String
        Dim year As String
        Dim ringno As String
        Dim raceName As String
        Dim racetypemain As String
        Dim bab As Integer
        Dim MemberNo As String
        Dim Loftname As String
        Dim distmain As String

        racetypemain = ""

        ' These strings must equal the RaceType values stored in RaceProgram; "E" takes every
        ' type. If no button is checked the filter compares against an empty string.
        If AllBirdsRadioButton.Checked = True Then
            racetypemain = "E"
        ElseIf (OtherBirdsRadioButton.Checked = True) Then
            racetypemain = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            racetypemain = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            racetypemain = "TRAINING"
        End If
        ' An empty distmain keeps every race, because StartsWith with an empty string is true for
        ' any category. A set value such as "LONG" keeps only categories that begin with those
        ' letters, compared case-sensitively.
        distmain = ""
        If ShortRadioButton.Checked = True Then
            distmain = "SHORT"
        ElseIf MidRadioButton.Checked = True Then
            distmain = "MIDDLE"
        ElseIf LongRadioButton.Checked = True Then
            distmain = "LONG"
        End If

        ' Clearing first matters because the Catch path finds existing rows by member and ring.
        ' Rows left from an earlier run would pick up this run's scores and would also defeat the
        ' empty check made before the report is shown.
        DataSet1.BirdsLog.Clear()

        ' schemequery is deferred, so Count and First each run the filter over Schemes again. If
        ' several schemes share the organisation, only the first one's MaxPoints is used.
        Dim schemequery = From rd In DataSet1.Schemes Where rd.Organisation = Me.OrganisationComboBox.Text Select rd

        If schemequery.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        Else
            ' bab is both the number of finishers scored per race and the winner's points. With
            ' MaxPoints 6, Take(6) keeps the six fastest, who score 6, 5, 4, 3, 2 and 1. With
            ' MaxPoints 0, Take keeps no results and nothing is logged.
            bab = schemequery.First.MaxPoints

        End If

        ' Always true here, because the zero case has already left the Sub.
        If schemequery.Count > 0 Then

            ' The races of the chosen type and distance.
            Dim rd1 = From rd In DataSet1.RaceProgram Where (rd.RaceType = racetypemain Or racetypemain = "E") And rd.Category.StartsWith(distmain) Select rd
            ' Race position in rd1, counted from 1 in the order rd1 yields rows. It
            ' picks the score column R1 to R16 and must line up with the header count further
            ' down.
            Dim raaace As Integer = 0

            ' Each race either adds rows or updates existing ones, so a bird placed in several
            ' races ends up with one R column filled per race. From the seventeenth race on,
            ' raaace matches no R column, so a new bird still gets a row but no score for that
            ' race.
            For Each raceday As DataSet1.RaceProgramRow In rd1
                raaace = raaace + 1

                raceName = raceday.RaceName
                Dim racesultsduck As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' Each organisation button keeps the results of the chosen organisation (the union
                ' has them all); the league setting does not change the query, and with juniors off
                ' the JUNIORS birds are left out. If none of Union, Club, Fed or Combine is checked,
                ' racesultsduck stays Nothing for the loop below.
                If UnionRadioButton.Checked = True Then
                    ' The three Ifs under each organisation button are not chained, but their
                    ' conditions exclude each other, so exactly one of them assigns racesultsduck.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then

                        ' Keeps only this race's results, orders them by Velocity from highest
                        ' to lowest, and keeps the top bab, so the fastest bird takes the most
                        ' points.
                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And rs.League <> "JUNIORS" _
                                      Select rs Order By rs.Velocity Descending).Take(bab)

                    End If

                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName _
                                      Select rs Order By rs.Velocity Descending).Take(bab)

                    End If
                    ' With the league button checked, JUNIORS results are kept even when
                    ' IncludeJuniors is False, so this query is the same as the juniors-on query
                    ' above it.
                    If LeagueRadioButton.Checked = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName _
                                      Select rs Order By rs.Velocity Descending).Take(bab)
                    End If
                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then

                        ' Club level matches the result's Club field to the organisation text
                        ' exactly; the Fed level below does the same with the Fed field.
                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And rs.Club = OrganisationComboBox.Text And rs.League <> "JUNIORS" _
                                     Select rs Order By rs.Velocity Descending).Take(bab)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And rs.Club = OrganisationComboBox.Text _
                                      Select rs Order By rs.Velocity Descending).Take(bab)

                    End If
                    If LeagueRadioButton.Checked = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And rs.Club = OrganisationComboBox.Text _
                                      Select rs Order By rs.Velocity Descending).Take(bab)
                    End If
                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And rs.Fed = OrganisationComboBox.Text And rs.League <> "JUNIORS" _
                                      Select rs Order By rs.Velocity Descending).Take(bab)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And rs.Fed = OrganisationComboBox.Text _
                                       Select rs Order By rs.Velocity Descending).Take(bab)

                    End If
                    If LeagueRadioButton.Checked = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And rs.Fed = OrganisationComboBox.Text _
                                      Select rs Order By rs.Velocity Descending).Take(bab)
                    End If
                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then

                        ' Combine level keeps a result when either Combine1 or Combine2 equals the
                        ' organisation text. A result that matches both is still a single row, so
                        ' it is counted once.
                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And (rs.Combine1 = OrganisationComboBox.Text Or rs.Combine2 = OrganisationComboBox.Text) And rs.League <> "JUNIORS" _
                                      Select rs Order By rs.Velocity Descending).Take(bab)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And (rs.Combine1 = OrganisationComboBox.Text Or rs.Combine2 = OrganisationComboBox.Text) _
                                       Select rs Order By rs.Velocity Descending).Take(bab)

                    End If
                    If LeagueRadioButton.Checked = True Then

                        racesultsduck = (From rs In DataSet1.RaceResults Where rs.RaceName = raceday.RaceName And (rs.Combine1 = OrganisationComboBox.Text Or rs.Combine2 = OrganisationComboBox.Text) _
                                      Select rs Order By rs.Velocity Descending).Take(bab)
                    End If
                End If

                ' Cleared at the start of each race. Inside the race, every result overwrites them
                ' in turn, and the Catch below searches with whatever they hold at that moment.
                MemberNo = ""
                Loftname = ""
                ringno = ""
                letters = ""
                year = ""

                colour = ""
                sex = ""
                ' birdscore begins at bab and loses one after each result, whether the row was
                ' added or merged. So the k-th fastest bird scores bab - k + 1: with bab 5, the
                ' third bird gets 3.
                Dim birdscore As Integer = bab
                For Each result In racesultsduck

                    Try
                        MemberNo = ReadText(Function() result.MemberNo)
                        Loftname = ReadText(Function() result.LoftName)
                        '   for race table, no membername,
                        ringno = ReadText(Function() result.RingNo)
                        letters = ReadText(Function() result.Letters)
                        year = ReadText(Function() result.Year)

                        colour = ReadText(Function() result.Colour)
                        sex = ReadText(Function() result.Sex)
                        ' The new row is detached until Rows.Add. If anything in this Try throws,
                        ' including Rows.Add, control goes to the Catch, which puts this race's
                        ' score on existing rows instead of adding a new one.
                        Dim bil = DataSet1.BirdsLog.NewBirdsLogRow
                        bil.MemNo = MemberNo
                        bil.MemName = Loftname
                        bil.RingNo = ringno
                        bil.Letters = letters
                        bil.Year = year
                        bil.Colour = colour
                        bil.Sex = sex

                        ' raaace picks the column, so the header written later for race N must
                        ' describe the same race. Only R1 to R16 exist.
                        If raaace = 1 Then
                            bil.R1 = birdscore
                        ElseIf raaace = 2 Then
                            bil.R2 = birdscore

                        ElseIf raaace = 3 Then
                            bil.R3 = birdscore
                        ElseIf raaace = 4 Then
                            bil.R4 = birdscore

                        ElseIf raaace = 5 Then
                            bil.R5 = birdscore

                        ElseIf raaace = 6 Then
                            bil.R6 = birdscore
                        ElseIf raaace = 7 Then
                            bil.R7 = birdscore

                        ElseIf raaace = 8 Then
                            bil.R8 = birdscore
                        ElseIf raaace = 9 Then
                            bil.R9 = birdscore
                        ElseIf raaace = 10 Then
                            bil.R10 = birdscore
                        ElseIf raaace = 11 Then
                            bil.R11 = birdscore
                        ElseIf raaace = 12 Then
                            bil.R12 = birdscore
                        ElseIf raaace = 13 Then
                            bil.R13 = birdscore
                        ElseIf raaace = 14 Then
                            bil.R14 = birdscore
                        ElseIf raaace = 15 Then
                            bil.R15 = birdscore
                        ElseIf raaace = 16 Then
                            bil.R16 = birdscore

                        End If

                        ' Once added, and after EndEdit, the row is part of BirdsLog, where the
                        ' Catch lookups of later races can find it.
                        DataSet1.BirdsLog.Rows.Add(bil)
                        BirdsLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' CancelEdit discards any pending edit on the binding source before the
                        ' score is merged into existing rows.
                        BirdsLogBindingSource.CancelEdit()
                        ' The match uses only member number, ring number, letters and year; loft
                        ' name, colour and sex are not compared. Every matching row gets the
                        ' score. When no row matches, this result is not logged, yet birdscore
                        ' still drops by one.
                        Dim objGetRows = From rs In DataSet1.BirdsLog _
                                    Where rs.MemNo = MemberNo And rs.RingNo = ringno And rs.Letters = letters And rs.Year = year Select rs
                        For Each row In objGetRows

                            If raaace = 1 Then
                                row.R1 = birdscore

                            ElseIf raaace = 2 Then
                                row.R2 = birdscore

                            ElseIf raaace = 3 Then
                                row.R3 = birdscore

                            ElseIf raaace = 4 Then
                                row.R4 = birdscore

                            ElseIf raaace = 5 Then
                                row.R5 = birdscore

                            ElseIf raaace = 6 Then
                                row.R6 = birdscore
                            ElseIf raaace = 7 Then
                                row.R7 = birdscore

                            ElseIf raaace = 8 Then
                                row.R8 = birdscore
                            ElseIf raaace = 9 Then
                                row.R9 = birdscore
                            ElseIf raaace = 10 Then
                                row.R10 = birdscore
                            ElseIf raaace = 11 Then
                                row.R11 = birdscore
                            ElseIf raaace = 12 Then
                                row.R12 = birdscore
                            ElseIf raaace = 13 Then
                                row.R13 = birdscore
                            ElseIf raaace = 14 Then
                                row.R14 = birdscore
                            ElseIf raaace = 15 Then
                                row.R15 = birdscore
                            ElseIf raaace = 16 Then
                                row.R16 = birdscore

                            End If

                            BirdsLogBindingSource.EndEdit()
                        Next
                    End Try
                    birdscore = birdscore - 1
                Next

            Next

            ' rdreport repeats rd1's filter, so the headers follow the same race order as the R
            ' columns. Its Count chooses the layout: nine or more races use the landscape report
            ' with headers Race1 to Race16, and eight or fewer use the portrait report with Race1
            ' to Race8.
            Dim rdreport = From rd In DataSet1.RaceProgram Where (rd.RaceType = racetypemain Or racetypemain = "E") And rd.Category.StartsWith(distmain) Select rd
            Dim rdreportcount As Integer = 0
            If rdreport.Count > 8 Then
                For Each racers In rdreport
                    Dim Racename1 As String
                    Dim Racetype1 As String
                    ' The name is cut to its first ten characters before quotes are doubled. For
                    ' example, "O'Brien Cup Final" becomes "O'Brien Cu" and then "O''Brien Cu", so
                    ' the apostrophe survives inside the single-quoted formula string.
                    Racename1 = Replace(Mid(racers.RaceName, 1, 10), "'", "''")
                    Racetype1 = racers.RaceType

                    rdreportcount = rdreportcount + 1

                    ' When rdreportcount goes above 16, no Case matches, so races after the
                    ' sixteenth get no header.
                    Select Case rdreportcount
                        Case 1
                            ' The formula text is a Crystal string expression: the race name, a
                            ' carriage return from Chr(13), then the race type. For example,
                            ' 'O''Brien Cu' & Chr(13) & 'OPEN' shows the header on two lines.
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race1").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 2
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race2").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 3
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race3").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 4
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race4").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 5
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race5").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 6
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race6").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 7
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race7").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 8
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race8").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 9
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race9").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 10
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race10").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 11
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race11").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 12
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race12").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 13
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race13").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 14
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race14").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 15
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race15").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 16
                            BirdsLogRprt.DataDefinition.FormulaFields.Item("Race16").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                    End Select

                Next

                ' An empty BirdsLog, caused by no matching races or no matching results, shows a
                ' message and the report is not shown. The headers set above remain on the report
                ' object.
                If DataSet1.BirdsLog.Count = 0 Then
                    MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Else

                    ' Only the club level looks up a longer name in Clubs; the other levels print
                    ' the organisation text as it is.
                    If ClubRadioButton.Checked = True Then
                        Dim clubq = From cl In DataSet1.Clubs Where cl.ClubName = OrganisationComboBox.Text Select cl

                        ' Takes the selected club. When ComboBox1 has
                        ' text, the line below replaces this with the full name followed by " - "
                        ' and that text.
                        BirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(clubq.First.ClubFullName, "'", "''") & "'"
                        If Not ComboBox1.Text = "" Then

                            BirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(clubq.First.ClubFullName, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                        End If
                    Else

                        ' Quotes in the organisation text and the ComboBox1 text are doubled
                        ' because both end up inside a single-quoted formula string.
                        BirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
                        If Not ComboBox1.Text = "" Then

                            BirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                        End If
                    End If
                    ' Follows the same button order as racetypemain but uses display labels
                    ' instead. If no type button is checked, it stays empty.
                    Dim racetypename As String = ""
                    If AllBirdsRadioButton.Checked = True Then
                        racetypename = "ALL RACES"
                    ElseIf YearlingRadioButton.Checked = True Then
                        racetypename = "YEARLING RACES"
                    ElseIf OtherBirdsRadioButton.Checked = True Then
                        racetypename = "OPEN RACES"
                    ElseIf TrainingRadioButton.Checked = True Then
                        racetypename = "TRAINING RACES"
                    End If
                    ' With LONG distance and yearlings chosen, the formula becomes 'LONG DISTANCE
                    ' -  YEARLING RACES', with two spaces on each side of the dash. With no
                    ' distance chosen, it starts with " DISTANCE".
                    BirdsLogRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'" & distmain & " DISTANCE  -  " & racetypename & "'"

                    BirdsLogRprt.DataDefinition.FormulaFields.Item("LogName").Text = "'BABIES LOG'"
                    ' In league mode, the title starts with the SchemeComboBox text. For example,
                    ' a scheme named SPRING gives 'SPRING - BABIES LOG'.
                    If LeagueRadioButton.Checked = True Then
                        BirdsLogRprt.DataDefinition.FormulaFields.Item("LogName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - BABIES LOG'"
                    End If

                    ' The data source is set only after BirdsLog is filled and every formula field
                    ' is written. It takes the whole DataSet1, so the report reads the rows built
                    ' above.
                    BirdsLogRprt.SetDataSource(DataSet1)

                    ' Show opens the viewer without blocking, so BabiesLog returns while the
                    ' report stays open.
                    Reports.CrystalReportViewer1.ReportSource = BirdsLogRprt
                    Reports.Show()
                End If
            Else

                ' In this branch there are eight races or fewer, so the Cases stop at 8, matching
                ' the portrait report's header fields.
                For Each racers In rdreport
                    Dim Racename1 As String
                    Dim Racetype1 As String
                    Racename1 = Replace(Mid(racers.RaceName, 1, 10), "'", "''")
                    Racetype1 = racers.RaceType

                    rdreportcount = rdreportcount + 1

                    Select Case rdreportcount
                        Case 1
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race1").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 2
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race2").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 3
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race3").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 4
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race4").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 5
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race5").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 6
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race6").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 7
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race7").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"
                        Case 8
                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("Race8").Text = "'" & Racename1 & "' & Chr(13) & '" & Racetype1 & "'"

                    End Select

                Next

                ' Uses the same empty check as the landscape branch, so an empty log shows the
                ' message instead of the portrait report.
                If DataSet1.BirdsLog.Count = 0 Then
                    MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Else

                    If ClubRadioButton.Checked = True Then
                        Dim clubq = From cl In DataSet1.Clubs Where cl.ClubName = OrganisationComboBox.Text Select cl

                        ' As in the landscape branch, club level prints ClubFullName and the other
                        ' levels print the organisation text. Either is followed by " - " and the
                        ' ComboBox1 text when that text is not empty.
                        PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(clubq.First.ClubFullName, "'", "''") & "'"
                        If Not ComboBox1.Text = "" Then

                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(clubq.First.ClubFullName, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                        End If
                    Else

                        PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
                        If Not ComboBox1.Text = "" Then

                            PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                        End If
                    End If
                    Dim racetypename As String = ""
                    If AllBirdsRadioButton.Checked = True Then
                        racetypename = "ALL RACES"
                    ElseIf YearlingRadioButton.Checked = True Then
                        racetypename = "YEARLING RACES"
                    ElseIf OtherBirdsRadioButton.Checked = True Then
                        racetypename = "OPEN RACES"
                    ElseIf TrainingRadioButton.Checked = True Then
                        racetypename = "TRAINING RACES"
                    End If
                    ' Uses the same SchemeName format as the landscape report, built from distmain
                    ' and racetypename.
                    PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'" & distmain & " DISTANCE  -  " & racetypename & "'"

                    PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("LogName").Text = "'BABIES LOG'"
                    ' Unlike the landscape branch, league mode writes the same plain 'BABIES LOG'
                    ' title here, so the portrait report never shows the scheme name.
                    If LeagueRadioButton.Checked = True Then
                        PortraitBirdsLogRprt.DataDefinition.FormulaFields.Item("LogName").Text = "'BABIES LOG'"
                    End If

                    ' Set only after every portrait formula field is written, and given the whole
                    ' DataSet1 with the filled BirdsLog.
                    PortraitBirdsLogRprt.SetDataSource(DataSet1)

                    ' The portrait report is shown in the same viewer on the Reports form that the
                    ' landscape branch uses.
                    Reports.CrystalReportViewer1.ReportSource = PortraitBirdsLogRprt
                    Reports.Show()
                End If

            End If
        End If

    End Sub

End Class
