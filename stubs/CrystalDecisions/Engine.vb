' Stand-in for Crystal Reports (a renderer that can't be had here): the report document that the
' program's report classes derive from. It keeps what the program gives it (the data source, the
' formula texts, the suppressed objects) so that CrystalReportViewer can show it.
Imports System.ComponentModel
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _dataDefinition As New DataDefinition
        Private ReadOnly _reportDefinition As New ReportDefinition
        Private _dataSource As Object

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        ''' <summary>What the last SetDataSource was given (Nothing after Close).</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return _dataSource
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _dataSource = dataSet
        End Sub

        Public Sub SetDataSource(ByVal enumerable As IEnumerable)
            _dataSource = enumerable
        End Sub

        ''' <summary>
        ''' Only the data source is cleared in this stub, whereas Crystal Reports' Close also
        ''' releases the loaded report.
        ''' </summary>
        Public Sub Close()
            _dataSource = Nothing
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName As String
        Private _newGenerator As Boolean
        Private _fullResourceName As String

        Public Overridable Property ResourceName As String
            Get
                Return _resourceName
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property

        Public Overridable Property NewGenerator As Boolean
            Get
                Return _newGenerator
            End Get
            Set(ByVal value As Boolean)
                _newGenerator = value
            End Set
        End Property

        Public Overridable Property FullResourceName As String
            Get
                Return _fullResourceName
            End Get
            Set(ByVal value As String)
                _fullResourceName = value
            End Set
        End Property
    End Class

    Public Class DataDefinition
        Private ReadOnly _formulaFields As New FormulaFieldDefinitions

        Public ReadOnly Property FormulaFields As FormulaFieldDefinitions
            Get
                Return _formulaFields
            End Get
        End Property
    End Class

    ''' <summary>The report's formula fields, in the order the program first named them.</summary>
    Public Class FormulaFieldDefinitions
        Friend ReadOnly Fields As New List(Of FormulaFieldDefinition)

        Default Public ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                ' A name the report lacks adds a new field here, where Crystal Reports fails;
                ' names match regardless of case.
                Dim field = Fields.Find(Function(f) String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase))
                If field Is Nothing Then
                    field = New FormulaFieldDefinition(name)
                    Fields.Add(field)
                End If
                Return field
            End Get
        End Property
    End Class

    Public Class FormulaFieldDefinition
        Private ReadOnly _name As String

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        ''' <summary>The formula as the program wrote it, e.g. 'CLUB NAME'.</summary>
        Public Property Text As String
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections
        Private ReadOnly _reportObjects As New ReportObjects

        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property

        Public ReadOnly Property ReportObjects As ReportObjects
            Get
                Return _reportObjects
            End Get
        End Property
    End Class

    Public Class Sections
        Private ReadOnly _items As New List(Of Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                ' An index past the end adds empty sections here, where Crystal Reports throws for
                ' a section the layout lacks.
                While _items.Count <= index
                    _items.Add(New Section)
                End While
                Return _items(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class

    Public Class ReportObjects
        Private ReadOnly _items As New Dictionary(Of String, ReportObject)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                ' A missing name creates a new object here instead of throwing as Crystal Reports
                ' does.
                If Not _items.ContainsKey(name) Then _items(name) = New ReportObject
                Return _items(name)
            End Get
        End Property
    End Class

    Public Class ReportObject
        Private ReadOnly _objectFormat As New ObjectFormat

        Public ReadOnly Property ObjectFormat As ObjectFormat
            Get
                Return _objectFormat
            End Get
        End Property
    End Class

    Public Class ObjectFormat
        ''' <summary>
        ''' Only stored in this stub: nothing reads it, so unlike Crystal Reports it hides nothing.
        ''' </summary>
        Public Property EnableSuppress As Boolean
    End Class

End Namespace
