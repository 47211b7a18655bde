' Ranks the clocked RaceResults rows of the two races named in HiddenTruckRace1TextBox and
' HiddenTruckRace2TextBox by descending velocity, copies them into TempRaceResults with Position
' and often MemBird numbers, and binds DataSet1 to a Crystal report shown in the Reports viewer.
' The data-building If blocks run in sequence and leave their output in locals shared across the
' method: Velocity, x, c and OutstdCClubs. The later report blocks read those locals to fill
' formula fields such as OrgName, RaceName, BestVelocity, ClockMayVar, Members and Birds. The
' NoBoardLofts runs first stage rows in TempRaceResultsNoBoard and then rebuild TempRaceResults
' from them around an inserted heading row.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class RaceResults
    Inherits Form

    ''' <summary>
    ''' This builds TempRaceResults for the truck race chosen in TruckRaceNameListBox, from the
    ''' results of its two races (Race1 and Race2), and then shows one Crystal report. The branch
    ''' is chosen by the Union, Fed, Combine, Club and League buttons and by NoBoardLofts. Each
    ''' branch stops with a message when no clocked rows are found.
    ''' </summary>
    Public Sub PrintTruckReport()
        ' i ends up as the number of ranked rows a branch copies: either the full count of clocked
        ' rows or the PlacesToPrintTextBox value when that is not zero.
        Dim i As Integer
        ' x is the member total and c the bird total that feed the Members and Birds formulas. The
        ' league runs never assign them, so they stay 0 on those runs.
        Dim x As Integer = 0
        Dim c As Integer = 0
        Dim Union As String
        ' ClockMayVar is passed unchanged into the ClockMayVar formula of each result report.
        Dim ClockMayVar As Integer
        Dim Members As String
        Dim Birds As String
        Dim ts As String

        ' In Visual Basic a String compared with Nothing is equal to it when the string is empty,
        ' so a blank organisation also stops here.
        If OrganisationComboBox.Text = Nothing Then
            MsgBox("you must select an Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The special name is required only while its box is visible, because it then becomes the
        ' first part of OrgName1.
        If SpNameTextBox.Visible = True And SpNameTextBox.Text = Nothing Then
            MsgBox("you must enter the Special Name !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Only the first UnionInfo row is read. First throws InvalidOperationException if the
        ' table is empty, so that table needs at least one row.
        Dim r2 = From row In DataSet1.UnionInfo Select row
        ClockMayVar = r2.First.SecPerHour
        ts = r2.First.UnionName
        Union = r2.First.UnionAbrev
        ' This clear gives every later branch an empty TempRaceResults, so the Position loops that
        ' walk the whole table number only the rows that branch copied.
        DataSet1.TempRaceResults.Clear()

        'New code for winging in the proper section

        i = 0

        ' Holds every club row. Only the two union runs walk it, to build the outstanding-clubs
        ' text.
        Dim Clubrow = From row In DataSet1.Clubs Select row

        ' GetClub is deferred and re-runs for every Contains call below. It holds the clubs with
        ' any result row for either race, whatever their loft name or clock time.
        Dim GetClub = From row In DataSet1.RaceResults
                      Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text)
                      Select row.Club Distinct

        ' OutstdCClubs gathers club names, each followed by the five-character separator "  -  ",
        ' and is trimmed and prefixed after the club loop.
        Dim OutstdCClubs As String
        OutstdCClubs = ""
        ' Velocity becomes the top velocity of the ranked rows and is sent as BestVelocity. It
        ' stays 0 only if no branch assigns it.
        Dim Velocity As Decimal = 0

        If UnionRadioButton.Checked = True And NoBoardLofts = False And LeagueRadioButton.Checked = False Then
            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()

            ' A club counts as outstanding when it has no RaceResults row for either race and then
            ' either has no Participants row for them or its first such row shows nonzero Members
            ' and Birds. A club whose first row has zero members or zero birds is not listed.
            For Each cR In Clubrow

                Dim GetClubClub = cR.ClubName

                If GetClub.Contains(GetClubClub) = False Then

                    ' PartFound runs again for Count and for each First, and only its first row is
                    ' tested, even when a club has a Participants row for each of the two races.
                    Dim PartFound = From row In DataSet1.Participants
                                    Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = GetClubClub
                                    Select row
                    If PartFound.Count = 0 Then
                        OutstdCClubs = OutstdCClubs & cR.ClubName & "  -  "
                    Else
                        If PartFound.First.Members <> 0 And PartFound.First.Birds <> 0 Then
                            OutstdCClubs = OutstdCClubs & cR.ClubName & "  -  "
                        End If
                    End If

                End If
            Next
            ' Mid drops the last five characters, which are the trailing separator. For example
            ' "Alpha  -  Beta  -  " becomes "CLUBS OUTSTANDING:  Alpha  -  Beta", with two spaces
            ' after the colon because of the extra " ".
            If OutstdCClubs <> "" Then
                OutstdCClubs = "CLUBS OUTSTANDING: " & " " & Mid(OutstdCClubs, 1, Len(OutstdCClubs) - 5)
            Else
                OutstdCClubs = ""
            End If


            ' A row counts as clocked when it has a loft name and a clock time whose short time
            ' text is not "00:00". The test compares text, so it relies on the current culture
            ' writing midnight that way. Sorting by descending velocity puts the winner first.
            Dim ReportRowsFound = From row In DataSet1.RaceResults
                                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                  Order By row.Velocity Descending
                                  Select row
            ' Count runs the deferred query, sort included. Take and First below run it again,
            ' each time over the current RaceResults rows.
            If ReportRowsFound.Count = 0 Then
                MsgBox("No Results For Selection", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' These totals come only from the Participants rows whose Club is "FederationNM"
            ' for the two races. Sum over no rows gives 0, which later leaves the Members and Birds
            ' formulas blank.
            Dim Members1 = From row In DataSet1.Participants
                           Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = "FederationNM"

            Dim Birds1 = From row In DataSet1.Participants
                         Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = "FederationNM"

            Dim TotMembers As Integer = Members1.Sum(Function(m1) m1.Members)
            Dim TotBirds As Integer = Birds1.Sum(Function(b1) b1.Birds)

            x = TotMembers
            c = TotBirds

            ' Example: with 40 clocked rows and 25 in PlacesToPrintTextBox, i ends at 25. A blank
            ' or non-numeric box gives Val 0 and keeps all 40.
            i = ReportRowsFound.Count


            ' Val reads leading digits only, so "25 birds" counts as 25. The Double it returns is
            ' converted to Integer on assignment.
            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                i = Val(PlacesToPrintTextBox.Text)
            End If

            ' When i is above the row count, Take(i) returns every row. LoadOption.PreserveChanges
            ' loads the selected rows into the existing typed table instead of building a new one.
            ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' First is the fastest bird of the full ranked list, so BestVelocity does not depend
            ' on how many places are printed.
            Velocity = ReportRowsFound.First.Velocity

            Dim XX As Integer
            XX = 0

            ' Positions follow table order, which is the velocity order the rows were copied in.
            ' Velocities 1450, 1432 and 1410 get positions 1, 2 and 3, and equal velocities still
            ' get separate consecutive positions.
            For Each r In DataSet1.TempRaceResults
                XX = XX + 1
                r.Position = XX
            Next


            ' MemBird is the rank inside each Union group and follows the same velocity order.
            ' For example, unions A, B, A, A in position order get MemBird 1, 1, 2, 3.
            Dim GetUnion = From row In DataSet1.TempRaceResults Select UnionName = row.Union Distinct

            For Each u In GetUnion

                ' SectionRows is read in table order, so the numbering inside each group follows
                ' Position.
                Dim SectionRows = From row In DataSet1.TempRaceResults
                                  Where row.Union = u
                                  Select row

                Dim i3 As Integer
                i3 = 0
                For Each r In SectionRows
                    i3 = i3 + 1
                    r.MemBird = i3
                Next
            Next


        End If


        'Code for Union run with NO board Lofts
        If UnionRadioButton.Checked = True And NoBoardLofts = True And LeagueRadioButton.Checked = False Then
            ' This run ranks the same clocked rows as the union run above but builds
            ' TempRaceResults in sections. The rows whose LoftName equals the literal in
            ' UnionNotInLofts come first, then a heading row, then one row per remaining loft
            ' name.
            DataSet1.TempRaceResults.Clear()
            DataSet1.TempRaceResultsNoBoard.Clear()

            ' The outstanding-club test is the same as in the union run above, reached through
            ' With on the club row.
            For Each cR In Clubrow

                With cR

                    Dim GetClubClub = .ClubName
                    If GetClub.Contains(GetClubClub) = False Then

                        Dim PartFound = From row In DataSet1.Participants
                                        Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = GetClubClub
                                        Select row
                        If PartFound.Count = 0 Then
                            OutstdCClubs = OutstdCClubs & .ClubName & "  -  "

                        Else
                            If PartFound.First.Members <> 0 And PartFound.First.Birds <> 0 Then
                                OutstdCClubs = OutstdCClubs & .ClubName & "  -  "
                            End If

                        End If

                    End If

                End With
            Next
            If OutstdCClubs <> "" Then
                OutstdCClubs = "CLUBS OUTSTANDING: " & " " & Mid(OutstdCClubs, 1, Len(OutstdCClubs) - 5)
            Else
                OutstdCClubs = ""
            End If

            ' This uses the same clocked-row filter and velocity order as the other runs. The
            ' staged rows keep this order because they are copied in it.
            Dim ReportRowsFound = From row In DataSet1.RaceResults
                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                  Order By row.Velocity Descending
                  Select row
            If ReportRowsFound.Count = 0 Then
                MsgBox("No Results For Selection2", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim TotMembers As Integer = 0
            Dim Members1 = From row In DataSet1.Participants
                           Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = "FederationNM"
            Dim TotBirds As Integer = 0
            Dim Birds1 = From row In DataSet1.Participants
                         Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = "FederationNM"

            TotMembers = Members1.Sum(Function(m1) m1.Members)
            TotBirds = Birds1.Sum(Function(b1) b1.Birds)

            x = TotMembers
            c = TotBirds

            i = ReportRowsFound.Count()

            Dim SectionCount = ReportRowsFound.Count()

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                i = Val(PlacesToPrintTextBox.Text)
            End If

            ' TempRaceResultsNoBoard was cleared at the start of this branch, so the Position loop
            ' below numbers exactly the rows copied here, in velocity order.
            ReportRowsFound.CopyToDataTable(DataSet1.TempRaceResultsNoBoard, LoadOption.PreserveChanges)
            Velocity = ReportRowsFound.First.Velocity

            Dim y As Integer
            y = 0

            For Each r In DataSet1.TempRaceResultsNoBoard
                y = y + 1
                r.Position = y
            Next

            ' UnionNotInLofts is deferred. It is enumerated once to fill GetUnionPosUnion and
            ' again when copied into TempRaceResults, both after Position is set, so the copies
            ' carry their staged positions.
            Dim UnionNotInLofts = From row In DataSet1.TempRaceResultsNoBoard
                              Where row.LoftName = "   UNION NOT IN LOFTS"
                              Select row

            ' GetUnionPosUnion records each LoftName already written to TempRaceResults. The loop
            ' below checks it so that each loft name is written at most once.
            Dim GetUnionPosUnion = New List(Of String)

            For Each geu In UnionNotInLofts

                GetUnionPosUnion.Add(geu.LoftName)

            Next

            ' These rows are loaded before the heading row, so they lead the table.
            UnionNotInLofts.CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            ' LoftNotOnBoard is also deferred. It is only read after the heading row has been
            ' added.
            Dim LoftNotOnBoard = From row In DataSet1.TempRaceResultsNoBoard
                              Where row.LoftName <> "  UNION NOT IN LOFTS"
                              Select row


            ' TempM is typed as a plain DataRow, so columns are set by name through Item. A
            ' misspelt column name throws at run time.
            Dim TempM As System.Data.DataRow

            'Insert Heading row in temp"RaceResults"

            TempM = DataSet1.TempRaceResults.NewRow
            ' The heading row fills each listed column with empty text, zero or a midnight time.
            ' It splits its caption between LoftName and Club.
            TempM.Item("RaceName") = ""
            TempM.Item("MemberNo") = ""
            TempM.Item("LoftName") = "  LOFTS  NOT  MAKING  THE"
            TempM.Item("RingNo") = ""
            TempM.Item("Letters") = ""
            TempM.Item("Year") = ""
            TempM.Item("Colour") = ""
            TempM.Item("Sex") = ""
            TempM.Item("Club") = "BOARD"
            TempM.Item("Union") = ""
            TempM.Item("Fed") = ""
            TempM.Item("Combine1") = ""
            TempM.Item("Combine2") = ""
            TempM.Item("League") = ""
            TempM.Item("Velocity") = 0.0
            TempM.Item("Distance") = 0
            TempM.Item("Variation") = 0
            ' CDate("00:00") yields midnight on DateTime's minimum date, so each date column of
            ' the heading row holds that value.
            TempM.Item("ReleaseDT") = CDate("00:00")
            TempM.Item("ClockStartDT") = CDate("00:00")
            TempM.Item("ClockStopDT") = CDate("00:00")
            TempM.Item("BirdClockDT") = CDate("00:00")
            TempM.Item("DarkHours") = CDate("00:00")
            TempM.Item("ClubPools") = ""
            TempM.Item("FedPools") = ""
            TempM.Item("UnionPools") = ""
            TempM.Item("Special1") = 0
            TempM.Item("Special2") = 0
            TempM.Item("Special3") = 0
            TempM.Item("Special4") = 0
            TempM.Item("ClubSpecial") = 0
            ' Position 0 keeps the heading row apart from the numbered rows, which start at 1.
            TempM.Item("Position") = 0
            DataSet1.TempRaceResults.Rows.Add(TempM)


            ' Rows arrive in Position order, so for a loft name seen more than once only its
            ' fastest row is written. Example: lofts Ash, Birch, Ash at positions 1, 2 and 3 give
            ' rows Ash 1 and Birch 2. The second Ash is skipped, so the written positions can have
            ' gaps.
            For Each r In LoftNotOnBoard

                If GetUnionPosUnion.Contains(r.LoftName) = False Then

                    TempM = DataSet1.TempRaceResults.NewRow
                    TempM.Item("RaceName") = r.RaceName
                    TempM.Item("MemberNo") = r.MemberNo
                    TempM.Item("LoftName") = r.LoftName
                    TempM.Item("RingNo") = r.RingNo
                    TempM.Item("Letters") = r.Letters
                    TempM.Item("Year") = r.Year
                    TempM.Item("Colour") = r.Colour
                    TempM.Item("Sex") = r.Sex
                    TempM.Item("Club") = r.Club
                    TempM.Item("Union") = r.Union
                    TempM.Item("Fed") = r.Fed
                    TempM.Item("Combine1") = r.Combine1
                    TempM.Item("Combine2") = r.Combine2
                    TempM.Item("League") = r.League
                    TempM.Item("Velocity") = r.Velocity
                    TempM.Item("Distance") = r.Distance
                    TempM.Item("Variation") = r.Variation
                    TempM.Item("ReleaseDT") = r.ReleaseDT
                    TempM.Item("ClockStartDT") = r.ClockStartDT
                    TempM.Item("ClockStopDT") = r.ClockStopDT
                    TempM.Item("BirdClockDT") = r.BirdClockDT
                    TempM.Item("DarkHours") = r.DarkHours
                    TempM.Item("ClubPools") = r.ClubPools
                    TempM.Item("FedPools") = r.FedPools
                    TempM.Item("UnionPools") = r.UnionPools
                    TempM.Item("Special1") = r.Special1
                    TempM.Item("Special2") = r.Special2
                    TempM.Item("Special3") = r.Special3
                    TempM.Item("Special4") = r.Special4
                    TempM.Item("ClubSpecial") = r.ClubSpecial
                    ' Position is copied from the staged row rather than renumbered, which is what
                    ' leaves gaps after skipped repeats.
                    TempM.Item("Position") = r.Position

                    DataSet1.TempRaceResults.Rows.Add(TempM)
                    GetUnionPosUnion.Add(r.LoftName)

                End If
            Next



            ' MemBird is numbered per Union over the rows now in TempRaceResults, in their
            ' table order. The union rows come first, then the heading row, then one row per loft.
            Dim GetTempRRU = From row In DataSet1.TempRaceResults Select UnionName = row.Union Distinct

            ' The heading row has an empty Union, so it joins whichever group holds empty Union
            ' values and gets a MemBird there.
            For Each u In GetTempRRU

                Dim SectionRows = From row In DataSet1.TempRaceResults
                                  Where row.Union = u
                                  Select row

                Dim i3 As Integer
                i3 = 0
                For Each r In SectionRows
                    i3 = i3 + 1
                    r.MemBird = i3
                Next
            Next

        End If

            'Code for Federation run with board Lofts
            If FedRadioButton.Checked = True And NoBoardLofts = False And LeagueRadioButton.Checked = False Then
                ' The board-lofts Fed run ranks all clocked rows of both races and trims them to
                ' the places asked for. It then numbers MemBird within each Fed.
                DataSet1.TempRaceResults.Clear()
                DataSet1.TempRaceResultsNoBoard.Clear()

            Dim ReportRowsFound = From row In DataSet1.RaceResults
                                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                  Order By row.Velocity Descending
                                  Select row
                If ReportRowsFound.Count = 0 Then
                    MsgBox("No Results For Selection", MsgBoxStyle.Information)
                    Exit Sub
                End If

            ' Member and bird totals are summed over every club that has a Fed. x and c
            ' are added to, not reset, so they start from the zero they were declared with.
            Dim GetClubFed = From row In DataSet1.Clubs
                             Where row.Fed <> ""
                             Select row.ClubName

            ' Example: two clubs with a Fed whose Participants rows for these races sum to 12
            ' members and 80 birds, and 9 members and 55 birds, leave x at 21 and c at 135.
            For Each cf In GetClubFed

                Dim ClubFedPool = cf

                Dim Members1 = From row In DataSet1.Participants
                           Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = ClubFedPool

                Dim Birds1 = From row In DataSet1.Participants
                         Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = ClubFedPool

                Dim ClubFedPoolMembers As Integer
                Dim ClubFedPoolBirds As Integer

                ClubFedPoolMembers = Members1.Sum(Function(m1) m1.Members)
                ClubFedPoolBirds = Birds1.Sum(Function(b1) b1.Birds)


                x = x + ClubFedPoolMembers
                c = c + ClubFedPoolBirds

            Next
            i = ReportRowsFound.Count

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    i = Val(PlacesToPrintTextBox.Text)
                End If

            ' Take(i) keeps the fastest i rows, as in the union run.
            ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)
            Velocity = ReportRowsFound.First.Velocity


            Dim Z As Integer
            Z = 0

            For Each r In DataSet1.TempRaceResults
                    Z = Z + 1
                    r.Position = Z
                Next

                ' This uses the same per-group numbering as the union run, keyed on Fed instead of
                ' Union.
                Dim GetFed = From row In DataSet1.TempRaceResults Select row.Fed Distinct

                For Each f In GetFed

                    Dim SectionRows = From row In DataSet1.TempRaceResults
                                      Where row.Fed = f
                                      Select row

                    Dim j As Integer
                    j = 0
                    For Each r In SectionRows
                        j = j + 1
                        r.MemBird = j
                    Next
                Next

            End If

            'Code for Federation run with No board Lofts
            If FedRadioButton.Checked = True And NoBoardLofts = True And LeagueRadioButton.Checked = False Then
                ' The no-board Fed run repeats the no-board union layout and sums members and
                ' birds over clubs with a Fed. Its MemBird groups are keyed on Fed.
                DataSet1.TempRaceResults.Clear()
                DataSet1.TempRaceResultsNoBoard.Clear()

                Dim ReportRowsFound = From row In DataSet1.RaceResults
                                      Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                      Order By row.Velocity Descending
                                      Select row
                If ReportRowsFound.Count = 0 Then
                    MsgBox("No Results For Selection4", MsgBoxStyle.Information)
                    Exit Sub
                End If

                Dim GetClubNBFed = From row In DataSet1.Clubs
                                   Where row.Fed <> ""
                                   Select row.ClubName

                ' Totals come from every club with a Fed, added onto x and c.
                For Each cf In GetClubNBFed
                    Dim ClubFedPool = cf
                    Dim Members1 = From row In DataSet1.Participants
                               Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = ClubFedPool

                    Dim Birds1 = From row In DataSet1.Participants
                                 Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = ClubFedPool

                    Dim ClubFedPoolMembers As Integer
                    Dim ClubFedPoolBirds As Integer

                    ClubFedPoolMembers = Members1.Sum(Function(m1) m1.Members)
                    ClubFedPoolBirds = Birds1.Sum(Function(b1) b1.Birds)


                    x = x + ClubFedPoolMembers
                    c = c + ClubFedPoolBirds

                Next

                i = ReportRowsFound.Count


                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    i = Val(PlacesToPrintTextBox.Text)
                End If

                ' Every ranked row is staged. The staging table was cleared at the start of this
                ' branch, so positions start at 1.
                ReportRowsFound.CopyToDataTable(DataSet1.TempRaceResultsNoBoard, LoadOption.PreserveChanges)
                Velocity = ReportRowsFound.First.Velocity


                Dim ZA As Integer
                ZA = 0

                For Each r In DataSet1.TempRaceResultsNoBoard
                    ZA = ZA + 1
                    r.Position = ZA
                Next

                ' As in the no-board union run, the rows matching this LoftName literal are listed
                ' in GetUnionPosUnion and copied first, so the loft loop skips their name.
                Dim UnionNotInLofts = From row In DataSet1.TempRaceResultsNoBoard
                                      Where row.LoftName = "   UNION NOT IN LOFTS"
                                      Select row

                Dim GetUnionPosUnion = New List(Of String)

                For Each geu In UnionNotInLofts

                    GetUnionPosUnion.Add(geu.LoftName)

                Next

                Dim LoftNotOnBoard = From row In DataSet1.TempRaceResultsNoBoard
                                     Where row.LoftName <> "  UNION NOT IN LOFTS"
                                     Select row


                ' These rows are copied before the heading row, so they stay at the top of
                ' TempRaceResults.
                UnionNotInLofts.CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

                Dim TempM As System.Data.DataRow

                'Insert Heading row in temp"RaceResults"

                TempM = DataSet1.TempRaceResults.NewRow
                TempM.Item("RaceName") = ""
                TempM.Item("MemberNo") = ""
                ' This is the same heading row as in the union no-board run. Only the MemBird
                ' grouping below differs.
                TempM.Item("LoftName") = "  LOFTS  NOT  MAKING  THE"
                TempM.Item("RingNo") = ""
                TempM.Item("Letters") = ""
                TempM.Item("Year") = ""
                TempM.Item("Colour") = ""
                TempM.Item("Sex") = ""
                TempM.Item("Club") = "BOARD"
                TempM.Item("Union") = ""
                TempM.Item("Fed") = ""
                TempM.Item("Combine1") = ""
                TempM.Item("Combine2") = ""
                TempM.Item("League") = ""
                TempM.Item("Velocity") = 0.0
                TempM.Item("Distance") = 0
                TempM.Item("Variation") = 0
                TempM.Item("ReleaseDT") = CDate("00:00")
                TempM.Item("ClockStartDT") = CDate("00:00")
                TempM.Item("ClockStopDT") = CDate("00:00")
                TempM.Item("BirdClockDT") = CDate("00:00")
                TempM.Item("DarkHours") = CDate("00:00")
                TempM.Item("ClubPools") = ""
                TempM.Item("FedPools") = ""
                TempM.Item("UnionPools") = ""
                TempM.Item("Special1") = 0
                TempM.Item("Special2") = 0
                TempM.Item("Special3") = 0
                TempM.Item("Special4") = 0
                TempM.Item("ClubSpecial") = 0
                TempM.Item("Position") = 0
                DataSet1.TempRaceResults.Rows.Add(TempM)


                ' Only the first, fastest row per loft name is kept, and it carries its staged
                ' Position.
                For Each r In LoftNotOnBoard

                    If GetUnionPosUnion.Contains(r.LoftName) = False Then

                        TempM = DataSet1.TempRaceResults.NewRow
                        TempM.Item("RaceName") = r.RaceName
                        TempM.Item("MemberNo") = r.MemberNo
                        TempM.Item("LoftName") = r.LoftName
                        TempM.Item("RingNo") = r.RingNo
                        TempM.Item("Letters") = r.Letters
                        TempM.Item("Year") = r.Year
                        TempM.Item("Colour") = r.Colour
                        TempM.Item("Sex") = r.Sex
                        TempM.Item("Club") = r.Club
                        TempM.Item("Union") = r.Union
                        TempM.Item("Fed") = r.Fed
                        TempM.Item("Combine1") = r.Combine1
                        TempM.Item("Combine2") = r.Combine2
                        TempM.Item("League") = r.League
                        TempM.Item("Velocity") = r.Velocity
                        TempM.Item("Distance") = r.Distance
                        TempM.Item("Variation") = r.Variation
                        TempM.Item("ReleaseDT") = r.ReleaseDT
                        TempM.Item("ClockStartDT") = r.ClockStartDT
                        TempM.Item("ClockStopDT") = r.ClockStopDT
                        TempM.Item("BirdClockDT") = r.BirdClockDT
                        TempM.Item("DarkHours") = r.DarkHours
                        TempM.Item("ClubPools") = r.ClubPools
                        TempM.Item("FedPools") = r.FedPools
                        TempM.Item("UnionPools") = r.UnionPools
                        TempM.Item("Special1") = r.Special1
                        TempM.Item("Special2") = r.Special2
                        TempM.Item("Special3") = r.Special3
                        TempM.Item("Special4") = r.Special4
                        TempM.Item("ClubSpecial") = r.ClubSpecial
                        TempM.Item("Position") = r.Position

                        DataSet1.TempRaceResults.Rows.Add(TempM)
                        GetUnionPosUnion.Add(r.LoftName)

                    End If
                Next


                ' The heading row's Fed is empty text, so it is numbered within the empty-Fed
                ' group.
                Dim GetTempRRU = From row In DataSet1.TempRaceResults Select row.Fed Distinct

                For Each u In GetTempRRU

                    Dim SectionRows = From row In DataSet1.TempRaceResults
                                      Where row.Fed = u
                                      Select row

                    Dim i3 As Integer
                    i3 = 0
                    For Each r In SectionRows
                        i3 = i3 + 1
                        r.MemBird = i3
                    Next
                Next

            End If

        'Code for Combine run
        If CombineRadioButton.Checked = True And LeagueRadioButton.Checked = False Then

            ' The Combine run does not test NoBoardLofts, so it always uses the board layout: the
            ' top rows, then Position, then MemBird per Combine2.
            Dim ReportRowsFound = From row In DataSet1.RaceResults
                                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                  Order By row.Velocity Descending
                                  Select row
            If ReportRowsFound.Count = 0 Then
                MsgBox("No Results For Selection5", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim GetClubFederation = From row In DataSet1.Clubs
                                    Where row.Fed <> ""
                                    Select row.ClubName

            ' Combine totals use the same club set as the federation runs.
            For Each cf In GetClubFederation
                Dim ClubFedPool = cf
                Dim Members1 = From row In DataSet1.Participants
                           Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = ClubFedPool

                Dim Birds1 = From row In DataSet1.Participants
                             Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = ClubFedPool

                Dim ClubFedPoolMembers As Integer
                Dim ClubFedPoolBirds As Integer

                ClubFedPoolMembers = Members1.Sum(Function(m1) m1.Members)
                ClubFedPoolBirds = Birds1.Sum(Function(b1) b1.Birds)


                x = x + ClubFedPoolMembers
                c = c + ClubFedPoolBirds

            Next

            i = ReportRowsFound.Count()

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                i = Val(PlacesToPrintTextBox.Text)
            End If

            ' This branch does not clear TempRaceResults itself. The table is empty here only
            ' because of the clear near the top of the method, and the Position loop below numbers
            ' every row in it.
            ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)
            Velocity = ReportRowsFound.First.Velocity

            Dim Z As Integer
            Z = 0

            For Each r In DataSet1.TempRaceResults
                Z = Z + 1
                r.Position = Z
            Next

            ' MemBird is grouped by Combine2 only. Combine1 plays no part in the numbering.
            Dim GetCombine = From row In DataSet1.TempRaceResults Select row.Combine2 Distinct

            For Each cb In GetCombine

                Dim SectionRows = From row In DataSet1.TempRaceResults
                                  Where row.Combine2 = cb
                                  Select row

                Dim j As Integer
                j = 0
                For Each r In SectionRows
                    j = j + 1
                    r.MemBird = j
                Next
            Next

        End If

        ' League runs rank rows and set Position only. They set no MemBird and compute no totals,
        ' so the Members and Birds formulas are left empty or unset.
        If LeagueRadioButton.Checked = True Then

            Dim Scheme As String

            ' A scheme is required because its text is appended to OrgName on the league reports.
            If SchemeComboBox.Text = "" Then
                MsgBox("You have to select a scheme !")
                Exit Sub
            End If


            Scheme = SchemeComboBox.Text

            If Scheme = "A League" Then Scheme = "A"
            If Scheme = "B League" Then Scheme = "B"
            If Scheme = "C League" Then Scheme = "C"


            'Union Run
            If LeagueRadioButton.Checked = True And UnionRadioButton.Checked = True Then

                ' All four league sub-runs use this same clocked-row query over both races, with
                ' no club or section filter. They differ only in which radio button selects them.
                Dim ReportRowsFound = From row In DataSet1.RaceResults
                                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                  Order By row.Velocity Descending
                                  Select row
                ' Each league sub-run stops with the same message text when nothing is clocked.
                If ReportRowsFound.Count = 0 Then
                    MsgBox("No Results For Selection6", MsgBoxStyle.Information)
                    Exit Sub
                End If

                i = ReportRowsFound.Count()

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    i = Val(PlacesToPrintTextBox.Text)
                End If

                ' Take(i) and the Position loop work as in the union run. The whole table is
                ' numbered because it was cleared near the top.
                ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)
                Velocity = ReportRowsFound.First.Velocity

                Dim Z As Integer
                Z = 0

                For Each r In DataSet1.TempRaceResults
                    Z = Z + 1
                    r.Position = Z
                Next
            End If


            'Fed Run
            If LeagueRadioButton.Checked = True And FedRadioButton.Checked = True Then
                Dim ReportRowsFound = From row In DataSet1.RaceResults
                                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                  Order By row.Velocity Descending
                                  Select row

                If ReportRowsFound.Count = 0 Then
                    MsgBox("No Results For Selection6", MsgBoxStyle.Information)
                    Exit Sub
                End If

                i = ReportRowsFound.Count()

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    i = Val(PlacesToPrintTextBox.Text)
                End If

                ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)
                Velocity = ReportRowsFound.First.Velocity

                Dim Z As Integer
                Z = 0

                For Each r In DataSet1.TempRaceResults
                    Z = Z + 1
                    r.Position = Z
                Next
            End If

            'Combine run
            If LeagueRadioButton.Checked = True And CombineRadioButton.Checked = True Then

                Dim ReportRowsFound = From row In DataSet1.RaceResults
                                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                  Order By row.Velocity Descending
                                  Select row
                If ReportRowsFound.Count = 0 Then
                    MsgBox("No Results For Selection6", MsgBoxStyle.Information)
                    Exit Sub
                End If

                i = ReportRowsFound.Count()

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    i = Val(PlacesToPrintTextBox.Text)
                End If

                ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)
                Velocity = ReportRowsFound.First.Velocity

                Dim Z As Integer
                Z = 0

                For Each r In DataSet1.TempRaceResults
                    Z = Z + 1
                    r.Position = Z
                Next
            End If

            'Club run
            If LeagueRadioButton.Checked = True And ClubRadioButton.Checked = True Then

                ' The league club run ranks every clocked bird of both races, not only the
                ' selected club's. The club filter exists only in the non-league club run further
                ' down.
                Dim ReportRowsFound = From row In DataSet1.RaceResults
                                  Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                                  Order By row.Velocity Descending
                                  Select row
                If ReportRowsFound.Count = 0 Then
                    MsgBox("No Results For Selection6", MsgBoxStyle.Information)
                    Exit Sub
                End If

                i = ReportRowsFound.Count()

                If Val(PlacesToPrintTextBox.Text) <> 0 Then
                    i = Val(PlacesToPrintTextBox.Text)
                End If

                ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)
                Velocity = ReportRowsFound.First.Velocity

                Dim Z As Integer
                Z = 0

                For Each r In DataSet1.TempRaceResults
                    Z = Z + 1
                    r.Position = Z
                Next
            End If

        End If


        'Remove pool info for club 
        If ClubRadioButton.Checked = True And LeagueRadioButton.Checked = True Then


            ' Every TempRaceResults row loses its ClubPools text and its ClubSpecial and Special1
            ' to Special4 values before the club report is bound, so the report reads the cleared
            ' values.
            Dim TempR = From row In DataSet1.TempRaceResults Select row

            For Each r In TempR
                r.ClubPools = ""
                r.ClubSpecial = False
                r.Special1 = False
                r.Special2 = False
                r.Special3 = False
                r.Special4 = False
            Next

            ' EndEdit pushes any pending edit in the binding source into the table before
            ' SetDataSource reads DataSet1.
            TempRaceResultsBindingSource.EndEdit()

            If LandscapeCheckBox.Checked = False Then

                ' SetDataSource binds the whole DataSet1 rather than a single table.
                ClubRaceResultRprt.SetDataSource(DataSet1)

                If ClubRadioButton.Checked = True Then
                    ' First throws if no Clubs row has a ClubName equal to the selected
                    ' organisation, so the selection must name an existing club.
                    Dim Club = From row In DataSet1.Clubs
                               Where row.ClubName = OrganisationComboBox.Text
                               Select row
                    ' Formula text is a Crystal string literal in single quotes, and each embedded
                    ' apostrophe is doubled so it stays inside the literal. A full name of St
                    ' John's gives 'St John''s - A League'.
                    ClubRaceResultRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Club.First.ClubFullName.Replace("'", "''") & " - " & SchemeComboBox.Text.Replace("'", "''") & "'"
                Else
                    ClubRaceResultRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If

                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("RaceName").Text = "'" & HiddenTruckRaceNameTextBox.Text.Replace("'", "''") & "'"
                ' Velocity is turned into text with the current culture's number format and sent
                ' as a quoted string, not as a number.
                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("BestVelocity").Text = "'" & Velocity & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("ClockMayVar").Text = "'" & ClockMayVar & "'"


                ' ReportSource is set before Show, so the viewer opens on this report.
                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultRprt
                Reports.Show()

            Else
                ' The landscape club league report gets OrgName without the scheme suffix that the
                ' portrait version adds.
                ClubRaceResultsRprtLandscape.SetDataSource(DataSet1)
                If ClubRadioButton.Checked = True Then
                    Dim Club = From row In DataSet1.Clubs
                               Where row.ClubName = OrganisationComboBox.Text
                               Select row
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Club.First.ClubFullName.Replace("'", "''") & "'"
                Else
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If

                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("RaceName").Text = "'" & HiddenTruckRaceNameTextBox.Text.Replace("'", "''") & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("BestVelocity").Text = "'" & Velocity & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("ClockMayVar").Text = "'" & ClockMayVar & "'"

                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultsRprtLandscape
                Reports.Show()
            End If

        End If

        ' Every non-club run, league or not, reaches this report setup. It relies on the Velocity,
        ' x, c and OutstdCClubs values left by whichever branch ran above.
        If ClubRadioButton.Checked = False Then
            Dim OrgName1 = ""

             ' With the special name shown, OrgName1 is the upper-cased special name followed by
             ' the organisation in brackets, for example SPRING CUP (North Union). The
             ' organisation part is not upper-cased.
             If SpNameTextBox.Visible = True Then
                OrgName1 = SpNameTextBox.Text.ToUpper.Replace("'", "''") & " (" & OrganisationComboBox.Text.Replace("'", "''") & ")"
            Else
                OrgName1 = OrganisationComboBox.Text.ToUpper.Replace("'", "''")
            End If


            ' Empty formula text is the default, so both formulas stay empty whenever x is 0.
            Members = ""
            Birds = ""


            ' Only the member total decides here, so a run with members but zero birds still sets
            ' Birds.
            If x > 0 Then
                ' The Members formula is a quoted string, for example 'Members: 21'.
                Members = "'Members: " & x & "'"
                    Birds = c
                End If

            If LandscapeCheckBox.Checked = False Then
                RaceResultsRprt.SetDataSource(DataSet1)
                ' OrgName is set first and then overwritten on league runs with the scheme text
                ' appended.
                RaceResultsRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrgName1 & "'"
                If LeagueRadioButton.Checked = True Then
                    RaceResultsRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrgName1 & " - " & SchemeComboBox.Text.Replace("'", "''") & "'"
                End If
                RaceResultsRprt.DataDefinition.FormulaFields.Item("RaceName").Text = "'" & HiddenTruckRaceNameTextBox.Text.Replace("'", "''") & "'"
                ' ExclClubs carries the outstanding-clubs text, which is empty on every run except
                ' the two union runs.
                RaceResultsRprt.DataDefinition.FormulaFields.Item("ExclClubs").Text = "'" & OutstdCClubs.Replace("'", "''") & "'"
                RaceResultsRprt.DataDefinition.FormulaFields.Item("BestVelocity").Text = "'" & Velocity & "'"
                RaceResultsRprt.DataDefinition.FormulaFields.Item("ClockMayVar").Text = "'" & ClockMayVar & "'"
                RaceResultsRprt.DataDefinition.FormulaFields.Item("Members").Text = Members
                RaceResultsRprt.DataDefinition.FormulaFields.Item("Birds").Text = Birds

                Reports.CrystalReportViewer1.ReportSource = RaceResultsRprt
                Reports.Show()
            Else
                RaceResultsRprtLandscape.SetDataSource(DataSet1)

                ' The FedPools1 and Text4 report objects are shown only on a Fed run. The flag is
                ' set in both directions, so the result does not depend on any earlier setting.
                If FedRadioButton.Checked = False Then
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("FedPools1").ObjectFormat.EnableSuppress = True
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("Text4").ObjectFormat.EnableSuppress = True
                Else
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("FedPools1").ObjectFormat.EnableSuppress = False
                    RaceResultsRprtLandscape.ReportDefinition.ReportObjects("Text4").ObjectFormat.EnableSuppress = False
                End If


                ' Unlike the portrait report, the landscape OrgName never gets the scheme suffix
                ' on league runs.
                RaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrgName1 & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("RaceName").Text = "'" & HiddenTruckRaceNameTextBox.Text.Replace("'", "''") & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("ExclClubs").Text = "'" & OutstdCClubs.Replace("'", "''") & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("BestVelocity").Text = "'" & Velocity & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("ClockMayVar").Text = "'" & ClockMayVar & "'"
                RaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("Members").Text = Members
                RaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("Birds").Text = Birds

                Reports.CrystalReportViewer1.ReportSource = RaceResultsRprtLandscape
                Reports.Show()
            End If

        End If

        ' The club run also filters on Club, so only the selected club's birds are ranked. Its
        ' totals come from that club's Participants rows alone.
        If ClubRadioButton.Checked = True And LeagueRadioButton.Checked = False Then

            ' Club is compared with the organisation box text, so OrganisationComboBox must hold
            ' the ClubName exactly as it is stored.
            Dim ReportRowsFound = From row In DataSet1.RaceResults
                Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = OrganisationComboBox.Text And row.LoftName <> "" And row.BirdClockDT.ToShortTimeString <> "00:00"
                  Order By row.Velocity Descending
                  Select row
            If ReportRowsFound.Count = 0 Then
                MsgBox("No Results For Selection16", MsgBoxStyle.Information)
                Exit Sub
            End If
            Dim Members1 = From row In DataSet1.Participants
                           Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = OrganisationComboBox.Text
            Dim Birds1 = From row In DataSet1.Participants
                         Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text) And row.Club = OrganisationComboBox.Text


            Dim TotalMembers1 As Integer = Members1.Sum(Function(m1) m1.Members)

            Dim TotalBirds1 As Integer = Birds1.Sum(Function(b1) b1.Birds)

            x = TotalMembers1
            c = TotalBirds1

            i = ReportRowsFound.Count()

            If Val(PlacesToPrintTextBox.Text) <> 0 Then
                i = Val(PlacesToPrintTextBox.Text)
            End If

            ' The Position loop below numbers every row in TempRaceResults, so it counts on the
            ' table holding only these copies.
            ReportRowsFound.Take(i).CopyToDataTable(DataSet1.TempRaceResults, LoadOption.PreserveChanges)

            Velocity = ReportRowsFound.First.Velocity

            Dim Z As Integer
            Z = 0

            For Each r In DataSet1.TempRaceResults
                Z = Z + 1
                r.Position = Z
            Next

            'Remove pool info for club 

            Dim TempR = From row In DataSet1.TempRaceResults
                        Select row

            ' This is the same clearing as in the club league block. It is done here before the
            ' checklist or either club report reads the table.
            For Each r In TempR
                r.ClubPools = ""
                r.ClubSpecial = False
                r.Special1 = False
                r.Special2 = False
                r.Special3 = False
                r.Special4 = False

            Next

            ' EndEdit runs again before any report reads DataSet1.
            TempRaceResultsBindingSource.EndEdit()

            ' The checklist takes its date from the first distinct liberation of the races;
            ' DateValue keeps only the date part. Its race name comes from HiddenRaceNameTextBox,
            ' not the truck race name box.
            If CheckListCheckBox.Checked = True Then

                ' d cannot be empty here, because the clocked-row check above already found rows
                ' of these races.
                Dim d = From row In DataSet1.RaceResults
                        Where (row.RaceName = HiddenTruckRace1TextBox.Text Or row.RaceName = HiddenTruckRace2TextBox.Text)
                        Select row.ReleaseDT Distinct
                ' SetOverNightDetail is called before the Day1CloseTime to Day3OpenTime values are
                ' placed in the formulas below.
                SetOverNightDetail(DateValue(d.First))

                ChecklistRprt.SetDataSource(DataSet1)
                ' The checklist's OrgName is the upper-cased organisation with " - CHECKLIST"
                ' appended, quoted like the other formulas.
                ChecklistRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & " - CHECKLIST" & "'"
                ChecklistRprt.DataDefinition.FormulaFields.Item("RaceName").Text = "'" & HiddenRaceNameTextBox.Text.Replace("'", "''") & "'"

                ' Each overnight value is sent as a quoted string formula.
                ChecklistRprt.DataDefinition.FormulaFields.Item("Day1CloseTime").Text = "'" & Day1CloseTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields.Item("Day2DarkHours").Text = "'" & Day2DarkHours & "'"
                ChecklistRprt.DataDefinition.FormulaFields.Item("Day2OpenTime").Text = "'" & Day2OpenTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields.Item("Day2CloseTime").Text = "'" & Day2CloseTime & "'"
                ChecklistRprt.DataDefinition.FormulaFields.Item("Day3DarkHours").Text = "'" & Day3DarkHours & "'"
                ChecklistRprt.DataDefinition.FormulaFields.Item("Day3OpenTime").Text = "'" & Day3OpenTime & "'"


                Reports.CrystalReportViewer1.ReportSource = ChecklistRprt
                Reports.Show()

                ' PlacesToPrintTextBox is cleared only on this checklist path. The Exit Sub that
                ' follows also skips the NoBoardLoftsCheckBox reset at the end.
                PlacesToPrintTextBox.Clear()

                Exit Sub

            End If


            Members = ""
            Birds = ""

            If x > 0 Then
                ' Here both Members and Birds are quoted strings, for example 'Members: 9' and
                ' 'Birds: 55'.
                Members = "'Members: " & x & "'"
                    Birds = "'Birds: " & c & "'"
                End If


            If LandscapeCheckBox.Checked = False Then

                ' The portrait club report is bound to the whole DataSet1, in the same way as in
                ' the league club block.
                ClubRaceResultRprt.SetDataSource(DataSet1)


                If ClubRadioButton.Checked = True Then
                    Dim Club = From row In DataSet1.Clubs
                               Where row.ClubName = OrganisationComboBox.Text
                               Select row
                    ' OrgName is the ClubFullName of the Clubs row matching the selection, and
                    ' First again needs such a row.
                    ClubRaceResultRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Club.First.ClubFullName.Replace("'", "''") & "'"
                Else
                    ClubRaceResultRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If

                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("RaceName").Text = "'" & HiddenTruckRaceNameTextBox.Text.Replace("'", "''") & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("BestVelocity").Text = "'" & Velocity & "'"
                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("ClockMayVar").Text = "'" & ClockMayVar & "'"
                ' The club report gets Members and Birds here, which the club league block never
                ' sets.
                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("Members").Text = Members
                ClubRaceResultRprt.DataDefinition.FormulaFields.Item("Birds").Text = Birds


                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultRprt
                Reports.Show()
            Else

                ' The landscape club report receives the same formulas as the portrait one,
                ' Members and Birds included.
                ClubRaceResultsRprtLandscape.SetDataSource(DataSet1)

                If ClubRadioButton.Checked = True Then
                    Dim Club = From row In DataSet1.Clubs
                               Where row.ClubName = OrganisationComboBox.Text
                               Select row
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Club.First.ClubFullName.Replace("'", "''") & "'"
                Else
                    ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & OrganisationComboBox.Text.ToUpper.Replace("'", "''") & "'"
                End If

                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("RaceName").Text = "'" & HiddenTruckRaceNameTextBox.Text.Replace("'", "''") & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("BestVelocity").Text = "'" & Velocity & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("ClockMayVar").Text = "'" & ClockMayVar & "'"
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("Members").Text = Members
                ClubRaceResultsRprtLandscape.DataDefinition.FormulaFields.Item("Birds").Text = Birds

                ' The viewer is pointed at the landscape report before Show, just as on the
                ' portrait path.
                Reports.CrystalReportViewer1.ReportSource = ClubRaceResultsRprtLandscape
                Reports.Show()

            End If
        End If
        ' Resets the no-board checkbox after each run that gets this far. Every Exit Sub above,
        ' the checklist path included, leaves it as it was.
        NoBoardLoftsCheckBox.Checked = False


    End Sub


End Class
