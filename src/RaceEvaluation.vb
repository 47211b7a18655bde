Imports System.IO.Ports
Imports System.Management


Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form

    Friend WithEvents FedR10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PleaseWaitPanel As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents InputModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LoftNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdClockDTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VelocityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RingNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LettersDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FedPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnionPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Special1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special3DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special4DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ClubSpecialDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TopigeonClockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TPraceNumberTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fills every table in DataSet1 before any control is reset, so the screen starts with birds,
    ''' members, clubs, race points, results, clock details and the race programme loaded.
    ''' </summary>
    Private Sub RaceEvaluation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.BirdsTableAdapter.Fill(Me.DataSet1.Birds)
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.RacePointsTableAdapter.Fill(Me.DataSet1.RacePoints)
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.ClockDetailTableAdapter.Fill(Me.DataSet1.ClockDetail)
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)

        ' Borderless and pinned to the top-left corner of the screen.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        ' Both grids start with no data source, so no rows show when the screen opens.
        Me.ClockDetailDataGridView.DataSource = Nothing
        Me.RaceNameComboBox.SelectedItem = Nothing
        ' Input panels, the add button and the race-number controls start hidden or disabled.
        Panel6.Visible = False
        Panel5.Enabled = False
        Panel4.Enabled = False
        Panel7.Enabled = False
        AddToRaceButton.Enabled = False
        RaceNoComboBox.Visible = False
        Label2.Visible = False
        ComboBox1.Visible = False
        Label25.Visible = False
        TPraceNumberTextBox.Visible = False
        ' Club and federation checkboxes take the same five captions, Pools1 to Pools5, so the two
        ' pool sets are always labelled alike.
        ClubR1CheckBox.Text = Pools1
        ClubR2CheckBox.Text = Pools2
        ClubR5CheckBox.Text = Pools3
        ClubR10CheckBox.Text = Pools4
        ClubR20CheckBox.Text = Pools5
        FedR1CheckBox.Text = Pools1
        FedR2CheckBox.Text = Pools2
        FedR5CheckBox.Text = Pools3
        FedR10CheckBox.Text = Pools4
        FedR20CheckBox.Text = Pools5
        InputModeComboBox.SelectedText = "Manual Input"
        DataGridView1.DataSource = Nothing
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Only digits and backspace reach the hours box. Every other key is swallowed by setting
    ''' Handled.
    ''' </summary>
    Private Sub ClockHoursTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockHoursTxt.KeyPress

        ' Character code 8 is backspace. It is let through so the user can still delete digits.
        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' KeyUp fires after the text has changed, so a second digit moves focus straight to the
    ''' minutes box.
    ''' </summary>
    Private Sub ClockHoursTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockHoursTxt.KeyUp
        If Len(ClockHoursTxt.Text) = 2 Then
            Me.ClockMinutesTxt.Focus()
        End If
    End Sub
    ''' <summary>
    ''' An empty box may be left freely. Otherwise focus returns until the box holds a two-digit
    ''' hour from 00 to 23.
    ''' </summary>
    Private Sub ClockHoursTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockHoursTxt.Leave
        If ClockHoursTxt.Text <> Nothing Then
            ' Input is digits only, so Val yields the plain number. For example, "25" is cleared
            ' and refocused.
            If Val(ClockHoursTxt.Text) > 23 Then
                ClockHoursTxt.Clear()
                ClockHoursTxt.Focus()
            End If
            ' This also catches a single digit: "7" keeps focus until it is typed as "07". After
            ' the clear above, the empty text has length 0, so focus is held there as well.
            If Len(ClockHoursTxt.Text) <> 2 Then
                ClockHoursTxt.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same digits-and-backspace filter as the hours box.
    ''' </summary>
    Private Sub ClockMinutesTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockMinutesTxt.KeyPress
        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' A second minute digit moves focus on to the seconds box.
    ''' </summary>
    Private Sub ClockMinutesTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockMinutesTxt.KeyUp
        If Len(ClockMinutesTxt.Text) = 2 Then
            Me.ClockSecondsTxt.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same rule as hours, with a range of 00 to 59. For example, "60" is cleared, and "5" must be
    ''' entered as "05". An empty box may be left.
    ''' </summary>
    Private Sub ClockMinutesTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockMinutesTxt.Leave
        If ClockMinutesTxt.Text <> Nothing Then
            If Val(ClockMinutesTxt.Text) > 59 Then
                ClockMinutesTxt.Clear()
                ClockMinutesTxt.Focus()
            End If
            If Len(ClockMinutesTxt.Text) <> 2 Then
                ClockMinutesTxt.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same digits-and-backspace filter as the hours and minutes boxes.
    ''' </summary>
    Private Sub ClockSecondsTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockSecondsTxt.KeyPress

        If Asc(e.KeyChar) = 8 Then
            Exit Sub
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub


End Class
