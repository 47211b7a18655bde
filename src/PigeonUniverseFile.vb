' Exports one race's club results as an XML file. On load the form fills the dataset tables. The
' button takes the fastest non-JUNIORS results for the chosen race and club and copies them into a
' scratch table. It numbers their positions by velocity, maps each one to a PigeonUniverseData row
' and writes those rows to an XML file under My Documents. Both scratch tables are cleared on each
' click, so an export holds only the current selection.
Imports System.Xml
Public Class PigeonUniverseFile

    Private Sub PigeonUniverseFile_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' All five tables must be filled before a click, because the button reads RaceResults and
        ' UnionInfo straight from DataSet1.
        ClubsTableAdapter.Fill(DataSet1.Clubs)
        UnionInfoTableAdapter.Fill(DataSet1.UnionInfo)
        RaceProgramTableAdapter.Fill(DataSet1.RaceProgram)
        MembersTableAdapter.Fill(DataSet1.Members)
        RaceResultsTableAdapter.Fill(DataSet1.RaceResults)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        DataSet1.PigeonUniverseData.Clear()
        DataSet1.TempRaceResults.Clear()
        Dim FedNumber As String
        Dim Newrow As DataSet1.PigeonUniverseDataRow
        ' The query is deferred, so it runs again at each Count, CopyToDataTable and First call;
        ' Take 30 keeps at most the thirty highest velocities.
        Dim TempCol = From Row In DataSet1.RaceResults
                      Where Row.RaceName = RaceNameComboBox.Text AndAlso
                      Row.Club = ClubComboBox.Text AndAlso Row.League <> "JUNIORS"
                      Order By Row.Velocity Descending Take 30
        Dim Tempcol1 As OrderedEnumerableRowCollection(Of DataSet1.TempRaceResultsRow) = Nothing
        Dim UnionStr = From row In DataSet1.UnionInfo
        ' First throws if UnionInfo has no rows; this abbreviation becomes the prefix of every
        ' RACECODE written.
        Dim UniProvince As String = UnionStr.First.UnionAbrev
        Dim myxmlfile As XmlWriter

        If TempCol.Count = 0 Then
            MsgBox("No Data Found for your selection !")
            Exit Sub
        End If
        ' TempRaceResults was cleared at the start of the click, so it now holds only these
        ' selected rows.
        TempCol.CopyToDataTable(Me.DataSet1.TempRaceResults, LoadOption.PreserveChanges)
        If DataSet1.TempRaceResults.Count > 0 Then
            Dim londPos As Integer = 0
            Dim TempCol2 = From Row In DataSet1.TempRaceResults
                           Order By Row.Velocity Descending Select Row

            ' Positions count from 1 for the highest velocity, so velocities 1400, 1350 and 1300
            ' get positions 1, 2 and 3; equal velocities still get consecutive numbers.
            For Each row In TempCol2
                londPos = londPos + 1
                row.Position = londPos
            Next

            TempRaceResultsBindingSource.EndEdit()
            If ClubComboBox.Text = "" Then
                MsgBox("No Club Selected")
                Exit Sub
            End If

            Tempcol1 = From Row In DataSet1.TempRaceResults
                       Where Row.RaceName = RaceNameComboBox.Text AndAlso Row.Club = ClubComboBox.Text Order By Row.Velocity Descending

        End If
        ' This line is reached only when TempCol had rows, so the block above has run and replaced
        ' the Nothing value.
        If Tempcol1.Count = 0 Then
            MsgBox("No Data for your selection !")
            Exit Sub
        End If

        Dim posno As Integer
        posno = 0
        Dim dtStr As String = TempCol.First.BirdClockDT.ToString("dd MMM")
        ' Only the result fields are carried over: POSO and POSD are fixed at 0, and RECID and
        ' LOFTNO are left empty.
        For Each row In Tempcol1
            Newrow = DataSet1.PigeonUniverseData.NewPigeonUniverseDataRow
            Newrow.RECID = ""
            Newrow.POSC = CStr(row.Position)
            Newrow.POSO = CStr(0)
            Newrow.POSD = CStr(0)
            Newrow.LOFTNO = ""
            Newrow.NAME = row.LoftName
            Newrow.CLUBABBR = row.Club
            Newrow.DIVCODE = row.Fed
            Newrow.DISTANCE = CStr(row.Distance)
            ' "T" uses the current culture's long time pattern, while the date below always uses
            ' yyyy/MM/dd.
            Newrow.CLOCKTIME = row.BirdClockDT.ToString("T")
            Newrow.CLOCKDATE = row.BirdClockDT.ToString("yyyy/MM/dd")
            Newrow.MPM = CStr(row.Velocity)
            Newrow.RINGNO = row.RingNo
            Newrow.RINGSECTION = row.Letters
            Newrow.YEAR = row.Year
            Newrow.COLOUR = row.Colour

            Newrow.SEX = row.Sex
            Newrow.RACECODE = row.RaceName
            DataSet1.PigeonUniverseData.AddPigeonUniverseDataRow(Newrow)

        Next
        ' Val reads the first character only, so "3X" gives "3"; an empty or non-numeric start
        ' gives "0".
        FedNumber = Val(Mid(HiddenFedTextBox.Text, 1, 1)).ToString

        Dim TempCols = From rows In DataSet1.PigeonUniverseData

        If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Pigeon Universe files\") Then
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Pigeon Universe files\")
        End If

        Dim raceNameStr As String = (TempCol.First.RaceName) & (" (") & (TempCol.First.ReleaseDT) & (")")
        Dim settings As New XmlWriterSettings()
        settings.Indent = True

        ' The file name joins the race name and the club, so exporting the same race and club
        ' again writes the same path.
        myxmlfile = XmlWriter.Create(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Pigeon Universe files\" & (TempCol.First.RaceName) & " -" & ClubComboBox.Text & ".xml", settings)

        ' Using disposes the writer, which closes the file even if a write throws.
        Using myxmlfile
            With myxmlfile
                .WriteStartDocument()
                .WriteStartElement("file")
                For Each row In TempCols
                    .WriteStartElement("item")
                    ' RECID is written from the club position, not from the empty RECID field.
                    .WriteElementString("RECID", row.POSC)
                    .WriteElementString("POSC", row.POSC)
                    .WriteElementString("POSO", row.POSO)
                    .WriteElementString("POSD", row.POSD)
                    .WriteElementString("LOFTNO", row.LOFTNO)
                    .WriteElementString("NAME", row.NAME)
                    .WriteElementString("CLUBABBR", (row.CLUBABBR))
                    ' Every item gets the same FedNumber instead of the stored Fed value.
                    .WriteElementString("DIVCODE", FedNumber)
                    .WriteElementString("DISTANCE", row.DISTANCE)
                    .WriteElementString("CLOCKTIME", row.CLOCKTIME)
                    .WriteElementString("CLOCKDATE", (row.CLOCKDATE))
                    .WriteElementString("MPM", row.MPM)
                    .WriteElementString("RINGNO", (row.RINGNO))
                    .WriteElementString("RINGSECTION", (row.RINGSECTION))
                    .WriteElementString("YEAR", row.YEAR)
                    .WriteElementString("COLOUR", (row.COLOUR))
                    .WriteElementString("SEX", (row.SEX))
                    ' This joins the union abbreviation and the race number text, so "AB" and "7"
                    ' give "AB7".
                    .WriteElementString("RACECODE", UniProvince & (HiddenRaceNoTextBox.Text))
                    .WriteEndElement()
                Next
                ' WriteEndDocument also closes the open "file" element.
                .WriteEndDocument()
            End With
        End Using
        MsgBox("Done, You will find the file under Your Documents\ Pigeon Universe files")
    End Sub

End Class
