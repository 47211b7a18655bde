' Builds a per-member points log for a truck league long-distance scheme and shows it as a Crystal
' report. The scheme row matching the chosen organisation sets how many birds score per race and
' which scoring rule applies. For each truck race program row, the fastest results of its two
' races are scored into the scratch table GetSchemeLog, summed per member, and written into that
' race's column, R1 to R16, of SchemeLog. New member rows are added, and when an add throws, the
' catch writes the race total into that member's existing rows instead. Finally the race names,
' organisation and rule text are set as report formula fields, and the report is shown in
' landscape form for more than eight races or in portrait form otherwise.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads DataSet1's Schemes, TruckRaceProgram, RaceResults and Members tables and rebuilds
    ''' SchemeLog from scratch. It ends by showing the Reports form. When no scheme matches or no
    ''' log rows result, it shows a message box and displays no report.
    ''' </summary>
    Sub TruckLeagueLongScheme()
        ' Both tables are emptied so a rerun starts from nothing; SchemeLog is only ever added to
        ' below, so stale rows would otherwise keep old race totals.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()

        Dim NoBirds As Integer

        ' The query is deferred, so each later Count or First reruns the filter against the
        ' current Schemes rows, including the calls inside the scoring loop. When several schemes
        ' share the organisation name, First takes the first in table order.
        Dim SelectedScheme = From p In DataSet1.Schemes
                            Where p.Organisation = Me.OrganisationComboBox.Text
                            Select p

        If SelectedScheme.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Return
        Else
            ' MaxPoints sets both how many birds score per race and the points of the fastest one.
            ' With 5, the top five birds get 5, 4, 3, 2 and 1 before the member rules below adjust
            ' them.
            NoBirds = SelectedScheme.First.MaxPoints
        End If

        Dim Div As String
        Div = Me.OrganisationComboBox.Text

        ' RaceResults stores the league as a single letter, so the three league names are mapped
        ' to it. Any other organisation name is used unchanged.
        If Div = "A League" Then
            Div = "A"
        ElseIf Div = "B League" Then
            Div = "B"
        ElseIf Div = "C League" Then
            Div = "C"
        End If

        If SelectedScheme.Count > 0 Then

            ' pos numbers the program rows from 1 and picks the column R1 to R16; rows past the
            ' sixteenth match no Case, so their totals are written to no R column.
            Dim Races = From p In DataSet1.TruckRaceProgram
                        Select p

            Dim pos As Integer = 0
            For Each Race In Races
                pos += 1

                ' Results are matched by league letter and by the truck race's two races (Race1,
                ' Race2). Race n here is the nth program row, in the order the query returns them.
                Dim Top = From p In DataSet1.RaceResults
                          Where p.League = Div And (p.RaceName = Race.Race1 Or p.RaceName = Race.Race2)
                          Select p
                          Order By p.Velocity Descending
                          Take NoBirds

                ' Emptied per race so the grouping below sums only this race's points; after the
                ' loop it still holds the last race's rows.
                DataSet1.GetSchemeLog.Clear()
                Dim PlacedMembers As New List(Of String)
                ' Points falls by one per bird whatever the member rules do, so position still
                ' sets the score. With NoBirds 3 and birds from members 7, 7 and 9 in speed order,
                ' the all-bird rule gives 3, 2, 1, the first-bird rule gives 3, 1, 1 and the
                ' single-bird rule gives 3, 0, 1.
                Dim Points = NoBirds
                For Each r In Top
                    Dim NewRow As DataSet1.GetSchemeLogRow = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    NewRow.MemNo = r.MemberNo
                    NewRow.MemName = r.LoftName
                    If Points < 0 Then
                        Points = 0
                    End If
                    NewRow.Points = Points

                    ' Under the first-bird rule a member's fastest bird keeps its full points and
                    ' each later bird gets 1. PlacedMembers is per race, so the rule restarts each
                    ' race.
                    If SelectedScheme.First.FirstBirdCounts = True Then
                        If PlacedMembers.Contains(r.MemberNo) Then
                            NewRow.Points = 1
                        End If
                        PlacedMembers.Add(r.MemberNo)
                    End If
                    ' Under the single-bird rule only a member's fastest bird scores, and later
                    ' birds get 0. This block runs after the first-bird block and uses the same
                    ' PlacedMembers list.
                    If SelectedScheme.First.SingleBird = True And SelectedScheme.First.FirstBirdCounts = False Then
                        If PlacedMembers.Contains(r.MemberNo) Then
                            NewRow.Points = 0
                        End If
                        PlacedMembers.Add(r.MemberNo)
                    End If

                    DataSet1.GetSchemeLog.Rows.Add(NewRow)
                    Points -= 1
                Next

                ' One entry per member, holding that member's summed points for this race, highest
                ' first; the order only decides the order in which rows reach SchemeLog.
                Dim Logs = From p In DataSet1.GetSchemeLog
                           Group p By LogMemNo = p.MemNo Into Sum = Sum(p.Points)
                           Order By Sum Descending

                ' Declared outside the Try so the catch below can read the values set for the
                ' current member.
                Dim MemNo = ""
                Dim MemName = ""
                Dim Tot As Integer = 0

                ' Any exception in this block goes to the catch, such as a failed Rows.Add. The
                ' catch then writes this race's total into rows already holding MemNo. This is how
                ' one row per member collects points across races.
                For Each r In Logs
                    Dim MemberRows = From q In DataSet1.Members
                               Where q.MemberNo = r.LogMemNo
                               Select q
                    Try
                        ' MemNo is set first so the catch can still find this member's rows.
                        MemNo = r.LogMemNo
                        MemName = LoftNameOf(MemberRows, r.LogMemNo)
                        Tot = r.Sum

                        ' Each new row carries only the member fields and the one race column
                        ' chosen by pos, so a member first seen in race 3 gets a row with just R3
                        ' set.
                        Dim NewLogSeq As DataSet1.SchemeLogRow = DataSet1.SchemeLog.NewSchemeLogRow
                        NewLogSeq.MemNo = MemNo
                        NewLogSeq.MemName = MemName

                        Select Case pos
                            Case 1
                                NewLogSeq.R1 = r.Sum
                            Case 2
                                NewLogSeq.R2 = r.Sum
                            Case 3
                                NewLogSeq.R3 = r.Sum
                            Case 4
                                NewLogSeq.R4 = r.Sum
                            Case 5
                                NewLogSeq.R5 = r.Sum
                            Case 6
                                NewLogSeq.R6 = r.Sum
                            Case 7
                                NewLogSeq.R7 = r.Sum
                            Case 8
                                NewLogSeq.R8 = r.Sum
                            Case 9
                                NewLogSeq.R9 = r.Sum
                            Case 10
                                NewLogSeq.R10 = r.Sum
                            Case 11
                                NewLogSeq.R11 = r.Sum
                            Case 12
                                NewLogSeq.R12 = r.Sum
                            Case 13
                                NewLogSeq.R13 = r.Sum
                            Case 14
                                NewLogSeq.R14 = r.Sum
                            Case 15
                                NewLogSeq.R15 = r.Sum
                            Case 16
                                NewLogSeq.R16 = r.Sum
                        End Select

                        DataSet1.SchemeLog.Rows.Add(NewLogSeq)
                        ' EndEdit commits any pending edit on the SchemeLogBindingSource's current
                        ' item.
                        Me.SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception
                        ' CancelEdit drops any pending edit on the binding source's current item
                        ' before the existing rows are updated.
                        Me.SchemeLogBindingSource.CancelEdit()
                        ' Every SchemeLog row with this MemNo gets Tot in the column for pos; when
                        ' no such row exists, this race's total is not recorded.
                        Dim ExistingRows = From p In DataSet1.SchemeLog
                                        Where p.MemNo = MemNo
                                        Select p
                        For Each q In ExistingRows
                            Select Case pos
                                Case 1
                                    q.R1 = Tot
                                Case 2
                                    q.R2 = Tot
                                Case 3
                                    q.R3 = Tot
                                Case 4
                                    q.R4 = Tot
                                Case 5
                                    q.R5 = Tot
                                Case 6
                                    q.R6 = Tot
                                Case 7
                                    q.R7 = Tot
                                Case 8
                                    q.R8 = Tot
                                Case 9
                                    q.R9 = Tot
                                Case 10
                                    q.R10 = Tot
                                Case 11
                                    q.R11 = Tot
                                Case 12
                                    q.R12 = Tot
                                Case 13
                                    q.R13 = Tot
                                Case 14
                                    q.R14 = Tot
                                Case 15
                                    q.R15 = Tot
                                Case 16
                                    q.R16 = Tot
                            End Select
                            Me.SchemeLogBindingSource.EndEdit()
                        Next
                    End Try
                Next
            Next

            ' Same rows as Races, read again to pick the layout: more than eight races go to
            ' SchemesRprt with up to sixteen name fields, eight or fewer to PortraitSchemesRprt
            ' with up to eight. The two If blocks below exclude each other, so ctr1 starts at 0 in
            ' whichever one runs.
            Dim AllRace = From p In DataSet1.TruckRaceProgram
             Select p

            Dim ctr1 As Integer = 0

            If AllRace.Count > 8 Then
                For Each Race In AllRace
                    ' Each header is the first six characters of the race name, with apostrophes
                    ' doubled so the name fits inside the single quotes of the formula text. Race
                    ' n's name goes to field Racen, matching column Rn of the log.
                    Dim rName = Mid(Race.RaceName, 1, 6).Replace("'", "''")
                    ctr1 += 1
                    Select Case ctr1
                        Case 1
                            SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rName & "'"
                        Case 2
                            SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rName & "'"
                        Case 3
                            SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rName & "'"
                        Case 4
                            SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rName & "'"
                        Case 5
                            SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rName & "'"
                        Case 6
                            SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rName & "'"
                        Case 7
                            SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rName & "'"
                        Case 8
                            SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rName & "'"
                        Case 9
                            SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & rName & "'"
                        Case 10
                            SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & rName & "'"
                        Case 11
                            SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & rName & "'"
                        Case 12
                            SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & rName & "'"
                        Case 13
                            SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & rName & "'"
                        Case 14
                            SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & rName & "'"
                        Case 15
                            SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & rName & "'"
                        Case 16
                            SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & rName & "'"
                    End Select
                Next

                ' Checked after the header fields are set, so an empty log leaves those fields
                ' changed but shows no report.
                If DataSet1.SchemeLog.Count = 0 Then
                    MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                    Exit Sub
                End If

                ' The heading uses the combo box text as chosen, not the single league letter used
                ' for matching results.
                SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Me.OrganisationComboBox.Text.Replace("'", "''") & "'"
                SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - LONG DISTANCE LOG'"

                ' FirstBirdCounts is tested before SingleBird, the same priority the scoring loop
                ' uses, so a scheme with both flags set is labelled and scored as first bird.
                Dim BasedOn As String = ""
                If SelectedScheme.First.FirstBirdCounts = True Then
                    BasedOn = "FIRST BIRD SYSTEM"
                ElseIf SelectedScheme.First.SingleBird = True Then
                    BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    BasedOn = "ALL BIRD SYSTEM"
                End If
                SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"

                ' The whole DataSet1 is handed to the report, including GetSchemeLog, which at
                ' this point holds only the last race's rows.
                SchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = SchemesRprt
                Reports.Show()
            End If

            ' Same steps as the landscape block, against the portrait report's fields Race1 to
            ' Race8; ctr1 never passes 8 here because AllRace has at most eight rows.
            If AllRace.Count <= 8 Then
                For Each Race In AllRace
                    Dim rName = Mid(Race.RaceName, 1, 6).Replace("'", "''")
                    ctr1 += 1
                    Select Case ctr1
                        Case 1
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & rName & "'"
                        Case 2
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & rName & "'"
                        Case 3
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & rName & "'"
                        Case 4
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & rName & "'"
                        Case 5
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & rName & "'"
                        Case 6
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & rName & "'"
                        Case 7
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & rName & "'"
                        Case 8
                            PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & rName & "'"
                    End Select
                Next

                If DataSet1.SchemeLog.Count = 0 Then
                    MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                    Exit Sub
                End If

                PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Me.OrganisationComboBox.Text.Replace("'", "''") & "'"
                PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'TRUCK - LONG DISTANCE LOG'"

                Dim BasedOn As String = ""
                If SelectedScheme.First.FirstBirdCounts = True Then
                    BasedOn = "FIRST BIRD SYSTEM"
                ElseIf SelectedScheme.First.SingleBird = True Then
                    BasedOn = "SINGLE BIRD SYSTEM"
                Else
                    BasedOn = "ALL BIRD SYSTEM"
                End If
                PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"

                PortraitSchemesRprt.SetDataSource(DataSet1)
                Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt
                Reports.Show()
            End If
        End If
    End Sub

End Class
