' Builds the long-distance points log for the selected organisation and shows it in a Crystal
' report. ClubLongSchemes first reads the organisation's scoring rules: MaxPoints and the
' first-bird and single-bird flags. It then walks each long-distance race of the chosen bird
' category and scores that race's fastest birds into the scratch table GetSchemeLog. It sums those
' scores per member and writes each sum into the member's SchemeLog row, in the column R1 to R20
' that matches the race's position. Finally it fills the report's header formula fields from the
' same race list and the form's selections, binds DataSet1 and shows the viewer: landscape above
' eight races, portrait otherwise.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The result depends only on form state: the category and league radio buttons,
    ''' OrganisationComboBox, SchemeComboBox, ComboBox1 and the IncludeJuniors setting. SchemeLog is
    ''' rebuilt from empty on every call.
    ''' </summary>
    Public Sub ClubLongSchemes()
        ' "E" stands for every category: the race filters below accept any RaceType when _BirdCat
        ' is "E".
        Dim _BirdCat As String = ""
        If AllBirdsRadioButton.Checked Then
            _BirdCat = "E"
        ElseIf OtherBirdsRadioButton.Checked Then
            _BirdCat = "OPEN"
        ElseIf YearlingRadioButton.Checked Then
            _BirdCat = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked Then
            _BirdCat = "TRAINING"
        End If

        ' Both tables are emptied before any check, so an early exit (no scheme, too many races)
        ' leaves an empty log rather than the previous one.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        ' The query is deferred, so each Count and First below runs it again over
        ' DataSet1.Schemes.
        Dim _Schemes = From Scheme In DataSet1.Schemes
                            Where Scheme.Organisation = OrganisationComboBox.Text
                            Select Scheme

        ' The scheme is matched by organisation; only the first match supplies MaxPoints and the scoring
        ' flags.
        If _Schemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", vbInformation)
            Exit Sub
        Else
            ' MaxPoints is both the score of the fastest bird and, through Take, the
            ' number of birds scored per race.
            Dim _MaxPoints = _Schemes.First.MaxPoints

            'Load Race Results
            If _Schemes.Count > 0 Then
                Dim _RaceProgram = From Rce In DataSet1.RaceProgram
                               Where (Rce.RaceType = _BirdCat Or _BirdCat = "E") And Rce.Category = "LONG DISTANCE"
                           Select Rce

                ' Twenty matches the race columns R1 to R20 and the Race1 to Race20 formula fields
                ' used below, so a longer program has nowhere to go.
                If _RaceProgram.Count > 20 Then
                    MsgBox("There are to many Races in this category for this request !")
                    Exit Sub
                End If

                ' One-based position of the race in _RaceProgram; it selects the SchemeLog column,
                ' so the third race writes R3.
                Dim _RaceCounter = 0
                For Each _RaceRow In _RaceProgram
                    Dim _RaceName = _RaceRow.RaceName
                    _RaceCounter += 1

                    'Get Race Results
                    Dim _RaceResults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing
                    ' The three tests cover every combination of league mode and IncludeJuniors,
                    ' so _RaceResults is always assigned before the loop. Outside league mode
                    ' JUNIORS results are dropped unless IncludeJuniors is set.
                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = False Then
                        ' Results are ranked by Velocity, fastest first, and only the top
                        ' MaxPoints birds are kept.
                        _RaceResults = (From RaceResult In DataSet1.RaceResults
                                Where RaceResult.Club = OrganisationComboBox.Text _
                        And RaceResult.RaceName = _RaceName And RaceResult.League <> "JUNIORS"
                        Select RaceResult Order By RaceResult.Velocity Descending).Take(_MaxPoints)
                    End If

                    If LeagueRadioButton.Checked = False And Settings1.Default.IncludeJuniors = True Then
                        _RaceResults = (From RaceResult In DataSet1.RaceResults
                                                        Where RaceResult.Club = OrganisationComboBox.Text _
                                And RaceResult.RaceName = _RaceName
                                        Select RaceResult Order By RaceResult.Velocity Descending).Take(_MaxPoints)

                    End If
                    ' In league mode only the club's results of the scheme chosen in
                    ' SchemeComboBox count.
                    If LeagueRadioButton.Checked = True Then
                        _RaceResults = (From RaceResult In DataSet1.RaceResults
                                Where RaceResult.Club = OrganisationComboBox.Text _
                        And RaceResult.League = SchemeComboBox.Text _
                        And RaceResult.RaceName = _RaceName
                        Select RaceResult Order By RaceResult.Velocity Descending).Take(_MaxPoints)
                    End If

                    ' GetSchemeLog is a per-race scratch table; clearing it here keeps one race's
                    ' bird scores out of the next race's totals.
                    DataSet1.GetSchemeLog.Clear()
                    ' Members already scored in this race. It is rebuilt for each race, so the
                    ' first-bird and single-bird rules apply race by race.
                    Dim _FlownList As New List(Of String)
                    ' Points fall by one per bird in velocity order: with MaxPoints 5 the kept
                    ' birds score 5, 4, 3, 2, 1.
                    Dim _Points = _MaxPoints

                    For Each _ResultRow In _RaceResults
                        Dim _GetSchemeLogRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        _GetSchemeLogRow.MemNo = _ResultRow.MemberNo
                        _GetSchemeLogRow.MemName = _ResultRow.LoftName
                        If _Points < 0 Then _Points = 0
                        _GetSchemeLogRow.Points = _Points
                        ' Under first-bird scoring a member's second and later birds score 1 each.
                        ' The position count still drops for them, so with MaxPoints 5 and birds
                        ' A, A, B in velocity order the scores are 5, 1, 3.
                        If _Schemes.First.FirstBirdCounts = True Then
                            If _FlownList.Contains(_ResultRow.MemberNo) Then
                                _GetSchemeLogRow.Points = 1
                            End If
                            _FlownList.Add(_ResultRow.MemberNo)
                        End If
                        ' Single-bird scoring applies only when first-bird scoring is off. A
                        ' member's repeat birds then score 0 while the position count still drops,
                        ' so with MaxPoints 5 and birds A, A, B the scores are 5, 0, 3.
                        If _Schemes.First.SingleBird = True AndAlso _Schemes.First.FirstBirdCounts = False Then
                            If _FlownList.Contains(_ResultRow.MemberNo) Then
                                _GetSchemeLogRow.Points = 0
                            End If
                            _FlownList.Add(_ResultRow.MemberNo)
                        End If
                        DataSet1.GetSchemeLog.Rows.Add(_GetSchemeLogRow)
                        ' Decremented for every bird, repeats included, so a bird's position in
                        ' the velocity order, not the member's rank, sets its score.
                        _Points -= 1
                    Next

                    ' Apply Sum query over a local collection, returned as IEnumerable(Of T).
                    Dim _Totals = From _TotalsRow In DataSet1.GetSchemeLog
                                 Group By MemNo = _TotalsRow.MemNo Into Sum(_TotalsRow.Points)
                                 Order By Sum Descending

                    ' These hold the current member's values outside the Try, so the Catch can
                    ' still use them after Rows.Add fails.
                    Dim _MemberNo As String = ""
                    Dim _LoftName As String = ""
                    Dim _TotalPoints As Integer = 0

                    ' Each entry is one member's total for this race, highest first. With birds A,
                    ' A, B under first-bird scoring and MaxPoints 5, A totals 6 and B totals 3.
                    For Each _TotalsRow In _Totals
                        Dim _MemberRows = From Members In DataSet1.Members
                                      Where Members.MemberNo = _TotalsRow.MemNo
                                      Select Members

                        ' Adding a new SchemeLog row is tried first. Any exception sends this
                        ' race's total to the catch, which writes it onto the member's existing
                        ' SchemeLog rows instead, from Rows.Add. If the member has no existing row there, nothing is
                        ' recorded for this race.
                        Try
                            ' Set at the top of the Try so the Catch writes this member's number
                            ' and total.
                            _MemberNo = _TotalsRow.MemNo
                            _LoftName = LoftNameOf(_MemberRows, _TotalsRow.MemNo)
                            _TotalPoints = _TotalsRow.Sum

                            Dim _SchemeLogRow As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                            With _SchemeLogRow
                                .MemNo = _MemberNo
                                .MemName = _LoftName
                                ' _RaceCounter never exceeds 20 because of the count check, so
                                ' every race lands in one of these columns. A new row carries only
                                ' this race's column; the others stay as NewSchemeLogRow left
                                ' them.
                                Select Case _RaceCounter
                                    Case 1
                                        .R1 = _TotalsRow.Sum
                                    Case 2
                                        .R2 = _TotalsRow.Sum
                                    Case 3
                                        .R3 = _TotalsRow.Sum
                                    Case 4
                                        .R4 = _TotalsRow.Sum
                                    Case 5
                                        .R5 = _TotalsRow.Sum
                                    Case 6
                                        .R6 = _TotalsRow.Sum
                                    Case 7
                                        .R7 = _TotalsRow.Sum
                                    Case 8
                                        .R8 = _TotalsRow.Sum
                                    Case 9
                                        .R9 = _TotalsRow.Sum
                                    Case 10
                                        .R10 = _TotalsRow.Sum
                                    Case 11
                                        .R11 = _TotalsRow.Sum
                                    Case 12
                                        .R12 = _TotalsRow.Sum
                                    Case 13
                                        .R13 = _TotalsRow.Sum
                                    Case 14
                                        .R14 = _TotalsRow.Sum
                                    Case 15
                                        .R15 = _TotalsRow.Sum
                                    Case 16
                                        .R16 = _TotalsRow.Sum
                                    Case 17
                                        .R17 = _TotalsRow.Sum
                                    Case 18
                                        .R18 = _TotalsRow.Sum
                                    Case 19
                                        .R19 = _TotalsRow.Sum
                                    Case 20
                                        .R20 = _TotalsRow.Sum
                                End Select
                            End With
                            DataSet1.SchemeLog.Rows.Add(_SchemeLogRow)
                            SchemeLogBindingSource.EndEdit()

                        Catch ex As Exception
                            ' Drops the binding source's pending edit before the existing rows are
                            ' changed.
                            SchemeLogBindingSource.CancelEdit()
                            ' Matches on _MemberNo, so every SchemeLog row with this member number
                            ' receives the race total.
                            Dim _SchemeLogData = From _SchLog In DataSet1.SchemeLog
                                       Where _SchLog.MemNo = _MemberNo
                                       Select _SchLog

                            For Each _SchemeLogRow In _SchemeLogData
                                Select Case _RaceCounter
                                    Case 1
                                        _SchemeLogRow.R1 = _TotalPoints
                                    Case 2
                                        _SchemeLogRow.R2 = _TotalPoints
                                    Case 3
                                        _SchemeLogRow.R3 = _TotalPoints
                                    Case 4
                                        _SchemeLogRow.R4 = _TotalPoints
                                    Case 5
                                        _SchemeLogRow.R5 = _TotalPoints
                                    Case 6
                                        _SchemeLogRow.R6 = _TotalPoints
                                    Case 7
                                        _SchemeLogRow.R7 = _TotalPoints
                                    Case 8
                                        _SchemeLogRow.R8 = _TotalPoints
                                    Case 9
                                        _SchemeLogRow.R9 = _TotalPoints
                                    Case 10
                                        _SchemeLogRow.R10 = _TotalPoints
                                    Case 11
                                        _SchemeLogRow.R11 = _TotalPoints
                                    Case 12
                                        _SchemeLogRow.R12 = _TotalPoints
                                    Case 13
                                        _SchemeLogRow.R13 = _TotalPoints
                                    Case 14
                                        _SchemeLogRow.R14 = _TotalPoints
                                    Case 15
                                        _SchemeLogRow.R15 = _TotalPoints
                                    Case 16
                                        _SchemeLogRow.R16 = _TotalPoints
                                    Case 17
                                        _SchemeLogRow.R17 = _TotalPoints
                                    Case 18
                                        _SchemeLogRow.R18 = _TotalPoints
                                    Case 19
                                        _SchemeLogRow.R19 = _TotalPoints
                                    Case 20
                                        _SchemeLogRow.R20 = _TotalPoints
                                End Select
                                ' Each updated row is committed through the binding source in
                                ' turn.
                                SchemeLogBindingSource.EndEdit()
                            Next
                        End Try
                    Next
                Next
            End If



            ' Same filter over the same table as _RaceProgram, so races come back in the same
            ' order. RaceN in the header therefore names the race whose totals went into column
            ' RN.
            Dim _RaceProgramList = From Rce In DataSet1.RaceProgram
                           Where (Rce.RaceType = _BirdCat Or _BirdCat = "E") And Rce.Category = "LONG DISTANCE"
                       Select Rce

            ' Shared by both layout branches. Only one branch runs, since their count conditions
            ' exclude each other.
            Dim _RaceCounterX = 0

            ' Above eight races the landscape SchemesRprt is used, with header fields Race1 to
            ' Race20. Eight or fewer go to PortraitSchemesRprt, with Race1 to Race8.
            If _RaceProgramList.Count > 8 Then
                'LANDSCAPE REPORT
                For Each _RaceRow In _RaceProgramList
                    ' The name is cut to six characters before apostrophes are doubled, so a
                    ' doubled quote is never split. "O'Brien Cup" becomes O'Brie, then O''Brie, a
                    ' valid Crystal string literal.
                    Dim _RaceName = Replace(Mid(_RaceRow.RaceName, 1, 6), "'", "''")

                    Dim _RaceType = _RaceRow.RaceType
                    ' YEARLINGS is printed as YO; other types are printed as stored.
                    If _RaceType = "YEARLINGS" Then _RaceType = "YO"
                    _RaceCounterX += 1
                    Select Case _RaceCounterX
                        Case 1
                            ' The formula prints the name and type on two lines, for example
                            ' 'O''Brie' & Chr(13) & 'OPEN'.
                            SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 2
                            SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 3
                            SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 4
                            SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 5
                            SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 6
                            SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 7
                            SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 8
                            SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 9
                            SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 10
                            SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 11
                            SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 12
                            SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 13
                            SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 14
                            SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 15
                            SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 16
                            SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 17
                            SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 18
                            SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 19
                            SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 20
                            SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                    End Select
                Next
                ' Checked only after the header fields are set. An empty log means no member was
                ' recorded for any race, and no report is shown.
                If DataSet1.SchemeLog.Count = 0 Then
                    MsgBox("No Log for This Scheme !", vbInformation)

                    Exit Sub
                End If
                ' A Clubs row for the selected club must exist, since First throws
                ' otherwise.
                Dim _ClubData = From Clubs In DataSet1.Clubs
                                          Where Clubs.ClubName = OrganisationComboBox.Text
                                          Select Clubs
                ' The header is the club's full name with apostrophes doubled. ComboBox1's text is
                ' appended after " - " when it is not empty.
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(_ClubData.First.ClubFullName, "'", "''") & "'"
                If ComboBox1.Text <> "" Then
                    SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(_ClubData.First.ClubFullName, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                End If

                ' The label follows the same radio-button order as the category chosen at the top
                ' of the method.
                Dim _CategoryList = ""
                If AllBirdsRadioButton.Checked Then
                    _CategoryList = "ALL RACES"
                ElseIf YearlingRadioButton.Checked Then
                    _CategoryList = "YEARLING RACES"
                ElseIf OtherBirdsRadioButton.Checked Then
                    _CategoryList = "OPEN RACES"
                ElseIf TrainingRadioButton.Checked Then
                    _CategoryList = "TRAINING RACES"
                End If
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & _CategoryList & "'"
                ' In league mode the chosen scheme's name goes in front, so scheme X with all
                ' birds reads "X - LONG DISTANCE LOG - ALL RACES".
                If LeagueRadioButton.Checked = True Then
                    SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & _CategoryList & "'"
                End If
                Dim _BasedOn = ""
                ' Same precedence as the scoring loop: FirstBirdCounts wins over SingleBird. With
                ' neither flag set, every kept bird scores by position.
                If _Schemes.First.FirstBirdCounts = True Then
                    _BasedOn = "FIRST BIRD SYSTEM"
                ElseIf _Schemes.First.SingleBird = True Then
                    _BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    _BasedOn = "ALL BIRD SYSTEM"
                End If

                SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & _BasedOn & "'"

                ' Binds the whole DataSet1, so the report reads the SchemeLog rows built above.
                SchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = SchemesRprt

                Reports.Show()
            End If


            ' Count runs the query again. With no races at all this branch is taken, and the
            ' empty-log check stops it.
            If _RaceProgramList.Count <= 8 Then
                'PORTRAIT REPORT
                For Each _RaceRow In _RaceProgramList
                    ' Same six-character name, apostrophe doubling and YO abbreviation as the
                    ' landscape branch.
                    Dim _RaceName = Replace(Mid(_RaceRow.RaceName, 1, 6), "'", "''")
                    Dim _RaceType = _RaceRow.RaceType
                    If _RaceType = "YEARLINGS" Then _RaceType = "YO"
                    _RaceCounterX += 1
                    ' This layout has only eight header fields; the count condition guarantees no
                    ' ninth race arrives.
                    Select Case _RaceCounterX
                        Case 1
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 2
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 3
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 4
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 5
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 6
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 7
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                        Case 8
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & _RaceName & "' & Chr(13) & '" & _RaceType & "'"
                    End Select
                Next
                ' Same empty-log check as the landscape branch, again made after the header fields
                ' are set.
                If DataSet1.SchemeLog.Count = 0 Then
                    MsgBox("No Log for This Scheme !", vbInformation)

                    Exit Sub
                End If
                Dim _ClubData = From Clubs In DataSet1.Clubs
                                Where Clubs.ClubName = OrganisationComboBox.Text
                                Select Clubs
                ' Needs a Clubs row for the selected club, as in the landscape branch, since First
                ' throws otherwise.
                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(_ClubData.First.ClubFullName, "'", "''") & "'"
                If ComboBox1.Text <> "" Then
                    PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(_ClubData.First.ClubFullName, "'", "''") & " - " & Replace(ComboBox1.Text, "'", "''") & "'"
                End If

                Dim _CategoryList = ""
                If AllBirdsRadioButton.Checked Then
                    _CategoryList = "ALL RACES"
                ElseIf YearlingRadioButton.Checked Then
                    _CategoryList = "YEARLING RACES"
                ElseIf OtherBirdsRadioButton.Checked Then
                    _CategoryList = "OPEN RACES"
                ElseIf TrainingRadioButton.Checked Then
                    _CategoryList = "TRAINING RACES"
                End If
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & _CategoryList & "'"
                If LeagueRadioButton.Checked = True Then
                    PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'" & Replace(SchemeComboBox.Text, "'", "''") & " - LONG DISTANCE LOG - " & _CategoryList & "'"
                End If
                Dim _BasedOn = ""
                ' Label precedence matches the scoring loop: FirstBirdCounts, then SingleBird,
                ' else all birds.
                If _Schemes.First.FirstBirdCounts = True Then
                    _BasedOn = "FIRST BIRD SYSTEM"
                ElseIf _Schemes.First.SingleBird = True Then
                    _BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    _BasedOn = "ALL BIRD SYSTEM"
                End If

                PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & _BasedOn & "'"

                ' The portrait report is bound to the same DataSet1 and shown in the same viewer.
                PortraitSchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt

                Reports.Show()
            End If
        End If
    End Sub
End Class
