Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TempMembersDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempMembersRow)
        
        Private columnMemberNo As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnFullNames As Global.System.Data.DataColumn
        
        Private columnInitials As Global.System.Data.DataColumn
        
        Private columnIdNo As Global.System.Data.DataColumn
        
        Private columnLoftName As Global.System.Data.DataColumn
        
        Private columnLoftAddress1 As Global.System.Data.DataColumn
        
        Private columnLoftAddress2 As Global.System.Data.DataColumn
        
        Private columnLoftAddress3 As Global.System.Data.DataColumn
        
        Private columnLoftZip As Global.System.Data.DataColumn
        
        Private columnPostalAdr1 As Global.System.Data.DataColumn
        
        Private columnPostalAdr2 As Global.System.Data.DataColumn
        
        Private columnPostalAdr3 As Global.System.Data.DataColumn
        
        Private columnPostalZip As Global.System.Data.DataColumn
        
        Private columnClockUsed As Global.System.Data.DataColumn
        
        Private columnClubFullName As Global.System.Data.DataColumn
        
        Private columnClubAbrev As Global.System.Data.DataColumn
        
        Private columnOrgFullName As Global.System.Data.DataColumn
        
        Private columnOrgAbrev As Global.System.Data.DataColumn
        
        Private columnLeague As Global.System.Data.DataColumn
        
        Private columnTelH As Global.System.Data.DataColumn
        
        Private columnTelW As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columnBenzingLiveUserName As Global.System.Data.DataColumn
        
        Private columnBenzingLivePW As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TempMembers"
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
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullNames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostalAdr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAdr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostalAdr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAdr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostalAdr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAdr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClockUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClockUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubFullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubAbrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubAbrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrgFullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrgAbrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgAbrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeagueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeague
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BenzingLiveUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenzingLiveUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BenzingLivePWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenzingLivePW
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TempMembersRow
            Get
                Return CType(Me.Rows(index),TempMembersRow)
            End Get
        End Property
        
        Public Event TempMembersRowChanging As TempMembersRowChangeEventHandler
        
        Public Event TempMembersRowChanged As TempMembersRowChangeEventHandler
        
        Public Event TempMembersRowDeleting As TempMembersRowChangeEventHandler
        
        Public Event TempMembersRowDeleted As TempMembersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTempMembersRow(ByVal row As TempMembersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTempMembersRow( _
                    ByVal MemberNo As String,  _
                    ByVal Surname As String,  _
                    ByVal FullNames As String,  _
                    ByVal Initials As String,  _
                    ByVal IdNo As String,  _
                    ByVal LoftName As String,  _
                    ByVal LoftAddress1 As String,  _
                    ByVal LoftAddress2 As String,  _
                    ByVal LoftAddress3 As String,  _
                    ByVal LoftZip As String,  _
                    ByVal PostalAdr1 As String,  _
                    ByVal PostalAdr2 As String,  _
                    ByVal PostalAdr3 As String,  _
                    ByVal PostalZip As String,  _
                    ByVal ClockUsed As String,  _
                    ByVal ClubFullName As String,  _
                    ByVal ClubAbrev As String,  _
                    ByVal OrgFullName As String,  _
                    ByVal OrgAbrev As String,  _
                    ByVal League As String,  _
                    ByVal TelH As String,  _
                    ByVal TelW As String,  _
                    ByVal Cell As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal Position As String,  _
                    ByVal Latitude As Decimal,  _
                    ByVal Longitude As Decimal,  _
                    ByVal BenzingLiveUserName As String,  _
                    ByVal BenzingLivePW As String) As TempMembersRow
            Dim rowTempMembersRow As TempMembersRow = CType(Me.NewRow,TempMembersRow)
            Dim columnValuesArray() As Object = New Object() {MemberNo, Surname, FullNames, Initials, IdNo, LoftName, LoftAddress1, LoftAddress2, LoftAddress3, LoftZip, PostalAdr1, PostalAdr2, PostalAdr3, PostalZip, ClockUsed, ClubFullName, ClubAbrev, OrgFullName, OrgAbrev, League, TelH, TelW, Cell, Fax, Email, Position, Latitude, Longitude, BenzingLiveUserName, BenzingLivePW}
            rowTempMembersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTempMembersRow)
            Return rowTempMembersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMemberNoLoftName(ByVal MemberNo As String, ByVal LoftName As String) As TempMembersRow
            Return CType(Me.Rows.Find(New Object() {MemberNo, LoftName}),TempMembersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempMembersDataTable = CType(MyBase.Clone,TempMembersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempMembersDataTable()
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
        Public Function NewTempMembersRow() As TempMembersRow
            Return CType(Me.NewRow,TempMembersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempMembersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempMembersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TempMembersRowChangedEvent) Is Nothing) Then
                RaiseEvent TempMembersRowChanged(Me, New TempMembersRowChangeEvent(CType(e.Row,TempMembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TempMembersRowChangingEvent) Is Nothing) Then
                RaiseEvent TempMembersRowChanging(Me, New TempMembersRowChangeEvent(CType(e.Row,TempMembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TempMembersRowDeletedEvent) Is Nothing) Then
                RaiseEvent TempMembersRowDeleted(Me, New TempMembersRowChangeEvent(CType(e.Row,TempMembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TempMembersRowDeletingEvent) Is Nothing) Then
                RaiseEvent TempMembersRowDeleting(Me, New TempMembersRowChangeEvent(CType(e.Row,TempMembersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTempMembersRow(ByVal row As TempMembersRow)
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
            attribute2.FixedValue = "TempMembersDataTable"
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
    
End Class
