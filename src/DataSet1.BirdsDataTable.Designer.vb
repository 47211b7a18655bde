Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MembersDataTable
        Inherits Global.System.Data.TypedTableBase(Of MembersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MembersRow
            Get
                Return CType(Me.Rows(index),MembersRow)
            End Get
        End Property
        
        Public Event MembersRowChanging As MembersRowChangeEventHandler
        
        Public Event MembersRowChanged As MembersRowChangeEventHandler
        
        Public Event MembersRowDeleting As MembersRowChangeEventHandler
        
        Public Event MembersRowDeleted As MembersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMembersRow(ByVal row As MembersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMembersRow(ByVal parentTempMembersRowByTempMembers_Members As TempMembersRow, ByVal Surname As String, ByVal FullNames As String, ByVal Initials As String, ByVal IdNo As String, ByVal LoftName As String, ByVal LoftAddress1 As String, ByVal LoftAddress2 As String, ByVal LoftAddress3 As String, ByVal LoftZip As String, ByVal PostalAdr1 As String, ByVal PostalAdr2 As String, ByVal PostalAdr3 As String, ByVal PostalZip As String, ByVal ClockUsed As String, ByVal ClubFullName As String, ByVal ClubAbrev As String, ByVal OrgFullName As String, ByVal OrgAbrev As String, ByVal League As String, ByVal TelH As String, ByVal TelW As String, ByVal Cell As String, ByVal Fax As String, ByVal Email As String, ByVal Position As String, ByVal Latitude As Decimal, ByVal Longitude As Decimal, ByVal BenzingLiveUserName As String, ByVal BenzingLivePW As String) As MembersRow
            Dim rowMembersRow As MembersRow = CType(Me.NewRow,MembersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Surname, FullNames, Initials, IdNo, LoftName, LoftAddress1, LoftAddress2, LoftAddress3, LoftZip, PostalAdr1, PostalAdr2, PostalAdr3, PostalZip, ClockUsed, ClubFullName, ClubAbrev, OrgFullName, OrgAbrev, League, TelH, TelW, Cell, Fax, Email, Position, Latitude, Longitude, BenzingLiveUserName, BenzingLivePW}
            If (Not (parentTempMembersRowByTempMembers_Members) Is Nothing) Then
                columnValuesArray(0) = parentTempMembersRowByTempMembers_Members(0)
            End If
            rowMembersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMembersRow)
            Return rowMembersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMemberNoLoftName(ByVal MemberNo As String, ByVal LoftName As String) As MembersRow
            Return CType(Me.Rows.Find(New Object() {MemberNo, LoftName}),MembersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MembersDataTable = CType(MyBase.Clone,MembersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MembersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMemberNo = MyBase.Columns("MemberNo")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFullNames = MyBase.Columns("FullNames")
            Me.columnInitials = MyBase.Columns("Initials")
            Me.columnIdNo = MyBase.Columns("IdNo")
            Me.columnLoftName = MyBase.Columns("LoftName")
            Me.columnLoftAddress1 = MyBase.Columns("LoftAddress1")
            Me.columnLoftAddress2 = MyBase.Columns("LoftAddress2")
            Me.columnLoftAddress3 = MyBase.Columns("LoftAddress3")
            Me.columnLoftZip = MyBase.Columns("LoftZip")
            Me.columnPostalAdr1 = MyBase.Columns("PostalAdr1")
            Me.columnPostalAdr2 = MyBase.Columns("PostalAdr2")
            Me.columnPostalAdr3 = MyBase.Columns("PostalAdr3")
            Me.columnPostalZip = MyBase.Columns("PostalZip")
            Me.columnClockUsed = MyBase.Columns("ClockUsed")
            Me.columnClubFullName = MyBase.Columns("ClubFullName")
            Me.columnClubAbrev = MyBase.Columns("ClubAbrev")
            Me.columnOrgFullName = MyBase.Columns("OrgFullName")
            Me.columnOrgAbrev = MyBase.Columns("OrgAbrev")
            Me.columnLeague = MyBase.Columns("League")
            Me.columnTelH = MyBase.Columns("TelH")
            Me.columnTelW = MyBase.Columns("TelW")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnBenzingLiveUserName = MyBase.Columns("BenzingLiveUserName")
            Me.columnBenzingLivePW = MyBase.Columns("BenzingLivePW")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMemberNo = New Global.System.Data.DataColumn("MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNo)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFullNames = New Global.System.Data.DataColumn("FullNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullNames)
            Me.columnInitials = New Global.System.Data.DataColumn("Initials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitials)
            Me.columnIdNo = New Global.System.Data.DataColumn("IdNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNo)
            Me.columnLoftName = New Global.System.Data.DataColumn("LoftName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftName)
            Me.columnLoftAddress1 = New Global.System.Data.DataColumn("LoftAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftAddress1)
            Me.columnLoftAddress2 = New Global.System.Data.DataColumn("LoftAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftAddress2)
            Me.columnLoftAddress3 = New Global.System.Data.DataColumn("LoftAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftAddress3)
            Me.columnLoftZip = New Global.System.Data.DataColumn("LoftZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftZip)
            Me.columnPostalAdr1 = New Global.System.Data.DataColumn("PostalAdr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAdr1)
            Me.columnPostalAdr2 = New Global.System.Data.DataColumn("PostalAdr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAdr2)
            Me.columnPostalAdr3 = New Global.System.Data.DataColumn("PostalAdr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAdr3)
            Me.columnPostalZip = New Global.System.Data.DataColumn("PostalZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalZip)
            Me.columnClockUsed = New Global.System.Data.DataColumn("ClockUsed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClockUsed)
            Me.columnClubFullName = New Global.System.Data.DataColumn("ClubFullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubFullName)
            Me.columnClubAbrev = New Global.System.Data.DataColumn("ClubAbrev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubAbrev)
            Me.columnOrgFullName = New Global.System.Data.DataColumn("OrgFullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgFullName)
            Me.columnOrgAbrev = New Global.System.Data.DataColumn("OrgAbrev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgAbrev)
            Me.columnLeague = New Global.System.Data.DataColumn("League", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeague)
            Me.columnTelH = New Global.System.Data.DataColumn("TelH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelH)
            Me.columnTelW = New Global.System.Data.DataColumn("TelW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelW)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnBenzingLiveUserName = New Global.System.Data.DataColumn("BenzingLiveUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenzingLiveUserName)
            Me.columnBenzingLivePW = New Global.System.Data.DataColumn("BenzingLivePW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenzingLivePW)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMemberNo, Me.columnLoftName}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnMemberNo}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint3", New Global.System.Data.DataColumn() {Me.columnLoftName}, false))
            Me.columnMemberNo.AllowDBNull = false
            Me.columnMemberNo.Unique = true
            Me.columnMemberNo.MaxLength = 5
            Me.columnSurname.DefaultValue = CType("",String)
            Me.columnSurname.MaxLength = 30
            Me.columnFullNames.DefaultValue = CType("",String)
            Me.columnFullNames.MaxLength = 50
            Me.columnInitials.DefaultValue = CType("",String)
            Me.columnInitials.MaxLength = 10
            Me.columnIdNo.DefaultValue = CType("",String)
            Me.columnIdNo.MaxLength = 15
            Me.columnLoftName.AllowDBNull = false
            Me.columnLoftName.Unique = true
            Me.columnLoftName.DefaultValue = CType("",String)
            Me.columnLoftName.MaxLength = 50
            Me.columnLoftAddress1.DefaultValue = CType("",String)
            Me.columnLoftAddress1.MaxLength = 100
            Me.columnLoftAddress2.DefaultValue = CType("",String)
            Me.columnLoftAddress2.MaxLength = 100
            Me.columnLoftAddress3.DefaultValue = CType("",String)
            Me.columnLoftAddress3.MaxLength = 100
            Me.columnLoftZip.DefaultValue = CType("",String)
            Me.columnLoftZip.MaxLength = 10
            Me.columnPostalAdr1.DefaultValue = CType("",String)
            Me.columnPostalAdr1.MaxLength = 100
            Me.columnPostalAdr2.DefaultValue = CType("",String)
            Me.columnPostalAdr2.MaxLength = 100
            Me.columnPostalAdr3.DefaultValue = CType("",String)
            Me.columnPostalAdr3.MaxLength = 100
            Me.columnPostalZip.DefaultValue = CType("",String)
            Me.columnPostalZip.MaxLength = 10
            Me.columnClockUsed.DefaultValue = CType("",String)
            Me.columnClockUsed.MaxLength = 50
            Me.columnClubFullName.DefaultValue = CType("",String)
            Me.columnClubFullName.MaxLength = 100
            Me.columnClubAbrev.DefaultValue = CType("",String)
            Me.columnClubAbrev.MaxLength = 20
            Me.columnOrgFullName.DefaultValue = CType("",String)
            Me.columnOrgFullName.MaxLength = 100
            Me.columnOrgAbrev.DefaultValue = CType("",String)
            Me.columnOrgAbrev.MaxLength = 20
            Me.columnLeague.DefaultValue = CType("",String)
            Me.columnLeague.MaxLength = 10
            Me.columnTelH.DefaultValue = CType("",String)
            Me.columnTelH.MaxLength = 15
            Me.columnTelW.DefaultValue = CType("",String)
            Me.columnTelW.MaxLength = 15
            Me.columnCell.DefaultValue = CType("",String)
            Me.columnCell.MaxLength = 15
            Me.columnFax.DefaultValue = CType("",String)
            Me.columnFax.MaxLength = 15
            Me.columnEmail.DefaultValue = CType("",String)
            Me.columnEmail.MaxLength = 100
            Me.columnPosition.DefaultValue = CType("",String)
            Me.columnPosition.MaxLength = 50
            Me.columnLatitude.DefaultValue = CType(0,Decimal)
            Me.columnLongitude.DefaultValue = CType(0,Decimal)
            Me.columnBenzingLiveUserName.DefaultValue = CType("",String)
            Me.columnBenzingLiveUserName.MaxLength = 50
            Me.columnBenzingLivePW.DefaultValue = CType("",String)
            Me.columnBenzingLivePW.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMembersRow() As MembersRow
            Return CType(Me.NewRow,MembersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MembersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MembersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MembersRowChangedEvent) Is Nothing) Then
                RaiseEvent MembersRowChanged(Me, New MembersRowChangeEvent(CType(e.Row,MembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MembersRowChangingEvent) Is Nothing) Then
                RaiseEvent MembersRowChanging(Me, New MembersRowChangeEvent(CType(e.Row,MembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MembersRowDeletedEvent) Is Nothing) Then
                RaiseEvent MembersRowDeleted(Me, New MembersRowChangeEvent(CType(e.Row,MembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MembersRowDeletingEvent) Is Nothing) Then
                RaiseEvent MembersRowDeleting(Me, New MembersRowChangeEvent(CType(e.Row,MembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMembersRow(ByVal row As MembersRow)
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
            attribute2.FixedValue = "MembersDataTable"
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
    Partial Public Class BirdsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BirdsRow)
        
        Private columnMemberNo As Global.System.Data.DataColumn
        
        Private columnRingNo As Global.System.Data.DataColumn
        
        Private columnRingNoVal As Global.System.Data.DataColumn
        
        Private columnLetters As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Birds"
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
        Public ReadOnly Property MemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingNoValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNoVal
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BirdsRow
            Get
                Return CType(Me.Rows(index),BirdsRow)
            End Get
        End Property
        
        Public Event BirdsRowChanging As BirdsRowChangeEventHandler
        
        Public Event BirdsRowChanged As BirdsRowChangeEventHandler
        
        Public Event BirdsRowDeleting As BirdsRowChangeEventHandler
        
        Public Event BirdsRowDeleted As BirdsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBirdsRow(ByVal row As BirdsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBirdsRow(ByVal parentMembersRowByFK_Members_Birds As MembersRow, ByVal RingNo As String, ByVal RingNoVal As Integer, ByVal Letters As String, ByVal Year As String, ByVal Colour As String, ByVal Sex As String) As BirdsRow
            Dim rowBirdsRow As BirdsRow = CType(Me.NewRow,BirdsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RingNo, RingNoVal, Letters, Year, Colour, Sex}
            If (Not (parentMembersRowByFK_Members_Birds) Is Nothing) Then
                columnValuesArray(0) = parentMembersRowByFK_Members_Birds(0)
            End If
            rowBirdsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBirdsRow)
            Return rowBirdsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMemberNoRingNoValLettersYear(ByVal MemberNo As String, ByVal RingNoVal As Integer, ByVal Letters As String, ByVal Year As String) As BirdsRow
            Return CType(Me.Rows.Find(New Object() {MemberNo, RingNoVal, Letters, Year}),BirdsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BirdsDataTable = CType(MyBase.Clone,BirdsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BirdsDataTable()
        End Function
        
    End Class
    
End Class
