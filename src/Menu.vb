''' <summary>
''' The launcher that Form1 keeps open as an MDI child. Each button opens one full-screen form over
''' it; that form's "Menu" button closes it and so shows this one again.
''' </summary>
Public Class Menu

    Private Sub Menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        ' At the first start, while the union is the database's placeholder, the union is chosen
        ' from the web list before the Menu is used; Cancel there ends the program.
        If DataSet1.UnionInfo.First().UnionName = "Not Set" Then
            Using FirstStart As New SetUnionName
                FirstStart.ShowDialog()
            End Using
            Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        End If
        Me.Location = New Point(0, 0)
        LoadUnionInfo(DataSet1.UnionInfo.First())
    End Sub

    Private Sub ShowChild(ByVal ChildForm As Form)
        ChildForm.MdiParent = Me.MdiParent
        ChildForm.Show()
        ChildForm.BringToFront()
    End Sub

    Private Sub MembersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MembersButton.Click
        ShowChild(New Members)
    End Sub

    Private Sub RaceEvaluationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceEvaluationButton.Click
        ' Closing the form disposes it, so a new one is made for the next visit.
        If fRaceEvaluation.IsDisposed Then fRaceEvaluation = New RaceEvaluation
        ShowChild(fRaceEvaluation)
    End Sub

    Private Sub RaceResultsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceResultsButton.Click
        ShowChild(New RaceResults)
    End Sub

    Private Sub PointsLogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointsLogButton.Click
        ShowChild(New SchemeLog)
    End Sub

    Private Sub PointsSystemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointsSystemButton.Click
        ShowChild(New Schemes)
    End Sub

    Private Sub UnionInfoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnionInfoButton.Click
        If fUnionInfo.IsDisposed Then fUnionInfo = New UnionInfo
        ShowChild(fUnionInfo)
    End Sub
End Class
