Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticipantsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParticipantsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddParticipantsRow(ByVal row As ParticipantsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddParticipantsRow(ByVal parentRaceProgramRowByFK_RaceProgram_Participants As RaceProgramRow, ByVal Club As String, ByVal Members As Integer, ByVal Birds As Integer) As ParticipantsRow
            Dim rowParticipantsRow As ParticipantsRow = CType(Me.NewRow,ParticipantsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Club, Members, Birds}
            If (Not (parentRaceProgramRowByFK_RaceProgram_Participants) Is Nothing) Then
                columnValuesArray(0) = parentRaceProgramRowByFK_RaceProgram_Participants(0)
            End If
            rowParticipantsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParticipantsRow)
            Return rowParticipantsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRaceNameClub(ByVal RaceName As String, ByVal Club As String) As ParticipantsRow
            Return CType(Me.Rows.Find(New Object() {RaceName, Club}),ParticipantsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParticipantsDataTable = CType(MyBase.Clone,ParticipantsDataTable)
			cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParticipantsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRaceName = Me.Columns("RaceName")
            Me.columnClub = Me.Columns("Club")
            Me.columnMembers = Me.Columns("Members")
            Me.columnBirds = Me.Columns("Birds")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRaceName = New Global.System.Data.DataColumn("RaceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceName)
            Me.columnClub = New Global.System.Data.DataColumn("Club", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClub)
            Me.columnMembers = New Global.System.Data.DataColumn("Members", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembers)
            Me.columnBirds = New Global.System.Data.DataColumn("Birds", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirds)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRaceName, Me.columnClub}, true))
            Me.columnRaceName.AllowDBNull = false
            Me.columnRaceName.MaxLength = 100
            Me.columnClub.AllowDBNull = false
            Me.columnClub.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewParticipantsRow() As ParticipantsRow
            Return CType(Me.NewRow,ParticipantsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParticipantsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParticipantsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParticipantsRowChangedEvent) Is Nothing) Then
                RaiseEvent ParticipantsRowChanged(Me, New ParticipantsRowChangeEvent(CType(e.Row,ParticipantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ParticipantsRowChangingEvent) Is Nothing) Then
                RaiseEvent ParticipantsRowChanging(Me, New ParticipantsRowChangeEvent(CType(e.Row,ParticipantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ParticipantsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ParticipantsRowDeleted(Me, New ParticipantsRowChangeEvent(CType(e.Row,ParticipantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ParticipantsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ParticipantsRowDeleting(Me, New ParticipantsRowChangeEvent(CType(e.Row,ParticipantsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveParticipantsRow(ByVal row As ParticipantsRow)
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
            attribute2.FixedValue = "ParticipantsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClockDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClockDetailRow)
        
        Private columnRaceName As Global.System.Data.DataColumn
        
        Private columnReleaseDT As Global.System.Data.DataColumn
        
        Private columnClockStartDT As Global.System.Data.DataColumn
        
        Private columnClockStopDT As Global.System.Data.DataColumn
        
        Private columnBirdClockDate As Global.System.Data.DataColumn
        
        Private columnNightHours As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClockDetail"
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
        Public ReadOnly Property BirdClockDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdClockDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NightHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNightHours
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClockDetailRow
            Get
                Return CType(Me.Rows(index),ClockDetailRow)
            End Get
        End Property
        
        Public Event ClockDetailRowChanging As ClockDetailRowChangeEventHandler
        
        Public Event ClockDetailRowChanged As ClockDetailRowChangeEventHandler
        
        Public Event ClockDetailRowDeleting As ClockDetailRowChangeEventHandler
        
        Public Event ClockDetailRowDeleted As ClockDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClockDetailRow(ByVal row As ClockDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClockDetailRow(ByVal parentRaceProgramRowByFK_RaceProgram_ClockDetail As RaceProgramRow, ByVal ReleaseDT As Date, ByVal ClockStartDT As Date, ByVal ClockStopDT As Date, ByVal BirdClockDate As Date, ByVal NightHours As Date) As ClockDetailRow
            Dim rowClockDetailRow As ClockDetailRow = CType(Me.NewRow,ClockDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDate, NightHours}
            If (Not (parentRaceProgramRowByFK_RaceProgram_ClockDetail) Is Nothing) Then
                columnValuesArray(0) = parentRaceProgramRowByFK_RaceProgram_ClockDetail(0)
            End If
            rowClockDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClockDetailRow)
            Return rowClockDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRaceNameReleaseDTClockStartDTClockStopDTBirdClockDateNightHours(ByVal RaceName As String, ByVal ReleaseDT As Date, ByVal ClockStartDT As Date, ByVal ClockStopDT As Date, ByVal BirdClockDate As Date, ByVal NightHours As Date) As ClockDetailRow
            Return CType(Me.Rows.Find(New Object() {RaceName, ReleaseDT, ClockStartDT, ClockStopDT, BirdClockDate, NightHours}),ClockDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClockDetailDataTable = CType(MyBase.Clone,ClockDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClockDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRaceName = MyBase.Columns("RaceName")
            Me.columnReleaseDT = MyBase.Columns("ReleaseDT")
            Me.columnClockStartDT = MyBase.Columns("ClockStartDT")
            Me.columnClockStopDT = MyBase.Columns("ClockStopDT")
            Me.columnBirdClockDate = MyBase.Columns("BirdClockDate")
            Me.columnNightHours = MyBase.Columns("NightHours")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRaceName = New Global.System.Data.DataColumn("RaceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceName)
            Me.columnReleaseDT = New Global.System.Data.DataColumn("ReleaseDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseDT)
            Me.columnClockStartDT = New Global.System.Data.DataColumn("ClockStartDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClockStartDT)
            Me.columnClockStopDT = New Global.System.Data.DataColumn("ClockStopDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClockStopDT)
            Me.columnBirdClockDate = New Global.System.Data.DataColumn("BirdClockDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirdClockDate)
            Me.columnNightHours = New Global.System.Data.DataColumn("NightHours", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNightHours)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRaceName, Me.columnReleaseDT, Me.columnClockStartDT, Me.columnClockStopDT, Me.columnBirdClockDate, Me.columnNightHours}, true))
            Me.columnRaceName.AllowDBNull = false
            Me.columnRaceName.MaxLength = 100
            Me.columnReleaseDT.AllowDBNull = false
            Me.columnClockStartDT.AllowDBNull = false
            Me.columnClockStopDT.AllowDBNull = false
            Me.columnBirdClockDate.AllowDBNull = false
            Me.columnNightHours.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClockDetailRow() As ClockDetailRow
            Return CType(Me.NewRow,ClockDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClockDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClockDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClockDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent ClockDetailRowChanged(Me, New ClockDetailRowChangeEvent(CType(e.Row,ClockDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClockDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent ClockDetailRowChanging(Me, New ClockDetailRowChangeEvent(CType(e.Row,ClockDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClockDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClockDetailRowDeleted(Me, New ClockDetailRowChangeEvent(CType(e.Row,ClockDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClockDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClockDetailRowDeleting(Me, New ClockDetailRowChangeEvent(CType(e.Row,ClockDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClockDetailRow(ByVal row As ClockDetailRow)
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
            attribute2.FixedValue = "ClockDetailDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RaceResultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RaceResultsRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RaceResults"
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
        
    End Class
    
End Class
