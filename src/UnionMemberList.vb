''' <summary>
''' Tools › UnionMembersReport: prints every member of the union (UnionMemberListRprt) through the
''' Reports form.
''' </summary>
Public Class UnionMemberList

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        UnionMemberListRprt.SetDataSource(DataSet1)
        UnionMemberListRprt.DataDefinition.FormulaFields("OrgName").Text = "'" & DataSet1.UnionInfo.First().UnionName.Replace("'", "''") & "'"
        Reports.CrystalReportViewer1.ReportSource = UnionMemberListRprt
        ' This dialog closes first: while it is open, the report window could not be used.
        Me.Close()
        Reports.Show()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
