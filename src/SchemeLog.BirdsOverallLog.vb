' Builds the overall birds log by clearing the BirdsOverallLog table, reading the organisation's
' maximum points from Schemes, and then running three passes over the race programme, one each for
' short, middle and long distance races. Each pass scores the fastest birds of every race and sums
' a bird's points into the Kort, Middle or Lank column, merging into a row the bird already has.
' All three passes pick results with the same button-driven filter and the same add-or-merge step,
' so a change to one pass usually has to be made in all three. Once the table is filled, formula
' fields on BirdsOverallLogRprt are set from the same radio buttons and combo boxes, and the
' report is shown in the Reports viewer. ReadText turns null typed columns into empty strings for
' the copying step, and LoftNameOf finds a loft name from member rows or from GetSchemeLog.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads all of its input from the form's controls, Settings1.Default.IncludeJuniors and tables
    ''' already loaded into DataSet1. It shows a message box and returns early when there is no
    ''' scheme or no log.
    ''' </summary>
    Sub BirdsOverallLog()
        ' Stays empty when none of the four category buttons is checked, and then the programme
        ' queries below match only races whose RaceType is an empty string.
        Dim strRaceType As String = ""
        ' The category chosen here filters the race programme by RaceType. The report title set
        ' further down uses the same four buttons.
        If AllBirdsRadioButton.Checked = True Then
            ' "E" works as a wildcard here, because the programme filters test strRaceType = "E"
            ' next to the RaceType match, so every race of the distance category passes whatever
            ' its RaceType.
            strRaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            strRaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            strRaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            strRaceType = "TRAINING"
        End If
        ' Clearing first makes every call rebuild the log from nothing; rows from an earlier run
        ' would otherwise stay in the table and new points could be merged into them.
        DataSet1.BirdsOverallLog.Clear()

        ' Matches the selected organisation by its text. The query is deferred, so each Count and
        ' First below runs it again over Schemes.
        Dim qSchemes = From row In DataSet1.Schemes
                        Where row.Organisation = OrganisationComboBox.Text
                        Select row

        Dim iMaxPoints As Integer
        ' The log was already cleared above, so with no matching scheme the method stops and
        ' leaves BirdsOverallLog empty.
        If qSchemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Return
        Else
            ' Only the first matching scheme's MaxPoints is used, even when several schemes share
            ' the organisation. It is both the number of results scored per race and the points
            ' given to each race winner.
            iMaxPoints = qSchemes.First.MaxPoints
        End If

        If qSchemes.Count > 0 Then
            'Overall Log: short distance races
            Dim qRaceProgram = (From row In DataSet1.RaceProgram
            Where (row.RaceType = strRaceType Or strRaceType = "E") And row.Category = "SHORT DISTANCE"
            Select row)

            ' This is the first pass. It fills the Kort column, ranking each race's results by
            ' Velocity. Races come from the programme's short-distance races of the selected
            ' category, and results are matched to a race by name.
            For Each row In qRaceProgram

                ' Copied into a local so the results query compares each result against this
                ' race's name. The query is deferred and runs when the inner For Each starts,
                ' still inside this iteration.
                Dim RaceName As String = row.RaceName
                ' Declared fresh for each race, so a previous race's query is never reused. Each
                ' branch below replaces it with a query ordered fastest first and cut to
                ' iMaxPoints rows; with MaxPoints 3, for example, only the three highest
                ' velocities are kept.
                Dim qResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' One of the Union, Club, Fed or Combine buttons must be checked so that qResults
                ' is set before the loop below. The League button takes priority over the
                ' IncludeJuniors setting.
                If UnionRadioButton.Checked = True Then
                    ' Union mode applies no organisation filter, so every result carrying this
                    ' race name is ranked.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' Only the top iMaxPoints results per race score. Birds with equal velocity
                        ' are ordered by their row order in RaceResults, so tied birds still
                        ' receive different log points.
                        qResults = (From row2 In DataSet1.RaceResults
                                                Where row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                                Where row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    ' With League checked, results are narrowed further to rows whose League
                    ' equals the scheme chosen in SchemeComboBox.
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf ClubRadioButton.Checked = True Then
                    ' Club mode keeps only results whose Club column equals the selected
                    ' organisation.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf FedRadioButton.Checked = True Then
                    ' Fed mode filters on the Fed column in the same way, with the organisation
                    ' text taken from the same combo box.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf CombineRadioButton.Checked = True Then
                    ' Combine mode accepts a result when either Combine1 or Combine2 names the
                    ' organisation. The Or is bracketed so that the race-name test applies to both
                    ' alternatives.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    ' League together with Combine requires the League, one of the two combine
                    ' columns and the race name all to match.
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                End If

                ' Declared outside the Try so the Catch block can still use the key values read
                ' for the result being processed.
                Dim MemberNo As String = ""
                Dim strLoftName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Points count down from iMaxPoints by rank. With MaxPoints 3 and velocities 1450,
                ' 1420, 1390 and 1300, the results score 3, 2 and 1, and Take has already dropped
                ' the fourth.
                Dim iKort As Integer = iMaxPoints
                For Each row2 In qResults
                    Try
                        ' Each typed column is read through ReadText so that a null field becomes
                        ' an empty string instead of ending up in Catch. The bird's key columns
                        ' can therefore be empty strings.
                        MemberNo = ReadText(Function() row2.MemberNo)
                        strLoftName = ReadText(Function() row2.LoftName)
                        RingNo = ReadText(Function() row2.RingNo)
                        Letters = ReadText(Function() row2.Letters)
                        Year = ReadText(Function() row2.Year)
                        Colour = ReadText(Function() row2.Colour)
                        Sex = ReadText(Function() row2.Sex)

                        ' A new row fills the bird columns and Kort only; Middle and Lank are
                        ' written only by the later passes.
                        Dim DataSetRow As DataSet1.BirdsOverallLogRow = DataSet1.BirdsOverallLog.NewBirdsOverallLogRow()
                        ' MemName takes the LoftName carried by the result row, not a name looked
                        ' up from Members.
                        DataSetRow.MemNo = MemberNo
                        DataSetRow.MemName = strLoftName
                        DataSetRow.RingNo = RingNo
                        DataSetRow.Letters = Letters
                        DataSetRow.Year = Year
                        DataSetRow.Colour = Colour
                        DataSetRow.Sex = Sex
                        DataSetRow.Kort = iKort
                        ' If Rows.Add or any earlier step in the Try throws, the Catch path runs
                        ' instead and adds the points to rows already in the table.
                        DataSet1.BirdsOverallLog.Rows.Add(DataSetRow)
                        ' Commits the binding source's current edit after each row is added.
                        Me.BirdsOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' Discards any pending edit on the binding source before the points are
                        ' merged into existing rows.
                        Me.BirdsOverallLogBindingSource.CancelEdit()
                        ' The merge matches on MemNo, RingNo, Letters and Year, not on name,
                        ' colour or sex, and adds the points to every matching row. If nothing
                        ' matches, this race's points for the bird are not recorded. Example: a
                        ' bird already holding Kort 3 that places second with MaxPoints 3 ends
                        ' with Kort 5.
                        For Each xrow In (From r In DataSet1.BirdsOverallLog
                                Where r.MemNo = MemberNo And r.RingNo = RingNo And r.Letters = Letters And r.Year = Year)
                            Dim iOldPoints As Integer = xrow.Kort
                            xrow.Kort = iOldPoints + iKort
                            Me.BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    ' Decremented after both the add path and the merge path, so the points stay
                    ' tied to finishing position even when a result is merged.
                    iKort = iKort - 1
                Next row2
            Next

            'Overall Log: middle distance races
            qRaceProgram = (From row In DataSet1.RaceProgram
                            Where (row.RaceType = strRaceType Or strRaceType = "E") And row.Category = "MIDDLE DISTANCE"
                            Select row)

            ' This is the second pass. It fills Middle from the middle-distance races, with the same
            ' selection rules, ranking and add-or-merge logic as the first pass. A bird already logged
            ' in the first pass has Middle added to that row.
            For Each row In qRaceProgram
                Dim RaceName As String = row.RaceName
                Dim qResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' The button and League checks repeat the first pass's filters one for one, so a
                ' change to result selection must be made in all three passes to keep the columns
                ' consistent.
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                                Where row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                                Where row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                End If

                Dim MemberNo As String = ""
                Dim strLoftName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Counts down from iMaxPoints like iKort and restarts at the full value for each
                ' middle-distance race.
                Dim iMiddle As Integer = iMaxPoints
                For Each row2 In qResults
                    Try
                        MemberNo = ReadText(Function() row2.MemberNo)
                        strLoftName = ReadText(Function() row2.LoftName)
                        RingNo = ReadText(Function() row2.RingNo)
                        Letters = ReadText(Function() row2.Letters)
                        Year = ReadText(Function() row2.Year)
                        Colour = ReadText(Function() row2.Colour)
                        Sex = ReadText(Function() row2.Sex)

                        ' A bird first seen in this pass gets a new row with Middle set and no
                        ' Kort value written.
                        Dim DataSetRow As DataSet1.BirdsOverallLogRow = DataSet1.BirdsOverallLog.NewBirdsOverallLogRow()
                        DataSetRow.MemNo = MemberNo
                        DataSetRow.MemName = strLoftName
                        DataSetRow.RingNo = RingNo
                        DataSetRow.Letters = Letters
                        DataSetRow.Year = Year
                        DataSetRow.Colour = Colour
                        DataSetRow.Sex = Sex
                        DataSetRow.Middle = iMiddle
                        DataSet1.BirdsOverallLog.Rows.Add(DataSetRow)
                        Me.BirdsOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        Me.BirdsOverallLogBindingSource.CancelEdit()
                        ' Merging into the row made by the first pass is what joins a bird's short
                        ' and middle distance points. A bird with Kort 5 that wins a middle race
                        ' under MaxPoints 3 gets Middle raised by 3 on that same row.
                        For Each xrow In (From r In DataSet1.BirdsOverallLog
                                Where r.MemNo = MemberNo And r.RingNo = RingNo And r.Letters = Letters And r.Year = Year)
                            Dim iOldPoints As Integer = xrow.Middle
                            xrow.Middle = iOldPoints + iMiddle
                            Me.BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    ' Same countdown as the first pass, applied after both the add path and the
                    ' merge path.
                    iMiddle = iMiddle - 1
                Next row2
            Next

            'Overall Log: long distance races
            qRaceProgram = (From row In DataSet1.RaceProgram
                            Where (row.RaceType = strRaceType Or strRaceType = "E") And row.Category = "LONG DISTANCE"
                            Select row)

            ' This is the third pass. It fills Lank from the long-distance races, with the same
            ' selection rules, ranking and merge logic as the other two passes.
            For Each row In qRaceProgram
                Dim RaceName As String = row.RaceName
                Dim qResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' Third pass; only the LONG DISTANCE category and the Lank column differ from the
                ' first two passes.
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                                Where row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                                Where row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.Club = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                row2.Fed = OrganisationComboBox.Text And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.League = SchemeComboBox.Text And _
                                                (row2.Combine1 = OrganisationComboBox.Text Or row2.Combine2 = OrganisationComboBox.Text) And _
                                                row2.RaceName = RaceName
                                            Select row2 Order By row2.Velocity Descending).Take(iMaxPoints)

                    End If

                End If

                Dim MemberNo As String = ""
                Dim strLoftName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Restarts at iMaxPoints for each long-distance race, so the winner of each race
                ' scores the scheme's full points.
                Dim iLank As Integer = iMaxPoints
                For Each row2 In qResults
                    Try
                        MemberNo = ReadText(Function() row2.MemberNo)
                        strLoftName = ReadText(Function() row2.LoftName)
                        RingNo = ReadText(Function() row2.RingNo)
                        Letters = ReadText(Function() row2.Letters)
                        Year = ReadText(Function() row2.Year)
                        Colour = ReadText(Function() row2.Colour)
                        Sex = ReadText(Function() row2.Sex)

                        Dim DataSetRow As DataSet1.BirdsOverallLogRow = DataSet1.BirdsOverallLog.NewBirdsOverallLogRow()
                        DataSetRow.MemNo = MemberNo
                        DataSetRow.MemName = strLoftName
                        DataSetRow.RingNo = RingNo
                        DataSetRow.Letters = Letters
                        DataSetRow.Year = Year
                        DataSetRow.Colour = Colour
                        DataSetRow.Sex = Sex
                        DataSetRow.Lank = iLank
                        DataSet1.BirdsOverallLog.Rows.Add(DataSetRow)
                        Me.BirdsOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        Me.BirdsOverallLogBindingSource.CancelEdit()
                        ' After this merge a bird's row can carry points in all three columns,
                        ' each summed over the races of its distance category.
                        For Each xrow In (From r In DataSet1.BirdsOverallLog
                                Where r.MemNo = MemberNo And r.RingNo = RingNo And r.Letters = Letters And r.Year = Year)
                            Dim iOldPoints As Integer = xrow.Lank
                            xrow.Lank = iOldPoints + iLank
                            Me.BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    iLank = iLank - 1
                Next row2
            Next

        End If

        ' No rows means no result passed the filters in any of the three passes, for example when
        ' there are no programme races for the chosen category or no results for the organisation.
        ' The report is then not opened.
        If DataSet1.BirdsOverallLog.Count = 0 Then
            MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
            Return
        End If

        ' OrgName comes from a full club name only in Club mode. Union, Fed and Combine modes
        ' print the combo box text as it stands.
        If ClubRadioButton.Checked = True Then
            ' Needs a Clubs row whose ClubName equals the selection, because First below throws
            ' InvalidOperationException when there is none.
            Dim qClubName = From row In DataSet1.Clubs
            Where row.ClubName = OrganisationComboBox.Text
            Select row
            ' Formula field text is a Crystal formula, so the name is set as a single-quoted
            ' string literal. In club mode the name comes from the Clubs row whose ClubName equals
            ' the selected organisation.
            BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & qClubName.First.ClubFullName.Replace("'", "''") & "'"
            ' A non-empty ComboBox1 is appended after a dash and replaces the name set above. Each
            ' piece has its single quotes doubled so the text stays one Crystal string; for
            ' example, ST JOHN'S becomes 'ST JOHN''S'.
            If ComboBox1.Text <> "" Then BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & qClubName.First.ClubFullName.Replace("'", "''") & " - " & ComboBox1.Text.Replace("'", "''") & "'"
        Else
            ' Outside Club mode the organisation text itself becomes the title, with the same
            ' quote doubling and the same ComboBox1 suffix rule on the next line.
            BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & "'"
            If ComboBox1.Text <> "" Then BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.Replace("'", "''") & " - " & ComboBox1.Text.Replace("'", "''") & "'"
        End If
        ' The title mapping mirrors the RaceType choice at the top, with OtherBirds giving OPEN
        ' RACES here and RaceType OPEN there. It stays empty when no category button is checked.
        Dim strSchemeName As String = ""
        If AllBirdsRadioButton.Checked Then
            strSchemeName = "ALL RACES"
        ElseIf YearlingRadioButton.Checked Then
            strSchemeName = "YEARLING RACES"
        ElseIf OtherBirdsRadioButton.Checked Then
            strSchemeName = "OPEN RACES"
        ElseIf TrainingRadioButton.Checked Then
            strSchemeName = "TRAINING RACES"
        End If

        ' With All Birds checked this produces 'OVERALL  -  ALL RACES', where the two spaces
        ' around the dash are part of the printed title.
        BirdsOverallLogRprt.DataDefinition.FormulaFields("SchemeName").Text = "'OVERALL  -  " & strSchemeName & "'"
        BirdsOverallLogRprt.DataDefinition.FormulaFields("LogName").Text = "'BIRDS LOG'"
        ' League mode puts the scheme name in front of the log name, so a scheme called NORTH
        ' gives 'NORTH - BIRDS LOG'.
        If LeagueRadioButton.Checked = True Then
            BirdsOverallLogRprt.DataDefinition.FormulaFields("LogName").Text = "'" & SchemeComboBox.Text.Replace("'", "''") & " - BIRDS LOG'"
        End If

        ' The whole DataSet1 is passed to the report, which reads the BirdsOverallLog rows built
        ' above.
        BirdsOverallLogRprt.SetDataSource(DataSet1)

        ' The report object is assigned to the viewer on the Reports form before Show, so the
        ' viewer opens with this log loaded.
        Reports.CrystalReportViewer1.ReportSource = BirdsOverallLogRprt
        Reports.Show()

    End Sub

    ''' <summary>
    ''' Runs a typed column getter and returns an empty string when the column is null, because
    ''' typed DataSet getters throw StrongTypingException for DBNull. Only that exception is caught,
    ''' so any other error still reaches the caller's Catch and sends the result to the merge path.
    ''' </summary>
    Private Function ReadText(ByVal read As Func(Of String)) As String
        Try
            Return read()
        Catch ex As System.Data.StrongTypingException
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The loft name from the member's Members rows or, for a member no longer listed there, the
    ''' name that the member's results carry in GetSchemeLog.
    ''' </summary>
    Private Function LoftNameOf(ByVal MemberRows As IEnumerable(Of DataSet1.MembersRow), ByVal MemNo As String) As String
        ' Members rows take priority, and First is reached only after Any has found a row.
        If MemberRows.Any Then Return MemberRows.First.LoftName
        ' Falls back to the first GetSchemeLog row with this MemNo. First throws
        ' InvalidOperationException when there is none, so the member must appear either in
        ' Members or in GetSchemeLog.
        Return (From g In DataSet1.GetSchemeLog Where g.MemNo = MemNo).First.MemName
    End Function

End Class
