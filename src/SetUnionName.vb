Imports System.Xml

''' <summary>
''' Lets the user pick their union from a downloaded list, then saves its name and abbreviation into
''' the local UnionInfo table and sets PW from them.
''' </summary>
Public Class SetUnionName
    ''' <summary>
    ''' Holds the downloaded union list; Button1_Click clears and refills it, and Button3_Click
    ''' searches it for the chosen name.
    ''' </summary>
    Public ds As New DataSet

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        ds.Clear()
        ComboBox1.Items.Clear()

        Dim reader As XmlReader = Nothing
        Dim WebFile As String

        WebFile = ""
        ' "ChangeUnion" selects one file; any other SelectedUI value selects the other.
        If SelectedUI = "ChangeUnion" Then
            WebFile = "MyUserUnions.xml"

        Else
            WebFile = "SamUserUnions.xml"
        End If

        Try
            reader = XmlReader.Create("http://racefiles.example/FlightRaceFiles/" & WebFile, New XmlReaderSettings())
        Catch ex As Exception
            ' The error is sorted by its message text: "404" means the file is missing, "remote
            ' name" (any case) means the host could not be reached, and anything else is shown as
            ' is. Button1 is re-enabled so the user can retry.
            If ex.Message.Contains("404") Then
                Me.Cursor = Cursors.Default
                MsgBox("Unions File Not available !")
            ElseIf ex.Message.ToLower.Contains("remote name") Then
                Me.Cursor = Cursors.Default
                MsgBox("Could Not load Union Names.. Please check your Internet Connection !")
            Else
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            End If
            Button1.Enabled = True
            Exit Sub
        End Try

        Try
            ds.ReadXml(reader)

            ' Only the first table is read, with column 0 holding the union name.
            For Each row As DataRow In ds.Tables(0).Rows

                ' A name containing "Call Sam" disables ComboBox1 and shows Label2, but that name
                ' is still added to the list.
                If row(0).ToString.Contains("Call Sam") Then
                    ComboBox1.Enabled = False
                    Label2.Visible = True
                End If
                ComboBox1.Items.Add(row(0))
            Next
            ' With no names loaded, Button1 stays visible for another attempt.
            If ComboBox1.Items.Count > 0 Then
                Button1.Visible = False
                GroupBox1.Visible = True

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Could Not load Union Names.. The File is empty !")
        Finally
            reader.Close()
        End Try
        Me.Cursor = Cursors.Default
        Button1.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If ComboBox1.Text = "" Then
            MsgBox("You must select your Organisation ... Or click Cancel to abort.")
            Exit Sub

        End If

        Dim resultA As EnumerableRowCollection(Of System.Data.DataRow) =
                From result As System.Data.DataRow In ds.Tables(0)
                Where result.Item(0) = ComboBox1.Text
                Select result

        ' Column 1 of the matched row is the abbreviation. If the typed text matches no row,
        ' nothing is saved, but PW is still set and the form closes.
        If resultA.Any() AndAlso resultA.First()(0) = ComboBox1.Text Then
            ' Only the first UnionInfo row is overwritten. EndEdit commits pending bound edits
            ' before Update writes them to the database.
            Dim result As EnumerableRowCollection(Of DataSet1.UnionInfoRow) =
                From test In DataSet1.UnionInfo
                Select test

            result.First().UnionName = resultA.First()(0)
            result.First().UnionAbrev = resultA.First()(1)

            UnionInfoBindingSource.EndEdit()

            UnionInfoTableAdapter.Update(DataSet1.UnionInfo)

        End If

        ' Refilling fAdmin's table lets it see the values just saved.
        fAdmin.UnionInfoTableAdapter.Fill(fAdmin.DataSet1.UnionInfo)

        Dim resultB As EnumerableRowCollection(Of DataSet1.UnionInfoRow) =
                From result In fAdmin.DataSet1.UnionInfo
                Select result

        Dim strX As String = resultB.First().UnionAbrev.ToLower
        ' The date parts are summed, not joined: abbreviation "abc" on day 5, month 3, year 2024
        ' gives "abc2032".
        PW = strX & (Now.Day + Now.Month + Now.Year)

        Me.Close()

    End Sub

    Private Sub SetUnionName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UnionInfoTableAdapter.Fill(DataSet1.UnionInfo)
        GroupBox1.Visible = False
        Label2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        ' Cancel ends the whole application, not just this form.
        Application.Exit()

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
