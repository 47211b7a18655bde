''' <summary>
''' Shows race results on a timed, paged grid, cycling through the pages of one race and then, when
''' a second race is set, the other. Load fills the RaceResults table and starts the timer; each
''' tick refills that table, picks the race and calls SelectResults, which copies the next MaxRows
''' rows, fastest velocity first, into RaceResultsForDisplay for the bound grid. DisplayGroup is the
''' shared state: the count of rows already shown for the current race, advanced by SelectResults
''' and reset by the tick once a page comes back empty. DisplayType and DisplayOrg choose which rows
''' qualify.
''' </summary>
Public Class DisplayExt_1920x1080
    Public RaceToDisplay As String
    Public RaceNoToDisplay As Integer
    Public DisplayGroup As Integer
    ' Rows per page; the smaller displays that inherit this form set their own.
    Protected MaxRows As Integer = 15


    Private Sub DisplayExt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Label2.Text = DisplayOrg
        DisplayGroup = 0
        RaceNoToDisplay = 1
        ' An interval of one millisecond makes the first page appear almost at once; the tick then
        ' sets the real interval.
        Timer1.Interval = 1
        Timer1.Start()
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The results are reloaded on every tick, so each page includes rows added since the last
        ' one.
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        ' Label3 alternates between white and gold on each tick.
        If Label3.ForeColor = Color.White Then
            Label3.ForeColor = Color.Gold
        Else
            Label3.ForeColor = Color.White
        End If
        ' DisplayGroup grows by MaxRows (15 here) per page and is set to DisplayMax by an empty
        ' page, which ends the race's turn: the other race then shows from its first page.
        If DisplayGroup = Settings1.Default.DisplayMax Then
            DisplayGroup = 0
            ' A VB string compared with Nothing by = is also equal when it is empty, so with no
            ' second race set, race 1 stays selected and restarts from its first page.
            If Not DisplayRace2 = Nothing Then
                If RaceNoToDisplay = 1 Then
                    RaceNoToDisplay = 2
                Else
                    RaceNoToDisplay = 1
                End If
            End If
        End If
        If RaceNoToDisplay = 1 Then
            RaceToDisplay = DisplayRace
            Label1.Text = DisplayRace
            Label1.ForeColor = Color.LightGreen
        Else
            RaceToDisplay = DisplayRace2
            Label1.Text = DisplayRace2
            Label1.ForeColor = Color.Yellow
        End If
        SelectResults()
        ' Set after every tick: with DisplayInterval 10, each page stays up for 10000
        ' milliseconds.
        Timer1.Interval = Settings1.Default.DisplayInterval * 1000
    End Sub

    Sub SelectResults()
        Dim I As Integer
        ' A race's first page never keeps the rows of the race shown before it.
        If DisplayGroup = 0 Then Me.DataSet1.RaceResultsForDisplay.Clear()
        If DisplayType = "Club" Then
            ' Rows are filtered to the chosen race and club and ordered fastest first, then the
            ' page window is cut: with DisplayGroup 15 and MaxRows 15, rows 16 to 30.
            Dim Results = (From n In Me.DataSet1.RaceResults _
                       Where n.RaceName = RaceToDisplay AndAlso n.Club = DisplayOrg Order By n.Velocity Descending Select n).Skip(DisplayGroup).Take(MaxRows)
            ' An empty page ends the race's turn and leaves the grid showing the race's last page.
            If Results.Count = 0 Then
                DisplayGroup = Settings1.Default.DisplayMax
                ' Leaving here also skips the increment at the end, so DisplayGroup stays equal to
                ' DisplayMax for the next tick's check.
                Exit Sub
            End If
            ' Each page replaces the rows shown before rather than adding to them.
            Me.DataSet1.RaceResultsForDisplay.Clear()
            Results.CopyToDataTable(Me.DataSet1.RaceResultsForDisplay, LoadOption.PreserveChanges)
            Dim ResForDisplay As VelriRel.DataSet1.RaceResultsForDisplayRow
            Dim ResultsForDisplay = From n In Me.DataSet1.RaceResultsForDisplay
            ' Positions continue from the rows already shown: on the page with DisplayGroup 15,
            ' the first row gets 16, so ranks run across the whole race rather than restarting on
            ' each page.
            I = DisplayGroup
            For Each ResForDisplay In ResultsForDisplay
                I = I + 1
                ResForDisplay.Position = I
            Next
            ' EndEdit commits the new Position values through the binding source to the grid.
            Me.RaceResultsForDisplayBindingSource.EndEdit()
            Me.RaceResultsForDisplayDataGridView.Columns(2).Visible = False
        End If

        If DisplayType = "Union" Then
            ' Union mode takes every result for the race, with no organisation filter.
            Dim Results = (From n In Me.DataSet1.RaceResults _
                       Where n.RaceName = RaceToDisplay Order By n.Velocity Descending Select n).Skip(DisplayGroup).Take(MaxRows)
            If Results.Count = 0 Then
                DisplayGroup = Settings1.Default.DisplayMax
                Exit Sub
            End If
            Me.DataSet1.RaceResultsForDisplay.Clear()
            Results.CopyToDataTable(Me.DataSet1.RaceResultsForDisplay, LoadOption.PreserveChanges)
            Dim ResForDisplay As VelriRel.DataSet1.RaceResultsForDisplayRow
            Dim ResultsForDisplay = From n In Me.DataSet1.RaceResultsForDisplay
            I = DisplayGroup
            For Each ResForDisplay In ResultsForDisplay
                I = I + 1
                ResForDisplay.Position = I
            Next
            Me.RaceResultsForDisplayBindingSource.EndEdit()
            Me.RaceResultsForDisplayDataGridView.Columns(11).Visible = False
            Me.RaceResultsForDisplayDataGridView.Columns(12).Visible = False
        End If

        If DisplayType = "Fed" Then
            Dim Results = (From n In Me.DataSet1.RaceResults _
                       Where n.RaceName = RaceToDisplay AndAlso n.Fed = DisplayOrg Order By n.Velocity Descending Select n).Skip(DisplayGroup).Take(MaxRows)
            If Results.Count = 0 Then
                DisplayGroup = Settings1.Default.DisplayMax
                Exit Sub
            End If
            Me.DataSet1.RaceResultsForDisplay.Clear()
            Results.CopyToDataTable(Me.DataSet1.RaceResultsForDisplay, LoadOption.PreserveChanges)
            Dim ResForDisplay As VelriRel.DataSet1.RaceResultsForDisplayRow
            Dim ResultsForDisplay = From n In Me.DataSet1.RaceResultsForDisplay
            I = DisplayGroup
            For Each ResForDisplay In ResultsForDisplay
                I = I + 1
                ResForDisplay.Position = I
            Next
            Me.RaceResultsForDisplayBindingSource.EndEdit()
            Me.RaceResultsForDisplayDataGridView.Columns(11).Visible = False
            Me.RaceResultsForDisplayDataGridView.Columns(12).Visible = False
        End If

        If DisplayType = "Combine" Then
            ' A row qualifies when either Combine1 or Combine2 matches DisplayOrg; a row matching
            ' both still appears only once.
            Dim Results = (From n In Me.DataSet1.RaceResults _
                       Where (n.RaceName = RaceToDisplay AndAlso n.Combine1 = DisplayOrg) Or (n.RaceName = RaceToDisplay AndAlso n.Combine2 = DisplayOrg) Order By n.Velocity Descending Select n).Skip(DisplayGroup).Take(MaxRows)
            If Results.Count = 0 Then
                DisplayGroup = Settings1.Default.DisplayMax
                Exit Sub
            End If
            Me.DataSet1.RaceResultsForDisplay.Clear()
            Results.CopyToDataTable(Me.DataSet1.RaceResultsForDisplay, LoadOption.PreserveChanges)
            Dim ResForDisplay As VelriRel.DataSet1.RaceResultsForDisplayRow
            Dim ResultsForDisplay = From n In Me.DataSet1.RaceResultsForDisplay
            I = DisplayGroup
            For Each ResForDisplay In ResultsForDisplay
                I = I + 1
                ResForDisplay.Position = I
            Next
            Me.RaceResultsForDisplayBindingSource.EndEdit()
            Me.RaceResultsForDisplayDataGridView.Columns(11).Visible = False
            Me.RaceResultsForDisplayDataGridView.Columns(12).Visible = False
        End If
        ' This is reached after a non-empty page, or when DisplayType matches none of the four
        ' modes, and it moves the window to the next MaxRows rows for the following tick.
        DisplayGroup = DisplayGroup + MaxRows

    End Sub


End Class
