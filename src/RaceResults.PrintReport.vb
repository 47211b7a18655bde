' Builds the race-result report chosen on the RaceResults form and shows it in the Reports form's
' Crystal viewer. The handler filters DataSet1.RaceResults for the selected race by level: the
' union, a division (Fed), a section (Combine1 or Combine2), a club, a league scheme, or a special
' flag. It sorts the rows by velocity, fastest first, and copies the leading rows into
' TempRaceResults, or first into TempRaceResultsNoBoard for the board layout, then numbers
' Position overall and MemBird within each club. Participant totals come from Participants, and
' the race program supplies the special names. The blocks are separate If statements tested in
' sequence, so a later block adds rows to what an earlier one left. Header values are then written
' into the report's formula fields before it is shown.
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports AutoUpdaterDotNET
Imports System.Data.SqlServerCe
Imports System.Web.Script.Serialization
Imports System.Net.Mail
Imports System.Web

Partial Public Class RaceResults
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run in a fixed order before any table is touched: the truck option leaves at once,
    ''' then an organisation is required, then a special name when its box is visible. Each failure
    ''' shows a message and returns. After that, the race program and the union settings are read,
    ''' one or more filling blocks load the temporary tables, and a report block binds DataSet1 and
    ''' shows the viewer.
    ''' </summary>
    Private Sub PrintReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintReportButton.Click

        ' The truck report takes over the whole click. None of the organisation, special-name or
        ' race checks below apply to it.
        If RadioButton2.Checked Then
            PrintTruckReport()
            Exit Sub
        End If

        ' In VB, comparing a String to Nothing with = behaves like comparing it to "", so an
        ' organisation box holding empty text also fails this check.
        If OrganisationComboBox.Text = Nothing Then
            MsgBox("you must select an Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The name is required only while its box is visible. A hidden box passes whatever text it
        ' holds, because both sides of And must be true to show the message.
        If SpNameTextBox.Visible And SpNameTextBox.Text = Nothing Then
            MsgBox("you must enter the Special Name !", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim VelocitySectionCount As Integer ' stores the number of birds in results for selected section
        ' eg. Clubs = AC(25 bird) + STHW (2 bird) then Section count = 27
        Dim Sp1Name, Sp2Name, Sp3Name, Sp4Name As String

        ' This query is deferred, and each First below runs it again. First throws if UnionInfo
        ' has no rows, so at least one union row must exist before any report can print.
        Dim qUnionInfo = From uninfo In DataSet1.UnionInfo

        ' SecPerHour is passed unchanged to the ClockMayVar formula of every report layout,
        ' wrapped as a quoted literal.
        Dim ClockMayVar As Integer = qUnionInfo.First.SecPerHour
        ' UnionName is compared with the organisation box in the special blocks to choose between
        ' union-wide and local specials. UnionAbrev filters the union league results by the Union
        ' column.
        Dim UnionName As String = qUnionInfo.First.UnionName ' for comparing to constants
        Dim UnionAbrev As String = qUnionInfo.First.UnionAbrev

        ' Every report binds the whole DataSet1, so any rows left from an earlier print would
        ' appear again. The table is emptied here before any block fills it.
        DataSet1.TempRaceResults.Clear()
        VelocitySectionCount = 0
        ' Both queries are deferred. qClubsWithResults runs again on each Contains call in the
        ' outstanding-club loop, and club names are matched as exact, case-sensitive strings.
        Dim qAllClubs = From Clubs In DataSet1.Clubs
        Dim qClubsWithResults = (From Results In DataSet1.RaceResults
                                 Where Results.RaceName = RaceNameListBox.Text
                                 Select Results.Club).Distinct

        ' Only the two union blocks fill this text. Every other layout sends an empty ExclClubs
        ' formula, and the club reports do not set ExclClubs at all.
        Dim ClubsOutstanding As String = ""

        ' The Int pair is what reaches the report headers. The union and club blocks assign it
        ' outright, while the division and section blocks add to it per club, starting from zero.
        Dim ParticipatingMembers, ParticipatingBirds As Integer
        Dim PrintToPosition As Integer ' 1 = Best bird, 10 = 10th best bird
        ' Each filling block overwrites this with the first row of its own query. It stays 0 in
        ' the header only if no filling block matched the selected options.
        Dim BestVelocity As Decimal = 0 ' used to print at bottom of report
        Dim ParticipatingMembersInt As Integer = 0
        Dim ParticipatingBirdsInt As Integer = 0
        ' Only the first program row for the race is read. Its S1 to S4 columns become the four
        ' special headings of the landscape layouts.
        Dim RacePrograms = From Prog In DataSet1.RaceProgram
              Where Prog.RaceName = RaceNameListBox.Text
              Select Prog

        ' A race needs a program row before anything prints. When none exists, the handler stops
        ' here even if RaceResults holds clocked birds for that race.
        If RacePrograms.Count = 0 Then
            MsgBox("No Results !")
            Exit Sub
        Else
            ' Single quotes are doubled now because the names later go inside quoted formula
            ' literals unchanged; for example O'Neil becomes O''Neil, which the report shows as
            ' O'Neil.
            Sp1Name = Replace(RacePrograms.First.S1, "'", "''")
            Sp2Name = Replace(RacePrograms.First.S2, "'", "''")
            Sp3Name = Replace(RacePrograms.First.S3, "'", "''")
            Sp4Name = Replace(RacePrograms.First.S4, "'", "''")
        End If


        ' VB string equality treats Nothing as "", so a blank or missing special name falls back
        ' to a numbered default such as "Sp 1".
        If Sp1Name = "" Then
            Sp1Name = "Sp 1"
        End If

        If Sp2Name = "" Then
            Sp2Name = "Sp 2"
        End If

        If Sp3Name = "" Then
            Sp3Name = "Sp 3"
        End If

        If Sp4Name = "" Then
            Sp4Name = "Sp 4"
        End If


        ' This is the plain union layout: every eligible club's birds ranked together, with no
        ' board split and no league filter.
        If UnionRadioButton.Checked And NoBoardLofts = False And LeagueRadioButton.Checked = False Then

            ' The no-board table is also emptied, so a board layout printed earlier leaves nothing
            ' behind in it.
            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()

            ' A club counts as outstanding when it has no result rows for this race and it either
            ' has no participants row or its first one shows both members and birds.
            For Each Club In qAllClubs

                Dim Clb As String = Club.ClubName ' new variable in scope for the next lambda expression
                ' Clubs that already have results for the race are never listed, whatever their
                ' participants row says.
                If Not qClubsWithResults.Contains(Club.ClubName) Then

                    Dim par = From participants In DataSet1.Participants
                         Where participants.Club = Clb And participants.RaceName = RaceNameListBox.Text
                         Select participants

                    ' With no participants row, nothing shows whether the club raced, so it is
                    ' listed as outstanding.
                    If par.Count = 0 Then
                        ClubsOutstanding &= Club.ClubName & "  -  "
                    Else
                        ' Both counts must be non-zero. A club that entered 0 members, or 3
                        ' members with 0 birds, is taken as not competing and is left off the
                        ' list.
                        If par.First.Members <> 0 And par.First.Birds <> 0 Then
                            ClubsOutstanding &= Club.ClubName & "  -  "
                        End If
                    End If
                End If
            Next
            ' Each name was followed by a five-character separator (two spaces, a dash, two
            ' spaces), which Mid$ cuts from the end. "AC  -  STHW  -  " becomes "CLUBS
            ' OUTSTANDING:  AC  -  STHW".
            If ClubsOutstanding <> "" Then
                ClubsOutstanding = "CLUBS OUTSTANDING:  " & Mid$(ClubsOutstanding, 1, Len(ClubsOutstanding) - 5)
            Else
                ClubsOutstanding = ""
            End If
            ' Both branches assign the query. Its Count, Take and First calls each run the filter
            ' and sort again on the current RaceResults rows.
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing

            ' SCHOOL and SC clubs are always excluded. Unless the IncludeJuniors setting is on,
            ' the JB, JC and JG clubs are excluded too.
            If Settings1.Default.IncludeJuniors Then
                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text
                            Select Members
                            Order By Members.Velocity Descending
            Else

                OrderedTop = From Members In DataSet1.RaceResults
                               Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text
                               Select Members
                               Order By Members.Velocity Descending ' changed 01/03/16

            End If

            ' Count runs the whole query. An empty result stops the handler before the totals or
            ' the report are touched, leaving TempRaceResults empty.
            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The union totals add up the Participants rows of every club for the race. The
            ' federation and combine blocks below add up per club.
            ParticipatingMembers = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                         Select Members.Members).Sum
            ' Sum over no matching rows gives 0, which later leaves the Members and Birds header
            ' formulas blank.
            ParticipatingBirds = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                         Select Members.Birds).Sum
            ParticipatingMembersInt = ParticipatingMembers
            ParticipatingBirdsInt = ParticipatingBirds

            ' By default every qualifying bird is printed. A non-zero value in the places box
            ' limits the list to that many leading birds.
            VelocitySectionCount = OrderedTop.Count

            ' Val reads the leading number and ignores the rest, so "10 birds" gives 10 and "abc"
            ' or "" gives 0, which means all. A fraction such as 12.7 is rounded to 13 when it is
            ' stored in the Integer.
            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' Take copes with a count larger than the list; asking for 50 of 27 birds copies all
            ' 27. The load option only matters if a row with the same primary key is already in
            ' the table.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' The best velocity is taken from the full sorted query rather than the copied rows,
            ' so it is still the fastest bird whatever the places limit.
            BestVelocity = OrderedTop.First.Velocity
            ' Rows sit in the table in the order they were loaded, fastest first, so counting them
            ' gives the overall rank: velocities 1450, 1420 and 1390 get positions 1, 2 and 3.
            Dim RaceRecordsCount As Integer = 0
            For Each ResLine In DataSet1.TempRaceResults
                RaceRecordsCount += 1
                ResLine.Position = RaceRecordsCount
            Next

            ' number members per club
            Dim ClubA As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            ' Within each club, MemBird counts that club's birds in table order, which is velocity
            ' order. This gives each bird its rank inside its own club.
            Dim itemClubA As String
            For Each itemClubA In ClubA
                Dim addparam As Object = itemClubA ' new variable in scope for the next lambda expression
                Dim clubnameA = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName
                ' The counter restarts for every club. Rows for AC, STHW, AC in that order get
                ' MemBird 1, 1 and 2.
                Dim I As Integer = 0
                For Each ResLine1 In clubnameA
                    I += 1
                    ResLine1.MemBird = I

                Next

            Next


        End If

        ' This is the union board layout. All ranked birds go to TempRaceResultsNoBoard first,
        ' then TempRaceResults is rebuilt: the TempClub rows, a separator row, and one best bird
        ' for each remaining loft.
        If UnionRadioButton.Checked And NoBoardLofts = True And LeagueRadioButton.Checked = False Then

            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()
            ' The outstanding-club rules are the same as in the plain union layout: a club with no
            ' results is listed unless its participants row shows zero members or zero birds.
            For Each Club In qAllClubs

                Dim Clb As String = Club.ClubName ' new variable in scope for the next lambda expression
                If Not qClubsWithResults.Contains(Club.ClubName) Then

                    Dim par = From participants In DataSet1.Participants
                         Where participants.Club = Clb And participants.RaceName = RaceNameListBox.Text
                         Select participants

                    If par.Count = 0 Then
                        ClubsOutstanding &= Club.ClubName & "  -  "
                    Else
                        If par.First.Members <> 0 And par.First.Birds <> 0 Then
                            ClubsOutstanding &= Club.ClubName & "  -  "
                        End If
                    End If
                End If


            Next
            ' Cutting the last five characters removes the trailing separator before the heading
            ' is added, exactly as in the plain union layout.
            If ClubsOutstanding <> "" Then
                ClubsOutstanding = "CLUBS OUTSTANDING:  " & Mid$(ClubsOutstanding, 1, Len(ClubsOutstanding) - 5)
            Else
                ClubsOutstanding = ""
            End If
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing

            ' The club exclusions follow the same IncludeJuniors rule as the plain union query, so
            ' the board ranking covers the same birds.
            If Settings1.Default.IncludeJuniors Then
                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text
                            Select Members
                            Order By Members.Velocity Descending
            Else

                OrderedTop = From Members In DataSet1.RaceResults
                               Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text
                               Select Members
                               Order By Members.Velocity Descending ' changed 01/03/16

            End If

            ' With no eligible birds, the handler stops before either temporary table is filled,
            ' so both stay empty after the clears above.
            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The totals cover every club's participants row for the race, with no per-club
            ' filter, just as in the plain union layout.
            ParticipatingMembers = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                         Select Members.Members).Sum
            ParticipatingBirds = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                         Select Members.Birds).Sum
            ParticipatingMembersInt = ParticipatingMembers
            ParticipatingBirdsInt = ParticipatingBirds
            VelocitySectionCount = OrderedTop.Count

            Dim RaceRecordsCount As Integer = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If


            ' Unlike the plain layout, the whole sorted list is copied with no Take, so every bird
            ' is ranked before the board split is made.
            OrderedTop.CopyToDataTable(DataSet1.TempRaceResultsNoBoard, LoadOption.PreserveChanges)
            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0

            ' These positions are overall ranks across all clubs. The rows copied on below keep
            ' them, so gaps in Position can appear in the printed list.
            For Each ResLine In DataSet1.TempRaceResultsNoBoard
                RecordCount += 1
                ResLine.Position = RecordCount

            Next
            ' number members per club

            Dim clubaNoBoard = From ClubName In Me.DataSet1.TempRaceResultsNoBoard Where ClubName.Club = TempClub Select ClubName
            ' Rows of the club named by TempClub go first. Their loft names seed Lofts, so those
            ' lofts do not appear again below the separator.
            Dim Lofts As New List(Of String)

            For Each re In clubaNoBoard
                 Lofts.Add(re.LoftName)
            Next
            ' The TempClub rows arrive in velocity order with their overall Position already set
            ' by the numbering loop above.
            clubaNoBoard.CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' This deferred query yields every other club's rows in the no-board table's velocity
            ' order, so the first row seen for a loft is its fastest bird.
            Dim otherclubs = From ClubName In Me.DataSet1.TempRaceResultsNoBoard Where ClubName.Club <> TempClub Select ClubName



            ' This row carries only text and flags. Its LoftName is the heading shown above the
            ' lofts listed after it, and its Club value "BOARD" groups it apart from every real
            ' club.
            Dim NewRow1 As DataSet1.TempRaceResultsRow
            NewRow1 = DataSet1.TempRaceResults.NewTempRaceResultsRow
            NewRow1.RaceName = ""
            NewRow1.MemberNo = ""
            NewRow1.LoftName = "  LOFTS  NOT  MAKING  THE"
            NewRow1.RingNo = ""
            NewRow1.Letters = ""
            NewRow1.Year = ""
            NewRow1.Colour = ""
            NewRow1.Sex = ""
            NewRow1.Club = "BOARD"
            NewRow1.Union = ""
            NewRow1.Fed = ""
            NewRow1.Combine1 = ""
            NewRow1.Combine2 = ""
            NewRow1.League = ""
            NewRow1.ClubPools = ""
            NewRow1.FedPools = ""
            NewRow1.UnionPools = ""
            NewRow1.Special1 = False
            NewRow1.Special2 = False
            NewRow1.Special3 = False
            NewRow1.Special4 = False
            NewRow1.ClubSpecial = False
            ' Position 0 keeps the separator from taking any rank number used by a real bird.
            NewRow1.Position = 0
            DataSet1.TempRaceResults.AddTempRaceResultsRow(NewRow1)

            ' A loft is added only the first time it is seen. If loft X clocked birds ranked 4 and
            ' 9, only the rank-4 bird is listed; a loft already in the TempClub rows is skipped
            ' entirely.
            For Each line In otherclubs
                If Not Lofts.Contains(line.LoftName) Then
                    NewRow1 = DataSet1.TempRaceResults.NewTempRaceResultsRow
                    NewRow1.RaceName = line.RaceName
                    NewRow1.MemberNo = line.MemberNo
                    NewRow1.LoftName = line.LoftName
                    NewRow1.RingNo = line.RingNo
                    NewRow1.Letters = line.Letters
                    NewRow1.Year = line.Year
                    NewRow1.Colour = line.Colour
                    NewRow1.Sex = line.Sex
                    NewRow1.Club = line.Club
                    NewRow1.Union = line.Union
                    NewRow1.Fed = line.Fed
                    NewRow1.Combine1 = line.Combine1
                    NewRow1.Combine2 = line.Combine2
                    NewRow1.League = line.League
                    NewRow1.Velocity = line.Velocity
                    NewRow1.Distance = line.Distance
                    NewRow1.Variation = line.Variation
                    NewRow1.ReleaseDT = line.ReleaseDT
                    NewRow1.ClockStartDT = line.ClockStartDT
                    NewRow1.ClockStopDT = line.ClockStopDT
                    NewRow1.BirdClockDT = line.BirdClockDT
                    NewRow1.DarkHours = line.DarkHours
                    NewRow1.ClubPools = line.ClubPools
                    NewRow1.FedPools = line.FedPools
                    NewRow1.UnionPools = line.UnionPools
                    NewRow1.Special1 = line.Special1
                    NewRow1.Special2 = line.Special2
                    NewRow1.Special3 = line.Special3
                    NewRow1.Special4 = line.Special4
                    NewRow1.ClubSpecial = line.ClubSpecial
                    ' The overall rank from the no-board table is copied, not renumbered, so a
                    ' loft's entry shows where its best bird finished in the whole race.
                    NewRow1.Position = line.Position

                    DataSet1.TempRaceResults.AddTempRaceResultsRow(NewRow1)
                    ' Recording the loft here stops any later, slower bird of the same loft from
                    ' being added.
                    Lofts.Add(line.LoftName)
                End If
            Next

            ' Numbering runs over the rebuilt table, so the separator row forms its own "BOARD"
            ' group with MemBird 1, and each other club counts its listed lofts from 1.
            Dim ClubA As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            Dim itemClubA As String

            For Each itemClubA In ClubA
                Dim addparam As Object = itemClubA ' new variable in scope for the next lambda expression
                Dim clubnameA = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName
                Dim I As Integer = 0
                For Each ResLine1 In clubnameA

                    I += 1
                    ResLine1.MemBird = I

                Next

            Next

        End If

        ' This is the plain division layout: only birds whose Fed column equals the organisation
        ' box text, ranked together.
        If FedRadioButton.Checked And NoBoardLofts = False And LeagueRadioButton.Checked = False Then
            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing

            ' The junior exclusion follows the same setting as the union layouts. The added Fed
            ' filter keeps only the selected division.
            If Settings1.Default.IncludeJuniors Then
                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And Members.Fed = OrganisationComboBox.Text
                            Select Members
                            Order By Members.Velocity Descending
            Else

                OrderedTop = From Members In DataSet1.RaceResults
                               Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text And Members.Fed = OrganisationComboBox.Text
                               Select Members
                               Order By Members.Velocity Descending ' changed 01/03/16

            End If

            ' An empty division stops the handler before any totals are added. In that case the
            ' Int totals are still 0.
            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Totals are summed over the clubs of the selected division, per club by race and
            ' club.
            Dim qAllClubsFed = From Clubs In DataSet1.Clubs
                               Where Clubs.Fed = OrganisationComboBox.Text
                               Select Clubs.ClubName

            ' Totals are built club by club from the Clubs table. A club listed under the division
            ' but without a participants row adds 0.
            For Each Club In qAllClubsFed
                Dim ClbFed As Object = Club

                ParticipatingMembers = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Members).Sum
                ParticipatingBirds = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Birds).Sum

                ' The running totals start at zero and grow per club. Clubs with 12 and 8 members
                ' give a header of "Members: 20".
                ParticipatingMembersInt += ParticipatingMembers
                ParticipatingBirdsInt += ParticipatingBirds
            Next


            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' The places limit works as in the union layout: all birds by default, or the leading
            ' count typed in the box.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' The best velocity comes from the fastest bird of the division, before any places
            ' limit is applied.
            BestVelocity = OrderedTop.First.Velocity
            ' Positions restart at 1 within the division, because the table was cleared at the
            ' start of this block.
            Dim RecordCount As Integer = 0
            For Each ResLine In DataSet1.TempRaceResults
                RecordCount += 1
                ResLine.Position = RecordCount
            Next

            ' number members per club
            Dim ClubA As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            Dim itemClubA As String
            ' Each club's birds in the division are counted from 1 in velocity order.
            For Each itemClubA In ClubA
                Dim addparam As Object = itemClubA ' new variable in scope for the next lambda expression
                Dim clubnameA = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName
                Dim I As Integer = 0
                For Each ResLine1 In clubnameA
                    I += 1
                    ResLine1.MemBird = I
                Next
            Next

        End If

        ' This is the division board layout. It follows the union board steps, but only for birds
        ' and clubs in the selected division.
        If FedRadioButton.Checked And NoBoardLofts = True And LeagueRadioButton.Checked = False Then
            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing
            If Settings1.Default.IncludeJuniors Then
                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And Members.Fed = OrganisationComboBox.Text
                            Select Members
                            Order By Members.Velocity Descending
            Else

                OrderedTop = From Members In DataSet1.RaceResults
                               Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text And Members.Fed = OrganisationComboBox.Text
                               Select Members
                               Order By Members.Velocity Descending ' changed 01/03/16

            End If

            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Division totals are summed club by club, as in the plain division layout.
            Dim qAllClubsFed = From Clubs In DataSet1.Clubs
                               Where Clubs.Fed = OrganisationComboBox.Text
                               Select Clubs.ClubName

            For Each Club In qAllClubsFed
                Dim ClbFed As Object = Club

                ParticipatingMembers = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Members).Sum
                ParticipatingBirds = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Birds).Sum

                ParticipatingMembersInt += ParticipatingMembers
                ParticipatingBirdsInt += ParticipatingBirds
            Next


            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' The whole division list goes into the no-board table with no places limit, so the
            ' board split sees every ranked bird.
            OrderedTop.CopyToDataTable(DataSet1.TempRaceResultsNoBoard, LoadOption.PreserveChanges)
            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0
            For Each ResLine In DataSet1.TempRaceResultsNoBoard
                RecordCount += 1
                ResLine.Position = RecordCount
            Next

            ' number members per club


            Dim clubaNoBoard = From ClubName In Me.DataSet1.TempRaceResultsNoBoard Where ClubName.Club = TempClub Select ClubName
            ' TempClub's lofts seed the list, so those lofts are not printed again under the
            ' separator.
            Dim Lofts As New List(Of String)

            For Each re In clubaNoBoard
                Lofts.Add(re.LoftName)
            Next
            ' TempClub rows are copied with their division-wide Position already set.
            clubaNoBoard.CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' Other clubs' rows, in velocity order, supply one entry per loft below the separator.
            Dim otherclubs = From ClubName In Me.DataSet1.TempRaceResultsNoBoard Where ClubName.Club <> TempClub Select ClubName


            ' The separator row has the same heading and "BOARD" club as in the union board
            ' layout, and Position 0.
            Dim NewRow1 As DataSet1.TempRaceResultsRow
            NewRow1 = DataSet1.TempRaceResults.NewTempRaceResultsRow
            NewRow1.RaceName = ""
            NewRow1.MemberNo = ""
            NewRow1.LoftName = "  LOFTS  NOT  MAKING  THE"
            NewRow1.RingNo = ""
            NewRow1.Letters = ""
            NewRow1.Year = ""
            NewRow1.Colour = ""
            NewRow1.Sex = ""
            NewRow1.Club = "BOARD"
            NewRow1.Union = ""
            NewRow1.Fed = ""
            NewRow1.Combine1 = ""
            NewRow1.Combine2 = ""
            NewRow1.League = ""
            NewRow1.ClubPools = ""
            NewRow1.FedPools = ""
            NewRow1.UnionPools = ""
            NewRow1.Special1 = False
            NewRow1.Special2 = False
            NewRow1.Special3 = False
            NewRow1.Special4 = False
            NewRow1.ClubSpecial = False
            NewRow1.Position = 0
            DataSet1.TempRaceResults.AddTempRaceResultsRow(NewRow1)

            ' Only the fastest row of each loft not yet listed is added, keeping its division-wide
            ' Position.
            For Each line In otherclubs
                If Not Lofts.Contains(line.LoftName) Then
                    NewRow1 = DataSet1.TempRaceResults.NewTempRaceResultsRow
                    NewRow1.RaceName = line.RaceName
                    NewRow1.MemberNo = line.MemberNo
                    NewRow1.LoftName = line.LoftName
                    NewRow1.RingNo = line.RingNo
                    NewRow1.Letters = line.Letters
                    NewRow1.Year = line.Year
                    NewRow1.Colour = line.Colour
                    NewRow1.Sex = line.Sex
                    NewRow1.Club = line.Club
                    NewRow1.Union = line.Union
                    NewRow1.Fed = line.Fed
                    NewRow1.Combine1 = line.Combine1
                    NewRow1.Combine2 = line.Combine2
                    NewRow1.League = line.League
                    NewRow1.Velocity = line.Velocity
                    NewRow1.Distance = line.Distance
                    NewRow1.Variation = line.Variation
                    NewRow1.ReleaseDT = line.ReleaseDT
                    NewRow1.ClockStartDT = line.ClockStartDT
                    NewRow1.ClockStopDT = line.ClockStopDT
                    NewRow1.BirdClockDT = line.BirdClockDT
                    NewRow1.DarkHours = line.DarkHours
                    NewRow1.ClubPools = line.ClubPools
                    NewRow1.FedPools = line.FedPools
                    NewRow1.UnionPools = line.UnionPools
                    NewRow1.Special1 = line.Special1
                    NewRow1.Special2 = line.Special2
                    NewRow1.Special3 = line.Special3
                    NewRow1.Special4 = line.Special4
                    NewRow1.ClubSpecial = line.ClubSpecial
                    NewRow1.Position = line.Position

                    DataSet1.TempRaceResults.AddTempRaceResultsRow(NewRow1)
                    Lofts.Add(line.LoftName)
                End If
            Next

            ' MemBird is recounted per club over the rebuilt table, and the "BOARD" separator
            ' forms its own group.
            Dim ClubA As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            Dim itemClubA As String

            For Each itemClubA In ClubA
                Dim addparam As Object = itemClubA ' new variable in scope for the next lambda expression
                Dim clubnameA = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName
                Dim I As Integer = 0
                For Each ResLine1 In clubnameA

                    I += 1
                    ResLine1.MemBird = I

                Next

            Next
        End If

        ' start league code
        If FedRadioButton.Checked And NoBoardLofts = False And LeagueRadioButton.Checked = True Then
            ' This is the division league layout. League is matched against the scheme box text
            ' exactly as displayed, and only SCHOOL and SC are excluded, whatever the
            ' IncludeJuniors setting.
            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

            OrderedTop = From Members In DataSet1.RaceResults
                        Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And Members.Fed = OrganisationComboBox.Text And Members.League = SchemeComboBox.Text
                        Select Members
                        Order By Members.Velocity Descending

            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Totals cover every club of the division, not only clubs with birds in the chosen
            ' league.
            Dim qAllClubsFed = From Clubs In DataSet1.Clubs
                               Where Clubs.Fed = OrganisationComboBox.Text
                               Select Clubs.ClubName

            For Each Club In qAllClubsFed
                Dim ClbFed As Object = Club

                ParticipatingMembers = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Members).Sum
                ParticipatingBirds = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Birds).Sum

                ParticipatingMembersInt += ParticipatingMembers
                ParticipatingBirdsInt += ParticipatingBirds
            Next


            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' Rows are copied after the clears above, so the positions assigned next start at 1.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' The best velocity is the fastest league bird in the division.
            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0
            For Each ResLine In DataSet1.TempRaceResults
                RecordCount += 1
                ResLine.Position = RecordCount
            Next

            ' number members per club
            Dim ClubA As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            Dim itemClubA As String
            ' Each club's league birds are numbered from 1 in velocity order.
            For Each itemClubA In ClubA
                Dim addparam As Object = itemClubA ' new variable in scope for the next lambda expression
                Dim clubnameA = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName
                Dim I As Integer = 0
                For Each ResLine1 In clubnameA
                    I += 1
                    ResLine1.MemBird = I
                Next
            Next

        End If

        ' This is the division league board layout: the league-filtered division list goes through
        ' the board split with TempClub's rows, the separator and one row per loft.
        If FedRadioButton.Checked And NoBoardLofts = True And LeagueRadioButton.Checked = True Then
            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

            ' The filter is the same as in the division league layout: only SCHOOL and SC are
            ' excluded, and League must equal the scheme box text.
            OrderedTop = From Members In DataSet1.RaceResults
                        Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And Members.Fed = OrganisationComboBox.Text And Members.League = SchemeComboBox.Text
                        Select Members
                        Order By Members.Velocity Descending

            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim qAllClubsFed = From Clubs In DataSet1.Clubs
                               Where Clubs.Fed = OrganisationComboBox.Text
                               Select Clubs.ClubName

            For Each Club In qAllClubsFed
                Dim ClbFed As Object = Club

                ParticipatingMembers = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Members).Sum
                ParticipatingBirds = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbFed
                            Select Members.Birds).Sum

                ParticipatingMembersInt += ParticipatingMembers
                ParticipatingBirdsInt += ParticipatingBirds
            Next


            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' The full league list, with no places limit, is loaded into the no-board table and
            ' ranked there.
            OrderedTop.CopyToDataTable(DataSet1.TempRaceResultsNoBoard, LoadOption.PreserveChanges)
            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0
            For Each ResLine In DataSet1.TempRaceResultsNoBoard
                RecordCount += 1
                ResLine.Position = RecordCount
            Next

            ' number members per club


            Dim clubaNoBoard = From ClubName In Me.DataSet1.TempRaceResultsNoBoard Where ClubName.Club = TempClub Select ClubName
            ' Lofts already present in TempClub's rows are kept out of the section below the
            ' separator.
            Dim Lofts As New List(Of String)

            For Each re In clubaNoBoard
                Lofts.Add(re.LoftName)
            Next
            clubaNoBoard.CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            Dim otherclubs = From ClubName In Me.DataSet1.TempRaceResultsNoBoard Where ClubName.Club <> TempClub Select ClubName


            ' The separator row values match the other board layouts, so the report groups it
            ' under "BOARD".
            Dim NewRow1 As DataSet1.TempRaceResultsRow
            NewRow1 = DataSet1.TempRaceResults.NewTempRaceResultsRow
            NewRow1.RaceName = ""
            NewRow1.MemberNo = ""
            NewRow1.LoftName = "  LOFTS  NOT  MAKING  THE"
            NewRow1.RingNo = ""
            NewRow1.Letters = ""
            NewRow1.Year = ""
            NewRow1.Colour = ""
            NewRow1.Sex = ""
            NewRow1.Club = "BOARD"
            NewRow1.Union = ""
            NewRow1.Fed = ""
            NewRow1.Combine1 = ""
            NewRow1.Combine2 = ""
            NewRow1.League = ""
            NewRow1.ClubPools = ""
            NewRow1.FedPools = ""
            NewRow1.UnionPools = ""
            NewRow1.Special1 = False
            NewRow1.Special2 = False
            NewRow1.Special3 = False
            NewRow1.Special4 = False
            NewRow1.ClubSpecial = False
            NewRow1.Position = 0
            DataSet1.TempRaceResults.AddTempRaceResultsRow(NewRow1)

            ' Rows from each other loft are added once, at that loft's fastest league bird.
            For Each line In otherclubs
                If Not Lofts.Contains(line.LoftName) Then
                    NewRow1 = DataSet1.TempRaceResults.NewTempRaceResultsRow
                    NewRow1.RaceName = line.RaceName
                    NewRow1.MemberNo = line.MemberNo
                    NewRow1.LoftName = line.LoftName
                    NewRow1.RingNo = line.RingNo
                    NewRow1.Letters = line.Letters
                    NewRow1.Year = line.Year
                    NewRow1.Colour = line.Colour
                    NewRow1.Sex = line.Sex
                    NewRow1.Club = line.Club
                    NewRow1.Union = line.Union
                    NewRow1.Fed = line.Fed
                    NewRow1.Combine1 = line.Combine1
                    NewRow1.Combine2 = line.Combine2
                    NewRow1.League = line.League
                    NewRow1.Velocity = line.Velocity
                    NewRow1.Distance = line.Distance
                    NewRow1.Variation = line.Variation
                    NewRow1.ReleaseDT = line.ReleaseDT
                    NewRow1.ClockStartDT = line.ClockStartDT
                    NewRow1.ClockStopDT = line.ClockStopDT
                    NewRow1.BirdClockDT = line.BirdClockDT
                    NewRow1.DarkHours = line.DarkHours
                    NewRow1.ClubPools = line.ClubPools
                    NewRow1.FedPools = line.FedPools
                    NewRow1.UnionPools = line.UnionPools
                    NewRow1.Special1 = line.Special1
                    NewRow1.Special2 = line.Special2
                    NewRow1.Special3 = line.Special3
                    NewRow1.Special4 = line.Special4
                    NewRow1.ClubSpecial = line.ClubSpecial
                    NewRow1.Position = line.Position

                    DataSet1.TempRaceResults.AddTempRaceResultsRow(NewRow1)
                    Lofts.Add(line.LoftName)
                End If
            Next

            ' Per-club MemBird numbering covers the rebuilt table, separator group included.
            Dim ClubA As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            Dim itemClubA As String

            For Each itemClubA In ClubA
                Dim addparam As Object = itemClubA ' new variable in scope for the next lambda expression
                Dim clubnameA = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName
                Dim I As Integer = 0
                For Each ResLine1 In clubnameA

                    I += 1
                    ResLine1.MemBird = I

                Next

            Next
        End If
        ' end league code

        If CombineRadioButton.Checked And LeagueRadioButton.Checked = False Then

            ' This is the section layout. A bird qualifies when either Combine1 or Combine2 equals
            ' the organisation box text. This block does not clear TempRaceResults itself; it
            ' relies on the clear at the top of the handler.
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing
            If Settings1.Default.IncludeJuniors Then
                ' The OR is inside parentheses so that the club and race conditions apply to both
                ' Combine columns.
                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And (Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                            Select Members
                            Order By Members.Velocity Descending
            Else

                OrderedTop = From Members In DataSet1.RaceResults
                               Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text And (Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                               Select Members
                               Order By Members.Velocity Descending ' changed 01/03/16

            End If

            ' An empty section stops the handler before any totals are added.
            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' A club is part of the section when either of its Combine columns matches. A club
            ' with both columns equal is still listed only once, so it is counted once.
            Dim qAllClubsCombine = From Clubs In DataSet1.Clubs
                               Where Clubs.Combine1 = OrganisationComboBox.Text Or Clubs.Combine2 = OrganisationComboBox.Text
                               Select Clubs.ClubName

            For Each Club In qAllClubsCombine
                Dim ClbCombine As Object = Club

                ParticipatingMembers = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbCombine
                            Select Members.Members).Sum
                ParticipatingBirds = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbCombine
                            Select Members.Birds).Sum

                ' Section totals accumulate per club from zero, as in the division layouts.
                ParticipatingMembersInt += ParticipatingMembers
                ParticipatingBirdsInt += ParticipatingBirds
            Next
            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' The places limit works as in the other layouts.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0

            ' Positions count every row now in TempRaceResults, in table order.
            For Each ResLine In DataSet1.TempRaceResults
                RecordCount += 1
                ResLine.Position = RecordCount
            Next


            ' number members per club
            Dim ClubC As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            Dim itemC As String

            ' MemBird numbering per club runs over all rows now in the table.
            For Each itemC In ClubC
                Dim addparam As Object = itemC ' new variable in scope for the next lambda expression
                Dim clubnameC = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName
                Dim I As Integer = 0
                For Each ResLine1 In clubnameC
                    I += 1
                    ResLine1.MemBird = I
                Next
            Next

        End If
        ' This is the section league layout. League must equal the scheme box text as displayed,
        ' and only SCHOOL and SC are excluded.
        If CombineRadioButton.Checked And LeagueRadioButton.Checked = True Then

            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

            OrderedTop = From Members In DataSet1.RaceResults
                        Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And (Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text) And Members.League = SchemeComboBox.Text
                        Select Members
                        Order By Members.Velocity Descending

            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Totals cover every club of the section, whether or not it has birds in the league.
            Dim qAllClubsCombine = From Clubs In DataSet1.Clubs
                               Where Clubs.Combine1 = OrganisationComboBox.Text Or Clubs.Combine2 = OrganisationComboBox.Text
                               Select Clubs.ClubName

            For Each Club In qAllClubsCombine
                Dim ClbCombine As Object = Club

                ParticipatingMembers = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbCombine
                            Select Members.Members).Sum
                ParticipatingBirds = (From Members In DataSet1.Participants
                                        Where Members.RaceName = RaceNameListBox.Text
                                    Where Members.Club = ClbCombine
                            Select Members.Birds).Sum

                ParticipatingMembersInt += ParticipatingMembers
                ParticipatingBirdsInt += ParticipatingBirds
            Next
            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' Rows are added to TempRaceResults without a clear in this block.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0

            For Each ResLine In DataSet1.TempRaceResults
                RecordCount += 1
                ResLine.Position = RecordCount
            Next


            ' number members per club
            Dim ClubC As IEnumerable(Of String) = (From ClubNames In Me.DataSet1.TempRaceResults Select ClubNames.Club).Distinct()
            Dim itemC As String

            ' Each club's birds in the table are numbered from 1 in table order.
            For Each itemC In ClubC
                Dim addparam As Object = itemC ' new variable in scope for the next lambda expression
                Dim clubnameC = From ClubName In Me.DataSet1.TempRaceResults _
                                       Where ClubName.Club = addparam _
                                       Select ClubName

                Dim I As Integer = 0
                For Each ResLine1 In clubnameC

                    I += 1
                    ResLine1.MemBird = I
                Next


            Next

        End If

        ' This is the scheme layout, reached whenever the league option is on, after any league
        ' block above has run. Its filters compare League with a single letter instead of the box
        ' text.
        If LeagueRadioButton.Checked Then

            Dim Schme As String
            ' Without a scheme, nothing can be matched, so the handler stops here. Any rows
            ' already added by an earlier block stay in TempRaceResults.
            If SchemeComboBox.Text = "" Then
                MsgBox("You have to select a scheme !")
                Exit Sub
            End If

            Schme = SchemeComboBox.Text

            ' Only the three named schemes are mapped: "B League" becomes "B". Any other text is
            ' used unchanged as the League value.
            If Schme = "A League" Then
                Schme = "A"
            ElseIf Schme = "B League" Then
                Schme = "B"
            ElseIf Schme = "C League" Then
                Schme = "C"

            End If

            ' Union league birds are those whose Union column equals the union abbreviation from
            ' UnionInfo. No club is excluded here.
            If LeagueRadioButton.Checked And UnionRadioButton.Checked Then

                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.RaceName = RaceNameListBox.Text And Members.Union = UnionAbrev And Members.League = Schme
                            Select Members
                            Order By Members.Velocity Descending

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' TempRaceResults is not cleared in this block. The copied rows follow any rows
                ' already there, and the numbering loop below ranks all of them together.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next
            End If

            ' Club league birds must belong to the club named in the organisation box and carry
            ' the mapped league letter.
            If LeagueRadioButton.Checked And ClubRadioButton.Checked Then

                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.RaceName = RaceNameListBox.Text And Members.Club = OrganisationComboBox.Text And Members.League = Schme
                            Select Members
                            Order By Members.Velocity Descending

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' The rows are appended to the table, and the numbering after them restarts at 1
                ' over the whole table.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next

            End If

            ' Section league birds match either Combine column. No club is excluded by this
            ' filter.
            If LeagueRadioButton.Checked And CombineRadioButton.Checked Then

                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

                ' Section league results are filtered by the selected section and the league
                ' letter.
                OrderedTop = From Members In DataSet1.RaceResults
                             Where Members.RaceName = RaceNameListBox.Text And (Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text) And Members.League = Schme
                             Select Members
                             Order By Members.Velocity Descending

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' The copied rows follow any rows left by the section league block above, and
                ' Position is renumbered over all rows.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next

            End If

            ' Division league birds must match the division and the mapped league letter.
            If LeagueRadioButton.Checked And FedRadioButton.Checked Then

                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

                ' Division league results are filtered by the selected division and the league
                ' letter. They merge with the same rows the federation league block above left.
                OrderedTop = From Members In DataSet1.RaceResults
                             Where Members.RaceName = RaceNameListBox.Text And Members.Fed = OrganisationComboBox.Text And Members.League = Schme
                             Select Members
                             Order By Members.Velocity Descending

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' The rows are appended and then numbered together with any rows already in the
                ' table.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next

            End If


        End If

        ' Special 1 takes only rows with the Special1 flag set: the whole union, or the club,
        ' division or section named in the organisation box.
        If Sp1RadioButton.Checked Then
            ' When the organisation box holds the union's own name, the special covers every club.
            ' Otherwise only birds whose club, division or either section matches the box are
            ' used.
            If OrganisationComboBox.Text = UnionName Then
                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing

                ' The junior exclusion follows the IncludeJuniors setting, as in the union layout.
                If Settings1.Default.IncludeJuniors Then
                    OrderedTop = From Members In DataSet1.RaceResults
                                Where Members.Special1 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text
                                Select Members
                                Order By Members.Velocity Descending
                Else

                    OrderedTop = From Members In DataSet1.RaceResults
                                   Where Members.Special1 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text
                                   Select Members
                                   Order By Members.Velocity Descending ' changed 01/03/16

                End If

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' The places limit applies to the Special1 birds only, counted from the fastest.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                ' Positions are renumbered over every row now in TempRaceResults, so rows from an
                ' earlier block also get new numbers.
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next
            Else
                ' A single organisation name is tested against four columns, so a club, a division
                ' or a section name in the box all select the matching birds.
                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing

                If Settings1.Default.IncludeJuniors Then
                    OrderedTop = From Members In DataSet1.RaceResults
                                Where Members.Special1 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And (Members.Club = OrganisationComboBox.Text Or Members.Fed = OrganisationComboBox.Text Or Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                                Select Members
                                Order By Members.Velocity Descending
                Else

                    OrderedTop = From Members In DataSet1.RaceResults
                                   Where Members.Special1 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text And (Members.Club = OrganisationComboBox.Text Or Members.Fed = OrganisationComboBox.Text Or Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                                   Select Members
                                   Order By Members.Velocity Descending ' changed 01/03/16

                End If

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' The copied rows are appended to the table before renumbering.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next

            End If
        End If

        ' Special 2 follows the same choice as Special 1: union-wide when the box holds the union
        ' name, otherwise matched on club, division or either section, using the Special2 flag.
        If Sp2RadioButton.Checked Then
            If OrganisationComboBox.Text = UnionName Then
                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing

                If Settings1.Default.IncludeJuniors Then
                    OrderedTop = From Members In DataSet1.RaceResults
                                Where Members.Special2 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text
                                Select Members
                                Order By Members.Velocity Descending
                Else

                    OrderedTop = From Members In DataSet1.RaceResults
                                   Where Members.Special2 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text
                                   Select Members
                                   Order By Members.Velocity Descending ' changed 01/03/16

                End If

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' Only Special2 birds are copied, subject to the places limit.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next
            Else
                ' A name that matches more than one column, for example as both club and division,
                ' still selects each bird only once, because the filter is a single Where.
                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing
                If Settings1.Default.IncludeJuniors Then
                    OrderedTop = From Members In DataSet1.RaceResults
                                Where Members.Special2 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And (Members.Club = OrganisationComboBox.Text Or Members.Fed = OrganisationComboBox.Text Or Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                                Select Members
                                Order By Members.Velocity Descending
                Else

                    OrderedTop = From Members In DataSet1.RaceResults
                                   Where Members.Special2 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text And (Members.Club = OrganisationComboBox.Text Or Members.Fed = OrganisationComboBox.Text Or Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                                   Select Members
                                   Order By Members.Velocity Descending ' changed 01/03/16

                End If

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' The rows are appended, then ranked together with any existing rows.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next
            End If
        End If

        ' Special 3 follows the same rules as the two specials above, using the Special3 flag.
        If Sp3RadioButton.Checked Then
            If OrganisationComboBox.Text = UnionName Then
                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing
                If Settings1.Default.IncludeJuniors Then
                    OrderedTop = From Members In DataSet1.RaceResults
                                Where Members.Special3 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text
                                Select Members
                                Order By Members.Velocity Descending
                Else

                    OrderedTop = From Members In DataSet1.RaceResults
                                   Where Members.Special3 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text
                                   Select Members
                                   Order By Members.Velocity Descending ' changed 01/03/16

                End If

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' Only Special3 birds enter the table, subject to the places limit.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next
            Else
                ' This is the local Special 3 ranking, matched on club, division or either section
                ' name.
                Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing
                If Settings1.Default.IncludeJuniors Then
                    OrderedTop = From Members In DataSet1.RaceResults
                                Where Members.Special3 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And (Members.Club = OrganisationComboBox.Text Or Members.Fed = OrganisationComboBox.Text Or Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                                Select Members
                                Order By Members.Velocity Descending
                Else

                    OrderedTop = From Members In DataSet1.RaceResults
                                   Where Members.Special3 = True And Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text And (Members.Club = OrganisationComboBox.Text Or Members.Fed = OrganisationComboBox.Text Or Members.Combine1 = OrganisationComboBox.Text Or Members.Combine2 = OrganisationComboBox.Text)
                                   Select Members
                                   Order By Members.Velocity Descending ' changed 01/03/16

                End If

                If OrderedTop.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

                VelocitySectionCount = OrderedTop.Count

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
                End If

                ' The rows are appended, then numbered with the rows already present.
                OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                BestVelocity = OrderedTop.First.Velocity
                Dim RecordCount As Integer = 0
                For Each ResLine In DataSet1.TempRaceResults
                    RecordCount += 1
                    ResLine.Position = RecordCount
                Next
            End If
        End If

        ' The club special takes birds flagged ClubSpecial from the selected club only. No club is
        ' excluded by this filter.
        If ClubSpRadioButton.Checked Then
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

            OrderedTop = From Members In DataSet1.RaceResults
                         Where Members.ClubSpecial = True And Members.RaceName = RaceNameListBox.Text And Members.Club = OrganisationComboBox.Text
                         Select Members
                         Order By Members.Velocity Descending

            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' The places limit applies to the club's special birds.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0
            ' Positions run 1..n over the whole table.
            For Each ResLine In DataSet1.TempRaceResults
                RecordCount += 1
                ResLine.Position = RecordCount
            Next

        End If


        ' Every non-club selection shows its report here, using whatever the filling blocks above
        ' left in TempRaceResults. Club selections are printed by the blocks after this one.
        If ClubRadioButton.Checked = False Then
            Dim RprtHead As String = ""
            ' When the special-name box is visible, the heading is the typed name in capitals
            ' followed by the organisation in brackets, for example "OPEN (NORTH)". With a scheme
            ' chosen it reads "NORTH - A LEAGUE".
            If SpNameTextBox.Visible Then
                RprtHead = SpNameTextBox.Text.ToUpper & " (" & OrganisationComboBox.Text & ")"
            Else
                If SchemeComboBox.Text <> "" Then
                    RprtHead = OrganisationComboBox.Text & " - " & SchemeComboBox.Text.ToUpper
                Else
                    RprtHead = OrganisationComboBox.Text
                End If

            End If

            Dim ParticipatingMembersHead As String = ""
            Dim ParticipatingBirdsHead As String = ""

            ' Totals appear only when the filling blocks counted members. For special, scheme and
            ' club-special layouts the total is still 0 here, so both header formulas stay blank.
            If ParticipatingMembersInt > 0 Then
                ParticipatingMembersHead = "'Members: " & ParticipatingMembersInt & "'"
                ' The birds formula is set to the bare number, for example 340, so the report
                ' receives a number rather than a "Birds: " text as in the club reports.
                ParticipatingBirdsHead = ParticipatingBirdsInt
            End If

            ' The portrait layout shows version, heading, race, outstanding clubs, best velocity,
            ' clock value and totals. The special headings are used only by the landscape layout.
            If LandscapeCheckBox.Checked = False Then
                ' SetDataSource binds the whole dataset, so the report reads TempRaceResults
                ' together with every other table in it.
                RaceResultsRprt.SetDataSource(DataSet1)

                ' The version text is built from the running application's major, minor and build
                ' numbers.
                RaceResultsRprt.DataDefinition.FormulaFields("Version").Text = "'Version " &
                    My.Application.Info.Version.Major & "." &
                    My.Application.Info.Version.Minor & "." &
                    My.Application.Info.Version.Build & "'"

                ' Each value is wrapped in single quotes so Crystal treats the formula as a string
                ' literal. Single quotes inside the text are doubled.
                RaceResultsRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & RprtHead.Replace("'", "''") & "'"
                RaceResultsRprt.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                RaceResultsRprt.DataDefinition.FormulaFields("ExclClubs").Text = "'" & ClubsOutstanding.Replace("'", "''") & "'"
                ' Decimal-to-string conversion uses the current culture, so the decimal separator
                ' in the printed best velocity follows the machine's settings.
                RaceResultsRprt.DataDefinition.FormulaFields("BestVelocity").Text = "'" & BestVelocity & "'"
                RaceResultsRprt.DataDefinition.FormulaFields("ClockMayVar").Text = "'" & ClockMayVar & "'"
                RaceResultsRprt.DataDefinition.FormulaFields("Members").Text = ParticipatingMembersHead
                RaceResultsRprt.DataDefinition.FormulaFields("Birds").Text = ParticipatingBirdsHead
                Reports.CrystalReportViewer1.ReportSource = RaceResultsRprt
                Reports.Show()
            Else

                ' The landscape layout adds the four special-name headings, and its pool column
                ' can be hidden.
                RaceResultsRprtLandscape.SetDataSource(DataSet1)
                ' The FedPools1 and Text4 objects are shown only for division reports. Both flags
                ' are set on every print, so a hidden state does not carry over to the next
                ' report.
                If FedRadioButton.Checked = False Then
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("FedPools1").ObjectFormat.EnableSuppress = True
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("Text4").ObjectFormat.EnableSuppress = True
                Else
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("FedPools1").ObjectFormat.EnableSuppress = False
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("Text4").ObjectFormat.EnableSuppress = False
                End If
                ' The special names were quote-doubled when read from the race program, so they go
                ' straight into the literals without another Replace.
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("SP1").Text = "'" & Sp1Name & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("SP2").Text = "'" & Sp2Name & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("SP3").Text = "'" & Sp3Name & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("SP4").Text = "'" & Sp4Name & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("OrgName").Text = "'" & RprtHead.Replace("'", "''") & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("ExclClubs").Text = "'" & ClubsOutstanding.Replace("'", "''") & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("BestVelocity").Text = "'" & BestVelocity & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("ClockMayVar").Text = "'" & ClockMayVar & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("Members").Text = ParticipatingMembersHead
                RaceResultsRprtLandscape.DataDefinition.FormulaFields("Birds").Text = ParticipatingBirdsHead
                Reports.CrystalReportViewer1.ReportSource = RaceResultsRprtLandscape
                Reports.Show()
            End If
        End If

        ' This is the club layout: the selected club's own birds, ranked, with totals from its own
        ' participants row.
        If ClubRadioButton.Checked And LeagueRadioButton.Checked = False Then
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow) = Nothing
            ' The junior exclusion follows the IncludeJuniors setting. When the selected club is
            ' itself SCHOOL or SC, no rows match and the handler stops.
            If Settings1.Default.IncludeJuniors Then
                OrderedTop = From Members In DataSet1.RaceResults
                            Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.RaceName = RaceNameListBox.Text And Members.Club = OrganisationComboBox.Text
                            Select Members
                            Order By Members.Velocity Descending
            Else

                OrderedTop = From Members In DataSet1.RaceResults
                               Where Members.Club <> "SCHOOL" And Members.Club <> "SC" And Members.Club <> "JB" And Members.Club <> "JC" And Members.Club <> "JG" And Members.RaceName = RaceNameListBox.Text And Members.Club = OrganisationComboBox.Text
                               Select Members
                               Order By Members.Velocity Descending ' changed 01/03/16

            End If

            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The club totals are filtered by race and the selected club name.
            ParticipatingMembers = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                          Where Members.Club = OrganisationComboBox.Text
                            Select Members.Members).Sum
            ParticipatingBirds = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                          Where Members.Club = OrganisationComboBox.Text
                          Select Members.Birds).Sum
            ' Assigning rather than adding means the header shows only this club's totals.
            ParticipatingMembersInt = ParticipatingMembers
            ParticipatingBirdsInt = ParticipatingBirds
            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' The places limit works as in the other layouts.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            BestVelocity = OrderedTop.First.Velocity
            Dim RecordCount As Integer = 0
            ' Positions are counted over the whole table. The table was cleared at the top, and no
            ' other filling block runs for a club without the league option.
            For Each ResLine In DataSet1.TempRaceResults
                RecordCount += 1
                ResLine.Position = RecordCount
            Next

            ' When the checklist box is ticked, the checklist report replaces the results report,
            ' and the handler leaves early.
            If CheckListCheckBox.Checked = True Then
                ' This reads the liberation of the race's RaceResults rows. OrderedTop has at least
                ' one row for this race, so First has a value here.
                Dim closeDedaultTime As IEnumerable(Of Date) = (From line In Me.DataSet1.RaceResults _
                             Where line.RaceName = RaceNameListBox.Text _
                             Select line.ReleaseDT).Distinct()

                ' DateValue keeps only the date part, so the call receives midnight of the
                ' liberation day. The Day fields written into the checklist formulas are read
                ' right after this call.
                SetOverNightDetail(DateValue(closeDedaultTime.First))

                ChecklistRprt.SetDataSource(DataSet1)
                ' The heading is the club name in capitals followed by " - CHECKLIST", with quotes
                ' doubled for the literal.
                ChecklistRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & " - CHECKLIST" & "'"
                ChecklistRprt.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                ' These day values are inserted without quote doubling, so they are placed inside
                ' the literals exactly as stored.
                ChecklistRprt.DataDefinition.FormulaFields("Day1CloseTime").Text = "'" & Day1CloseTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day2DarkHours").Text = "'" & Day2DarkHours & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day2OpenTime").Text = "'" & Day2OpenTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day2CloseTime").Text = "'" & Day2CloseTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day3DarkHours").Text = "'" & Day3DarkHours & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day3OpenTime").Text = "'" & Day3OpenTime & "'"
                Reports.CrystalReportViewer1.ReportSource = ChecklistRprt
                Reports.Show()
                ' The places box is cleared only on the checklist path. Because of the early exit,
                ' the board-lofts checkbox reset at the end of the handler is skipped.
                PlacesToPrintTextBox.Clear()
                Exit Sub
            End If

            Dim ParticipatingMembersHead As String = ""
            Dim ParticipatingBirdsHead As String = ""

            ' Unlike the non-club reports, both totals are labelled text literals, for example
            ' "Members: 14" and "Birds: 96".
            If ParticipatingMembersInt > 0 Then
                ParticipatingMembersHead = "'Members: " & ParticipatingMembersInt & "'"
                ParticipatingBirdsHead = "'Birds: " & ParticipatingBirdsInt & "'"
            End If

            If LandscapeCheckBox.Checked = False Then
                ClubRaceResultRprt.SetDataSource(DataSet1)

                ' The club's full name from the Clubs table is the heading, rather than the short
                ' name chosen in the box.
                If ClubRadioButton.Checked Then
                    ' OrganisationComboBox.Text must match a ClubName in Clubs; First throws when
                    ' nothing matches.
                    Dim Clubrecord = From Clubs In DataSet1.Clubs
                                     Where Clubs.ClubName = OrganisationComboBox.Text
                                     Select Clubs
                    ClubRaceResultRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Clubrecord.First.ClubFullName.Replace("'", "''") & "'"
                Else
                    ClubRaceResultRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If

                ' The version text is built from the running application's major, minor and build
                ' numbers, as in the non-club portrait report.
                ClubRaceResultRprt.DataDefinition.FormulaFields("Version").Text = "'Version " &
                   My.Application.Info.Version.Major & "." &
                   My.Application.Info.Version.Minor & "." &
                   My.Application.Info.Version.Build & "'"

                ClubRaceResultRprt.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields("BestVelocity").Text = "'" & BestVelocity & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields("ClockMayVar").Text = "'" & ClockMayVar & "'"

                ClubRaceResultRprt.DataDefinition.FormulaFields("Members").Text = ParticipatingMembersHead
                ClubRaceResultRprt.DataDefinition.FormulaFields("Birds").Text = ParticipatingBirdsHead
                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultRprt
                Reports.Show()
            Else
                ' The club landscape report adds the four special headings. It has no version
                ' formula.
                ClubRaceResultsRprtLandscape.SetDataSource(DataSet1)
                If ClubRadioButton.Checked Then
                    Dim Clubrecord = From Clubs In DataSet1.Clubs
                                     Where Clubs.ClubName = OrganisationComboBox.Text
                                     Select Clubs
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("OrgName").Text = "'" & Clubrecord.First.ClubFullName.Replace("'", "''") & "'"
                Else
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If


                ' The special names already have their quotes doubled from the race program read.
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP1").Text = "'" & Sp1Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP2").Text = "'" & Sp2Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP3").Text = "'" & Sp3Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP4").Text = "'" & Sp4Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("BestVelocity").Text = "'" & BestVelocity & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("ClockMayVar").Text = "'" & ClockMayVar & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("Members").Text = ParticipatingMembersHead
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("Birds").Text = ParticipatingBirdsHead
                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultsRprtLandscape
                Reports.Show()
            End If
        End If

        ' This is the club league report, of the selected club and scheme. Its rows are merged
        ' with the same rows from the club league block above.
        If ClubRadioButton.Checked And LeagueRadioButton.Checked Then
            ' League is matched against the scheme box text as displayed, not the mapped letter,
            ' and no club is excluded by this filter.
            Dim OrderedTop As System.Data.OrderedEnumerableRowCollection(Of DataSet1.RaceResultsRow)

            OrderedTop = From Members In DataSet1.RaceResults
                        Where Members.RaceName = RaceNameListBox.Text And Members.Club = OrganisationComboBox.Text And Members.League = SchemeComboBox.Text
                        Select Members
                        Order By Members.Velocity Descending

            If OrderedTop.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Totals come from the selected club's participants row for the race, whatever the
            ' league.
            ParticipatingMembers = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                          Where Members.Club = OrganisationComboBox.Text
                            Select Members.Members).Sum
            ParticipatingBirds = (From Members In DataSet1.Participants
                                    Where Members.RaceName = RaceNameListBox.Text
                          Where Members.Club = OrganisationComboBox.Text
                          Select Members.Birds).Sum
            ParticipatingMembersInt = ParticipatingMembers
            ParticipatingBirdsInt = ParticipatingBirds
            VelocitySectionCount = OrderedTop.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                VelocitySectionCount = Val(PlacesToPrintTextBox.Text)
            End If

            ' The rows are appended after those left by the scheme block above.
            OrderedTop.Take(VelocitySectionCount).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' The best velocity is that of the fastest bird of this club's league query.
            BestVelocity = OrderedTop.First.Velocity

            ' The checklist path here works as in the club layout: the release date is passed on,
            ' the checklist report is shown, the places box is cleared and the handler exits.
            If CheckListCheckBox.Checked = True Then
                Dim closeDedaultTime As IEnumerable(Of Date) = (From line In Me.DataSet1.RaceResults _
                             Where line.RaceName = RaceNameListBox.Text _
                             Select line.ReleaseDT).Distinct()

                ' Only the date part of the first distinct release time for the race is passed on.
                SetOverNightDetail(DateValue(closeDedaultTime.First))

                ChecklistRprt.SetDataSource(DataSet1)
                ChecklistRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & " - CHECKLIST" & "'"
                ChecklistRprt.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day1CloseTime").Text = "'" & Day1CloseTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day2DarkHours").Text = "'" & Day2DarkHours & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day2OpenTime").Text = "'" & Day2OpenTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day2CloseTime").Text = "'" & Day2CloseTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day3DarkHours").Text = "'" & Day3DarkHours & "'"
                ChecklistRprt.DataDefinition.FormulaFields("Day3OpenTime").Text = "'" & Day3OpenTime & "'"
                Reports.CrystalReportViewer1.ReportSource = ChecklistRprt
                Reports.Show()
                PlacesToPrintTextBox.Clear()
                Exit Sub
            End If

            ' Both totals, when present, are labelled text literals as in the club layout.
            Dim ParticipatingMembersHead As String = ""
            Dim ParticipatingBirdsHead As String = ""

            If ParticipatingMembersInt > 0 Then
                ParticipatingMembersHead = "'Members: " & ParticipatingMembersInt & "'"
                ParticipatingBirdsHead = "'Birds: " & ParticipatingBirdsInt & "'"
            End If

            If LandscapeCheckBox.Checked = False Then
                ClubRaceResultRprt.SetDataSource(DataSet1)

                If ClubRadioButton.Checked Then
                    Dim Clubrecord = From Clubs In DataSet1.Clubs
                                     Where Clubs.ClubName = OrganisationComboBox.Text
                                     Select Clubs
                    ' The portrait heading adds the scheme name after the club's full name, for
                    ' example "FULL CLUB NAME - A League", with quotes doubled in both parts.
                    ClubRaceResultRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Clubrecord.First.ClubFullName.Replace("'", "''") & " - " & SchemeComboBox.Text.Replace("'", "''") & "'"
                Else
                    ClubRaceResultRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If

                ClubRaceResultRprt.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields("BestVelocity").Text = "'" & BestVelocity & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields("ClockMayVar").Text = "'" & ClockMayVar & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields("Members").Text = ParticipatingMembersHead
                ClubRaceResultRprt.DataDefinition.FormulaFields("Birds").Text = ParticipatingBirdsHead
                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultRprt
                Reports.Show()
            Else
                ' The landscape heading carries only the club's full name, without the scheme.
                ClubRaceResultsRprtLandscape.SetDataSource(DataSet1)
                If ClubRadioButton.Checked Then
                    Dim Clubrecord = From Clubs In DataSet1.Clubs
                                     Where Clubs.ClubName = OrganisationComboBox.Text
                                     Select Clubs
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("OrgName").Text = "'" & Clubrecord.First.ClubFullName.Replace("'", "''") & "'"
                Else
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If


                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP1").Text = "'" & Sp1Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP2").Text = "'" & Sp2Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP3").Text = "'" & Sp3Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("SP4").Text = "'" & Sp4Name & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("RaceName").Text = "'" & RaceNameListBox.Text.Replace("'", "''") & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("BestVelocity").Text = "'" & BestVelocity & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("ClockMayVar").Text = "'" & ClockMayVar & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("Members").Text = ParticipatingMembersHead
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields("Birds").Text = ParticipatingBirdsHead
                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultsRprtLandscape
                Reports.Show()
            End If
        End If

        ' The board-lofts checkbox is cleared after every print that reaches this line. The early
        ' exits above, including the checklist paths, skip it.
        NoBoardLoftsCheckBox.Checked = False

    End Sub

End Class
