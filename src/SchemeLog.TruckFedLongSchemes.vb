' Builds a long-distance truck race log for the organisation chosen on the form and shows it as a
' Crystal report. For each long-distance truck race, it ranks the results of that race's Race1 and
' Race2 by velocity and gives falling place points to the top birds. It sums those points per
' member in the scratch GetSchemeLog table and writes each sum into that race's numbered column of
' SchemeLog. It then writes race headers into formula fields of a landscape report when there are
' more than eight such races, or a portrait one otherwise, and passes the filled DataSet1 to the
' chosen report. The first matching scheme supplies both the point count and the first-bird or
' single-bird rule, used for scoring and for the report caption.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Schemes, TruckRaceProgram, RaceResults and Members from DataSet1 without loading them,
    ''' and rebuilds GetSchemeLog and SchemeLog from nothing. The league radio button and the
    ''' IncludeJuniors setting decide which results count.
    ''' </summary>
    Public Sub TruckFedLongSchemes()

        ' Both output tables are emptied first so that a second run does not add its rows or sums
        ' to those left by the previous run.
        Me.DataSet1.GetSchemeLog.Clear()
        Me.DataSet1.SchemeLog.Clear()

        ' The query is deferred, so each Count and First() below runs it again over Schemes. Only
        ' the first matching scheme's settings are used, even when several match.
        Dim Schemes = (From Scheme In Me.DataSet1.Schemes
                       Where Scheme.Organisation = OrganisationComboBox.Text
                       Select Scheme)
        If Schemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' MaxPoints does two jobs: it caps how many ranked results count per truck race, and it is
        ' the number of points given to the fastest of them.
        Dim NumberOfBirds = Schemes.First().MaxPoints

        If Schemes.Count > 0 Then
            ' The header loop further down uses the same filter. Both loops must walk these rows
            ' in the same order so that race N's points land in column RN under header RaceN.
            Dim TruckRaces = (From race In Me.DataSet1.TruckRaceProgram
                            Where race.Race1 <> "X" And race.Category = "LONG DISTANCE"
                            Select
                            race)
            ' RaceCounter is the 1-based position of the current truck race and picks which R
            ' column receives the sums.
            Dim RaceCounter = 0



            For Each TruckRace In TruckRaces
                Dim Race1 = TruckRace.Race1
                Dim Race2 = TruckRace.Race2
                RaceCounter = RaceCounter + 1

                ' One of the three branches below always assigns this, because together they cover
                ' league mode and non-league mode with the setting on or off.
                Dim ResultR1 As IEnumerable(Of DataSet1.RaceResultsRow)
                ResultR1 = Nothing

                ' Val reads the leading number of the member number, so 12 passes while a value
                ' starting with a letter gives 0 and is left out. With IncludeJuniors on, this
                ' filter is dropped.
                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                    ' The results of both races of the truck race are ranked together by
                    ' Velocity, fastest first.
                    ResultR1 = (From result1 In Me.DataSet1.RaceResults
                                Where result1.Fed = OrganisationComboBox.Text AndAlso (result1.RaceName = Race1 OrElse result1.RaceName = Race2) AndAlso Val(result1.MemberNo) > 0
                                Order By result1.Velocity Descending
                               Select result1).Take(NumberOfBirds)
                End If

                If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                    ResultR1 = (From result1 In Me.DataSet1.RaceResults
                                Where result1.Fed = OrganisationComboBox.Text AndAlso (result1.RaceName = Race1 OrElse result1.RaceName = Race2)
                                Order By result1.Velocity Descending
                               Select result1).Take(NumberOfBirds)
                End If


                ' League mode matches every league whose name starts with the scheme text, not one
                ' exact league. Like treats * ? # [ in that text as pattern characters.
                If LeagueRadioButton.Checked = True Then
                    ResultR1 = (From result1 In Me.DataSet1.RaceResults
                                Where result1.Fed = OrganisationComboBox.Text AndAlso (result1.RaceName = Race1 OrElse result1.RaceName = Race2) AndAlso (result1.League Like (SchemeComboBox.Text & "*"))
                                Order By result1.Velocity Descending
                               Select result1).Take(NumberOfBirds)
                End If

                ' GetSchemeLog holds one truck race at a time. Clearing it here keeps each race's
                ' sums separate; without this, earlier races' points would be summed again into
                ' later columns.
                Me.DataSet1.GetSchemeLog.Clear()

                ' MemberList only records members already scored in the current truck race, so
                ' each member's first bird in every race counts as a first bird.
                Dim MemberList As List(Of String) = New List(Of String)()
                ' Points fall by one per place: with MaxPoints 3, the ranked birds get 3, 2 and 1.
                Dim PlacePoints = NumberOfBirds

                For Each BirdResult In ResultR1
                    Dim GSLog = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow()
                    GSLog.MemNo = BirdResult.MemberNo
                    GSLog.MemName = BirdResult.LoftName
                    ' Keeps the points from going below zero.
                    If PlacePoints < 0 Then
                        PlacePoints = 0
                    End If
                    GSLog.Points = PlacePoints

                    ' First-bird rule: a member's later birds in the same truck race still score,
                    ' but only 1 point each. With MaxPoints 3 and places A, A, B, member A gets 3
                    ' and 1, and B gets 1.
                    If (Schemes.First().FirstBirdCounts = True) Then
                        If (MemberList.Contains(BirdResult.MemberNo)) Then
                            GSLog.Points = 1
                        End If
                        MemberList.Add(BirdResult.MemberNo)

                    End If

                    ' The single-bird rule applies only when first-bird is off: later birds of the
                    ' same member score 0, yet places still count down past them. So A, A, B gives
                    ' A 3 and 0, and B 1. With neither flag set, every bird keeps its place
                    ' points.
                    If (Schemes.First().SingleBird = True AndAlso Schemes.First().FirstBirdCounts = False) Then

                        If (MemberList.Contains(BirdResult.MemberNo)) Then
                            GSLog.Points = 0
                        End If
                        MemberList.Add(BirdResult.MemberNo)

                    End If


                    Me.DataSet1.GetSchemeLog.Rows.Add(GSLog)
                    PlacePoints = PlacePoints - 1
                Next

                ' Totals per member for this truck race, highest first. Under the all-bird rule, a
                ' member with birds in first and second place at MaxPoints 3 totals 3 + 2 = 5.
                Dim SLogR1 = (From Log In Me.DataSet1.GetSchemeLog
                        Group By Log.MemNo Into group
                          Order By group.Sum(Function(x) x.Points) Descending
                          Select MemNo = MemNo, Sum = group.Sum(Function(x) x.Points))

                ' These copies are filled before the add so the catch block can still tell which
                ' member and sum it was handling.
                Dim MemNoSaved = ""
                Dim MemNameSaved As String = ""
                Dim MemPointsSaved As Integer = 0

                For Each LogRef In SLogR1
                    Dim MemberRows = (From Members In Me.DataSet1.Members
                       Where Members.MemberNo = LogRef.MemNo
                       Select Members)

                    Try
                        MemNoSaved = LogRef.MemNo

                        MemNameSaved = LoftNameOf(MemberRows, LogRef.MemNo)
                        MemPointsSaved = LogRef.Sum

                        ' A new row is tried first. If Rows.Add throws, the catch writes the same
                        ' sum into any SchemeLog rows already holding this member number. That is
                        ' how a member's points from several truck races end up on one row.
                        Dim SLog = Me.DataSet1.SchemeLog.NewSchemeLogRow()
                        SLog.MemNo = MemNoSaved
                        SLog.MemName = MemNameSaved

                        ' There are only sixteen race columns. From the seventeenth truck race on,
                        ' no case matches and the row is added without points.
                        Select Case RaceCounter
                            Case 1 : SLog.R1 = LogRef.Sum
                            Case 2 : SLog.R2 = LogRef.Sum
                            Case 3 : SLog.R3 = LogRef.Sum
                            Case 4 : SLog.R4 = LogRef.Sum
                            Case 5 : SLog.R5 = LogRef.Sum
                            Case 6 : SLog.R6 = LogRef.Sum
                            Case 7 : SLog.R7 = LogRef.Sum
                            Case 8 : SLog.R8 = LogRef.Sum
                            Case 9 : SLog.R9 = LogRef.Sum
                            Case 10 : SLog.R10 = LogRef.Sum
                            Case 11 : SLog.R11 = LogRef.Sum
                            Case 12 : SLog.R12 = LogRef.Sum
                            Case 13 : SLog.R13 = LogRef.Sum
                            Case 14 : SLog.R14 = LogRef.Sum
                            Case 15 : SLog.R15 = LogRef.Sum
                            Case 16 : SLog.R16 = LogRef.Sum
                        End Select

                        Me.DataSet1.SchemeLog.Rows.Add(SLog)
                        Me.SchemeLogBindingSource.EndEdit()
                    Catch ex As Exception
                        ' Discards any pending edit on the binding source before existing rows are
                        ' changed.
                        Me.SchemeLogBindingSource.CancelEdit()
                        ' If no row carries this member number, this race's sum for the member is
                        ' dropped.
                        Dim SLogINS = From Log In Me.DataSet1.SchemeLog
                                      Where Log.MemNo = MemNoSaved
                                      Select Log

                        For Each LogIns In SLogINS
                            Select Case RaceCounter
                                Case 1 : LogIns.R1 = MemPointsSaved
                                Case 2 : LogIns.R2 = MemPointsSaved
                                Case 3 : LogIns.R3 = MemPointsSaved
                                Case 4 : LogIns.R4 = MemPointsSaved
                                Case 5 : LogIns.R5 = MemPointsSaved
                                Case 6 : LogIns.R6 = MemPointsSaved
                                Case 7 : LogIns.R7 = MemPointsSaved
                                Case 8 : LogIns.R8 = MemPointsSaved
                                Case 9 : LogIns.R9 = MemPointsSaved
                                Case 10 : LogIns.R10 = MemPointsSaved
                                Case 11 : LogIns.R11 = MemPointsSaved
                                Case 12 : LogIns.R12 = MemPointsSaved
                                Case 13 : LogIns.R13 = MemPointsSaved
                                Case 14 : LogIns.R14 = MemPointsSaved
                                Case 15 : LogIns.R15 = MemPointsSaved
                                Case 16 : LogIns.R16 = MemPointsSaved
                            End Select
                            Me.SchemeLogBindingSource.EndEdit()
                        Next

                    End Try

                Next


            Next

        End If

        'LANDSCAPE
        Dim raceHeaders = (From raceC In Me.DataSet1.TruckRaceProgram
                           Where raceC.Race1 <> "X" And raceC.Category = "LONG DISTANCE"
                           Select
         raceC)

        ' Only one layout branch below runs, since they test Count > 8 and Count <= 8 on the same
        ' rows, so this counter starts from 0 in either one.
        Dim RaceCounterHdr = 0


        ' The landscape report has formula fields Race1 to Race16, while the portrait one has only
        ' Race1 to Race8.
        If raceHeaders.Count > 8 Then

            For Each TruckRace In raceHeaders

                ' A header is the first six characters of the race name with single quotes
                ' doubled, then wrapped in quotes to form a formula string literal. Dad's Race
                ' becomes 'Dad''s '. Shorter names are used whole.
                Dim RaceTitle = Replace(Mid(TruckRace.RaceName, 1, 6), "'", "''")
                RaceCounterHdr = RaceCounterHdr + 1
                Select Case RaceCounterHdr
                    Case 1 : SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceTitle & "'"
                    Case 2 : SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceTitle & "'"
                    Case 3 : SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceTitle & "'"
                    Case 4 : SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceTitle & "'"
                    Case 5 : SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceTitle & "'"
                    Case 6 : SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceTitle & "'"
                    Case 7 : SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceTitle & "'"
                    Case 8 : SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceTitle & "'"
                    Case 9 : SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & RaceTitle & "'"
                    Case 10 : SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & RaceTitle & "'"
                    Case 11 : SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & RaceTitle & "'"
                    Case 12 : SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & RaceTitle & "'"
                    Case 13 : SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & RaceTitle & "'"
                    Case 14 : SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & RaceTitle & "'"
                    Case 15 : SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & RaceTitle & "'"
                    Case 16 : SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & RaceTitle & "'"
                End Select

            Next
            ' This check runs after the headers are set, so an empty log leaves the header
            ' formulas changed but shows no report.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The organisation name is quoted the same way as the titles, so an apostrophe in it
            ' cannot end the formula string early.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            Dim RRunTo = ""
            If AllBirdsRadioButton.Checked = True Then
                RRunTo = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RRunTo = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RRunTo = "OPEN RACES"
            End If

            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - LONG DISTANCE LOG'"
            ' In league mode, the scheme text leads the title; this is the same text used as the
            ' prefix for picking league results.
            If LeagueRadioButton.Checked = True Then SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - LONG DISTANCE LOG'"

            Dim BasedOn As String = ""

            ' Uses the same precedence as the scoring loop: FirstBirdCounts wins over SingleBird,
            ' and with neither set every bird scored.
            If Schemes.First().FirstBirdCounts = True Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf Schemes.First().SingleBird = True Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If



            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"
            ' The report reads the whole of DataSet1, so SchemeLog must already be complete when
            ' this is called.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt

            Reports.Show()

        End If

        'PORTRAIT
        If raceHeaders.Count <= 8 Then
            ' Fills headers Race1 to Race8 only; this branch is taken only when there are eight
            ' races or fewer, so no column is left without a header.
            For Each TruckRace In raceHeaders

                Dim RaceTitle1 = Replace(Mid(TruckRace.RaceName, 1, 6), "'", "''")
                RaceCounterHdr = RaceCounterHdr + 1
                Select Case RaceCounterHdr
                    Case 1 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & RaceTitle1 & "'"
                    Case 2 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & RaceTitle1 & "'"
                    Case 3 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & RaceTitle1 & "'"
                    Case 4 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & RaceTitle1 & "'"
                    Case 5 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & RaceTitle1 & "'"
                    Case 6 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & RaceTitle1 & "'"
                    Case 7 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & RaceTitle1 & "'"
                    Case 8 : PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & RaceTitle1 & "'"
                End Select

            Next

            ' Same empty-log exit as in the landscape branch, also placed after the headers are
            ' written.
            If Me.DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"
            Dim RunToP = ""
            If AllBirdsRadioButton.Checked = True Then
                RunToP = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                RunToP = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                RunToP = "OPEN RACES"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - LONG DISTANCE LOG'"
            ' League mode puts the scheme text in front of the title here too, quoted the same
            ' way.
            If LeagueRadioButton.Checked = True Then PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - TRUCK - LONG DISTANCE LOG'"

            Dim BasedOnP As String = ""
            ' Caption rule matches the landscape branch and the scoring loop.
            If Schemes.First().FirstBirdCounts = True Then
                BasedOnP = "FIRST BIRD SYSTEM"
            ElseIf Schemes.First().SingleBird = True Then
                BasedOnP = "SINGLE BIRD SYSTEM"
            Else
                BasedOnP = "ALL BIRD SYSTEM"
            End If
            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOnP & "'"
            ' As in the landscape branch, the report takes the whole DataSet1 with SchemeLog
            ' already filled.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt

            Reports.Show()

        End If

    End Sub

End Class
