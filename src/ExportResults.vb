''' <summary>
''' File › Export Results To File: writes a race's results, with its Participants and ClockDetail
''' rows, as DataSet XML to a folder the user picks (a flash drive), for Import Results on another
''' installation.
''' </summary>
Public Class ExportResults

    Private Sub ExportResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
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
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            FolderTextBox.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Copies the chosen race's rows into an empty DataSet1 and writes it as "&lt;race&gt; Results.xml".
    ''' </summary>
    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Dim Race As String = RaceNameComboBox.Text
        If Race = "" OrElse FolderTextBox.Text = "" Then
            MsgBox("Please select the Race and the Folder !")
            Exit Sub
        End If
        Dim Export As New DataSet1
        For Each Row In DataSet1.RaceResults.Where(Function(r) r.RaceName = Race)
            Export.RaceResults.ImportRow(Row)
        Next
        If Export.RaceResults.Count = 0 Then
            MsgBox("No Results For Selection")
            Exit Sub
        End If
        For Each Row In DataSet1.Participants.Where(Function(r) r.RaceName = Race)
            Export.Participants.ImportRow(Row)
        Next
        For Each Row In DataSet1.ClockDetail.Where(Function(r) r.RaceName = Race)
            Export.ClockDetail.ImportRow(Row)
        Next
        Dim FileName As String = IO.Path.Combine(FolderTextBox.Text, Race & " Results.xml")
        Try
            Export.WriteXml(FileName)
            MsgBox("Done, " & Export.RaceResults.Count & " results of " & Race & " have been written to " & FileName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
