Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PigeonUniverseDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of PigeonUniverseDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLOCKTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOCKTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLOCKDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOCKDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RINGSECTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRINGSECTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RINGNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRINGNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEX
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PigeonUniverseDataRow
            Get
                Return CType(Me.Rows(index),PigeonUniverseDataRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPigeonUniverseDataRow(ByVal row As PigeonUniverseDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPigeonUniverseDataRow( _
                    ByVal RECID As String,  _
                    ByVal POSC As String,  _
                    ByVal POSD As String,  _
                    ByVal POSO As String,  _
                    ByVal RACECODE As String,  _
                    ByVal LOFTNO As String,  _
                    ByVal NAME As String,  _
                    ByVal CLUBABBR As String,  _
                    ByVal DIVCODE As String,  _
                    ByVal DISTANCE As String,  _
                    ByVal CLOCKTIME As String,  _
                    ByVal CLOCKDATE As String,  _
                    ByVal MPM As String,  _
                    ByVal RINGSECTION As String,  _
                    ByVal YEAR As String,  _
                    ByVal RINGNO As String,  _
                    ByVal COLOUR As String,  _
                    ByVal SEX As String) As PigeonUniverseDataRow
            Dim rowPigeonUniverseDataRow As PigeonUniverseDataRow = CType(Me.NewRow,PigeonUniverseDataRow)
            Dim columnValuesArray() As Object = New Object() {RECID, POSC, POSD, POSO, RACECODE, LOFTNO, NAME, CLUBABBR, DIVCODE, DISTANCE, CLOCKTIME, CLOCKDATE, MPM, RINGSECTION, YEAR, RINGNO, COLOUR, SEX}
            rowPigeonUniverseDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPigeonUniverseDataRow)
            Return rowPigeonUniverseDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PigeonUniverseDataDataTable = CType(MyBase.Clone,PigeonUniverseDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PigeonUniverseDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRECID = Me.Columns("RECID")
            Me.columnPOSC = Me.Columns("POSC")
            Me.columnPOSD = Me.Columns("POSD")
            Me.columnPOSO = Me.Columns("POSO")
            Me.columnRACECODE = Me.Columns("RACECODE")
            Me.columnLOFTNO = Me.Columns("LOFTNO")
            Me.columnNAME = Me.Columns("NAME")
            Me.columnCLUBABBR = Me.Columns("CLUBABBR")
            Me.columnDIVCODE = Me.Columns("DIVCODE")
            Me.columnDISTANCE = Me.Columns("DISTANCE")
            Me.columnCLOCKTIME = Me.Columns("CLOCKTIME")
            Me.columnCLOCKDATE = Me.Columns("CLOCKDATE")
            Me.columnMPM = Me.Columns("MPM")
            Me.columnRINGSECTION = Me.Columns("RINGSECTION")
            Me.columnYEAR = Me.Columns("YEAR")
            Me.columnRINGNO = Me.Columns("RINGNO")
            Me.columnCOLOUR = Me.Columns("COLOUR")
            Me.columnSEX = Me.Columns("SEX")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRECID = New Global.System.Data.DataColumn("RECID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRECID)
            Me.columnPOSC = New Global.System.Data.DataColumn("POSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPOSC)
            Me.columnPOSD = New Global.System.Data.DataColumn("POSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPOSD)
            Me.columnPOSO = New Global.System.Data.DataColumn("POSO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPOSO)
            Me.columnRACECODE = New Global.System.Data.DataColumn("RACECODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRACECODE)
            Me.columnLOFTNO = New Global.System.Data.DataColumn("LOFTNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLOFTNO)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNAME)
            Me.columnCLUBABBR = New Global.System.Data.DataColumn("CLUBABBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCLUBABBR)
            Me.columnDIVCODE = New Global.System.Data.DataColumn("DIVCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDIVCODE)
            Me.columnDISTANCE = New Global.System.Data.DataColumn("DISTANCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDISTANCE)
            Me.columnCLOCKTIME = New Global.System.Data.DataColumn("CLOCKTIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCLOCKTIME)
            Me.columnCLOCKDATE = New Global.System.Data.DataColumn("CLOCKDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCLOCKDATE)
            Me.columnMPM = New Global.System.Data.DataColumn("MPM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMPM)
            Me.columnRINGSECTION = New Global.System.Data.DataColumn("RINGSECTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRINGSECTION)
            Me.columnYEAR = New Global.System.Data.DataColumn("YEAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYEAR)
            Me.columnRINGNO = New Global.System.Data.DataColumn("RINGNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRINGNO)
            Me.columnCOLOUR = New Global.System.Data.DataColumn("COLOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOLOUR)
            Me.columnSEX = New Global.System.Data.DataColumn("SEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSEX)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPigeonUniverseDataRow() As PigeonUniverseDataRow
            Return CType(Me.NewRow,PigeonUniverseDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PigeonUniverseDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PigeonUniverseDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PigeonUniverseDataRowChangedEvent) Is Nothing) Then
                RaiseEvent PigeonUniverseDataRowChanged(Me, New PigeonUniverseDataRowChangeEvent(CType(e.Row,PigeonUniverseDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PigeonUniverseDataRowChangingEvent) Is Nothing) Then
                RaiseEvent PigeonUniverseDataRowChanging(Me, New PigeonUniverseDataRowChangeEvent(CType(e.Row,PigeonUniverseDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PigeonUniverseDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent PigeonUniverseDataRowDeleted(Me, New PigeonUniverseDataRowChangeEvent(CType(e.Row,PigeonUniverseDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PigeonUniverseDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent PigeonUniverseDataRowDeleting(Me, New PigeonUniverseDataRowChangeEvent(CType(e.Row,PigeonUniverseDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePigeonUniverseDataRow(ByVal row As PigeonUniverseDataRow)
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
            attribute2.FixedValue = "PigeonUniverseDataDataTable"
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
    Partial Public Class TruckRaceProgramDataTable
        Inherits Global.System.Data.TypedTableBase(Of TruckRaceProgramRow)
        
        Private columnRaceName As Global.System.Data.DataColumn
        
        Private columnRacePoint As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnReleaseDT As Global.System.Data.DataColumn
        
        Private columnRaceNo As Global.System.Data.DataColumn
        
        Private columnRace1 As Global.System.Data.DataColumn
        
        Private columnRace2 As Global.System.Data.DataColumn
        
        Private columnS3 As Global.System.Data.DataColumn
        
        Private columnS4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TruckRaceProgram"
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
        Public ReadOnly Property RacePointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRacePoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaseDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaseDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RaceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Race1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Race2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TruckRaceProgramRow
            Get
                Return CType(Me.Rows(index),TruckRaceProgramRow)
            End Get
        End Property
        
        Public Event TruckRaceProgramRowChanging As TruckRaceProgramRowChangeEventHandler
        
        Public Event TruckRaceProgramRowChanged As TruckRaceProgramRowChangeEventHandler
        
        Public Event TruckRaceProgramRowDeleting As TruckRaceProgramRowChangeEventHandler
        
        Public Event TruckRaceProgramRowDeleted As TruckRaceProgramRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTruckRaceProgramRow(ByVal row As TruckRaceProgramRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTruckRaceProgramRow(ByVal RaceName As String, ByVal RacePoint As String, ByVal Category As String, ByVal ReleaseDT As Date, ByVal RaceNo As Integer, ByVal Race1 As String, ByVal Race2 As String, ByVal S3 As String, ByVal S4 As String) As TruckRaceProgramRow
            Dim rowTruckRaceProgramRow As TruckRaceProgramRow = CType(Me.NewRow,TruckRaceProgramRow)
            Dim columnValuesArray() As Object = New Object() {RaceName, RacePoint, Category, ReleaseDT, RaceNo, Race1, Race2, S3, S4}
            rowTruckRaceProgramRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTruckRaceProgramRow)
            Return rowTruckRaceProgramRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRaceName(ByVal RaceName As String) As TruckRaceProgramRow
            Return CType(Me.Rows.Find(New Object() {RaceName}),TruckRaceProgramRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TruckRaceProgramDataTable = CType(MyBase.Clone,TruckRaceProgramDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TruckRaceProgramDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRaceName = Me.Columns("RaceName")
            Me.columnRacePoint = Me.Columns("RacePoint")
            Me.columnCategory = Me.Columns("Category")
            Me.columnReleaseDT = Me.Columns("ReleaseDT")
            Me.columnRaceNo = Me.Columns("RaceNo")
            Me.columnRace1 = Me.Columns("Race1")
            Me.columnRace2 = Me.Columns("Race2")
            Me.columnS3 = Me.Columns("S3")
            Me.columnS4 = Me.Columns("S4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRaceName = New Global.System.Data.DataColumn("RaceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRaceName)
            Me.columnRacePoint = New Global.System.Data.DataColumn("RacePoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRacePoint)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCategory)
            Me.columnReleaseDT = New Global.System.Data.DataColumn("ReleaseDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnReleaseDT)
            Me.columnRaceNo = New Global.System.Data.DataColumn("RaceNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRaceNo)
            Me.columnRace1 = New Global.System.Data.DataColumn("Race1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRace1)
            Me.columnRace2 = New Global.System.Data.DataColumn("Race2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRace2)
            Me.columnS3 = New Global.System.Data.DataColumn("S3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnS3)
            Me.columnS4 = New Global.System.Data.DataColumn("S4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnS4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRaceName}, true))
            Me.columnRaceName.AllowDBNull = false
            Me.columnRaceName.Unique = true
            Me.columnRaceName.MaxLength = 100
            Me.columnRacePoint.DefaultValue = CType("",String)
            Me.columnRacePoint.MaxLength = 100
            Me.columnCategory.DefaultValue = CType("",String)
            Me.columnCategory.MaxLength = 50
            Me.columnRace1.DefaultValue = CType("",String)
            Me.columnRace1.MaxLength = 30
            Me.columnRace2.DefaultValue = CType("",String)
            Me.columnRace2.MaxLength = 30
            Me.columnS3.DefaultValue = CType("",String)
            Me.columnS3.MaxLength = 30
            Me.columnS4.DefaultValue = CType("",String)
            Me.columnS4.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTruckRaceProgramRow() As TruckRaceProgramRow
            Return CType(Me.NewRow,TruckRaceProgramRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TruckRaceProgramRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TruckRaceProgramRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TruckRaceProgramRowChangedEvent) Is Nothing) Then
                RaiseEvent TruckRaceProgramRowChanged(Me, New TruckRaceProgramRowChangeEvent(CType(e.Row,TruckRaceProgramRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TruckRaceProgramRowChangingEvent) Is Nothing) Then
                RaiseEvent TruckRaceProgramRowChanging(Me, New TruckRaceProgramRowChangeEvent(CType(e.Row,TruckRaceProgramRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
