' Stand-in for Crystal Reports (a renderer that can't be had here): the report viewer. It shows the
' report plainly: the formula texts (the headings) as "name: text" lines, then the rows of the
' DataSet1 table that the report reads. The report's .rpt layout is a placeholder resource that
' names that table ("Table=<name>").
Imports System.Data
Imports System.IO
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _headings As New TextBox
        Private ReadOnly _grid As New DataGridView
        Private _reportSource As Object

        Public Sub New()
            _headings.Multiline = True
            _headings.ReadOnly = True
            _headings.ScrollBars = ScrollBars.Vertical
            _headings.Dock = DockStyle.Top
            _headings.Height = 160
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.Dock = DockStyle.Fill
            Controls.Add(_grid)
            Controls.Add(_headings)
        End Sub

        ''' <summary>The report shown. Every set redraws, also when the same report is set again.</summary>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                ShowReport(TryCast(value, ReportClass))
            End Set
        End Property

        Private Sub ShowReport(ByVal report As ReportClass)
            ' Back to the first column first: Mono's grid fails to bind a narrower table while scrolled.
            _grid.HorizontalScrollingOffset = 0
            _grid.DataSource = Nothing
            If report Is Nothing Then
                _headings.Text = ""
                Return
            End If
            Dim lines As New List(Of String)
            For Each field In report.DataDefinition.FormulaFields.Fields
                lines.Add(field.Name & ": " & field.Text)
            Next
            Dim tableName = LayoutTable(report)
            Dim data = TryCast(report.DataSource, DataSet)
            If data IsNot Nothing AndAlso tableName IsNot Nothing AndAlso data.Tables.Contains(tableName) Then
                ' A copy, so that what was shown stays as it was when the program builds the table again.
                Dim table = data.Tables(tableName).Copy()
                lines.Add(tableName & ": " & table.Rows.Count & " rows")
                _grid.DataSource = table
            Else
                lines.Add("No " & If(tableName, "table") & " rows were given to " & report.FullResourceName)
            End If
            _headings.Lines = lines.ToArray()
        End Sub

        ''' <summary>The table named by the "Table=" line of the report's embedded layout placeholder.</summary>
        Private Shared Function LayoutTable(ByVal report As ReportClass) As String
            If report.FullResourceName Is Nothing Then Return Nothing
            Using stream = report.GetType().Assembly.GetManifestResourceStream(report.FullResourceName)
                If stream Is Nothing Then Return Nothing
                Using reader As New StreamReader(stream)
                    Dim line = reader.ReadLine()
                    While line IsNot Nothing
                        If line.StartsWith("Table=") Then Return line.Substring(6).Trim()
                        line = reader.ReadLine()
                    End While
                End Using
            End Using
            Return Nothing
        End Function

    End Class

End Namespace
