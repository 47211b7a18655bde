''' <summary>
''' The union's member register. The list shows TempMembers, a copy of the Members rows that the
''' Find and Club choices let through; the details on the right are the Members row of the listed
''' member (relation TempMembers_Members), and every change is saved to Members.
''' </summary>
Public Class Members

    Private Const FindHint As String = "Member No or Loft Name"
    ' What the list shows: one club's members ("" = every club) and the Find text ("" = no search).
    Private ClubFilter As String = ""
    Private FindFilter As String = ""

    Private Sub Members_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.RacePointsTableAdapter.Fill(Me.DataSet1.RacePoints)
        Me.CombinesTableAdapter.Fill(Me.DataSet1.Combines)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)

        For Each c As DataSet1.ClubsRow In DataSet1.Clubs
            ClubSearchComboBox.Items.Add(c.ClubName)
        Next
        ' Section 1 and 2 are the member's combines.
        For Each c As DataSet1.CombinesRow In DataSet1.Combines
            ClockUsedComboBox.Items.Add(c.CombineName)
            ComboBox4.Items.Add(c.CombineName)
        Next
        TextBox1.Text = FindHint
        TextBox1.ForeColor = Color.Gray
        ShowMembers("")
        PrintDistancesButton.Enabled = DataSet1.RacePoints.Count > 0
    End Sub

    ''' <summary>
    ''' Builds TempMembers from the saved and unsaved Members rows that the Club and Find choices let
    ''' through, shows the count, and selects the member numbered Selected when it is listed.
    ''' </summary>
    Private Sub ShowMembers(ByVal Selected As String)
        DataSet1.TempMembers.Clear()
        Dim List = From m In DataSet1.Members
                   Where m.RowState <> DataRowState.Deleted _
                   AndAlso (ClubFilter = "" OrElse m.ClubAbrev = ClubFilter) _
                   AndAlso (FindFilter = "" OrElse m.MemberNo.ToUpper = FindFilter.ToUpper OrElse m.LoftName.ToUpper.Contains(FindFilter.ToUpper))
                   Order By m.MemberNo
        For Each m In List
            DataSet1.TempMembers.Rows.Add(m.ItemArray)
        Next
        DataSet1.TempMembers.AcceptChanges()
        TextBox2.Text = DataSet1.TempMembers.Count
        Dim i As Integer = TempMembersBindingSource.Find("MemberNo", Selected)
        If i >= 0 Then TempMembersBindingSource.Position = i
        BindDetails()
    End Sub

    ''' <summary>
    ''' Mono makes the details' list only when the relation is named, from the list row current
    ''' then (before the first fill it lists the TempMembers rows themselves), and not again when
    ''' the list is rebuilt from empty or a row's number changes. Naming it again binds the details
    ''' to the current list row's Members row.
    ''' </summary>
    Private Sub BindDetails()
        TempMembersMembersBindingSource.DataMember = ""
        TempMembersMembersBindingSource.DataMember = "TempMembers_Members"
    End Sub

    Private Function CurrentMember() As DataSet1.MembersRow
        If TempMembersMembersBindingSource.Current Is Nothing Then Return Nothing
        Return CType(CType(TempMembersMembersBindingSource.Current, DataRowView).Row, DataSet1.MembersRow)
    End Function

    ''' <summary>
    ''' While a new member is being entered the number can be typed, and the list, New Member and
    ''' Delete wait for Accept or Cancel.
    ''' </summary>
    Private Sub SetAdding(ByVal Adding As Boolean)
        MemberNoTextBox.ReadOnly = Not Adding
        TempMembersDataGridView.Enabled = Not Adding
        AddMemberButton.Enabled = Not Adding
        DeleteMemberButton.Enabled = Not Adding
    End Sub

    ''' <summary>
    ''' Refuses (with a message) an empty member number or one that another member has.
    ''' </summary>
    Private Function MemberNoRefused(ByVal No As String, ByVal Member As DataSet1.MembersRow) As Boolean
        If No = "" Then
            MsgBox("You must enter a Member Number !")
            Return True
        End If
        If DataSet1.Members.Any(Function(x) x.RowState <> DataRowState.Deleted AndAlso x IsNot Member AndAlso x.MemberNo.ToUpper = No.ToUpper) Then
            MsgBox("Member Number " & No & " is already in use !")
            Return True
        End If
        Return False
    End Function

    Private Function LoftNameRefused(ByVal Name As String, ByVal Member As DataSet1.MembersRow) As Boolean
        If Name = "" Then
            MsgBox("You must enter a Loft Name !")
            Return True
        End If
        If DataSet1.Members.Any(Function(x) x.RowState <> DataRowState.Deleted AndAlso x IsNot Member AndAlso x.LoftName.ToUpper = Name.ToUpper) Then
            MsgBox("Loft Name " & Name & " is already in use !")
            Return True
        End If
        Return False
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ShowAllMembersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllMembersButton.Click
        ClubFilter = ""
        FindFilter = ""
        ClubSearchComboBox.SelectedIndex = -1
        TextBox1.Text = FindHint
        TextBox1.ForeColor = Color.Gray
        ' Button5 "Print Union Member Register" lies over Button3 "Print Club Member Register".
        Button5.Visible = True
        ShowMembers("")
    End Sub

    Private Sub ClubSearchComboBox_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubSearchComboBox.DropDownClosed
        If ClubSearchComboBox.SelectedIndex < 0 Then Exit Sub
        ClubFilter = ClubSearchComboBox.Text
        FindFilter = ""
        TextBox1.Text = FindHint
        TextBox1.ForeColor = Color.Gray
        Button5.Visible = False
        ShowMembers("")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = FindHint OrElse TextBox1.Text.Trim = "" Then Exit Sub
        FindFilter = TextBox1.Text.Trim
        ClubFilter = ""
        ClubSearchComboBox.SelectedIndex = -1
        Button5.Visible = True
        ShowMembers("")
        If DataSet1.TempMembers.Count = 0 Then MsgBox("No member found for " & FindFilter & " !")
    End Sub

    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter
        If TextBox1.Text = FindHint Then TextBox1.Text = ""
        TextBox1.ForeColor = Color.DarkBlue
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        If TextBox1.Text.Trim = "" Then
            TextBox1.Text = FindHint
            TextBox1.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub AddMemberButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMemberButton.Click
        ' Every string column starts as "" (the columns' default); the number and loft name are
        ' typed next. The list row with the same (empty) number shows the new member's details.
        Dim NewMember As DataSet1.MembersRow = DataSet1.Members.NewMembersRow
        NewMember.MemberNo = ""
        NewMember.LoftName = ""
        NewMember.OrgFullName = DataSet1.UnionInfo.First().UnionName
        NewMember.OrgAbrev = DataSet1.UnionInfo.First().UnionAbrev
        If ClubFilter <> "" Then
            NewMember.ClubAbrev = ClubFilter
            NewMember.ClubFullName = DataSet1.Clubs.FindByClubName(ClubFilter).ClubFullName
        End If
        DataSet1.Members.AddMembersRow(NewMember)
        DataSet1.TempMembers.Rows.Add(NewMember.ItemArray)
        TempMembersBindingSource.Position = TempMembersBindingSource.Find("MemberNo", "")
        BindDetails()
        SetAdding(True)
        MemberNoTextBox.Focus()
    End Sub

    Private Sub MemberNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemberNoTextBox.Leave
        ' Leaving for Cancel drops the new member, so its number is not checked.
        If MemberNoTextBox.ReadOnly OrElse Me.ActiveControl Is CancelUpdateMemberButton Then Exit Sub
        Dim Member As DataSet1.MembersRow = CurrentMember()
        If Member Is Nothing Then Exit Sub
        Dim No As String = MemberNoTextBox.Text.Trim
        If MemberNoRefused(No, Member) Then
            MemberNoTextBox.Text = Member.MemberNo
            MemberNoTextBox.Focus()
            Exit Sub
        End If
        ' The details follow the list row by number, so the list row takes the new number too.
        Member.MemberNo = No
        CType(CType(TempMembersBindingSource.Current, DataRowView).Row, DataSet1.TempMembersRow).MemberNo = No
        BindDetails()
    End Sub

    Private Sub LoftNameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoftNameTextBox.Enter
        ' An empty loft name is offered the member's initials and surname.
        If LoftNameTextBox.Text = "" Then LoftNameTextBox.Text = Trim(InitialsTextBox.Text & " " & SurnameTextBox.Text).ToUpper
        LoftNameTextBox.SelectAll()
    End Sub

    Private Sub LoftNameTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoftNameTextBox.Leave
        Dim Member As DataSet1.MembersRow = CurrentMember()
        If Member Is Nothing OrElse Me.ActiveControl Is CancelUpdateMemberButton Then Exit Sub
        If LoftNameRefused(LoftNameTextBox.Text.Trim, Member) Then
            LoftNameTextBox.Text = Member.LoftName
            LoftNameTextBox.Focus()
        End If
    End Sub

    Private Sub LoftZipTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoftZipTextBox.Enter
        LoftZipTextBox.SelectAll()
    End Sub

    Private Sub ComboBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Enter
        ComboBox1.DroppedDown = True
    End Sub

    Private Sub ComboBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.Enter
        ComboBox2.DroppedDown = True
    End Sub

    Private Sub AcceptChangesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcceptChangesButton.Click
        Dim Member As DataSet1.MembersRow = CurrentMember()
        If Member Is Nothing Then Exit Sub
        Dim No As String = MemberNoTextBox.Text.Trim
        If Not MemberNoTextBox.ReadOnly AndAlso MemberNoRefused(No, Member) Then Exit Sub
        If LoftNameRefused(LoftNameTextBox.Text.Trim, Member) Then Exit Sub
        Try
            TempMembersMembersBindingSource.EndEdit()
            If Not MemberNoTextBox.ReadOnly Then Member.MemberNo = No
            ' A cleared box leaves DBNull; the typed getters elsewhere need "" or 0.
            For Each c As DataColumn In DataSet1.Members.Columns
                If Member.IsNull(c) Then Member(c) = If(c.DataType Is GetType(String), CObj(""), CObj(0))
            Next
            Dim Club As DataSet1.ClubsRow = DataSet1.Clubs.FindByClubName(Member.ClubAbrev)
            If Club IsNot Nothing Then Member.ClubFullName = Club.ClubFullName
            MembersTableAdapter.Update(Me.DataSet1.Members)
            SetAdding(False)
            ShowMembers(Member.MemberNo)
        Catch ex As Exception
            MsgBox(ex.Message)
            TempMembersMembersBindingSource.CancelEdit()
        End Try
    End Sub

    Private Sub CancelUpdateMemberButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelUpdateMemberButton.Click
        Dim Member As DataSet1.MembersRow = CurrentMember()
        Dim Selected As String = ""
        If Member IsNot Nothing AndAlso Member.RowState <> DataRowState.Added Then Selected = Member("MemberNo", DataRowVersion.Original)
        TempMembersMembersBindingSource.CancelEdit()
        DataSet1.Members.RejectChanges()
        SetAdding(False)
        ShowMembers(Selected)
    End Sub

    Private Sub DeleteMemberButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMemberButton.Click
        Dim Member As DataSet1.MembersRow = CurrentMember()
        If Member Is Nothing Then Exit Sub
        If MsgBox("Are you sure you want to permanently delete Member " & Member.MemberNo & " " & Member.LoftName & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            TempMembersMembersBindingSource.RemoveCurrent()
            TempMembersMembersBindingSource.EndEdit()
            MembersTableAdapter.Update(Me.DataSet1.Members)
            ShowMembers("")
        Catch ex As Exception
            MsgBox(ex.Message)
            TempMembersMembersBindingSource.CancelEdit()
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ClubFilter = "" Then
            MsgBox("You must select a Club !")
            Exit Sub
        End If
        ' The register reads TempMembers, which holds only the chosen club's members.
        MemberRegisterRprt.SetDataSource(DataSet1)
        MemberRegisterRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & DataSet1.Clubs.FindByClubName(ClubFilter).ClubFullName.Replace("'", "''") & "'"
        Reports.CrystalReportViewer1.ReportSource = MemberRegisterRprt
        Reports.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The union register reads Members: every member of the union.
        MemberRegisterAllRprt.SetDataSource(DataSet1)
        MemberRegisterAllRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & DataSet1.UnionInfo.First().UnionName.Replace("'", "''") & "'"
        Reports.CrystalReportViewer1.ReportSource = MemberRegisterAllRprt
        Reports.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The report reads TempMembers, so it lists there the members whose loft has no
        ' co-ordinates; the viewer keeps a copy, and the screen's list is then built again.
        Dim Member As DataSet1.MembersRow = CurrentMember()
        DataSet1.TempMembers.Clear()
        For Each m In From x In DataSet1.Members Where x.RowState <> DataRowState.Deleted AndAlso (x.Latitude = 0 OrElse x.Longitude = 0) Order By x.MemberNo
            DataSet1.TempMembers.Rows.Add(m.ItemArray)
        Next
        MembersWithoutCoordinatesRprt.SetDataSource(DataSet1)
        MembersWithoutCoordinatesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & DataSet1.UnionInfo.First().UnionName.Replace("'", "''") & "'"
        Reports.CrystalReportViewer1.ReportSource = MembersWithoutCoordinatesRprt
        Reports.Show()
        ShowMembers(If(Member Is Nothing, "", Member.MemberNo))
    End Sub

    Private Sub PrintDistancesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDistancesButton.Click
        ' The distance of each listed member's loft to each race point.
        DataSet1.Distances.Clear()
        For Each m As DataSet1.TempMembersRow In DataSet1.TempMembers
            For Each p As DataSet1.RacePointsRow In DataSet1.RacePoints
                DataSet1.Distances.AddDistancesRow(m.MemberNo, p.RacePointName, RaceDistance(m.Latitude, m.Longitude, p.Latitude, p.Longitude))
            Next
        Next
        DistancesRprt.SetDataSource(DataSet1)
        DistancesRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & DataSet1.UnionInfo.First().UnionName.Replace("'", "''") & "'"
        Reports.CrystalReportViewer1.ReportSource = DistancesRprt
        Reports.Show()
    End Sub
End Class
