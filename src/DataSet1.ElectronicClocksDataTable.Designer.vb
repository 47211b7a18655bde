Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempBirdsDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempBirdsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTempBirdsRow(ByVal row As TempBirdsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTempBirdsRow(ByVal MemberNo As String, ByVal RingNo As String, ByVal RingNoVal As Integer, ByVal Letters As String, ByVal Year As String, ByVal Colour As String, ByVal Sex As String) As TempBirdsRow
            Dim rowTempBirdsRow As TempBirdsRow = CType(Me.NewRow,TempBirdsRow)
            Dim columnValuesArray() As Object = New Object() {MemberNo, RingNo, RingNoVal, Letters, Year, Colour, Sex}
            rowTempBirdsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTempBirdsRow)
            Return rowTempBirdsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMemberNoRingNoValLettersYear(ByVal MemberNo As String, ByVal RingNoVal As Integer, ByVal Letters As String, ByVal Year As String) As TempBirdsRow
            Return CType(Me.Rows.Find(New Object() {MemberNo, RingNoVal, Letters, Year}),TempBirdsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempBirdsDataTable = CType(MyBase.Clone,TempBirdsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempBirdsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMemberNo = MyBase.Columns("MemberNo")
            Me.columnRingNo = MyBase.Columns("RingNo")
            Me.columnRingNoVal = MyBase.Columns("RingNoVal")
            Me.columnLetters = MyBase.Columns("Letters")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnSex = MyBase.Columns("Sex")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMemberNo = New Global.System.Data.DataColumn("MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNo)
            Me.columnRingNo = New Global.System.Data.DataColumn("RingNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingNo)
            Me.columnRingNoVal = New Global.System.Data.DataColumn("RingNoVal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingNoVal)
            Me.columnLetters = New Global.System.Data.DataColumn("Letters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetters)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnColour = New Global.System.Data.DataColumn("Colour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColour)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMemberNo, Me.columnRingNoVal, Me.columnLetters, Me.columnYear}, true))
            Me.columnMemberNo.AllowDBNull = false
            Me.columnMemberNo.MaxLength = 5
            Me.columnRingNo.MaxLength = 10
            Me.columnRingNoVal.AllowDBNull = false
            Me.columnLetters.AllowDBNull = false
            Me.columnLetters.MaxLength = 10
            Me.columnYear.AllowDBNull = false
            Me.columnYear.MaxLength = 10
            Me.columnColour.MaxLength = 10
            Me.columnSex.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTempBirdsRow() As TempBirdsRow
            Return CType(Me.NewRow,TempBirdsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempBirdsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempBirdsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TempBirdsRowChangedEvent) Is Nothing) Then
                RaiseEvent TempBirdsRowChanged(Me, New TempBirdsRowChangeEvent(CType(e.Row,TempBirdsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TempBirdsRowChangingEvent) Is Nothing) Then
                RaiseEvent TempBirdsRowChanging(Me, New TempBirdsRowChangeEvent(CType(e.Row,TempBirdsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TempBirdsRowDeletedEvent) Is Nothing) Then
                RaiseEvent TempBirdsRowDeleted(Me, New TempBirdsRowChangeEvent(CType(e.Row,TempBirdsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TempBirdsRowDeletingEvent) Is Nothing) Then
                RaiseEvent TempBirdsRowDeleting(Me, New TempBirdsRowChangeEvent(CType(e.Row,TempBirdsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTempBirdsRow(ByVal row As TempBirdsRow)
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
            attribute2.FixedValue = "TempBirdsDataTable"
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
    Partial Public Class ElectronicClocksDataTable
        Inherits Global.System.Data.TypedTableBase(Of ElectronicClocksRow)
        
        Private columnRingNo As Global.System.Data.DataColumn
        
        Private columnLetters As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnClockDateTime As Global.System.Data.DataColumn
        
        Private columnFlightNo As Global.System.Data.DataColumn
        
        Private columnClubNom As Global.System.Data.DataColumn
        
        Private columnClubR1 As Global.System.Data.DataColumn
        
        Private columnClubR2 As Global.System.Data.DataColumn
        
        Private columnClubR5 As Global.System.Data.DataColumn
        
        Private columnClubR10 As Global.System.Data.DataColumn
        
        Private columnClubR20 As Global.System.Data.DataColumn
        
        Private columnFedNom As Global.System.Data.DataColumn
        
        Private columnFedR1 As Global.System.Data.DataColumn
        
        Private columnFedR2 As Global.System.Data.DataColumn
        
        Private columnFedR5 As Global.System.Data.DataColumn
        
        Private columnFedR10 As Global.System.Data.DataColumn
        
        Private columnFedR20 As Global.System.Data.DataColumn
        
        Private columnUnionNom As Global.System.Data.DataColumn
        
        Private columnUnionR1 As Global.System.Data.DataColumn
        
        Private columnUnionR2 As Global.System.Data.DataColumn
        
        Private columnUnionR5 As Global.System.Data.DataColumn
        
        Private columnUnionR10 As Global.System.Data.DataColumn
        
        Private columnUnionR20 As Global.System.Data.DataColumn
        
        Private columnSpecial1 As Global.System.Data.DataColumn
        
        Private columnSpecial2 As Global.System.Data.DataColumn
        
        Private columnSpecial3 As Global.System.Data.DataColumn
        
        Private columnSpecial4 As Global.System.Data.DataColumn
        
        Private columnClubSpecial As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ElectronicClocks"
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
        Public ReadOnly Property ClockDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClockDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlightNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlightNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubNomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubR5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubR10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubR10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubR20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubR20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedNomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedR5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedR10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedR10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedR20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedR20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionNomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionR5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionR10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionR10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionR20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionR20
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ElectronicClocksRow
            Get
                Return CType(Me.Rows(index),ElectronicClocksRow)
            End Get
        End Property
        
        Public Event ElectronicClocksRowChanging As ElectronicClocksRowChangeEventHandler
        
        Public Event ElectronicClocksRowChanged As ElectronicClocksRowChangeEventHandler
        
        Public Event ElectronicClocksRowDeleting As ElectronicClocksRowChangeEventHandler
        
        Public Event ElectronicClocksRowDeleted As ElectronicClocksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddElectronicClocksRow(ByVal row As ElectronicClocksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddElectronicClocksRow(ByVal RingNo As String, ByVal Letters As String, ByVal Year As String, ByVal Colour As String, ByVal Sex As String, ByVal ClockDateTime As Date, ByVal FlightNo As String, ByVal ClubNom As Boolean, ByVal ClubR1 As Boolean, ByVal ClubR2 As Boolean, ByVal ClubR5 As Boolean, ByVal ClubR10 As Boolean, ByVal ClubR20 As Boolean, ByVal FedNom As Boolean, ByVal FedR1 As Boolean, ByVal FedR2 As Boolean, ByVal FedR5 As Boolean, ByVal FedR10 As Boolean, ByVal FedR20 As Boolean, ByVal UnionNom As Boolean, ByVal UnionR1 As Boolean, ByVal UnionR2 As Boolean, ByVal UnionR5 As Boolean, ByVal UnionR10 As Boolean, ByVal UnionR20 As Boolean, ByVal Special1 As Boolean, ByVal Special2 As Boolean, ByVal Special3 As Boolean, ByVal Special4 As Boolean, ByVal ClubSpecial As Boolean) As ElectronicClocksRow
            Dim rowElectronicClocksRow As ElectronicClocksRow = CType(Me.NewRow,ElectronicClocksRow)
            Dim columnValuesArray() As Object = New Object() {RingNo, Letters, Year, Colour, Sex, ClockDateTime, FlightNo, ClubNom, ClubR1, ClubR2, ClubR5, ClubR10, ClubR20, FedNom, FedR1, FedR2, FedR5, FedR10, FedR20, UnionNom, UnionR1, UnionR2, UnionR5, UnionR10, UnionR20, Special1, Special2, Special3, Special4, ClubSpecial}
            rowElectronicClocksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowElectronicClocksRow)
            Return rowElectronicClocksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRingNoLettersYear(ByVal RingNo As String, ByVal Letters As String, ByVal Year As String) As ElectronicClocksRow
            Return CType(Me.Rows.Find(New Object() {RingNo, Letters, Year}),ElectronicClocksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ElectronicClocksDataTable = CType(MyBase.Clone,ElectronicClocksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ElectronicClocksDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRingNo = MyBase.Columns("RingNo")
            Me.columnLetters = MyBase.Columns("Letters")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnClockDateTime = MyBase.Columns("ClockDateTime")
            Me.columnFlightNo = MyBase.Columns("FlightNo")
            Me.columnClubNom = MyBase.Columns("ClubNom")
            Me.columnClubR1 = MyBase.Columns("ClubR1")
            Me.columnClubR2 = MyBase.Columns("ClubR2")
            Me.columnClubR5 = MyBase.Columns("ClubR5")
            Me.columnClubR10 = MyBase.Columns("ClubR10")
            Me.columnClubR20 = MyBase.Columns("ClubR20")
            Me.columnFedNom = MyBase.Columns("FedNom")
            Me.columnFedR1 = MyBase.Columns("FedR1")
            Me.columnFedR2 = MyBase.Columns("FedR2")
            Me.columnFedR5 = MyBase.Columns("FedR5")
            Me.columnFedR10 = MyBase.Columns("FedR10")
            Me.columnFedR20 = MyBase.Columns("FedR20")
            Me.columnUnionNom = MyBase.Columns("UnionNom")
            Me.columnUnionR1 = MyBase.Columns("UnionR1")
            Me.columnUnionR2 = MyBase.Columns("UnionR2")
            Me.columnUnionR5 = MyBase.Columns("UnionR5")
            Me.columnUnionR10 = MyBase.Columns("UnionR10")
            Me.columnUnionR20 = MyBase.Columns("UnionR20")
            Me.columnSpecial1 = MyBase.Columns("Special1")
            Me.columnSpecial2 = MyBase.Columns("Special2")
            Me.columnSpecial3 = MyBase.Columns("Special3")
            Me.columnSpecial4 = MyBase.Columns("Special4")
            Me.columnClubSpecial = MyBase.Columns("ClubSpecial")
        End Sub
        
    End Class
    
End Class
