''' <summary>
''' Tools › Bird Search / Bird Audit: lists where a ring was clocked, and prints the birds clocked
''' for more than one loft (BirdsFlownInMultipleLoftsRprt).
''' </summary>
Public Class BirdSearch

    Private Sub BirdSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The results of the ring, matched on letters and year too when they are filled in.
    ''' </summary>
    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        If RingNoTextBox.Text = "" Then
            MsgBox("Please enter the Ring No !")
            Exit Sub
        End If
        Dim Found = From r In DataSet1.RaceResults
                    Where r.RingNo = RingNoTextBox.Text AndAlso (LettersTextBox.Text = "" OrElse r.Letters = LettersTextBox.Text) AndAlso
                          (YearTextBox.Text = "" OrElse r.Year = YearTextBox.Text)
                    Order By r.BirdClockDT
        ResultsDataGridView.DataSource = Nothing
        If Found.Count = 0 Then
            MsgBox("Ring " & Trim(RingNoTextBox.Text & " " & LettersTextBox.Text & " " & YearTextBox.Text) & " has not been clocked in any race.")
            Exit Sub
        End If
        ResultsDataGridView.DataSource = Found.CopyToDataTable()
    End Sub

    ''' <summary>
    ''' Fills TempRaceResults with every result of the rings clocked for more than one member, and
    ''' shows them in the audit report.
    ''' </summary>
    Private Sub AuditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuditButton.Click
        DataSet1.TempRaceResults.Clear()
        Dim Rings = From r In DataSet1.RaceResults
                    Group By r.RingNo, r.Letters, r.Year Into Birds = Group
                    Where Birds.Select(Function(b) b.MemberNo).Distinct().Count() > 1
                    Select Birds
        If Rings.Count = 0 Then
            MsgBox("No bird has been clocked for more than one loft.")
            Exit Sub
        End If
        Dim Multiple = From Bird In Rings.SelectMany(Function(b) b)
                       Order By Bird.RingNo, Bird.Letters, Bird.Year, Bird.MemberNo, Bird.RaceName
        Multiple.CopyToDataTable(Me.DataSet1.TempRaceResults, LoadOption.PreserveChanges)
        BirdsFlownInMultipleLoftsRprt.SetDataSource(DataSet1)
        Reports.CrystalReportViewer1.ReportSource = BirdsFlownInMultipleLoftsRprt
        Reports.Show()
    End Sub

End Class
