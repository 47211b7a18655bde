''' <summary>
''' File › Import Results From File: reads a file written by Export Results and saves its rows. The
''' results and participants of each race and club in the file replace those the database holds,
''' so importing the same file again does not double them.
''' </summary>
Public Class ImportResults

    Private Sub ImportResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.ClockDetailTableAdapter.Fill(Me.DataSet1.ClockDetail)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileTextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        If FileTextBox.Text = "" Then
            MsgBox("Please select the Results File !")
            Exit Sub
        End If
        ' A file that is not DataSet1 XML either throws or yields no RaceResults rows.
        Dim Import As New DataSet1
        Try
            Import.ReadXml(FileTextBox.Text, XmlReadMode.IgnoreSchema)
        Catch ex As Exception
        End Try
        If Import.RaceResults.Count = 0 Then
            MsgBox("This is not a results file !")
            Exit Sub
        End If

        ' Race and club of every row in the file; Club may be empty.
        Dim Keys As New HashSet(Of String)
        For Each Row As DataRow In Import.RaceResults.Rows.Cast(Of DataRow).Concat(Import.Participants.Rows.Cast(Of DataRow))
            Keys.Add(Row("RaceName").ToString & vbTab & Row("Club").ToString)
        Next
        Try
            For Each Table As DataTable In New DataTable() {DataSet1.RaceResults, DataSet1.Participants}
                For Each Row As DataRow In Table.Select()
                    If Keys.Contains(Row("RaceName").ToString & vbTab & Row("Club").ToString) Then Row.Delete()
                Next
            Next
            For Each Row In Import.RaceResults
                DataSet1.RaceResults.ImportRow(Row)
            Next
            For Each Row In Import.Participants
                DataSet1.Participants.ImportRow(Row)
            Next
            ' The clock details have no club: only those the database lacks are added.
            For Each Row In Import.ClockDetail
                If DataSet1.ClockDetail.Rows.Find(New Object() {Row.RaceName, Row.ReleaseDT, Row.ClockStartDT, Row.ClockStopDT, Row.BirdClockDate, Row.NightHours}) Is Nothing Then
                    DataSet1.ClockDetail.ImportRow(Row)
                End If
            Next
            RaceResultsTableAdapter.Update(DataSet1.RaceResults)
            ParticipantsTableAdapter.Update(DataSet1.Participants)
            ClockDetailTableAdapter.Update(DataSet1.ClockDetail)
            MsgBox("Done, " & Import.RaceResults.Count & " results have been imported.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
