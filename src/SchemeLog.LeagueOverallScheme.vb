' Builds a league's overall points log from tables held in DataSet1 and passes it to a Crystal
' report. The league's scheme row sets how many birds score in each race and whether a member's
' extra birds score full points, one point or none. Race results are ranked by velocity and scored
' into GetSchemeLog, which is then summed per member into GetOverallLog and cleared before the
' next pass. Three such passes fill the Kort, Middle and Lank columns. Formula fields on
' OverallSchemeRprt then name the league, the race category and the scoring system.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Math
Imports System.Xml.XPath.XPathNavigator
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Standard.CryptorEngine
Imports System.Collections.Generic
Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One of the four category buttons read by LeagueOverallScheme. When it is checked, only races
    ''' whose RaceType is TRAINING are scored, and the report title says TRAINING RACES.
    ''' </summary>
    Friend WithEvents TrainingRadioButton As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Fills GetOverallLog for the league in the combo box under its scheme and the race category
    ''' picked by the radio buttons, then shows the report. It makes three passes. Each pass scores
    ''' the league's birds in every race of the category into GetSchemeLog, then totals per member
    ''' into Kort, Middle and Lank in turn.
    ''' </summary>
    Sub LeagueOverallScheme()

        'it will base on the Orgnated shown in the combo box
        Dim RaceType As String = ""

        ' If no radio button is checked RaceType stays empty and only races with an empty RaceType
        ' are scored.
        If AllBirdsRadioButton.Checked = True Then
            ' E is used as a match-all value and is never compared against a stored category: the
            ' race query below lets every RaceProgram row through when RaceType is E.
            RaceType = "E"
        ElseIf OtherBirdsRadioButton.Checked = True Then
            RaceType = "OPEN"
        ElseIf YearlingRadioButton.Checked = True Then
            RaceType = "YEARLINGS"
        ElseIf TrainingRadioButton.Checked = True Then
            RaceType = "TRAINING"
        End If
        ' Both working tables are emptied first, so a repeated run does not add its points on top
        ' of the previous run's rows.
        DataSet1.GetSchemeLog.Clear()
        DataSet1.GetOverallLog.Clear()

        Dim SchemeCond As EnumerableRowCollection(Of DataSet1.SchemesRow)
        ' The scheme is looked up by the full combo text, such as "A League", while race results
        ' are matched later on the shortened letter. The query is deferred, so each call on
        ' SchemeCond reads Schemes again.
        SchemeCond = From myquery In DataSet1.Schemes
                      Where myquery.Organisation = OrganisationComboBox.Text
                                 Select myquery

        ' No scheme row for the league means nothing can be scored, so stop before
        ' touching the report.
        If SchemeCond.Count = 0 Then
            MsgBox("No Scheme for This Organisation !", MsgBoxStyle.Information)
            Exit Sub
        Else
            ' MaxPoints is used twice: it caps how many birds per race score, and it is the points
            ' given to the fastest bird. With 5, the top five birds get 5, 4, 3, 2 and 1.
            Dim NoOfBirds As Integer = SchemeCond.First().MaxPoints
            ' Combo text "A League", "B League" or "C League" becomes the single letter stored in
            ' RaceResults.League. Any other text is used as it stands.
            Dim Org As String = OrganisationComboBox.Text 'A,B,C,Leagues
            If Org = "A League" Then
                Org = "A"
            ElseIf Org = "B League" Then
                Org = "B"
            ElseIf Org = "C League" Then
                Org = "C"
            End If
            If SchemeCond.Count > 0 Then
                ' When RaceType is E the second test is true for every row, so all races pass.
                ' Otherwise only races whose RaceType equals the chosen value are scored.
                Dim OverallRaceRslt As EnumerableRowCollection(Of DataSet1.RaceProgramRow) = From myquery In DataSet1.RaceProgram
                                              Where (myquery.RaceType = RaceType Or RaceType = "E")
                                              Select myquery

                Dim NoOfRaces As Integer = 0
                For Each Draces In OverallRaceRslt
                    Dim DRaceName As String = Draces.RaceName
                    NoOfRaces = NoOfRaces + 1
                    ' Results are sorted on Velocity descending, so the fastest bird takes the
                    ' top points. The Take limits it to NoOfBirds.
                    Dim DRacePoints = From myquery In DataSet1.RaceResults
                                           Where myquery.RaceName = DRaceName And myquery.League = Org
                                           Select myquery
                                           Order By myquery.Velocity Descending
                                           Take NoOfBirds
                    ' PlacedMembers holds the members already placed in this race only, so it starts empty
                    ' for each race.
                    Dim PlacedMembers As New List(Of String)
                    ' Points fall by one for every bird taken, repeats included, so a member's
                    ' extra bird still uses up a place.
                    Dim NoPoints As Integer = NoOfBirds
                    For Each RacePointsRslt In DRacePoints

                        Dim DRacePointsCmp = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        DRacePointsCmp.MemNo = RacePointsRslt.MemberNo
                        DRacePointsCmp.MemName = RacePointsRslt.LoftName
                        If NoPoints < 0 Then
                            NoPoints = 0
                        End If
                        DRacePointsCmp.Points = NoPoints

                        ' First-bird rule: a member's first bird keeps its place points and each
                        ' later bird gets 1. With MaxPoints 5 and member X placed 1st and 3rd, X
                        ' scores 5 and 1, while a 2nd-place bird scores 4 and a 4th-place bird
                        ' scores 2.
                        If SchemeCond.First().FirstBirdCounts = True Then
                            If PlacedMembers.Contains(RacePointsRslt.MemberNo) = True Then
                                DRacePointsCmp.Points = 1
                            End If

                            ' The member is added after the check, so the check only sees earlier
                            ' and faster birds of this race.
                            PlacedMembers.Add(RacePointsRslt.MemberNo)

                        End If

                        ' Single-bird rule, applied only when first-bird is off: a member's later
                        ' birds score 0 but still take their place, so the next member's bird gets
                        ' the lower value. If neither flag is set, every bird keeps its place
                        ' points.
                        If SchemeCond.First().SingleBird = True AndAlso SchemeCond.First().FirstBirdCounts = False Then
                            If PlacedMembers.Contains(RacePointsRslt.MemberNo) = True Then
                                DRacePointsCmp.Points = 0
                            End If
                            PlacedMembers.Add(RacePointsRslt.MemberNo)
                        End If


                        ' Each scored bird is stored as its own row. The totals come from the
                        ' grouping after the race loop.
                        DataSet1.GetSchemeLog.Rows.Add(DRacePointsCmp)
                        NoPoints = NoPoints - 1
                    Next
                Next
                ' Sums each member's points over all scored races, highest first. Each MemNo
                ' appears once in this grouping, so a pass handles each member once.
                Dim DRacePointsRslt = From myquery In DataSet1.GetSchemeLog
                               Group By myquery.MemNo
                                    Into Sum(myquery.Points)
                               Order By Sum Descending
                Dim MemberNo As String = "", sName As String = "", DNoOfPoints As Integer = 0
                For Each Ln In DRacePointsRslt
                    Dim DMemNo As String = Ln.MemNo
                    Dim LoftnmQry As EnumerableRowCollection(Of DataSet1.MembersRow) = From myquery In DataSet1.Members
                                                  Where myquery.MemberNo = DMemNo
                                                  Select myquery

                    ' MemberNo has to be set before anything that can throw, because the catch uses
                    ' it to find the member's row.
                    Try
                        MemberNo = Ln.MemNo
                        ' MemName here comes from LoftNameOf and not from the LoftName on the race
                        ' result row that was stored in GetSchemeLog.
                        sName = LoftNameOf(LoftnmQry, DMemNo)
                        DNoOfPoints = Ln.Sum

                        ' A new GetOverallLog row sets only MemNo, MemName and Kort. Middle and
                        ' Lank are filled by the later passes.
                        Dim SchOverallCmp = DataSet1.GetOverallLog.NewGetOverallLogRow
                        SchOverallCmp.MemNo = MemberNo
                        SchOverallCmp.MemName = sName
                        SchOverallCmp.Kort = DNoOfPoints
                        DataSet1.GetOverallLog.Rows.Add(SchOverallCmp)
                        GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception

                        ' If building or adding the row throws, the pending edit is dropped and
                        ' the sum is written into any GetOverallLog rows that already have this
                        ' MemberNo. If none match, the member gets no value in this column.
                        GetOverallLogBindingSource.CancelEdit()
                        Dim OverallLogUpdt As EnumerableRowCollection(Of DataSet1.GetOverallLogRow) = From myquery In DataSet1.GetOverallLog
                                                         Where myquery.MemNo = MemberNo
                                                         Select myquery
                        For Each OverLogUpdt In OverallLogUpdt
                            OverLogUpdt.Kort = DNoOfPoints
                            GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try


                Next

                ' Cleared so that the Middle totals come only from this pass's rows. Without this,
                ' each member's sum would also include the rows from the Kort pass.
                DataSet1.GetSchemeLog.Clear()

                ' The Middle pass repeats the Kort pass with the same race query, scheme and
                ' scoring rules. Only the column written at the end differs.
                Dim OverallRaceRsltM As EnumerableRowCollection(Of DataSet1.RaceProgramRow) = From myquery In DataSet1.RaceProgram
                                              Where (myquery.RaceType = RaceType Or RaceType = "E")
                                              Select myquery

                NoOfRaces = 0
                For Each DracesM In OverallRaceRsltM
                    Dim DRaceName As String = DracesM.RaceName
                    NoOfRaces = NoOfRaces + 1
                    Dim DRacePoints = From myquery In DataSet1.RaceResults
                                           Where myquery.RaceName = DRaceName And myquery.League = Org
                                           Select myquery
                                           Order By myquery.Velocity Descending
                                           Take NoOfBirds
                    Dim PlacedMembers As New List(Of String)
                    Dim NoPoints As Integer = NoOfBirds
                    For Each RacePointsRslt In DRacePoints

                        Dim DRacePointsCmp = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        DRacePointsCmp.MemNo = RacePointsRslt.MemberNo
                        DRacePointsCmp.MemName = RacePointsRslt.LoftName
                        If NoPoints < 0 Then
                            NoPoints = 0
                        End If
                        DRacePointsCmp.Points = NoPoints

                        If SchemeCond.First().FirstBirdCounts = True Then
                            If PlacedMembers.Contains(RacePointsRslt.MemberNo) = True Then
                                DRacePointsCmp.Points = 1
                            End If

                            PlacedMembers.Add(RacePointsRslt.MemberNo)

                        End If

                        If SchemeCond.First().SingleBird = True AndAlso SchemeCond.First().FirstBirdCounts = False Then
                            If PlacedMembers.Contains(RacePointsRslt.MemberNo) = True Then
                                DRacePointsCmp.Points = 0
                            End If
                            PlacedMembers.Add(RacePointsRslt.MemberNo)
                        End If


                        DataSet1.GetSchemeLog.Rows.Add(DRacePointsCmp)
                        NoPoints = NoPoints - 1
                    Next
                Next
                Dim DRacePointsRsltM = From myquery In DataSet1.GetSchemeLog
                              Group By myquery.MemNo
                                   Into Sum(myquery.Points)
                              Order By Sum Descending

                ' Reset so this pass does not start with the last member's values from the Kort
                ' pass.
                MemberNo = ""
                sName = ""
                DNoOfPoints = 0
                For Each LnM In DRacePointsRsltM
                    Dim DMemNo As String = LnM.MemNo
                    Dim LoftnmQry As EnumerableRowCollection(Of DataSet1.MembersRow) = From myquery In DataSet1.Members
                                                  Where myquery.MemberNo = DMemNo
                                                  Select myquery
                    Try
                        MemberNo = LnM.MemNo
                        sName = LoftNameOf(LoftnmQry, DMemNo)
                        DNoOfPoints = LnM.Sum

                        Dim SchOverallCmp = DataSet1.GetOverallLog.NewGetOverallLogRow
                        SchOverallCmp.MemNo = MemberNo
                        SchOverallCmp.MemName = sName
                        ' If the add below fails, the catch puts this Middle value onto the
                        ' existing rows for MemberNo.
                        SchOverallCmp.Middle = DNoOfPoints
                        DataSet1.GetOverallLog.Rows.Add(SchOverallCmp)
                        GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception

                        GetOverallLogBindingSource.CancelEdit()
                        Dim OverallLogUpdt As EnumerableRowCollection(Of DataSet1.GetOverallLogRow) = From myquery In DataSet1.GetOverallLog
                                                         Where myquery.MemNo = MemberNo
                                                         Select myquery
                        For Each OverLogUpdt In OverallLogUpdt
                            OverLogUpdt.Middle = DNoOfPoints
                            GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try

                Next

                ' Emptied again so the Lank sums start from zero.
                DataSet1.GetSchemeLog.Clear()

                ' The Lank pass is the same again, with Lank as the column written.
                Dim OverallRaceRsltL As EnumerableRowCollection(Of DataSet1.RaceProgramRow) = From myquery In DataSet1.RaceProgram
                                              Where (myquery.RaceType = RaceType Or RaceType = "E")
                                              Select myquery

                NoOfRaces = 0
                For Each DracesL In OverallRaceRsltL
                    Dim DRaceName As String = DracesL.RaceName
                    NoOfRaces = NoOfRaces + 1
                    Dim DRacePoints = From myquery In DataSet1.RaceResults
                                           Where myquery.RaceName = DRaceName And myquery.League = Org
                                           Select myquery
                                           Order By myquery.Velocity Descending
                                           Take NoOfBirds
                    Dim PlacedMembers As New List(Of String)
                    Dim NoPoints As Integer = NoOfBirds
                    For Each RacePointsRslt In DRacePoints

                        Dim DRacePointsCmp = DataSet1.GetSchemeLog.NewGetSchemeLogRow
                        DRacePointsCmp.MemNo = RacePointsRslt.MemberNo
                        DRacePointsCmp.MemName = RacePointsRslt.LoftName
                        If NoPoints < 0 Then
                            NoPoints = 0
                        End If
                        DRacePointsCmp.Points = NoPoints

                        If SchemeCond.First().FirstBirdCounts = True Then
                            If PlacedMembers.Contains(RacePointsRslt.MemberNo) = True Then
                                DRacePointsCmp.Points = 1
                            End If

                            PlacedMembers.Add(RacePointsRslt.MemberNo)

                        End If

                        If SchemeCond.First().SingleBird = True AndAlso SchemeCond.First().FirstBirdCounts = False Then
                            If PlacedMembers.Contains(RacePointsRslt.MemberNo) = True Then
                                DRacePointsCmp.Points = 0
                            End If
                            PlacedMembers.Add(RacePointsRslt.MemberNo)
                        End If


                        DataSet1.GetSchemeLog.Rows.Add(DRacePointsCmp)
                        NoPoints = NoPoints - 1
                    Next
                Next
                Dim DRacePointsRsltL = From myquery In DataSet1.GetSchemeLog
                              Group By myquery.MemNo
                                   Into Sum(myquery.Points)
                              Order By Sum Descending

                ' Reset so this pass does not start with values left over from the Middle pass.
                MemberNo = ""
                sName = ""
                DNoOfPoints = 0
                For Each LnL In DRacePointsRsltL
                    Dim DMemNo As String = LnL.MemNo
                    Dim LoftnmQry As EnumerableRowCollection(Of DataSet1.MembersRow) = From myquery In DataSet1.Members
                                                  Where myquery.MemberNo = DMemNo
                                                  Select myquery
                    Try
                        MemberNo = LnL.MemNo
                        sName = LoftNameOf(LoftnmQry, DMemNo)
                        DNoOfPoints = LnL.Sum

                        Dim SchOverallCmp = DataSet1.GetOverallLog.NewGetOverallLogRow
                        SchOverallCmp.MemNo = MemberNo
                        SchOverallCmp.MemName = sName
                        ' Lank is the last column filled. After this pass GetOverallLog holds what
                        ' the report prints.
                        SchOverallCmp.Lank = DNoOfPoints
                        DataSet1.GetOverallLog.Rows.Add(SchOverallCmp)
                        GetOverallLogBindingSource.EndEdit()
                    Catch ex As Exception

                        GetOverallLogBindingSource.CancelEdit()
                        Dim OverallLogUpdt As EnumerableRowCollection(Of DataSet1.GetOverallLogRow) = From myquery In DataSet1.GetOverallLog
                                                         Where myquery.MemNo = MemberNo
                                                         Select myquery
                        For Each OverLogUpdt In OverallLogUpdt
                            OverLogUpdt.Lank = DNoOfPoints
                            GetOverallLogBindingSource.EndEdit()
                        Next
                    End Try

                Next
            End If

            ' The table is empty when no RaceResults row matched the league letter in any selected
            ' race, so there is nothing to print.
            If DataSet1.GetOverallLog.Count = 0 Then
                MsgBox("No Log for This Scheme !", MsgBoxStyle.Information)
                Exit Sub
            End If


            ' The whole of DataSet1 is given to the report, not only GetOverallLog.
            OverallSchemeRprt.SetDataSource(DataSet1)
            ' Crystal formula text must be a quoted string literal, so single quotes in the name
            ' are doubled. For example, Kings' League becomes 'Kings'' League'.
            OverallSchemeRprt.DataDefinition.FormulaFields("OrgName").Text = "'" + OrganisationComboBox.Text.Replace("'", "''") + "'"
            Dim OrgLeg As String = ""
            ' The buttons map the same way as in the RaceType choice. With none checked, OrgLeg
            ' stays empty and the title reads "OVERALL LOG - ".
            If AllBirdsRadioButton.Checked = True Then
                OrgLeg = "ALL RACES"
            ElseIf YearlingRadioButton.Checked = True Then
                OrgLeg = "YEARLING RACES"
            ElseIf OtherBirdsRadioButton.Checked = True Then
                OrgLeg = "OPEN RACES"
            ElseIf TrainingRadioButton.Checked = True Then
                OrgLeg = "TRAINING RACES"
            End If

            OverallSchemeRprt.DataDefinition.FormulaFields("SchemeName").Text = "'OVERALL LOG - " + OrgLeg + "'"
            Dim LogBase As String = ""
            ' FirstBirdCounts is tested first, matching the scoring loop, where SingleBird only
            ' applies when FirstBirdCounts is false.
            If SchemeCond.First().FirstBirdCounts = True Then
                LogBase = "FIRST BIRD SYSTEM"
            ElseIf SchemeCond.First().SingleBird = True Then
                LogBase = "SINGLE BIRD SYSTEM"
            Else
                LogBase = "ALL BIRD SYSTEM"
            End If
            OverallSchemeRprt.DataDefinition.FormulaFields("BasedOn").Text = "'" + LogBase + "'"
            ' The same OverallSchemeRprt object is reused, so each run replaces its data source
            ' and formula fields before Reports is shown.
            Reports.CrystalReportViewer1.ReportSource = OverallSchemeRprt
            Reports.Show()

        End If


    End Sub

End Class
