' Builds a long-distance points log for the organisation chosen on the form and shows it in a
' Crystal report. For each program race that matches the selected race type and has LS1 or LS2 in
' its name, the fastest results are scored into the scratch table GetSchemeLog. Those scores are
' summed per member and written into column R1 to R20 of SchemeLog, chosen by the race's position
' in the loop. Column headers are then set on one of two report definitions: a wide one when there
' are more than eight S1/S2 races, a portrait one otherwise. Finally DataSet1 is bound to that
' report and the Reports form is shown.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Data.SqlServerCe


Partial Public Class SchemeLog
    Inherits Form


    ''' <summary>
    ''' Works only on tables already loaded in DataSet1 and on the form's controls; empty or
    ''' oversized input is reported with a message box and the method leaves early.
    ''' </summary>
    Sub LeagueLongScheme()

        ' E is the catch-all value, because the race filters accept any RaceType when it is E;
        ' with no radio button checked, the empty string only matches races whose RaceType is
        ' empty.
        Dim RaceType As String = ""
        If AllBirdsRadioButton.Checked = True Then
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceType = "TRAINING"
        End If

        ' Both output tables are emptied first so that a repeat run does not add to the previous
        ' log.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.SchemeLog.Clear()
        Dim query As EnumerableRowCollection(Of DataSet1.RaceProgramRow)
        ' Only the first matching scheme supplies MaxPoints, FirstBirdCounts and SingleBird; any
        ' further schemes for the same organisation have no effect.
        Dim schemes = From c In DataSet1.Schemes Where c.Organisation = OrganisationComboBox.Text Select c
        If schemes.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim MxPoints As Integer

        ' MaxPoints is both the number of finishers scored in each race and the points given to
        ' the winner.
        MxPoints = schemes.First.MaxPoints

        Dim Organis As String = OrganisationComboBox.Text

        If Organis = "A League" Then
            Organis = "A"
        ElseIf Organis = "B League" Then
            Organis = "B"
        ElseIf Organis = "C League" Then
            Organis = "C"
        End If

        If schemes.Count > 0 Then

            ' Like with surrounding asterisks is a substring test, so a race qualifies when LS1 or
            ' LS2 appears anywhere in its name; the type must match exactly unless RaceType is E.
            query = From c In DataSet1.RaceProgram Where (c.RaceType = RaceType Or RaceType = "E") And (c.RaceName Like "*LS1*" Or c.RaceName Like "*LS2*") Select c

            ' The limit of 20 matches the R1 to R20 columns of SchemeLog, and it keeps rCount
            ' below from going past 20.
            If query.Count > 20 Then
                MsgBox("There are to many Races in this category for this request !")
                Exit Sub
            End If

            Dim rCount As Integer = 0


            For Each R In query

                ' Sorted fastest velocity first and cut to MxPoints rows, so with MxPoints = 5
                ' only the first five finishers of the race are scored.
                Dim Results = From RR In DataSet1.RaceResults Where RR.RaceName = R.RaceName Order By RR.Velocity Descending Take MxPoints
                ' GetSchemeLog holds only the current race's placings, so the group sums below are
                ' per race, not running totals.
                DataSet1.GetSchemeLog.Clear()

                ' Member numbers already placed in this race, used by the first-bird and
                ' single-bird rules.
                Dim PlacedMembers As New List(Of String)


                ' Points count down by one per placing: with MxPoints = 5 the placings score 5, 4,
                ' 3, 2, 1, and the clamp below stops the value going negative.
                Dim pnt As Integer = MxPoints
                rCount = rCount + 1

                For Each T In Results

                    Dim newLogRow As DataSet1.GetSchemeLogRow
                    newLogRow = Me.DataSet1.GetSchemeLog.NewGetSchemeLogRow
                    newLogRow.MemNo = T.MemberNo
                    newLogRow.MemName = T.LoftName
                    If pnt < 0 Then pnt = 0
                    newLogRow.Points = pnt

                    ' First-bird rule: a member's first placed bird keeps its position points and
                    ' each later bird of that member scores 1, so placings 1st and 3rd with
                    ' MxPoints = 5 give 5 + 1 = 6.
                    If schemes.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(T.MemberNo) Then
                            newLogRow.Points = 1
                        End If
                        PlacedMembers.Add(T.MemberNo)
                    End If

                    ' Single-bird rule, used only when first-bird is off: later birds of an
                    ' already placed member score 0, so 1st and 3rd give 5 + 0 = 5. With neither
                    ' flag set, every bird keeps its points, giving 5 + 3 = 8.
                    If schemes.First.SingleBird AndAlso Not schemes.First.FirstBirdCounts Then
                        If PlacedMembers.Contains(T.MemberNo) Then
                            newLogRow.Points = 0
                        End If
                        PlacedMembers.Add(T.MemberNo)
                    End If

                    Me.DataSet1.GetSchemeLog.Rows.Add(newLogRow)
                    ' The countdown runs for every row, including a member's discounted later
                    ' birds, so the finishers behind them do not move up in points.
                    pnt = pnt - 1

                Next


                ' Collapses this race's placings to one total per member, highest first; that
                ' total is the race score written into the log.
                Dim subSums = From y In DataSet1.GetSchemeLog Group y By MemNo = y.MemNo Into Sum = Sum(y.Points) Order By Sum Descending

                Dim MemberNo As String = ""
                Dim LoftName As String = ""
                ' These are set inside the Try before the row is built, so the Catch path still
                ' knows which member and score it was handling.
                Dim AddPoints As Integer = 0

                For Each L In subSums

                    ' Members rows with this number, passed with the number to LoftNameOf to get
                    ' the name written to the log.
                    Dim MemberMe = From DR In DataSet1.Members Where DR.MemberNo = L.MemNo Select DR

                    Try
                        MemberNo = L.MemNo
                        LoftName = LoftNameOf(MemberMe, L.MemNo)
                        AddPoints = L.Sum


                        Dim newSchLog As DataSet1.SchemeLogRow
                        newSchLog = Me.DataSet1.SchemeLog.NewSchemeLogRow
                        newSchLog.MemNo = MemberNo
                        newSchLog.MemName = LoftName
                        ' rCount is the 1-based position of this race in query, so the third
                        ' qualifying race puts each member's sum into R3.
                        Select Case rCount
                            Case 1
                                newSchLog.R1 = L.Sum
                            Case 2
                                newSchLog.R2 = L.Sum
                            Case 3
                                newSchLog.R3 = L.Sum
                            Case 4
                                newSchLog.R4 = L.Sum
                            Case 5
                                newSchLog.R5 = L.Sum
                            Case 6
                                newSchLog.R6 = L.Sum
                            Case 7
                                newSchLog.R7 = L.Sum
                            Case 8
                                newSchLog.R8 = L.Sum
                            Case 9
                                newSchLog.R9 = L.Sum
                            Case 10
                                newSchLog.R10 = L.Sum
                            Case 11
                                newSchLog.R11 = L.Sum
                            Case 12
                                newSchLog.R12 = L.Sum
                            Case 13
                                newSchLog.R13 = L.Sum
                            Case 14
                                newSchLog.R14 = L.Sum
                            Case 15
                                newSchLog.R15 = L.Sum
                            Case 16
                                newSchLog.R16 = L.Sum
                            Case 17
                                newSchLog.R17 = L.Sum
                            Case 18
                                newSchLog.R18 = L.Sum
                            Case 19
                                newSchLog.R19 = L.Sum
                            Case 20
                                newSchLog.R20 = L.Sum
                        End Select
                        ' If any step in this Try throws, the new row is not kept; the Catch path
                        ' below writes the same score into the member's existing SchemeLog rows
                        ' instead, which lets one row per member collect scores across races.
                        Me.DataSet1.SchemeLog.Rows.Add(newSchLog)
                        SchemeLogBindingSource.EndEdit()

                    Catch ex As Exception

                        ' Every SchemeLog row with MemberNo gets AddPoints in the current race's
                        ' column, and its other race columns are left unchanged.
                        SchemeLogBindingSource.CancelEdit()
                        Dim Rws = From DR In DataSet1.SchemeLog Where DR.MemNo = MemberNo Select DR
                        For Each rb In Rws
                            Select Case rCount
                                Case 1
                                    rb.R1 = AddPoints
                                Case 2
                                    rb.R2 = AddPoints
                                Case 3
                                    rb.R3 = AddPoints
                                Case 4
                                    rb.R4 = AddPoints
                                Case 5
                                    rb.R5 = AddPoints
                                Case 6
                                    rb.R6 = AddPoints
                                Case 7
                                    rb.R7 = AddPoints
                                Case 8
                                    rb.R8 = AddPoints
                                Case 9
                                    rb.R9 = AddPoints
                                Case 10
                                    rb.R10 = AddPoints
                                Case 11
                                    rb.R11 = AddPoints
                                Case 12
                                    rb.R12 = AddPoints
                                Case 13
                                    rb.R13 = AddPoints
                                Case 14
                                    rb.R14 = AddPoints
                                Case 15
                                    rb.R15 = AddPoints
                                Case 16
                                    rb.R16 = AddPoints
                                Case 17
                                    rb.R17 = AddPoints
                                Case 18
                                    rb.R18 = AddPoints
                                Case 19
                                    rb.R19 = AddPoints
                                Case 20
                                    rb.R20 = AddPoints
                            End Select
                            SchemeLogBindingSource.EndEdit()
                        Next

                    End Try
                Next

            Next


        End If


        ' A separate query sets the report headers; its S1/S2 pattern also matches names that
        ' contain LS1 or LS2. Its count picks the layout: more than eight races use SchemesRprt,
        ' eight or fewer use PortraitSchemesRprt, and the two conditions exclude each other, so
        ' exactly one of the two blocks runs.
        Dim query2 = From c In DataSet1.RaceProgram Where (c.RaceType = RaceType Or RaceType = "E") And (c.RaceName Like "*S1*" Or c.RaceName Like "*S2*") Select c
        ' Starts at 0 whichever block runs, numbering header fields from Race1 in query order.
        Dim rCount2 As Integer = 0
        If query2.Count > 8 Then

            For Each R In query2

                rCount2 = rCount2 + 1


                ' Each header is the first six characters of the race name, then a line break from
                ' Chr(13), then the race type, with YEARLINGS shortened to YO. Single quotes are
                ' doubled because the text sits inside a quoted Crystal formula string, so a race
                ' named ABC'DE LS1 of type OPEN gives 'ABC''DE' & Chr(13) & 'OPEN'.
                Dim r2 As String = Replace(Mid(R.RaceName, 1, 6), "'", "''")
                Dim d2 As String = R.RaceType
                If d2 = "YEARLINGS" Then d2 = "YO"
                ' Races past the 20th match no Case and get no header.
                Select Case rCount2
                    Case 1
                        SchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 2
                        SchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 3
                        SchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 4
                        SchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 5
                        SchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 6
                        SchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 7
                        SchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 8
                        SchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 9
                        SchemesRprt.DataDefinition.FormulaFields("Race9").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 10
                        SchemesRprt.DataDefinition.FormulaFields("Race10").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 11
                        SchemesRprt.DataDefinition.FormulaFields("Race11").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 12
                        SchemesRprt.DataDefinition.FormulaFields("Race12").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 13
                        SchemesRprt.DataDefinition.FormulaFields("Race13").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 14
                        SchemesRprt.DataDefinition.FormulaFields("Race14").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 15
                        SchemesRprt.DataDefinition.FormulaFields("Race15").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 16
                        SchemesRprt.DataDefinition.FormulaFields("Race16").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 17
                        SchemesRprt.DataDefinition.FormulaFields("Race17").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 18
                        SchemesRprt.DataDefinition.FormulaFields("Race18").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 19
                        SchemesRprt.DataDefinition.FormulaFields("Race19").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 20
                        SchemesRprt.DataDefinition.FormulaFields("Race20").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                End Select

            Next


            ' Checked after the headers are set; when the log is empty, the report is neither
            ' bound nor shown.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If



            ' Quotes in the organisation name are doubled for the same reason as in the race
            ' headers.
            SchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            Dim l2 As String = ""
            If AllBirdsRadioButton.Checked = True Then
                l2 = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                l2 = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                l2 = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                l2 = "TRAINING RACES"
            End If

            ' The suffix follows the radio buttons; with none checked it stays empty and the title
            ' ends with the dash.
            SchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & l2 & "'"

            Dim BasedOn As String = ""

            ' Same order of precedence as the scoring loop: first-bird wins over single-bird, and
            ' all-bird means neither flag is set.
            If schemes.First.FirstBirdCounts Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf schemes.First.SingleBird Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If

            SchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"


            ' The whole of DataSet1 is bound, so the report reads SchemeLog as filled above.
            SchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = SchemesRprt

            Reports.Show()

        End If

        ' Portrait layout: the same steps as the wide one, but it has only the header fields Race1
        ' to Race8, which the count test makes sufficient.
        If query2.Count <= 8 Then

            For Each R In query2

                rCount2 = rCount2 + 1


                Dim r2 As String = Replace(Mid(R.RaceName, 1, 6), "'", "''")
                Dim d2 As String = R.RaceType
                If d2 = "YEARLINGS" Then d2 = "YO"
                Select Case rCount2
                    Case 1
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race1").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 2
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race2").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 3
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race3").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 4
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race4").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 5
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race5").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 6
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race6").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 7
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race7").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                    Case 8
                        PortraitSchemesRprt.DataDefinition.FormulaFields("Race8").Text = "'" & r2 & "' & Chr(13) & '" & d2 & "'"
                End Select

            Next


            ' As in the wide layout, an empty log stops the method before the report is bound or
            ' shown.
            If DataSet1.SchemeLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If



            ' Quotes in the organisation name are doubled so the formula string stays valid.
            PortraitSchemesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & Replace(OrganisationComboBox.Text, "'", "''") & "'"

            Dim l2 As String = ""
            If AllBirdsRadioButton.Checked = True Then
                l2 = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                l2 = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                l2 = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                l2 = "TRAINING RACES"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("SchemeName").Text = "'LONG DISTANCE LOG - " & l2 & "'"

            Dim BasedOn As String = ""

            ' Same precedence as the scoring rules, so the label always names the rule that was
            ' applied to the points.
            If schemes.First.FirstBirdCounts Then
                BasedOn = "FIRST BIRD SYSTEM"
            ElseIf schemes.First.SingleBird Then
                BasedOn = "SINGLE BIRD SYSTEM"
            Else
                BasedOn = "ALL BIRD SYSTEM"
            End If

            PortraitSchemesRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" & BasedOn & "'"


            ' Binding DataSet1 and assigning the viewer's source must come before Show so the form
            ' opens with this report loaded.
            PortraitSchemesRprt.SetDataSource(DataSet1)
            Reports.CrystalReportViewer1.ReportSource = PortraitSchemesRprt

            Reports.Show()

        End If


    End Sub

End Class
