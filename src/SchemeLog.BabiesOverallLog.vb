' Totals place points per bird across the race programme into DataSet1.BirdsOverallLog, then hands
' the whole dataset to a Crystal report. MaxPoints from the first scheme found for the
' organisation both caps how many results per race score and gives the points for first place.
' Each pass ranks a race's results by Velocity and feeds them one by one into the log: the Try
' adds a new row, and the Catch adds the points to any existing row with the same member, ring,
' letters and year. The three passes run in order over one shared table, so later passes add their
' column onto rows the earlier ones created. After the passes, the report's OrgName, SchemeName
' and LogName formulas are set and the report form is shown.
Imports System.Data.SqlServerCe

Partial Public Class SchemeLog
    Inherits Form

    ''' <summary>
    ''' Builds the babies overall log for the selected organisation's scheme, race category and scope. For
    ''' each race in the program, the top MxPts results by Velocity earn place points, from MxPts
    ''' for first down to 1, and the points are summed per bird. Three passes, over the short,
    ''' middle and long distance races, write into Kort, Middle and Lank. The log is then shown
    ''' through the Crystal report.
    ''' </summary>
    Sub BabiesOverallLog()
        ' If no category button is checked, RaceType stays empty, and only races whose RaceType
        ' is empty are matched.
        Dim RaceType As String = ""
        ' The checks stop at the first checked button. "E" is not matched against RaceType as
        ' text; it turns on the Or clause in each programme query, so every race of the category
        ' is taken, whatever its RaceType.
        If AllBirdsRadioButton.Checked = True Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceType = "TRAINING"
        End If
        ' Emptied first because every pass adds to the rows already in the table: rows left from
        ' an earlier run would stay in the report and could be matched in the Catch paths and have
        ' new points added to them.
        DataSet1.BirdsOverallLog.Clear()
        ' Deferred query: the Count test and First below each run it again over Schemes. Only
        ' Organisation is compared, so SchemeComboBox plays no part in choosing MaxPoints; with
        ' several schemes for one organisation, the first in table order wins.
        Dim SelSchemes = From Sch In DataSet1.Schemes
                         Where Sch.Organisation = OrganisationComboBox.Text
                         Select Sch
        Dim MxPts As Integer
        ' With no scheme, the method ends before any pass runs, so BirdsOverallLog stays empty
        ' after the Clear and no report is shown.
        If SelSchemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        Else
            ' MxPts sets both the Take cut-off and the first-place points. Example: MaxPoints 5
            ' lets five birds score per race, at 5, 4, 3, 2 and 1. A MaxPoints of 0 or less makes
            ' Take return no rows, so no bird scores.
            MxPts = SelSchemes.First.MaxPoints
        End If
        If SelSchemes.Count > 0 Then
            ' Category is compared as an exact string, so a race whose Category differs in case or
            ' spacing from all three category texts is counted in no pass.
            Dim SelProgram = From A In DataSet1.RaceProgram
                 Where (A.RaceType = RaceType Or RaceType = "E") And A.Category = "SHORT DISTANCE"
                 Select A
            ' Pass 1: the short-distance races; place points go into Kort.
            For Each X As DataSet1.RaceProgramRow In SelProgram
                ' RaceName is a local of this iteration that the queries below capture; they are
                ' enumerated within the same iteration, so each one sees this race's name.
                Dim RaceName As String = X.RaceName
                ' One of Union, Club, Fed or Combine must be checked for SelRslts to be set; with
                ' none checked it stays Nothing, and the For Each below raises
                ' NullReferenceException.
                Dim SelRslts As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                ' Within each scope, the three If blocks test League and IncludeJuniors so that
                ' their conditions never overlap, and exactly one of them assigns SelRslts.
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' VB And does not short-circuit, so the Substring in this Where runs for
                        ' every RaceResults row: every MemberNo needs at least three characters,
                        ' or ArgumentOutOfRangeException is raised when the query is enumerated.
                        ' A "J" as the third character of MemberNo marks a junior, which is
                        ' excluded here.
                        SelRslts = (From A In DataSet1.RaceResults
                              Where A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    ' With juniors included, the "J" test is dropped.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        ' Union with juniors has no organisation test at all: every result of the
                        ' race is ranked, across all clubs, feds and leagues. Without the
                        ' Substring, no MemberNo length rule applies.
                        SelRslts = (From A In DataSet1.RaceResults
                              Where A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    ' League ignores IncludeJuniors: every bird of the chosen scheme in this
                    ' race is ranked.
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf ClubRadioButton.Checked = True Then
                    ' Club scope adds a Club test against the organisation text to each of the
                    ' three Union queries; the junior test and its three-character MemberNo rule
                    ' carry over unchanged.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        ' League within Club needs both League and Club to match, so a bird of the
                        ' scheme flying for another club is not ranked here.
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' Fed scope works like Club but compares the Fed column with the same
                        ' organisation text.
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' Combine scope takes a result when either Combine1 or Combine2 equals the
                        ' organisation text. A row whose two columns both match is still one
                        ' result, ranked once.
                        SelRslts = (From A In DataSet1.RaceResults
                        Where (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        ' The League test is joined by And to the bracketed Combine test, so the
                        ' Or applies only between Combine1 and Combine2.
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                End If
                ' These locals live across all iterations of the loop below and are not reset per
                ' bird. If a read inside the Try fails partway, the fields not yet read still hold
                ' the previous bird's values, and the Catch search uses that mix.
                Dim MemNo As String = ""
                Dim MemName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' NBirds is the points for the current place and restarts at MxPts for each race.
                ' Example: MxPts 10 and three ranked results give 10, 9 and 8. Because Take stops
                ' at MxPts rows, it never drops below 1.
                Dim NBirds As Integer = MxPts
                ' The Where and the ordering run here, outside the Try. OrderBy is stable, so
                ' equal velocities keep RaceResults order and the earlier rows win at the MxPts
                ' cut-off.
                For Each Y As DataSet1.RaceResultsRow In SelRslts
                    Try
                        ' Only MemNo, RingNo, Letters and Year later identify the bird; MemName,
                        ' Colour and Sex are only stored on a new row.
                        MemNo = ReadText(Function() Y.MemberNo)
                        MemName = ReadText(Function() Y.LoftName)
                        RingNo = ReadText(Function() Y.RingNo)
                        Letters = ReadText(Function() Y.Letters)
                        Year = ReadText(Function() Y.Year)
                        Colour = ReadText(Function() Y.Colour)
                        Sex = ReadText(Function() Y.Sex)
                        ' NewBirdsOverallLogRow builds a detached row with the table's columns. It
                        ' joins the table only at Rows.Add, so a failure before that leaves no
                        ' partial row in the log.
                        Dim R As DataSet1.BirdsOverallLogRow = Me.DataSet1.BirdsOverallLog.NewBirdsOverallLogRow
                        With R
                            .MemNo = MemNo
                            .MemName = MemName
                            .RingNo = RingNo
                            .Letters = Letters
                            .Year = Year
                            .Colour = Colour
                            .Sex = Sex
                            ' Only Kort is set here. Middle and Lank on a new row keep whatever
                            ' default the table gives them.
                            .Kort = NBirds
                        End With
                        ' Summing per bird depends on this Add failing for a bird already in the
                        ' log. Any exception, from here or from the reads above, goes to the
                        ' Catch, which adds points instead of inserting.
                        Me.DataSet1.BirdsOverallLog.Rows.Add(R)
                        ' Commits the binding source's pending edit after each added row.
                        BirdsOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' Drops the binding source's pending edit before existing rows are
                        ' changed.
                        BirdsOverallLogBindingSource.CancelEdit()
                        ' Only the four identity fields are matched; the new result's MemName,
                        ' Colour and Sex are neither compared nor written back. If no row matches,
                        ' the exception is swallowed and this result's points are dropped.
                        Dim BirdRows = From A In DataSet1.BirdsOverallLog
                                Where A.MemNo = MemNo _
                                And A.RingNo = RingNo _
                                And A.Letters = Letters _
                                And A.Year = Year
                                Select A
                        ' Every matching row is credited, so two log rows sharing the four fields
                        ' would each get the points.
                        For Each Z As DataSet1.BirdsOverallLogRow In BirdRows
                            ' Within pass 1, every row in the log was added by this pass, so Kort
                            ' has been set on it before it is read here.
                            Dim OldPoints As Integer = Z.Kort
                            ' Example: a bird holding 10 Kort points that places third with MxPts
                            ' 10 gets NBirds 8, giving 18.
                            Z.Kort = OldPoints + NBirds
                            BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    ' Decremented after both the insert path and the Catch path, so the
                    ' next-ranked result gets one point less whether or not this bird was new.
                    NBirds -= 1
                Next
            Next
            ' Pass 2 takes the middle-distance races and repeats pass 1's result selection,
            ' writing to Middle. A change to any scope query must be made in all three passes to
            ' keep Kort, Middle and Lank in step.
            Dim SelProgram1 = From A In DataSet1.RaceProgram
                                    Where (A.RaceType = RaceType Or RaceType = "E") And A.Category = "MIDDLE DISTANCE"
                                    Select A
            ' Same flow over the same RaceResults. A bird already in the log from pass 1 relies on
            ' the Catch path to gain Middle points on its existing row.
            For Each X As DataSet1.RaceProgramRow In SelProgram1
                Dim RaceName As String = X.RaceName
                Dim SelRslts As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                              Where A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        ' As in pass 1, the juniors-included query has no Substring, so short
                        ' MemberNo values cause no error here.
                        SelRslts = (From A In DataSet1.RaceResults
                              Where A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                End If
                Dim MemNo As String = ""
                Dim MemName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Restarts at MxPts for each middle-distance race, independent of how many birds
                ' scored in pass 1.
                Dim NBirds As Integer = MxPts
                For Each Y As DataSet1.RaceResultsRow In SelRslts
                    Try
                        MemNo = ReadText(Function() Y.MemberNo)
                        MemName = ReadText(Function() Y.LoftName)
                        RingNo = ReadText(Function() Y.RingNo)
                        Letters = ReadText(Function() Y.Letters)
                        Year = ReadText(Function() Y.Year)
                        Colour = ReadText(Function() Y.Colour)
                        Sex = ReadText(Function() Y.Sex)
                        Dim R As DataSet1.BirdsOverallLogRow = Me.DataSet1.BirdsOverallLog.NewBirdsOverallLogRow
                        With R
                            .MemNo = MemNo
                            .MemName = MemName
                            .RingNo = RingNo
                            .Letters = Letters
                            .Year = Year
                            .Colour = Colour
                            .Sex = Sex
                            ' Only Middle is set on a row created in this pass; its Kort keeps the
                            ' column default, and that is what the report shows for a bird with no
                            ' short-distance points.
                            .Middle = NBirds
                        End With
                        Me.DataSet1.BirdsOverallLog.Rows.Add(R)
                        BirdsOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        BirdsOverallLogBindingSource.CancelEdit()
                        Dim BirdRows = From A In DataSet1.BirdsOverallLog
                                                Where A.MemNo = MemNo _
                                                And A.RingNo = RingNo _
                                                And A.Letters = Letters _
                                                And A.Year = Year
                                                Select A
                        For Each Z As DataSet1.BirdsOverallLogRow In BirdRows
                            ' A row added in pass 1 never had Middle assigned, so what Z.Middle
                            ' returns here depends on the column's default. An exception raised
                            ' inside this Catch is not caught and ends the method.
                            Dim OldPoints As Integer = Z.Middle
                            ' Example: a row holding Middle 7 whose bird wins with MxPts 10
                            ' becomes 17.
                            Z.Middle = OldPoints + NBirds
                            BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    NBirds -= 1
                Next
            Next

            ' Pass 3 takes the long-distance races with the same selection, writing into Lank.
            Dim SelProgram2 = From A In DataSet1.RaceProgram
                                    Where (A.RaceType = RaceType Or RaceType = "E") And A.Category = "LONG DISTANCE"
                                    Select A
            ' Category must equal "LONG DISTANCE" exactly for a race to be counted here.
            For Each X As DataSet1.RaceProgramRow In SelProgram2
                Dim RaceName As String = X.RaceName
                Dim SelRslts As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                If UnionRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                              Where A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                              Where A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf ClubRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.Club = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf FedRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And A.Fed = OrganisationComboBox.Text _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                ElseIf CombineRadioButton.Checked = True Then
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName _
                              And Not A.MemberNo.Substring(2, 1) = "J"
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                    If LeagueRadioButton.Checked = True Then
                        SelRslts = (From A In DataSet1.RaceResults
                        Where A.League = SchemeComboBox.Text _
                              And (A.Combine1 = OrganisationComboBox.Text Or A.Combine2 = OrganisationComboBox.Text) _
                              And A.RaceName = RaceName
                        Select A
                        Order By A.Velocity Descending).Take(MxPts)
                    End If
                End If
                Dim MemNo As String = ""
                Dim MemName As String = ""
                Dim RingNo As String = ""
                Dim Letters As String = ""
                Dim Year As String = ""
                Dim Colour As String = ""
                Dim Sex As String = ""
                ' Restarts at MxPts for each long-distance race.
                Dim NBirds As Integer = MxPts
                For Each Y As DataSet1.RaceResultsRow In SelRslts
                    Try
                        MemNo = ReadText(Function() Y.MemberNo)
                        MemName = ReadText(Function() Y.LoftName)
                        RingNo = ReadText(Function() Y.RingNo)
                        Letters = ReadText(Function() Y.Letters)
                        Year = ReadText(Function() Y.Year)
                        Colour = ReadText(Function() Y.Colour)
                        Sex = ReadText(Function() Y.Sex)
                        Dim R As DataSet1.BirdsOverallLogRow = Me.DataSet1.BirdsOverallLog.NewBirdsOverallLogRow
                        With R
                            .MemNo = MemNo
                            .MemName = MemName
                            .RingNo = RingNo
                            .Letters = Letters
                            .Year = Year
                            .Colour = Colour
                            .Sex = Sex
                            ' Lank is the only points column set on a row first created in this
                            ' pass.
                            .Lank = NBirds
                        End With
                        Me.DataSet1.BirdsOverallLog.Rows.Add(R)
                        BirdsOverallLogBindingSource.EndEdit()
                    Catch ex As Exception
                        BirdsOverallLogBindingSource.CancelEdit()
                        Dim BirdRows = From A In DataSet1.BirdsOverallLog
                                                Where A.MemNo = MemNo _
                                                And A.RingNo = RingNo _
                                                And A.Letters = Letters _
                                                And A.Year = Year
                                                Select A
                        For Each Z As DataSet1.BirdsOverallLogRow In BirdRows
                            ' Rows from passes 1 and 2 reach here without Lank having been set, so
                            ' this read depends on the column default. Kort and Middle on the row
                            ' are left as they are.
                            Dim OldPoints As Integer = Z.Lank
                            Z.Lank = OldPoints + NBirds
                            BirdsOverallLogBindingSource.EndEdit()
                        Next
                    End Try
                    ' The next result of this race scores one point less.
                    NBirds -= 1
                Next
            Next
        End If

        ' Also reached when races had results but none passed the scope filters; the message then
        ' means no bird scored in any category.
        If DataSet1.BirdsOverallLog.Count = 0 Then
            MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
            Exit Sub
        End If

        'Print Report
        '=============
        Dim SelClub = From Clb In DataSet1.Clubs
                      Where Clb.ClubName = OrganisationComboBox.Text
                       Select Clb
        ' Only the Club scope evaluates SelClub, and First throws InvalidOperationException if no
        ' club has a ClubName equal to the organisation text. The other scopes print the
        ' organisation text as it is.
        If ClubRadioButton.Checked = True Then
            ' Formula texts are wrapped in single quotes to form Crystal string literals, so the
            ' names and the ComboBox1 text have single quotes doubled.
            BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" + SelClub.First.ClubFullName.Replace("'", "''") + "'"
            ' A non-empty ComboBox1 text replaces the OrgName just set with the full name, " - "
            ' and that text. The first assignment stands only when ComboBox1 is empty.
            If ComboBox1.Text <> "" Then
                BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" + SelClub.First.ClubFullName.Replace("'", "''") + " - " + ComboBox1.Text.Replace("'", "''") + "'"
            End If
        Else
            ' Other scopes print the organisation text itself, quoted the same way.
            BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" + OrganisationComboBox.Text.Replace("'", "''") + "'"
            If ComboBox1.Text <> "" Then
                BirdsOverallLogRprt.DataDefinition.FormulaFields("OrgName").Text = "'" + OrganisationComboBox.Text.Replace("'", "''") + " - " + ComboBox1.Text.Replace("'", "''") + "'"
            End If
        End If
        ' EventName follows the same buttons as RaceType. When none is checked it stays empty, and
        ' the title reads "OVERALL  -  " with nothing after it.
        Dim EventName As String = ""
        ' Checked in a different order from the RaceType chain; the two agree only when just one
        ' of these buttons is checked.
        If AllBirdsRadioButton.Checked = True Then
            EventName = "ALL RACES"
        ElseIf YearlingRadioButton.Checked = True Then
            EventName = "YEARLING RACES"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            EventName = "OPEN RACES"
        ElseIf TrainingRadioButton.Checked = True Then
            EventName = "TRAINING RACES"
        End If

        ' EventName holds only the fixed texts above, so it needs no quote doubling inside the
        ' Crystal string.
        BirdsOverallLogRprt.DataDefinition.FormulaFields("SchemeName").Text = "'OVERALL  -  " + EventName + "'"
        ' Default title, replaced below when League is checked.
        BirdsOverallLogRprt.DataDefinition.FormulaFields("LogName").Text = "'BABIES LOG'"
        If LeagueRadioButton.Checked = True Then
            ' The scheme text has its quotes doubled, like the organisation text.
            BirdsOverallLogRprt.DataDefinition.FormulaFields("LogName").Text = "'" + SchemeComboBox.Text.Replace("'", "''") + " - BABIES LOG'"
        End If
        ' The report is given all of DataSet1 once every formula field has been set.
        BirdsOverallLogRprt.SetDataSource(DataSet1)
        ' Reports is used through its default form instance, and its viewer is given the report
        ' object.
        Reports.CrystalReportViewer1.ReportSource = BirdsOverallLogRprt
        ' Show is non-modal, so the method returns while the report form stays open.
        Reports.Show()
    End Sub
End Class
