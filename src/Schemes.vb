''' <summary>
''' A borderless form for managing scoring schemes. On load it fills DataSet1 with the federation,
''' combine, club, union and scheme tables. Choosing an organisation type with a radio button
''' refills OrganisationComboBox with names from the matching table. The add, delete and save
''' buttons change DataSet1.Schemes through SchemesBindingSource, and each then calls
''' SchemesTableAdapter.Update so the change reaches the database straight away. When a step fails,
''' the error is shown and the pending edit is cancelled.
''' </summary>
Public Class Schemes

    Private Sub Schemes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The radio-button handlers read these lookup tables only from DataSet1 and never refill
        ' them, so their names are fixed for the life of the form.
        Me.FederationsTableAdapter.Fill(Me.DataSet1.Federations)
        Me.CombinesTableAdapter.Fill(Me.DataSet1.Combines)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.SchemesTableAdapter.Fill(Me.DataSet1.Schemes)
        ' Sorted once filled: under Mono an earlier sort unbinds the form's bound boxes.
        Me.SchemesBindingSource.Sort = "Organisation"
        ' With no border there are no title-bar buttons, so Button1's Close is the form's own way
        ' to shut it.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)

        Dim Org = From n In DataSet1.UnionInfo


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the button that was checked and the one that was cleared, and
    ''' the Checked test lets only the newly chosen one rebuild the list. Clearing first stops names
    ''' of two types from mixing. The names go in as plain strings, so a scheme records its
    ''' organisation by name.
    ''' </summary>
    Private Sub UnionRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnionRadioButton.CheckedChanged
        If UnionRadioButton.Checked Then

            Dim Org = From n In DataSet1.UnionInfo

            Dim p As DataSet1.UnionInfoRow
            OrganisationComboBox.Items.Clear()
            For Each p In Org

                Me.OrganisationComboBox.Items.Add(p.UnionName)

            Next p
        End If
    End Sub

    Private Sub ClubRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubRadioButton.CheckedChanged
        If ClubRadioButton.Checked Then

            Dim Org = From n In DataSet1.Clubs

            Dim p As DataSet1.ClubsRow
            OrganisationComboBox.Items.Clear()
            For Each p In Org

                Me.OrganisationComboBox.Items.Add(p.ClubName)

            Next p
        End If
    End Sub

    Private Sub FedRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedRadioButton.CheckedChanged
        If FedRadioButton.Checked Then

            Dim Org = From n In DataSet1.Federations
            Dim p As DataSet1.FederationsRow
            OrganisationComboBox.Items.Clear()
            For Each p In Org

                Me.OrganisationComboBox.Items.Add(p.FedName)

            Next p
        End If
    End Sub

    Private Sub CombineRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CombineRadioButton.CheckedChanged
        If CombineRadioButton.Checked Then

            Dim Org = From n In DataSet1.Combines
            Dim p As DataSet1.CombinesRow
            OrganisationComboBox.Items.Clear()
            For Each p In Org

                Me.OrganisationComboBox.Items.Add(p.CombineName)

            Next p
        End If
    End Sub

    Private Sub AddSchemeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSchemeButton.Click
        ' In VB, comparing a string to Nothing is also true for an empty string, so a blank box is
        ' rejected here.
        If OrganisationComboBox.Text = Nothing Then
            MsgBox("You must select an Organisation !")
            Exit Sub

        End If
        If MaxPlacesTextBox.Text = Nothing Then
            MsgBox("You must enter the Maximum number of positions !")
            Exit Sub

        End If
        Dim newRow As DataSet1.SchemesRow = DataSet1.Schemes.NewSchemesRow
        Try
            newRow.Organisation = OrganisationComboBox.Text
            ' Val reads only the leading number, so "12abc" gives 12 and "abc" gives 0, which is
            ' accepted. CInt then rounds, so "7.5" gives 8.
            newRow.MaxPoints = CInt(Val(MaxPlacesTextBox.Text))

            ' If none of the three buttons is checked, the three flag columns are left unset on
            ' the new row.
            If AllBirdRadioButton.Checked Then
                newRow.AllBird = True
                newRow.FirstBirdCounts = False
                newRow.SingleBird = False
            ElseIf FirstBirdRadioButton.Checked Then
                newRow.AllBird = False
                newRow.FirstBirdCounts = True
                newRow.SingleBird = False
            ElseIf SingleBirdRadioButton.Checked Then
                newRow.AllBird = False
                newRow.FirstBirdCounts = False
                newRow.SingleBird = True

            End If
            DataSet1.Schemes.Rows.Add(newRow)
            ' Under Mono the bound change boxes miss the first row of an empty list until reset.
            SchemesBindingSource.ResetBindings(False)
            SchemesBindingSource.EndEdit()
            SchemesTableAdapter.Update(Me.DataSet1.Schemes)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The row is only in the table once Rows.Add has run, so a failure before that point
            ' leaves the table unchanged. A failure in Update removes the Added row entirely.
            If newRow.RowState = DataRowState.Added Then
                DataSet1.Schemes.Rows.Remove(newRow)
            End If
            SchemesBindingSource.CancelEdit()
        End Try

    End Sub

    Private Sub DeleteSchemeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSchemeButton.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("Are you sure you want to permanently delete this Scheme ?", MsgBoxStyle.YesNo)
        If answer = MsgBoxResult.No Then
            Exit Sub
        Else
            Try
                ' RemoveCurrent deletes whichever scheme the binding source currently points at,
                ' so that is the one the database loses.
                SchemesBindingSource.RemoveCurrent()
                SchemesBindingSource.EndEdit()
                SchemesTableAdapter.Update(Me.DataSet1.Schemes)
            Catch ex As Exception
                MsgBox(ex.Message)
                SchemesBindingSource.CancelEdit()
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' EndEdit pushes edits still pending in the bound boxes into the row, so Update also
            ' saves the last change.
            SchemesBindingSource.EndEdit()
            SchemesTableAdapter.Update(Me.DataSet1.Schemes)
        Catch ex As Exception
            MsgBox(ex.Message)
            SchemesBindingSource.CancelEdit()


        End Try
    End Sub
End Class
