Imports System.Reflection

''' <summary>
''' UI tests of the members screen: adding, editing, deleting and refusing members, plus the reports
''' the screen builds.
''' </summary>
<Collection("UI")>
Public Class MembersTests

    Private Function OpenMembers() As VelriRel.Members
        Dim Form As New VelriRel.Members
        Form.Show()
        Return Form
    End Function

    ''' <summary>Raises a control's event as the user's action would (e.g. "Leave").</summary>
    Private Sub Raise(ByVal Target As Control, ByVal EventName As String)
        ' Reflection calls the control's protected On<Event> method. An event name with no such
        ' method makes GetMethod return Nothing, and the call then fails.
        Target.GetType().GetMethod("On" & EventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Types into a bound box and leaves it: its binding writes the value to the row.</summary>
    Private Sub TypeInto(ByVal Box As Control, ByVal Value As String)
        Box.Text = Value
        Box.DataBindings("Text").WriteValue()
    End Sub

    ''' <summary>
    ''' The order matters: AddMemberButton starts the new row. Leaving the number box runs the
    ''' number check before the other fields are written.
    ''' </summary>
    Private Sub AddMember(ByVal Form As VelriRel.Members, ByVal No As String, ByVal Loft As String, ByVal Club As String)
        Form.AddMemberButton.PerformClick()
        Form.MemberNoTextBox.Text = No
        Raise(Form.MemberNoTextBox, "Leave")
        TypeInto(Form.SurnameTextBox, "Smith")
        TypeInto(Form.LoftNameTextBox, Loft)
        ' Only the short club name is typed; ClubFullName is expected to be filled from the Clubs
        ' table.
        TypeInto(Form.ComboBox1, Club)
        TypeInto(Form.LatitudeTextBox, "-26.5")
        Form.AcceptChangesButton.PerformClick()
    End Sub

    <Fact>
    Public Sub AddChangeAndDeleteAMember()
        NewDatabase()
        Exec("INSERT INTO Clubs (ClubName, ClubFullName) VALUES ('ACE', 'ACE RACING CLUB')")
        Dim Form = OpenMembers()
        AddMember(Form, "101", "SMITH LOFT", "ACE")
        Dim Saved = Query("SELECT * FROM Members")
        Assert.Equal(1, Saved.Rows.Count)
        Assert.Equal("101", Saved.Rows(0)("MemberNo"))
        Assert.Equal("SMITH LOFT", Saved.Rows(0)("LoftName"))
        Assert.Equal("ACE RACING CLUB", Saved.Rows(0)("ClubFullName"))
        Assert.Equal(-26.5D, CDec(Saved.Rows(0)("Latitude")))
        ' An untouched field is expected to be saved as an empty string, not as null.
        Assert.Equal("", Saved.Rows(0)("Email"))
        ' TextBox2 shows the member count: 1 after the add and 0 after the delete.
        Assert.Equal("1", Form.TextBox2.Text)

        TypeInto(Form.SurnameTextBox, "Jones")
        Form.AcceptChangesButton.PerformClick()
        Assert.Equal("Jones", Query("SELECT Surname FROM Members").Rows(0)(0))

        Answer = MsgBoxResult.Yes
        Form.DeleteMemberButton.PerformClick()
        Assert.Equal(0, Query("SELECT * FROM Members").Rows.Count)
        Assert.Equal("0", Form.TextBox2.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub ANumberInUseIsRefused()
        NewDatabase()
        Exec("INSERT INTO Members (MemberNo, LoftName) VALUES ('101', 'FIRST LOFT')")
        Dim Form = OpenMembers()
        Form.AddMemberButton.PerformClick()
        Form.MemberNoTextBox.Text = "101"
        Raise(Form.MemberNoTextBox, "Leave")
        ' The check runs on Leave. After the refusal, Accept must not add a second row.
        Assert.Contains("Member Number 101 is already in use !", Messages)
        TypeInto(Form.LoftNameTextBox, "SECOND LOFT")
        Form.AcceptChangesButton.PerformClick()
        Assert.Equal(1, Query("SELECT * FROM Members").Rows.Count)
        Form.Close()
    End Sub

    <Fact>
    Public Sub TheClubRegisterHoldsOnlyThatClub()
        NewDatabase()
        Exec("INSERT INTO Clubs (ClubName, ClubFullName) VALUES ('ACE', 'ACE RACING CLUB'), ('BEE', 'BEE HOMING CLUB')")
        Exec("INSERT INTO Members (MemberNo, LoftName, ClubAbrev) VALUES ('1', 'A ONE', 'ACE'), ('2', 'B TWO', 'BEE'), ('3', 'A THREE', 'ACE')")
        Dim Form = OpenMembers()
        Assert.Equal("3", Form.TextBox2.Text)
        Form.ClubSearchComboBox.SelectedItem = "ACE"
        ' DropDownClosed is raised because setting SelectedItem in code does not raise it.
        Raise(Form.ClubSearchComboBox, "DropDownClosed")
        Form.Button3.PerformClick()
        ' The register's dataset must hold members 1 and 3 of ACE only. The report's OrgName
        ' formula is the club's full name in single quotes.
        Dim Register = CType(VelriRel.Module1.MemberRegisterRprt.DataSource, DataSet).Tables("TempMembers")
        Assert.Equal({"1", "3"}, Register.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("MemberNo"))).ToArray())
        Assert.Equal("'ACE RACING CLUB'", VelriRel.Module1.MemberRegisterRprt.DataDefinition.FormulaFields("OrgName").Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub MembersWithoutCoordinatesListsOnlyThose()
        NewDatabase()
        ' A member counts as having no coordinates when either latitude or longitude is 0. That
        ' selects members 2, 3 and 4, but not 1.
        Exec("INSERT INTO Members (MemberNo, LoftName, Latitude, Longitude) VALUES ('1', 'A ONE', -26.5, 28.1), ('2', 'B TWO', 0, 28.1), ('3', 'C THREE', -26.5, 0), ('4', 'D FOUR', 0, 0)")
        Dim Form = OpenMembers()
        Form.Button7.PerformClick()
        ' The list is read from the grid inside the report viewer on the Reports form.
        Dim Shown = CType(VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1.Controls.OfType(Of DataGridView).First().DataSource, DataTable)
        Assert.Equal({"2", "3", "4"}, Shown.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("MemberNo"))).ToArray())
        ' The screen lists every member again.
        Assert.Equal("4", Form.TextBox2.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub TheDistanceTableHoldsEachLoftToEachRacePoint()
        NewDatabase()
        Exec("INSERT INTO RacePoints (RacePointName, Latitude, Longitude) VALUES ('EAST', 0, 1), ('NORTH', 2, 0)")
        Exec("INSERT INTO Members (MemberNo, LoftName, Latitude, Longitude) VALUES ('1', 'A ONE', 0, 0)")
        Dim Form = OpenMembers()
        Assert.True(Form.PrintDistancesButton.Enabled)
        Form.PrintDistancesButton.PerformClick()
        ' One degree of a great circle of radius 6371 km is 111194.9 m.
        Dim Distances = Form.DataSet1.Distances.ToDictionary(Function(d) d.RacePoint, Function(d) d.Distance)
        ' EAST is one degree away and NORTH two: 2 × 111194.9 = 222389.8, which rounds to 222390.
        Assert.Equal(111195, Distances("EAST"))
        Assert.Equal(222390, Distances("NORTH"))
        ' The report must use the form's own dataset, not a copy.
        Assert.Same(Form.DataSet1, VelriRel.Module1.DistancesRprt.DataSource)
        Form.Close()
    End Sub
End Class
