''' <summary>
''' Edits each club's limit (ClubLimits: ClubName, Limit). Every club in Clubs is listed; a club
''' without a ClubLimits row gets one when saved.
''' </summary>
Public Class ClubLimitations

    Private Sub ClubLimitations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.ClubLimitsTableAdapter.Fill(Me.DataSet1.ClubLimits)
        For Each Club As DataSet1.ClubsRow In DataSet1.Clubs
            If DataSet1.ClubLimits.FindByClubName(Club.ClubName) Is Nothing Then
                Dim Limit As DataSet1.ClubLimitsRow = DataSet1.ClubLimits.NewClubLimitsRow()
                Limit.ClubName = Club.ClubName
                DataSet1.ClubLimits.AddClubLimitsRow(Limit)
            End If
        Next
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ClubLimitsDataGridView.EndEdit()
            ClubLimitsBindingSource.EndEdit()
            ClubLimitsTableAdapter.Update(Me.DataSet1.ClubLimits)
        Catch ex As Exception
            MsgBox(ex.Message)
            ClubLimitsBindingSource.CancelEdit()
        End Try
    End Sub
End Class
