Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RaceResultsForDisplayDataTable
        Inherits Global.System.Data.TypedTableBase(Of RaceResultsForDisplayRow)
        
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
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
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
        Public Function NewRaceResultsForDisplayRow() As RaceResultsForDisplayRow
            Return CType(Me.NewRow,RaceResultsForDisplayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RaceResultsForDisplayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RaceResultsForDisplayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RaceResultsForDisplayRowChanged(Me, New RaceResultsForDisplayRowChangeEvent(CType(e.Row,RaceResultsForDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RaceResultsForDisplayRowChanging(Me, New RaceResultsForDisplayRowChangeEvent(CType(e.Row,RaceResultsForDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RaceResultsForDisplayRowDeleted(Me, New RaceResultsForDisplayRowChangeEvent(CType(e.Row,RaceResultsForDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RaceResultsForDisplayRowDeleting(Me, New RaceResultsForDisplayRowChangeEvent(CType(e.Row,RaceResultsForDisplayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRaceResultsForDisplayRow(ByVal row As RaceResultsForDisplayRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim Dom As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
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
            Dom.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RaceResultsForDisplayDataTable"
            Dom.Attributes.Add(attribute2)
            Dom.Particle = sequence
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
                                Return Dom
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
            Return Dom
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SchemeLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchemeLogRow)

        Private columnMemNo As Global.System.Data.DataColumn

        Private columnMemName As Global.System.Data.DataColumn

        Private columnR1 As Global.System.Data.DataColumn

        Private columnR2 As Global.System.Data.DataColumn

        Private columnR3 As Global.System.Data.DataColumn

        Private columnR4 As Global.System.Data.DataColumn

        Private columnR5 As Global.System.Data.DataColumn

        Private columnR6 As Global.System.Data.DataColumn

        Private columnR7 As Global.System.Data.DataColumn

        Private columnR8 As Global.System.Data.DataColumn

        Private columnR9 As Global.System.Data.DataColumn

        Private columnR10 As Global.System.Data.DataColumn

        Private columnR11 As Global.System.Data.DataColumn

        Private columnR12 As Global.System.Data.DataColumn

        Private columnR13 As Global.System.Data.DataColumn

        Private columnR14 As Global.System.Data.DataColumn

        Private columnR15 As Global.System.Data.DataColumn

        Private columnR16 As Global.System.Data.DataColumn

        Private columnR17 As Global.System.Data.DataColumn

        Private columnR18 As Global.System.Data.DataColumn

        Private columnR19 As Global.System.Data.DataColumn

        Private columnR20 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SchemeLog"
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
        Public ReadOnly Property MemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SchemeLogRow
            Get
                Return CType(Me.Rows(index),SchemeLogRow)
            End Get
        End Property

        Public Event SchemeLogRowChanging As SchemeLogRowChangeEventHandler

        Public Event SchemeLogRowChanged As SchemeLogRowChangeEventHandler

        Public Event SchemeLogRowDeleting As SchemeLogRowChangeEventHandler

        Public Event SchemeLogRowDeleted As SchemeLogRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSchemeLogRow(ByVal row As SchemeLogRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSchemeLogRow(ByVal MemNo As String, ByVal MemName As String, ByVal R1 As Integer, ByVal R2 As Integer, ByVal R3 As Integer, ByVal R4 As Integer, ByVal R5 As Integer, ByVal R6 As Integer, ByVal R7 As Integer, ByVal R8 As Integer, ByVal R9 As Integer, ByVal R10 As Integer, ByVal R11 As Integer, ByVal R12 As Integer, ByVal R13 As Integer, ByVal R14 As Integer, ByVal R15 As Integer, ByVal R16 As Integer, ByVal R17 As Integer, ByVal R18 As Integer, ByVal R19 As Integer, ByVal R20 As Integer) As SchemeLogRow
            Dim rowSchemeLogRow As SchemeLogRow = CType(Me.NewRow,SchemeLogRow)
            Dim columnValuesArray() As Object = New Object() {MemNo, MemName, R1, R2, R3, R4, R5, R6, R7, R8, R9, R10, R11, R12, R13, R14, R15, R16, R17, R18, R19, R20}
            rowSchemeLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchemeLogRow)
            Return rowSchemeLogRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMemNo(ByVal MemNo As String) As SchemeLogRow
            Return CType(Me.Rows.Find(New Object() {MemNo}),SchemeLogRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SchemeLogDataTable = CType(MyBase.Clone,SchemeLogDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SchemeLogDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMemNo = MyBase.Columns("MemNo")
            Me.columnMemName = MyBase.Columns("MemName")
            Me.columnR1 = MyBase.Columns("R1")
            Me.columnR2 = MyBase.Columns("R2")
            Me.columnR3 = MyBase.Columns("R3")
            Me.columnR4 = MyBase.Columns("R4")
            Me.columnR5 = MyBase.Columns("R5")
            Me.columnR6 = MyBase.Columns("R6")
            Me.columnR7 = MyBase.Columns("R7")
            Me.columnR8 = MyBase.Columns("R8")
            Me.columnR9 = MyBase.Columns("R9")
            Me.columnR10 = MyBase.Columns("R10")
            Me.columnR11 = MyBase.Columns("R11")
            Me.columnR12 = MyBase.Columns("R12")
            Me.columnR13 = MyBase.Columns("R13")
            Me.columnR14 = MyBase.Columns("R14")
            Me.columnR15 = MyBase.Columns("R15")
            Me.columnR16 = MyBase.Columns("R16")
            Me.columnR17 = MyBase.Columns("R17")
            Me.columnR18 = MyBase.Columns("R18")
            Me.columnR19 = MyBase.Columns("R19")
            Me.columnR20 = MyBase.Columns("R20")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMemNo = New Global.System.Data.DataColumn("MemNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemNo)
            Me.columnMemName = New Global.System.Data.DataColumn("MemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemName)
            Me.columnR1 = New Global.System.Data.DataColumn("R1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1)
            Me.columnR2 = New Global.System.Data.DataColumn("R2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR2)
            Me.columnR3 = New Global.System.Data.DataColumn("R3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR3)
            Me.columnR4 = New Global.System.Data.DataColumn("R4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR4)
            Me.columnR5 = New Global.System.Data.DataColumn("R5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR5)
            Me.columnR6 = New Global.System.Data.DataColumn("R6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR6)
            Me.columnR7 = New Global.System.Data.DataColumn("R7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR7)
            Me.columnR8 = New Global.System.Data.DataColumn("R8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR8)
            Me.columnR9 = New Global.System.Data.DataColumn("R9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR9)
            Me.columnR10 = New Global.System.Data.DataColumn("R10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR10)
            Me.columnR11 = New Global.System.Data.DataColumn("R11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR11)
            Me.columnR12 = New Global.System.Data.DataColumn("R12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR12)
            Me.columnR13 = New Global.System.Data.DataColumn("R13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR13)
            Me.columnR14 = New Global.System.Data.DataColumn("R14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR14)
            Me.columnR15 = New Global.System.Data.DataColumn("R15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR15)
            Me.columnR16 = New Global.System.Data.DataColumn("R16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR16)
            Me.columnR17 = New Global.System.Data.DataColumn("R17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR17)
            Me.columnR18 = New Global.System.Data.DataColumn("R18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR18)
            Me.columnR19 = New Global.System.Data.DataColumn("R19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR19)
            Me.columnR20 = New Global.System.Data.DataColumn("R20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SchemeLogKey1", New Global.System.Data.DataColumn() {Me.columnMemNo}, true))
            Me.columnMemNo.AllowDBNull = false
            Me.columnMemNo.Unique = true
            Me.columnR1.DefaultValue = CType(0,Integer)
            Me.columnR2.DefaultValue = CType(0,Integer)
            Me.columnR3.DefaultValue = CType(0,Integer)
            Me.columnR4.DefaultValue = CType(0,Integer)
            Me.columnR5.DefaultValue = CType(0,Integer)
            Me.columnR6.DefaultValue = CType(0,Integer)
            Me.columnR7.DefaultValue = CType(0,Integer)
            Me.columnR8.DefaultValue = CType(0,Integer)
            Me.columnR9.DefaultValue = CType(0,Integer)
            Me.columnR10.DefaultValue = CType(0,Integer)
            Me.columnR11.DefaultValue = CType(0,Integer)
            Me.columnR12.DefaultValue = CType(0,Integer)
            Me.columnR13.DefaultValue = CType(0,Integer)
            Me.columnR14.DefaultValue = CType(0,Integer)
            Me.columnR15.DefaultValue = CType(0,Integer)
            Me.columnR16.DefaultValue = CType(0,Integer)
            Me.columnR17.DefaultValue = CType(0,Integer)
            Me.columnR18.DefaultValue = CType(0,Integer)
            Me.columnR19.DefaultValue = CType(0,Integer)
            Me.columnR20.DefaultValue = CType(0,Integer)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSchemeLogRow() As SchemeLogRow
            Return CType(Me.NewRow,SchemeLogRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchemeLogRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchemeLogRow)
        End Function
    End Class

End Class
