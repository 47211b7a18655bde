' Turns the league's middle-distance race results into a per-member points table and passes it to
' a Crystal report. Races are taken from RaceProgram in table order. For each race, the fastest
' birds are scored into GetSchemeLog, which is cleared per race and used only as scratch space.
' The per-member totals are then copied into SchemeLog under the R column that matches the race's
' position, so SchemeLog, cleared once at the start, builds up across every race. Race headings
' are then written to the report's formula fields in the same order, so heading n sits over column
' Rn. The landscape report is used for more than eight races and the portrait one for up to eight.
Imports System.Data.SqlServerCe
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports AutoUpdaterDotNET
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Web.Script.Serialization

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the middle-distance points log for the organisation chosen in OrganisationComboBox.
    ''' It scores the league's birds in each race under that organisation's scheme and writes each
    ''' member's race total into columns R1 to R20. It then labels the race columns and shows a
    ''' landscape or portrait report.
    ''' </summary>
    Public Sub LeagueMidScheme()

        Dim ItemValue As String = ""

        If AllBirdsRadioButton.Checked = True Then
            ItemValue = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            ItemValue = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            ItemValue = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            ItemValue = "TRAINING"
        End If

        ' Both tables are emptied first so that running the log again, or for another
        ' organisation, does not mix in rows from an earlier run.
        DataSet1.GetSchemeLog.Clear()

        Me.DataSet1.SchemeLog.Clear()

        Dim qryschemes = From p In Me.DataSet1.Schemes
                         Where p.Organisation = OrganisationComboBox.Text
                         Select p

        ' Without a scheme there is no point limit or scoring rule, so nothing is built and both
        ' tables stay empty.
        If qryschemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' If several Scheme rows match the organisation, only the first one's settings are used,
        ' here and for FirstBirdCounts and SingleBird below. MaxPoints both limits how many birds
        ' per race score and is the number of points the fastest bird gets.
        Dim maxpoints As Integer = qryschemes.First.MaxPoints

        ' Only these three names are shortened to a single-letter League. Any other organisation
        ' name is matched against the results' League exactly as typed.
        Dim LeagueValue As String = OrganisationComboBox.Text
        Select Case LeagueValue
            Case "A League"
                LeagueValue = "A"
            Case "B League"
                LeagueValue = "B"
            Case "C League"
                LeagueValue = "C"
        End Select

        If qryschemes.Count > 0 Then
            Dim qrycheck = From t In Me.DataSet1.RaceProgram
                           Where t.Category = "MIDDLE DISTANCE"
                           Select t

            ' SchemeLog has only twenty race columns, R1 to R20, and the report twenty heading
            ' fields, so a longer programme is refused before any scoring. Nothing has been
            ' written to SchemeLog at this point.
            If qrycheck.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !")
                Exit Sub
            End If

            ' racecounts is the 1-based position of the current race in RaceProgram order and
            ' selects which R column receives that race's totals. Each race is fully scored and
            ' copied into SchemeLog before the next race starts.
            Dim racecounts As Integer = 0

            For Each rows As DataSet1.RaceProgramRow In qrycheck

                Dim racename As String = rows.RaceName

                racecounts = racecounts + 1

                Dim raceresults As IEnumerable(Of DataSet1.RaceResultsRow) = Nothing

                ' Velocity is converted to Decimal so ranking is numeric rather than textual. A
                ' value that will not convert throws while the loop below enumerates, outside any
                ' Try. Results are matched on RaceName and League.
                raceresults = (From p In Me.DataSet1.RaceResults
                              Where p.RaceName = racename And p.League = LeagueValue
                              Select p
                              Order By CDec(p.Velocity) Descending).Take(maxpoints)

                ' GetSchemeLog holds one race only, and clearing it here keeps the grouping below
                ' from adding in points from earlier races.
                DataSet1.GetSchemeLog.Clear()
                ' memlist records the members already seen in this race, in speed order, and
                ' starts empty for every race.
                Dim memlist As New List(Of String)

                ' Points fall by one per bird in speed order, so with MaxPoints 5 the five fastest
                ' birds get 5, 4, 3, 2 and 1.
                Dim points As Integer = maxpoints

                For Each rows2 As DataSet1.RaceResultsRow In raceresults

                    Dim rowscore As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    rowscore.MemNo = rows2.MemberNo
                    rowscore.MemName = rows2.LoftName

                    ' Keeps the score at zero or above. Because Take caps the birds at MaxPoints,
                    ' the count-down ends at 1 when MaxPoints is positive.
                    If points < 0 Then
                        points = 0
                    End If

                    rowscore.Points = points

                    ' First bird rule: a member's fastest bird keeps its rank points and each
                    ' later bird of the same member scores 1. With MaxPoints 5 and member X placed
                    ' 1st and 3rd, X gets 5 + 1 = 6. The 3 points of 3rd place are not passed on
                    ' to anyone else.
                    If qryschemes.First.FirstBirdCounts = True Then
                        Dim mem As String = rows2.MemberNo
                        If memlist.Contains(mem) Then
                            rowscore.Points = 1
                        End If
                        memlist.Add(mem)
                    End If

                    ' Single bird rule, applied only when FirstBirdCounts is off: later birds of a
                    ' member already seen score 0, so X above gets 5 + 0 = 5. With neither flag
                    ' set, every bird keeps its rank points and X gets 5 + 3 = 8. The count still
                    ' drops for a zeroed bird, so the next member's bird does not move up.
                    If qryschemes.First.SingleBird = True AndAlso qryschemes.First.FirstBirdCounts = False Then
                        Dim mem As String = rows2.MemberNo
                        If memlist.Contains(mem) Then
                            rowscore.Points = 0
                        End If
                        memlist.Add(mem)
                    End If

                    ' One scratch row is added per scoring bird, so a member can have several rows
                    ' here until the grouping below merges them.
                    DataSet1.GetSchemeLog.Rows.Add(rowscore)
                    points = points - 1

                Next

                ' Totals each member's points for this race. Under the all bird system, X's rows
                ' of 5 and 3 become one group with Sum 8.
                Dim qrygroup = From a In Me.DataSet1.GetSchemeLog
                                Group By GroupMemNo = a.MemNo Into Sum(a.Points)

                Dim memno As String = ""
                Dim memname As String = ""
                Dim newsum As Integer = 0
                ' Groups are handled highest total first, which is also the order in which new
                ' SchemeLog rows are added for members first seen in this race.
                For Each rowf In qrygroup.OrderByDescending(Function(grp) grp.Sum)

                    Dim rowmemno As String = rowf.GroupMemNo
                    Dim qrymem = From z In Me.DataSet1.Members
                                 Where z.MemberNo = rowmemno
                                 Select z

                    Try
                        ' memno is set before the steps that can fail, so the Catch below can find
                        ' this member's existing SchemeLog rows.
                        memno = rowf.GroupMemNo
                        ' The name stored comes from LoftNameOf, given the matching Members query
                        ' and the member number, not from the LoftName on the race result.
                        memname = LoftNameOf(qrymem, rowmemno)

                        newsum = rowf.Sum

                        ' A new row sets only MemNo, MemName and the one R column for this race.
                        ' The other race columns keep whatever the new row starts with.
                        Dim MySchRow As DataSet1.SchemeLogRow = Me.DataSet1.SchemeLog.NewSchemeLogRow
                        MySchRow.MemNo = memno
                        MySchRow.MemName = memname
                        ' The check on the race count keeps racecounts between 1 and 20, so
                        ' exactly one case applies.
                        Select Case racecounts
                            Case 1
                                MySchRow.R1 = rowf.Sum
                            Case 2
                                MySchRow.R2 = rowf.Sum
                            Case 3
                                MySchRow.R3 = rowf.Sum
                            Case 4
                                MySchRow.R4 = rowf.Sum
                            Case 5
                                MySchRow.R5 = rowf.Sum
                            Case 6
                                MySchRow.R6 = rowf.Sum
                            Case 7
                                MySchRow.R7 = rowf.Sum
                            Case 8
                                MySchRow.R8 = rowf.Sum
                            Case 9
                                MySchRow.R9 = rowf.Sum
                            Case 10
                                MySchRow.R10 = rowf.Sum
                            Case 11
                                MySchRow.R11 = rowf.Sum
                            Case 12
                                MySchRow.R12 = rowf.Sum
                            Case 13
                                MySchRow.R13 = rowf.Sum
                            Case 14
                                MySchRow.R14 = rowf.Sum
                            Case 15
                                MySchRow.R15 = rowf.Sum
                            Case 16
                                MySchRow.R16 = rowf.Sum
                            Case 17
                                MySchRow.R17 = rowf.Sum
                            Case 18
                                MySchRow.R18 = rowf.Sum
                            Case 19
                                MySchRow.R19 = rowf.Sum
                            Case 20
                                MySchRow.R20 = rowf.Sum

                        End Select

                        ' For a member first met in this race, this adds their row. If this Add
                        ' raises for a member who already has a row from an earlier race, the
                        ' Catch writes the total into the existing row instead.
                        Me.DataSet1.SchemeLog.Rows.Add(MySchRow)

                        ' Ends any edit pending on the binding source over SchemeLog before the
                        ' next member is handled.
                        Me.SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' Drops any edit still pending on the binding source before the existing
                        ' rows are updated below.
                        Me.SchemeLogBindingSource.CancelEdit()

                        ' Any exception in the block above lands here. This race's total is then written into whichever
                        ' SchemeLog rows already carry memno. If none do, the member gets nothing
                        ' for this race.
                        Dim qrylog = From p In Me.DataSet1.SchemeLog
                                     Where p.MemNo = memno
                                     Select p

                        ' Only the column for the current race is overwritten, so totals from
                        ' earlier races in the same row stay as they were.
                        For Each rowq As DataSet1.SchemeLogRow In qrylog
                            Select Case racecounts
                                Case 1
                                    rowq.R1 = newsum
                                Case 2
                                    rowq.R2 = newsum
                                Case 3
                                    rowq.R3 = newsum
                                Case 4
                                    rowq.R4 = newsum
                                Case 5
                                    rowq.R5 = newsum
                                Case 6
                                    rowq.R6 = newsum
                                Case 7
                                    rowq.R7 = newsum
                                Case 8
                                    rowq.R8 = newsum
                                Case 9
                                    rowq.R9 = newsum
                                Case 10
                                    rowq.R10 = newsum
                                Case 11
                                    rowq.R11 = newsum
                                Case 12
                                    rowq.R12 = newsum
                                Case 13
                                    rowq.R13 = newsum
                                Case 14
                                    rowq.R14 = newsum
                                Case 15
                                    rowq.R15 = newsum
                                Case 16
                                    rowq.R16 = newsum
                                Case 17
                                    rowq.R17 = newsum
                                Case 18
                                    rowq.R18 = newsum
                                Case 19
                                    rowq.R19 = newsum
                                Case 20
                                    rowq.R20 = newsum

                            End Select

                            Me.SchemeLogBindingSource.EndEdit()
                        Next
                    End Try

                Next

            Next

        End If

        ' The same MIDDLE DISTANCE query runs again for the headings. It enumerates the unchanged
        ' RaceProgram table in the same order as the scoring loop, so heading n labels column Rn.
        Dim qrychecklow = From r In Me.DataSet1.RaceProgram
                          Where r.Category = "MIDDLE DISTANCE"
                          Select r

        ' racecounts2 is shared by both report branches below, and only one of them runs because
        ' their conditions exclude each other.
        Dim racecounts2 As Integer = 0

        ' More than eight races need the landscape layout, and the earlier check has already
        ' capped this at twenty.
        If qrychecklow.Count > 8 Then

            For Each rowz As DataSet1.RaceProgramRow In qrychecklow


                ' Headings use the first six characters of the race name, so DEPARTURE shows as
                ' DEPART, while a shorter name is used whole. Single quotes are doubled after
                ' cutting, so the Crystal string literal stays closed.
                Dim racename As String = Replace(Mid(rowz.RaceName, 1, 6), "'", "''")
                Dim rowtype As String = rowz.RaceType

                ' Only YEARLINGS is shortened, to YO, and any other race type is printed as stored
                ' on the line below the name.
                If rowtype = "YEARLINGS" Then
                    rowtype = "YO"
                End If

                racecounts2 = racecounts2 + 1

                ' Text is given only to as many Race fields as there are races, and fields with
                ' higher numbers are left untouched.
                Select Case racecounts2
                    Case 1
                        ' The text becomes a Crystal formula, so both values are wrapped in single
                        ' quotes as string literals, with the name's single quotes doubled.
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race1").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race2").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race3").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race4").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race5").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race6").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race7").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race8").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race9").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race10").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race11").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race12").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race13").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race14").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race15").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race16").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race17").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race18").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race19").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields.Item("Race20").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"


                End Select

            Next


            ' This check runs after the headings are set, and when no member scored in any race
            ' the report is not shown.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The organisation name goes into a Crystal string literal with its single quotes
            ' doubled, the same way as the race names.
            SchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            Dim schemetype As String = ""

            ' The heading follows the selected bird-group radio button. If none is checked,
            ' schemetype stays empty and the heading ends with the dash.
            If AllBirdsRadioButton.Checked = True Then
                schemetype = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                schemetype = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                schemetype = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                schemetype = "TRAINING RACES"
            End If

            SchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & schemetype & "'"

            Dim basedon As String = ""

            ' FirstBirdCounts is tested before SingleBird, which matches the scoring, where the
            ' single bird rule applies only when FirstBirdCounts is off.
            If qryschemes.First.FirstBirdCounts = True Then
                basedon = "FIRST BIRD SYSTEM"
            ElseIf qryschemes.First.SingleBird = True Then
                basedon = "SINGLE BIRD SYSTEM"
            Else
                basedon = "ALL BIRD SYSTEM"
            End If

            SchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text = "'" & basedon & "'"

            ' The whole dataset is given to the report only after all formula fields are set, and
            ' then the report is placed in the Reports viewer and shown.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt
            Reports.Show()

        End If

        ' Eight races or fewer, including none, use the portrait layout, which only has the fields
        ' Race1 to Race8. With no middle-distance races SchemeLog stays empty, so the message
        ' below is shown instead of a report.
        If qrychecklow.Count <= 8 Then

            For Each rowz As DataSet1.RaceProgramRow In qrychecklow


                Dim racename As String = Replace(Mid(rowz.RaceName, 1, 6), "'", "''")
                Dim rowtype As String = rowz.RaceType

                If rowtype = "YEARLINGS" Then
                    rowtype = "YO"
                End If

                racecounts2 = racecounts2 + 1

                Select Case racecounts2
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race1").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race2").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race3").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race4").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race5").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race6").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race7").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields.Item("Race8").Text = "'" & racename & "' & Chr(13) & '" & rowtype & "'"

                End Select

            Next


            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            Dim schemetype As String = ""

            If AllBirdsRadioButton.Checked = True Then
                schemetype = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                schemetype = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                schemetype = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                schemetype = "TRAINING RACES"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("SchemeName").Text = "'MIDDLE DISTANCE LOG - " & schemetype & "'"

            Dim basedon As String = ""

            If qryschemes.First.FirstBirdCounts = True Then
                basedon = "FIRST BIRD SYSTEM"
            ElseIf qryschemes.First.SingleBird = True Then
                basedon = "SINGLE BIRD SYSTEM"
            Else
                basedon = "ALL BIRD SYSTEM"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields.Item("BasedOn").Text = "'" & basedon & "'"

            ' The portrait branch ends like the landscape one, binding DataSet1 and showing the
            ' report in the same viewer.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
            Reports.Show()

        End If

    End Sub


End Class
