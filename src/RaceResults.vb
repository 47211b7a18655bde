Imports System.Math
Partial Public Class RaceResults
    Inherits System.Windows.Forms.Form

    Private Sub RaceResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All tables are filled before any handler runs, because the organisation lists are read
        ' from the dataset rather than queried on demand.
        MembersTableAdapter.Fill(Me.DataSet1.Members)
        ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        CombinesTableAdapter.Fill(Me.DataSet1.Combines)
        FederationsTableAdapter.Fill(Me.DataSet1.Federations)
        ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        ' The form is borderless and pinned to the top-left corner of the screen.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        Dim UnionInfoRow = From UnionInfoRows In Me.DataSet1.UnionInfo
        ' The options start hidden and Button2 disabled; the radio-button handlers reveal what
        ' each choice needs.
        Me.Label7.Visible = False
        Me.SpNameTextBox.Visible = False
        Me.NoBoardLoftsCheckBox.Visible = False
        Me.Button2.Enabled = False
        Me.TextBox3.Visible = False
        Me.GroupBox1.Visible = False
        Me.GroupBox6.Visible = False
        Me.GroupBox4.Visible = False
        Me.GroupBox2.Visible = False
        Me.GroupBox5.Visible = False
        Me.GroupBox3.Visible = False
        Me.GroupBox7.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub UnionRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If UnionRadioButton.Checked = True Then
            Me.NoBoardLoftsCheckBox.Visible = True
            Me.CheckListCheckBox.Visible = False

            Dim UR = From UnionInfoRows In Me.DataSet1.UnionInfo
            Dim r As DataSet1.UnionInfoRow
            ' The list is cleared first so switching between organisation types never mixes union,
            ' club and combine names.
            Me.OrganisationComboBox.Items.Clear()
            For Each r In UR

                Me.OrganisationComboBox.Items.Add(r.UnionName)
                ' Text is set on every pass, so the box ends up showing the last union row's name.
                ' If UnionInfo has no rows, the list stays empty and the previous text is kept.
                Me.OrganisationComboBox.Text = r.UnionName
            Next
            ' Every organisation choice hides the name label and empties and hides SpNameTextBox,
            ' so a name typed earlier is not reused.
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
        End If
        ' This is a separate If rather than an Else because CheckedChanged fires both when Union
        ' gains its check and when it loses it. On losing it, the places count and the board-lofts
        ' option are reset so they don't carry over to another organisation type.
        If UnionRadioButton.Checked = False Then
            Me.PlacesToPrintTextBox.Clear()
            Me.NoBoardLoftsCheckBox.Checked = False
            Me.NoBoardLoftsCheckBox.Visible = False
            Me.GroupBox3.Visible = False
        End If


    End Sub

    Private Sub ClubRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ClubRadioButton.Checked = True Then
            Dim sr = From us In Me.DataSet1.Clubs
            Dim r As DataSet1.ClubsRow
            Me.OrganisationComboBox.Items.Clear()
            For Each r In sr
                Me.OrganisationComboBox.Items.Add(r.ClubName)
            Next
            Me.CheckListCheckBox.Visible = True
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
            ' This overrides the True set a few lines above. The check list is offered only when
            ' RadioButton2 is not checked.
            If Me.RadioButton2.Checked = True Then
                Me.CheckListCheckBox.Visible = False

            Else
                Me.CheckListCheckBox.Visible = True
            End If
        End If

    End Sub

    Private Sub CombineRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CombineRadioButton.Checked = True Then
            Dim sr = From uc In Me.DataSet1.Combines
            Dim r As DataSet1.CombinesRow
            Me.OrganisationComboBox.Items.Clear()
            For Each r In sr
                Me.OrganisationComboBox.Items.Add(r.CombineName)
            Next
            ' Unlike the club and union handlers, this one leaves CheckListCheckBox as the
            ' previous choice set it.
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
        End If

    End Sub

    Private Sub LeagueRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If LeagueRadioButton.Checked = True Then
            ' The list is cleared before the seven fixed schemes are added, so checking League
            ' again doesn't duplicate them.
            Me.SchemeComboBox.Items.Clear()

            Me.SchemeComboBox.Items.Add("Full Team")
            Me.SchemeComboBox.Items.Add("Half Team")
            Me.SchemeComboBox.Items.Add("5 Bird Sc")
            Me.SchemeComboBox.Items.Add("10 Bird Sc")
            Me.SchemeComboBox.Items.Add("15 Bird Sc")
            Me.SchemeComboBox.Items.Add("20 Bird Sc")
            Me.SchemeComboBox.Items.Add("JUNIORS")
            Me.Label7.Visible = False
            Me.SpNameTextBox.Clear()
            Me.SpNameTextBox.Visible = False
        End If
    End Sub

End Class
