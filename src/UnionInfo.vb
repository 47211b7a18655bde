''' <summary>
''' Shows the union and the club this installation is activated for, and opens Activation. The key
''' that Activation writes into HiddenActivationKeyTextBox is kept in UnionInfo.UnlockKey, and the
''' club's full name and key in that club's row of Clubs, so both show again after a restart.
''' </summary>
Public Class UnionInfo

    Private Sub UnionInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)

        Dim Union As DataSet1.UnionInfoRow = DataSet1.UnionInfo.First()
        If Not Union.IsUnlockKeyNull() AndAlso Union.UnlockKey <> "" Then
            HiddenActivationKeyTextBox.Text = Union.UnlockKey
            Dim Club As DataSet1.ClubsRow = DataSet1.Clubs.FirstOrDefault(Function(c) c.UnlockKey = Union.UnlockKey)
            If Club IsNot Nothing AndAlso Not Club.IsClubFullNameNull() Then ClubFullNameTextBox.Text = Club.ClubFullName
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        Activation.Show()
    End Sub

    ''' <summary>
    ''' When the key matches, Activation writes the key into HiddenActivationKeyTextBox and then the
    ''' club's full name here; a key other than the stored one is then saved. The club's row is the
    ''' one whose full name (or name) is the name entered, case sensitive as Activation asks.
    ''' </summary>
    Private Sub ClubFullNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubFullNameTextBox.TextChanged
        If SWunlocked = False Then Exit Sub
        Dim Union As DataSet1.UnionInfoRow = DataSet1.UnionInfo.First()
        If Not Union.IsUnlockKeyNull() AndAlso Union.UnlockKey = HiddenActivationKeyTextBox.Text Then Exit Sub
        Try
            Union.UnlockKey = HiddenActivationKeyTextBox.Text
            Dim Club As DataSet1.ClubsRow = DataSet1.Clubs.FirstOrDefault(Function(c) (Not c.IsClubFullNameNull() AndAlso c.ClubFullName = ClubFullNameTextBox.Text) OrElse c.ClubName = ClubFullNameTextBox.Text)
            If Club IsNot Nothing Then
                Club.ClubFullName = ClubFullNameTextBox.Text
                Club.UnlockKey = HiddenActivationKeyTextBox.Text
            End If
            UnionInfoTableAdapter.Update(Me.DataSet1.UnionInfo)
            ClubsTableAdapter.Update(Me.DataSet1.Clubs)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
