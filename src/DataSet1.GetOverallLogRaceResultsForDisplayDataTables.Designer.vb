Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetOverallLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetOverallLogRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetOverallLogRow(ByVal row As GetOverallLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetOverallLogRow(ByVal MemNo As String, ByVal MemName As String, ByVal Kort As Integer, ByVal Middle As Integer, ByVal Lank As Integer) As GetOverallLogRow
            Dim rowGetOverallLogRow As GetOverallLogRow = CType(Me.NewRow,GetOverallLogRow)
            Dim columnValuesArray() As Object = New Object() {MemNo, MemName, Kort, Middle, Lank}
            rowGetOverallLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetOverallLogRow)
            Return rowGetOverallLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMemNo(ByVal MemNo As String) As GetOverallLogRow
            Return CType(Me.Rows.Find(New Object() {MemNo}),GetOverallLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetOverallLogDataTable = CType(MyBase.Clone,GetOverallLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetOverallLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMemNo = MyBase.Columns("MemNo")
            Me.columnMemName = MyBase.Columns("MemName")
            Me.columnKort = MyBase.Columns("Kort")
            Me.columnMiddle = MyBase.Columns("Middle")
            Me.columnLank = MyBase.Columns("Lank")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMemNo = New Global.System.Data.DataColumn("MemNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemNo)
            Me.columnMemName = New Global.System.Data.DataColumn("MemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemName)
            Me.columnKort = New Global.System.Data.DataColumn("Kort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKort)
            Me.columnMiddle = New Global.System.Data.DataColumn("Middle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddle)
            Me.columnLank = New Global.System.Data.DataColumn("Lank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLank)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("GetOverallLogKey1", New Global.System.Data.DataColumn() {Me.columnMemNo}, true))
            Me.columnMemNo.AllowDBNull = false
            Me.columnMemNo.Unique = true
            Me.columnKort.DefaultValue = CType(0,Integer)
            Me.columnMiddle.DefaultValue = CType(0,Integer)
            Me.columnLank.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetOverallLogRow() As GetOverallLogRow
            Return CType(Me.NewRow,GetOverallLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetOverallLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetOverallLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetOverallLogRowChangedEvent) Is Nothing) Then
                RaiseEvent GetOverallLogRowChanged(Me, New GetOverallLogRowChangeEvent(CType(e.Row,GetOverallLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetOverallLogRowChangingEvent) Is Nothing) Then
                RaiseEvent GetOverallLogRowChanging(Me, New GetOverallLogRowChangeEvent(CType(e.Row,GetOverallLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetOverallLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetOverallLogRowDeleted(Me, New GetOverallLogRowChangeEvent(CType(e.Row,GetOverallLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetOverallLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetOverallLogRowDeleting(Me, New GetOverallLogRowChangeEvent(CType(e.Row,GetOverallLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetOverallLogRow(ByVal row As GetOverallLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetOverallLogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RaceResultsForDisplayDataTable
        Inherits Global.System.Data.TypedTableBase(Of RaceResultsForDisplayRow)
        
        Private columnRaceName As Global.System.Data.DataColumn
        
        Private columnMemberNo As Global.System.Data.DataColumn
        
        Private columnLoftName As Global.System.Data.DataColumn
        
        Private columnRingNo As Global.System.Data.DataColumn
        
        Private columnLetters As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnClub As Global.System.Data.DataColumn
        
        Private columnUnion As Global.System.Data.DataColumn
        
        Private columnFed As Global.System.Data.DataColumn
        
        Private columnCombine1 As Global.System.Data.DataColumn
        
        Private columnCombine2 As Global.System.Data.DataColumn
        
        Private columnLeague As Global.System.Data.DataColumn
        
        Private columnVelocity As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnVariation As Global.System.Data.DataColumn
        
        Private columnReleaseDT As Global.System.Data.DataColumn
        
        Private columnClockStartDT As Global.System.Data.DataColumn
        
        Private columnClockStopDT As Global.System.Data.DataColumn
        
        Private columnBirdClockDT As Global.System.Data.DataColumn
        
        Private columnDarkHours As Global.System.Data.DataColumn
        
        Private columnClubPools As Global.System.Data.DataColumn
        
        Private columnFedPools As Global.System.Data.DataColumn
        
        Private columnUnionPools As Global.System.Data.DataColumn
        
        Private columnSpecial1 As Global.System.Data.DataColumn
        
        Private columnSpecial2 As Global.System.Data.DataColumn
        
        Private columnSpecial3 As Global.System.Data.DataColumn
        
        Private columnSpecial4 As Global.System.Data.DataColumn
        
        Private columnClubSpecial As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RaceResultsForDisplay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RaceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LettersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Combine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Combine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeagueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeague
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelocity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VariationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaseDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaseDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClockStartDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClockStartDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClockStopDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClockStopDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirdClockDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdClockDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarkHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarkHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubPoolsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubPools
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedPoolsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedPools
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionPoolsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionPools
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Special1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Special2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Special3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Special4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubSpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubSpecial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RaceResultsForDisplayRow
            Get
                Return CType(Me.Rows(index),RaceResultsForDisplayRow)
            End Get
        End Property
        
        Public Event RaceResultsForDisplayRowChanging As RaceResultsForDisplayRowChangeEventHandler
        
        Public Event RaceResultsForDisplayRowChanged As RaceResultsForDisplayRowChangeEventHandler
        
        Public Event RaceResultsForDisplayRowDeleting As RaceResultsForDisplayRowChangeEventHandler
        
        Public Event RaceResultsForDisplayRowDeleted As RaceResultsForDisplayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRaceResultsForDisplayRow(ByVal row As RaceResultsForDisplayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRaceResultsForDisplayRow( _
                    ByVal RaceName As String,  _
                    ByVal MemberNo As String,  _
                    ByVal LoftName As String,  _
                    ByVal RingNo As String,  _
                    ByVal Letters As String,  _
                    ByVal Year As String,  _
                    ByVal Colour As String,  _
                    ByVal Sex As String,  _
                    ByVal Club As String,  _
                    ByVal Union As String,  _
                    ByVal Fed As String,  _
                    ByVal Combine1 As String,  _
                    ByVal Combine2 As String,  _
                    ByVal League As String,  _
                    ByVal Velocity As Decimal,  _
                    ByVal Distance As Integer,  _
                    ByVal Variation As Integer,  _
                    ByVal ReleaseDT As Date,  _
                    ByVal ClockStartDT As Date,  _
                    ByVal ClockStopDT As Date,  _
                    ByVal BirdClockDT As Date,  _
                    ByVal DarkHours As Date,  _
                    ByVal ClubPools As String,  _
                    ByVal FedPools As String,  _
                    ByVal UnionPools As String,  _
                    ByVal Special1 As Boolean,  _
                    ByVal Special2 As Boolean,  _
                    ByVal Special3 As Boolean,  _
                    ByVal Special4 As Boolean,  _
                    ByVal ClubSpecial As Boolean,  _
                    ByVal Position As UInteger) As RaceResultsForDisplayRow
            Dim rowRaceResultsForDisplayRow As RaceResultsForDisplayRow = CType(Me.NewRow,RaceResultsForDisplayRow)
            Dim columnValuesArray() As Object = New Object() {RaceName, MemberNo, LoftName, RingNo, Letters, Year, Colour, Sex, Club, Union, Fed, Combine1, Combine2, League, Velocity, Distance, Variation, ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDT, DarkHours, ClubPools, FedPools, UnionPools, Special1, Special2, Special3, Special4, ClubSpecial, Position}
            rowRaceResultsForDisplayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRaceResultsForDisplayRow)
            Return rowRaceResultsForDisplayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRaceNameMemberNoRingNoLettersYear(ByVal RaceName As String, ByVal MemberNo As String, ByVal RingNo As String, ByVal Letters As String, ByVal Year As String) As RaceResultsForDisplayRow
            Return CType(Me.Rows.Find(New Object() {RaceName, MemberNo, RingNo, Letters, Year}),RaceResultsForDisplayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RaceResultsForDisplayDataTable = CType(MyBase.Clone,RaceResultsForDisplayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RaceResultsForDisplayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRaceName = MyBase.Columns("RaceName")
            Me.columnMemberNo = MyBase.Columns("MemberNo")
            Me.columnLoftName = MyBase.Columns("LoftName")
            Me.columnRingNo = MyBase.Columns("RingNo")
            Me.columnLetters = MyBase.Columns("Letters")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnClub = MyBase.Columns("Club")
            Me.columnUnion = MyBase.Columns("Union")
            Me.columnFed = MyBase.Columns("Fed")
            Me.columnCombine1 = MyBase.Columns("Combine1")
            Me.columnCombine2 = MyBase.Columns("Combine2")
            Me.columnLeague = MyBase.Columns("League")
            Me.columnVelocity = MyBase.Columns("Velocity")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnVariation = MyBase.Columns("Variation")
            Me.columnReleaseDT = MyBase.Columns("ReleaseDT")
            Me.columnClockStartDT = MyBase.Columns("ClockStartDT")
            Me.columnClockStopDT = MyBase.Columns("ClockStopDT")
            Me.columnBirdClockDT = MyBase.Columns("BirdClockDT")
            Me.columnDarkHours = MyBase.Columns("DarkHours")
            Me.columnClubPools = MyBase.Columns("ClubPools")
            Me.columnFedPools = MyBase.Columns("FedPools")
            Me.columnUnionPools = MyBase.Columns("UnionPools")
            Me.columnSpecial1 = MyBase.Columns("Special1")
            Me.columnSpecial2 = MyBase.Columns("Special2")
            Me.columnSpecial3 = MyBase.Columns("Special3")
            Me.columnSpecial4 = MyBase.Columns("Special4")
            Me.columnClubSpecial = MyBase.Columns("ClubSpecial")
            Me.columnPosition = MyBase.Columns("Position")
        End Sub
        
    End Class
    
End Class
