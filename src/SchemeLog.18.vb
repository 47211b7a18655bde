Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    Sub BirdsOverallLog()
        Dim strSection As String = ""
        ' The section code chosen here filters both the race programme and the race results. The
        ' report title set further down uses the same four buttons.
        If AllBirdsRadioButton.Checked = True Then
            strSection = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            strSection = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            strSection = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            strSection = "TRAINING"
        End If
        ' Merged birds have points added to existing rows. Without this clear, running the log
        ' again would add onto the previous run's totals.
        DataSet1.BirdsOverallLog.Clear()

        Dim qSchemes = From row In DataSet1.Schemes
                        Where row.SchemeNo = strScheme And row.Organisation = OrgCode
                        Select row

        Dim iMaxPoints As Integer
        If qSchemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Return
        Else
            ' MaxPoints sets both how many birds score per race and the points for first place. If
            ' several scheme rows match, only the first one counts.
            iMaxPoints = qSchemes.First.MaxPoints
        End If

        If qSchemes.Count > 0 Then
            'Overall Club Log
            Dim qRaceProgram = (From row In DataSet1.RaceProgram
            Where row.SchemeNo = strScheme And row.Organisation = OrgCode And row.Section = strSection
            Select row)

            ' This is the first pass. It fills the Kort column from each race's club-level point
            ' columns. Races come only from this scheme's programme for the selected section, and
            ' results are matched to a race by name.
            For Each row In qRaceProgram

                Dim RaceName As String = row.RaceName
                Dim qResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' One of the Union, Club, Fed or Combine buttons must be checked so that qResults
                ' is set before the loop below. The League button takes priority over the
                ' IncludeJuniors setting. When League is checked, the juniors setting does not
                ' change which column is used.
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' Only the top iMaxPoints results per race score. Birds with equal points
                        ' are ordered by their row order in RaceResults, so tied birds still
                        ' receive different log points.
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.ClubPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.UnionPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeaguePoints Descending).Take(iMaxPoints)

                    End If

                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.UnionClubPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.UnionClubsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueClubsPoints Descending).Take(iMaxPoints)

                    End If

                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.FedPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.FedJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueFedPoints Descending).Take(iMaxPoints)

                    End If

                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.CombinedPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.CombinedJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueCombinedPoints Descending).Take(iMaxPoints)

                    End If

                End If

                Dim MemberNo As String = ""
                Dim strLoftName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Points start at the scheme maximum and fall by one per place. With MaxPoints 10,
                ' first place gets 10 and tenth gets 1. Take(iMaxPoints) stops before anyone
                ' reaches 0. A bird placing 1st in one race (10) and 3rd in another (8) ends with
                ' Kort 18.
                Dim iKort As Integer = iMaxPoints
                For Each row2 In qResults
                    ' Each bird gets one row in the log. The first time it places, a new row is
                    ' added. If Rows.Add rejects the row, for example on a duplicate key, the
                    ' Catch adds these points to the bird's existing row instead. Any exception
                    ' inside this Try is handled the same way.
                    Try
                        ' The values are held in locals declared outside the Try, so the Catch can
                        ' find the bird's existing row with them.
                        MemberNo = row2.MemberNo
                        strLoftName = row2.LoftName
                        RingNo = row2.RingNo
                        Letters = row2.Letters
                        Year = row2.Year
                        Colour = row2.Colour
                        Sex = row2.Sex

                        ' NewBirdsOverallLogRow returns a detached row. The table only changes
                        ' when Rows.Add succeeds.
                        Dim DataSetRow As DataSet1.BirdsOverallLogRow = DataSet1.BirdsOverallLog.NewBirdsOverallLogRow()
                        DataSetRow.MemNo = MemberNo
                        DataSetRow.MemName = strLoftName
                        DataSetRow.RingNo = RingNo
                        DataSetRow.Letters = Letters
                        DataSetRow.Year = Year
                        DataSetRow.Colour = Colour
                        DataSetRow.Sex = Sex
                        ' This pass sets only Kort. Middle and Lank are set by the later passes on
                        ' the same row.
                        DataSetRow.Kort = iKort
                        DataSet1.BirdsOverallLog.Rows.Add(DataSetRow)
                        Me.BirdsOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' The rejected row is never attached to the table, so nothing is rolled
                        ' back there. Only the binding source's pending edit is cancelled before
                        ' the existing rows are updated.
                        Me.BirdsOverallLogBindingSource.CancelEdit()
                        ' Existing rows are matched on member, ring, letters and year only. Loft
                        ' name, colour and sex therefore keep the values from the bird's first
                        ' placing. This match uses the locals filled in the Try, so those fields
                        ' must be copied before Rows.Add runs.
                        For Each xrow In (From r In DataSet1.BirdsOverallLog
                                Where r.MemNo = MemberNo And r.RingNo = RingNo And r.Letters = Letters And r.Year = Year)
                            Dim ichange As Integer = xrow.Kort
                            xrow.Kort = ichange + iKort
                            Me.BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    ' The decrement sits outside the Try so it runs whether the row was added or
                    ' merged. The next bird in the same race always gets one point less.
                    iKort = iKort - 1
                Next row2
            Next

            'Overall Scheme Log
            qRaceProgram = (From row In DataSet1.RaceProgram
                            Where row.SchemeNo = strScheme And row.Organisation = OrgCode And row.Section = strSection
                            Select row)

            ' This is the second pass. It fills Middle from the scheme point columns, using the
            ' same selection rules and the same add-or-merge logic as the first pass. A bird
            ' already logged in the first pass has Middle added to that row.
            For Each row In qRaceProgram
                Dim RaceName As String = row.RaceName
                Dim qResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemePoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueSchemePoints Descending).Take(iMaxPoints)

                    End If

                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeClubPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeClubsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueSchemeClubsPoints Descending).Take(iMaxPoints)

                    End If

                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFedPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFedJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueSchemeFedPoints Descending).Take(iMaxPoints)

                    End If

                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeCombinedPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeCombinedJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueSchemeCombinedPoints Descending).Take(iMaxPoints)

                    End If

                End If

                Dim MemberNo As String = ""
                Dim strLoftName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Middle uses the same scale as Kort: the maximum for first place, then one less
                ' for each later place.
                Dim iMiddle As Integer = iMaxPoints
                For Each row2 In qResults
                    Try
                        MemberNo = row2.MemberNo
                        strLoftName = row2.LoftName
                        RingNo = row2.RingNo
                        Letters = row2.Letters
                        Year = row2.Year
                        Colour = row2.Colour
                        Sex = row2.Sex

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
                        ' The match is the same as in the first pass. Middle points for a bird
                        ' already in the log are added to its existing row.
                        For Each xrow In (From r In DataSet1.BirdsOverallLog
                                Where r.MemNo = MemberNo And r.RingNo = RingNo And r.Letters = Letters And r.Year = Year)
                            Dim ichange As Integer = xrow.Middle
                            xrow.Middle = ichange + iMiddle
                            Me.BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    iMiddle = iMiddle - 1
                Next row2
            Next

            'Overall FSC Log
            qRaceProgram = (From row In DataSet1.RaceProgram
                            Where row.SchemeNo = strScheme And row.Organisation = OrgCode And row.Section = strSection
                            Select row)

            ' This is the third pass. It fills Lank from the FSC point columns, with the same
            ' selection rules and merge logic as the other two passes.
            For Each row In qRaceProgram
                Dim RaceName As String = row.RaceName
                Dim qResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.FSCPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.FSCJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueFSCPoints Descending).Take(iMaxPoints)

                    End If

                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFSCPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFSCJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueSchemeFSCPoints Descending).Take(iMaxPoints)

                    End If

                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFSCFedPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFSCFedJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueSchemeFSCFedPoints Descending).Take(iMaxPoints)

                    End If

                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFSCCombinedPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.SchemeFSCCombinedJuniorsPoints Descending).Take(iMaxPoints)

                    End If
                    If LeagueRadioButton.Checked = True Then
                        qResults = (From row2 In DataSet1.RaceResults
                                            Where row2.SchemeNo = strScheme And _
                                                row2.Organisation = OrgCode And _
                                                row2.Section = strSection And _
                                                row2.Race = RaceName
                                            Select row2 Order By row2.LeagueSchemeFSCCombinedPoints Descending).Take(iMaxPoints)

                    End If

                End If

                Dim MemberNo As String = ""
                Dim strLoftName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Lank uses the same scale as Kort and Middle.
                Dim iLank As Integer = iMaxPoints
                For Each row2 In qResults
                    Try
                        MemberNo = row2.MemberNo
                        strLoftName = row2.LoftName
                        RingNo = row2.RingNo
                        Letters = row2.Letters
                        Year = row2.Year
                        Colour = row2.Colour
                        Sex = row2.Sex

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
                        ' The match is the same as in the other passes. Lank points accumulate on
                        ' the bird's existing row.
                        For Each xrow In (From r In DataSet1.BirdsOverallLog
                                Where r.MemNo = MemberNo And r.RingNo = RingNo And r.Letters = Letters And r.Year = Year)
                            Dim ichange As Integer = xrow.Lank
                            xrow.Lank = ichange + iLank
                            Me.BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    iLank = iLank - 1
                Next row2
            Next

        End If

        ' This runs after all three passes. If no race produced a scoring result in any of them,
        ' the report is not shown.
        If DataSet1.BirdsOverallLog.Count = 0 Then
            MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
            Return
        End If

        If ClubRadioButton.Checked = True Then
            Dim qClubName = From row In DataSet1.Clubs
            Where row.ClubNo = OrgCode
            Select row
            ' Formula field text is a Crystal formula, so the name is set as a single-quoted
            ' string literal. In club mode the name comes from the Clubs row whose ClubNo equals
            ' OrgCode.
            BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & qClubName.First.ClubFullName & "'"
            ' When ComboBox1 has text, the title becomes "<club full name> - <ComboBox1 text>".
            ' This replaces the value set on the line above.
            If ComboBox1.Text <> "" Then BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & qClubName.First.ClubFullName & " - " & ComboBox1.Text & "'"
        Else
            ' For every level other than Club, the organisation name is taken from the combo box
            ' text as shown, not looked up.
            BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text & "'"
            If ComboBox1.Text <> "" Then BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text & " - " & ComboBox1.Text & "'"
        End If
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

        ' The quotes make this a string literal in the formula. The scheme name stays empty if no
        ' section button is checked.
        BirdsOverallLogRprt.DataDefinition.FormulaFields("SchemeName").Text = "'OVERALL  -  " & strSchemeName & "'"
        BirdsOverallLogRprt.DataDefinition.FormulaFields("LogName").Text = "'BIRDS LOG'"
        ' For league logs, the selected scheme's text is put in front of the log name. This
        ' replaces the default set above.
        If LeagueRadioButton.Checked = True Then
            BirdsOverallLogRprt.DataDefinition.FormulaFields("LogName").Text = "'" & SchemeComboBox.Text & " - BIRDS LOG'"
        End If

        ' The whole DataSet1 is given to the report, and the report reads the BirdsOverallLog rows
        ' built above. The data source is assigned only after all three passes have finished.
        BirdsOverallLogRprt.SetDataSource(DataSet1)

        Reports.CrystalReportViewer1.ReportSource = BirdsOverallLogRprt
        Reports.Show()

    End Sub

End Class
