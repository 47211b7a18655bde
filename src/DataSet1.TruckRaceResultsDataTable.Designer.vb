Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TruckRaceProgramDataTable
        Inherits Global.System.Data.TypedTableBase(Of TruckRaceProgramRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TruckRaceProgramRowDeletedEvent) Is Nothing) Then
                RaiseEvent TruckRaceProgramRowDeleted(Me, New TruckRaceProgramRowChangeEvent(CType(e.Row,TruckRaceProgramRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TruckRaceProgramRowDeletingEvent) Is Nothing) Then
                RaiseEvent TruckRaceProgramRowDeleting(Me, New TruckRaceProgramRowChangeEvent(CType(e.Row,TruckRaceProgramRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTruckRaceProgramRow(ByVal row As TruckRaceProgramRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TruckRaceProgramDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TruckRaceResultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of TruckRaceResultsRow)
        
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
        
        Private columnMembers As Global.System.Data.DataColumn
        
        Private columnBirds As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnMemBird As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TruckRaceResults"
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
        Public ReadOnly Property MembersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemBirdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemBird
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TruckRaceResultsRow
            Get
                Return CType(Me.Rows(index),TruckRaceResultsRow)
            End Get
        End Property
        
        Public Event TruckRaceResultsRowChanging As TruckRaceResultsRowChangeEventHandler
        
        Public Event TruckRaceResultsRowChanged As TruckRaceResultsRowChangeEventHandler
        
        Public Event TruckRaceResultsRowDeleting As TruckRaceResultsRowChangeEventHandler
        
        Public Event TruckRaceResultsRowDeleted As TruckRaceResultsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTruckRaceResultsRow(ByVal row As TruckRaceResultsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTruckRaceResultsRow(ByVal RaceName As String, ByVal MemberNo As String, ByVal LoftName As String, ByVal RingNo As String, ByVal Letters As String, ByVal Year As String, ByVal Colour As String, ByVal Sex As String, ByVal Club As String, ByVal Union As String, ByVal Fed As String, ByVal Combine1 As String, ByVal Combine2 As String, ByVal League As String, ByVal Velocity As Decimal, ByVal Distance As Integer, ByVal Variation As Integer, ByVal ReleaseDT As Date, ByVal ClockStartDT As Date, ByVal ClockStopDT As Date, ByVal BirdClockDT As Date, ByVal DarkHours As Date, ByVal ClubPools As String, ByVal FedPools As String, ByVal UnionPools As String, ByVal Special1 As Boolean, ByVal Special2 As Boolean, ByVal Special3 As Boolean, ByVal Special4 As Boolean, ByVal ClubSpecial As Boolean, ByVal Members As Integer, ByVal Birds As Integer, ByVal Position As Integer, ByVal MemBird As Integer) As TruckRaceResultsRow
            Dim rowTruckRaceResultsRow As TruckRaceResultsRow = CType(Me.NewRow,TruckRaceResultsRow)
            Dim columnValuesArray() As Object = New Object() {RaceName, MemberNo, LoftName, RingNo, Letters, Year, Colour, Sex, Club, Union, Fed, Combine1, Combine2, League, Velocity, Distance, Variation, ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDT, DarkHours, ClubPools, FedPools, UnionPools, Special1, Special2, Special3, Special4, ClubSpecial, Members, Birds, Position, MemBird}
            rowTruckRaceResultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTruckRaceResultsRow)
            Return rowTruckRaceResultsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRaceNameMemberNoRingNoLettersYear(ByVal RaceName As String, ByVal MemberNo As String, ByVal RingNo As String, ByVal Letters As String, ByVal Year As String) As TruckRaceResultsRow
            Return CType(Me.Rows.Find(New Object() {RaceName, MemberNo, RingNo, Letters, Year}),TruckRaceResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TruckRaceResultsDataTable = CType(MyBase.Clone,TruckRaceResultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TruckRaceResultsDataTable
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
            Me.columnMembers = MyBase.Columns("Members")
            Me.columnBirds = MyBase.Columns("Birds")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnMemBird = MyBase.Columns("MemBird")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRaceName = New Global.System.Data.DataColumn("RaceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceName)
            Me.columnMemberNo = New Global.System.Data.DataColumn("MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNo)
            Me.columnLoftName = New Global.System.Data.DataColumn("LoftName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftName)
            Me.columnRingNo = New Global.System.Data.DataColumn("RingNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingNo)
            Me.columnLetters = New Global.System.Data.DataColumn("Letters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetters)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnColour = New Global.System.Data.DataColumn("Colour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColour)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnClub = New Global.System.Data.DataColumn("Club", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClub)
            Me.columnUnion = New Global.System.Data.DataColumn("Union", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnion)
            Me.columnFed = New Global.System.Data.DataColumn("Fed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFed)
            Me.columnCombine1 = New Global.System.Data.DataColumn("Combine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombine1)
            Me.columnCombine2 = New Global.System.Data.DataColumn("Combine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombine2)
            Me.columnLeague = New Global.System.Data.DataColumn("League", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeague)
            Me.columnVelocity = New Global.System.Data.DataColumn("Velocity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelocity)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnVariation = New Global.System.Data.DataColumn("Variation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariation)
            Me.columnReleaseDT = New Global.System.Data.DataColumn("ReleaseDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseDT)
            Me.columnClockStartDT = New Global.System.Data.DataColumn("ClockStartDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClockStartDT)
            Me.columnClockStopDT = New Global.System.Data.DataColumn("ClockStopDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClockStopDT)
            Me.columnBirdClockDT = New Global.System.Data.DataColumn("BirdClockDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirdClockDT)
            Me.columnDarkHours = New Global.System.Data.DataColumn("DarkHours", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarkHours)
            Me.columnClubPools = New Global.System.Data.DataColumn("ClubPools", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubPools)
            Me.columnFedPools = New Global.System.Data.DataColumn("FedPools", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFedPools)
            Me.columnUnionPools = New Global.System.Data.DataColumn("UnionPools", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnionPools)
            Me.columnSpecial1 = New Global.System.Data.DataColumn("Special1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial1)
            Me.columnSpecial2 = New Global.System.Data.DataColumn("Special2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial2)
            Me.columnSpecial3 = New Global.System.Data.DataColumn("Special3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial3)
            Me.columnSpecial4 = New Global.System.Data.DataColumn("Special4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial4)
            Me.columnClubSpecial = New Global.System.Data.DataColumn("ClubSpecial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubSpecial)
            Me.columnMembers = New Global.System.Data.DataColumn("Members", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembers)
            Me.columnBirds = New Global.System.Data.DataColumn("Birds", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirds)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnMemBird = New Global.System.Data.DataColumn("MemBird", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemBird)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRaceName, Me.columnMemberNo, Me.columnRingNo, Me.columnLetters, Me.columnYear}, true))
            Me.columnRaceName.AllowDBNull = false
            Me.columnRaceName.MaxLength = 100
            Me.columnMemberNo.AllowDBNull = false
            Me.columnMemberNo.MaxLength = 5
            Me.columnLoftName.MaxLength = 50
            Me.columnRingNo.AllowDBNull = false
            Me.columnRingNo.MaxLength = 10
            Me.columnLetters.AllowDBNull = false
            Me.columnLetters.MaxLength = 10
            Me.columnYear.AllowDBNull = false
            Me.columnYear.MaxLength = 10
            Me.columnColour.MaxLength = 10
            Me.columnSex.MaxLength = 5
            Me.columnClub.MaxLength = 20
            Me.columnUnion.MaxLength = 100
            Me.columnFed.MaxLength = 100
            Me.columnCombine1.MaxLength = 100
            Me.columnCombine2.MaxLength = 100
            Me.columnLeague.MaxLength = 20
            Me.columnClubPools.MaxLength = 50
            Me.columnFedPools.MaxLength = 50
            Me.columnUnionPools.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTruckRaceResultsRow() As TruckRaceResultsRow
            Return CType(Me.NewRow,TruckRaceResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TruckRaceResultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TruckRaceResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TruckRaceResultsRowChangedEvent) Is Nothing) Then
                RaiseEvent TruckRaceResultsRowChanged(Me, New TruckRaceResultsRowChangeEvent(CType(e.Row,TruckRaceResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TruckRaceResultsRowChangingEvent) Is Nothing) Then
                RaiseEvent TruckRaceResultsRowChanging(Me, New TruckRaceResultsRowChangeEvent(CType(e.Row,TruckRaceResultsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
