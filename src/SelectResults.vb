' A selection form that lets the user pick a race, an optional second race and one organisation
' (club, union, federation or combine), then opens a maximised results display on the second
' monitor. On load it fills the dataset tables, checks the second screen's pixel size against
' three supported sizes, and saves that size into Settings1.ScreenResolution. Button1 later reads
' this saved setting to decide which display form to open. The DropDownClosed handlers keep the
' four organisation boxes mutually exclusive. Button2 saves the interval and maximum choices, and
' leaving the form closes it.
Imports System.Management

Public Class SelectResults

    ''' <summary>
    ''' Because the form closes whenever focus moves away from it, any unsaved choices are lost once
    ''' the user clicks elsewhere.
    ''' </summary>
    Private Sub SelectResults_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Me.Close()
    End Sub

    Private Sub SelectResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' RaceProgram must be filled before the query further down reads race names from it.
        Me.CombinesTableAdapter.Fill(Me.DataSet1.Combines)
        Me.FederationsTableAdapter.Fill(Me.DataSet1.Federations)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)

        ComboBox7.Text = Settings1.Default.DisplayInterval
        ComboBox8.Text = Settings1.Default.DisplayMax

        Dim Screen2Res As String
        ' Only the second screen (index 1) is checked. With a single screen, Label13 shows NONE
        ' and Button1 stays disabled. ScreenResolution is not updated in that case, so
        ' ResolutionTextBox shows whatever value was saved earlier.
        If Screen.AllScreens.Length > 1 Then
            Dim Screen2 As Screen = Screen.AllScreens(1)
            ' For example, bounds of 1920 by 1080 give the text "1920 x 1080", which must match a
            ' Case string exactly, spaces included.
            Screen2Res = (Screen2.Bounds.Size.Width & " x " & Screen2.Bounds.Size.Height)
            Select Case Screen2Res
                Case Is = "1920 x 1080"
                    Settings1.Default.ScreenResolution = Screen2Res
                    Settings1.Default.Save()
                    Button1.Enabled = True
                    Label13.ForeColor = Color.Blue
                    Label13.Text = "OK" & vbNewLine & vbNewLine & Screen2Res
                    ' For the two widescreen sizes, DisplayMax choices are steps of 15 up to 75.
                    ComboBox8.Items.Clear()
                    ComboBox8.Items.Add(15)
                    ComboBox8.Items.Add(30)
                    ComboBox8.Items.Add(45)
                    ComboBox8.Items.Add(60)
                    ComboBox8.Items.Add(75)
                    ComboBox8.Refresh()
                    ' If the saved DisplayMax is not among the listed items, it is reset to the
                    ' first choice and saved, so the display never starts with a maximum this size
                    ' does not offer.
                    If ComboBox8.Items.Contains(Settings1.Default.DisplayMax) = False Then
                        ComboBox8.Text = "15"
                        Settings1.Default.DisplayMax = Val(ComboBox8.Text)
                        Settings1.Default.Save()
                    End If
                Case Is = "1280 x 720"
                    Settings1.Default.ScreenResolution = Screen2Res
                    Settings1.Default.Save()
                    Button1.Enabled = True
                    Label13.ForeColor = Color.Blue
                    Label13.Text = "OK" & vbNewLine & vbNewLine & Screen2Res
                    ComboBox8.Items.Clear()
                    ComboBox8.Items.Add(15)
                    ComboBox8.Items.Add(30)
                    ComboBox8.Items.Add(45)
                    ComboBox8.Items.Add(60)
                    ComboBox8.Items.Add(75)
                    ComboBox8.Refresh()
                    If ComboBox8.Items.Contains(Settings1.Default.DisplayMax) = False Then
                        ComboBox8.Text = "15"
                        Settings1.Default.DisplayMax = Val(ComboBox8.Text)
                        Settings1.Default.Save()
                    End If
                Case Is = "800 x 600"
                    Settings1.Default.ScreenResolution = Screen2Res
                    Settings1.Default.Save()
                    Button1.Enabled = True
                    Label13.ForeColor = Color.Blue
                    Label13.Text = "OK" & vbNewLine & vbNewLine & Screen2Res
                    ComboBox8.Items.Clear()
                    ' At 800 x 600 the DisplayMax choices change to steps of 20 up to 100, with 20
                    ' as the fallback below.
                    ComboBox8.Items.Add(20)
                    ComboBox8.Items.Add(40)
                    ComboBox8.Items.Add(60)
                    ComboBox8.Items.Add(80)
                    ComboBox8.Items.Add(100)
                    If ComboBox8.Items.Contains(Settings1.Default.DisplayMax) = False Then
                        ComboBox8.Text = "20"
                        Settings1.Default.DisplayMax = Val(ComboBox8.Text)
                        Settings1.Default.Save()
                    End If
                Case Else
                    ' Saving "Not Set" means none of the three resolution checks in Button1_Click
                    ' can match later, and Button1 is also disabled here.
                    Settings1.Default.ScreenResolution = "Not Set"
                    Settings1.Default.Save()
                    Button1.Enabled = False
                    Label13.ForeColor = Color.Red
                    Label13.Text = "Resolution Not Supported" & vbNewLine & "Change Resolution to:" & vbNewLine & "1920 x 1080 or" & vbNewLine & "1280 x 720 or" & vbNewLine & "800 x 600"
            End Select
        Else
            Label13.Text = "NONE"
            Button1.Enabled = False
        End If

        ' Every race name is added to both race lists in table row order, so a name that appears
        ' twice in RaceProgram is listed twice.
        Dim rp = From r In DataSet1.RaceProgram Select r.RaceName
        ComboBox1.Items.Clear()
        ComboBox9.Items.Clear()
        For Each r In rp
            ComboBox1.Items.Add(r)
            ComboBox9.Items.Add(r)
        Next
        ' Nothing is preselected, so the user must actively choose a race before Button1 will
        ' proceed.
        ComboBox1.Text = Nothing
        ComboBox9.Text = Nothing
        ComboBox2.Text = Nothing
        ComboBox3.Text = Nothing
        ComboBox4.Text = Nothing
        ComboBox5.Text = Nothing
        ResolutionTextBox.Text = Settings1.Default.ScreenResolution

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These values are reset first so that nothing from an earlier selection carries over into
        ' this one.
        DisplayRace = Nothing
        DisplayRace2 = Nothing
        DisplayOrg = Nothing
        DisplayType = Nothing

        If ComboBox1.Text = Nothing Then
            MsgBox("You Must Select a Race")
            Exit Sub
        Else
            DisplayRace = ComboBox1.Text
        End If
        ' The second race is optional and stays Nothing when its box is empty.
        If ComboBox9.Text <> Nothing Then
            DisplayRace2 = ComboBox9.Text
        End If

        ' The checks run in the order Club, Union, Fed, Combine, and the last non-empty box wins.
        ' For example, with both ComboBox2 and ComboBox4 filled, DisplayType ends as "Fed".
        If ComboBox2.Text <> Nothing Then
            DisplayType = "Club"
            DisplayOrg = ComboBox2.Text
        End If
        If ComboBox3.Text <> Nothing Then
            DisplayType = "Union"
            DisplayOrg = ComboBox3.Text
        End If
        If ComboBox4.Text <> Nothing Then
            DisplayType = "Fed"
            DisplayOrg = ComboBox4.Text
        End If
        If ComboBox5.Text <> Nothing Then
            DisplayType = "Combine"
            DisplayOrg = ComboBox5.Text
        End If

        ' DisplayType and DisplayOrg are always set together above, so either one being Nothing
        ' means no organisation box had text.
        If DisplayType = Nothing Or DisplayOrg = Nothing Then
            MsgBox("You Must Select an Organisation")
            Exit Sub
        End If

        Form1.CloseResultsOnTVToolStripMenuItem.Enabled = True
        Form1.SecondaryDisplayToolStripMenuItem.Enabled = False

        ' The resolution saved during load selects the display form. Setting a manual start
        ' position at the second screen's top-left corner before maximising makes the form
        ' maximise on that monitor.
        If Settings1.Default.ScreenResolution = "800 x 600" Then
            'display secondary formbox
            Dim Screen2 As Screen = Screen.AllScreens(1)
            DisplayExt_800x600.StartPosition = FormStartPosition.Manual
            DisplayExt_800x600.Location = Screen2.Bounds.Location
            DisplayExt_800x600.WindowState = FormWindowState.Maximized
            DisplayExt_800x600.Show()
        End If
        If Settings1.Default.ScreenResolution = "1280 x 720" Then
            'display secondary formbox
            Dim Screen2 As Screen = Screen.AllScreens(1)
            DisplayExt_1280x720.StartPosition = FormStartPosition.Manual
            DisplayExt_1280x720.Location = Screen2.Bounds.Location
            DisplayExt_1280x720.WindowState = FormWindowState.Maximized
            DisplayExt_1280x720.Show()
        End If
        If Settings1.Default.ScreenResolution = "1920 x 1080" Then
            'display secondary formbox
            Dim Screen2 As Screen = Screen.AllScreens(1)
            DisplayExt_1920x1080.StartPosition = FormStartPosition.Manual
            DisplayExt_1920x1080.Location = Screen2.Bounds.Location
            DisplayExt_1920x1080.WindowState = FormWindowState.Maximized
            DisplayExt_1920x1080.Show()
        End If
        ' Focus goes back to Form1 before this form closes.
        Form1.Focus()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picking a value in one organisation box clears the other three, so normally only one holds
    ''' text when Button1 runs.
    ''' </summary>
    Private Sub ComboBox2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.DropDownClosed
        If ComboBox2.Text <> Nothing Then
            ComboBox3.Text = Nothing
            ComboBox4.Text = Nothing
            ComboBox5.Text = Nothing
        End If
    End Sub

    Private Sub ComboBox3_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.DropDownClosed
        If ComboBox3.Text <> Nothing Then
            ComboBox2.Text = Nothing
            ComboBox4.Text = Nothing
            ComboBox5.Text = Nothing
        End If
    End Sub

    Private Sub ComboBox4_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.DropDownClosed
        If ComboBox4.Text <> Nothing Then
            ComboBox2.Text = Nothing
            ComboBox3.Text = Nothing
            ComboBox5.Text = Nothing
        End If
    End Sub

    Private Sub ComboBox5_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.DropDownClosed
        If ComboBox5.Text <> Nothing Then
            ComboBox2.Text = Nothing
            ComboBox3.Text = Nothing
            ComboBox4.Text = Nothing
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The box texts are stored unchanged. On the next load they are put back into ComboBox7
        ' and ComboBox8, and DisplayMax is checked against that screen size's choices.
        Settings1.Default.DisplayInterval = ComboBox7.Text
        Settings1.Default.DisplayMax = ComboBox8.Text
        Settings1.Default.Save()
    End Sub
End Class
