Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SanpoDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of SanpoDataRow)
        
        Private columnRECID As Global.System.Data.DataColumn
        
        Private columnPOSO As Global.System.Data.DataColumn
        
        Private columnPOSD As Global.System.Data.DataColumn
        
        Private columnPOSC As Global.System.Data.DataColumn
        
        Private columnLOFTNO As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnJUNIOR As Global.System.Data.DataColumn
        
        Private columnCLUBABBR As Global.System.Data.DataColumn
        
        Private columnCLUBNO As Global.System.Data.DataColumn
        
        Private columnORG As Global.System.Data.DataColumn
        
        Private columnDIVISIE As Global.System.Data.DataColumn
        
        Private columnDISTANCE As Global.System.Data.DataColumn
        
        Private columnCLOCKTIME As Global.System.Data.DataColumn
        
        Private columnCLOCKDATE As Global.System.Data.DataColumn
        
        Private columnFAULT As Global.System.Data.DataColumn
        
        Private columnMPM As Global.System.Data.DataColumn
        
        Private columnRINGNO As Global.System.Data.DataColumn
        
        Private columnRINGSECTION As Global.System.Data.DataColumn
        
        Private columnYEAR As Global.System.Data.DataColumn
        
        Private columnCOLOUR As Global.System.Data.DataColumn
        
        Private columnSEX As Global.System.Data.DataColumn
        
        Private columnVARIANCE As Global.System.Data.DataColumn
        
        Private columnWINNINGMARGIN As Global.System.Data.DataColumn
        
        Private columnPAYOUT As Global.System.Data.DataColumn
        
        Private columnPOOLS As Global.System.Data.DataColumn
        
        Private columnNTFS As Global.System.Data.DataColumn
        
        Private columnRACECODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SanpoData"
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
        Public ReadOnly Property RECIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOFTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOFTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JUNIORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUNIOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLUBABBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUBABBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLUBNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUBNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVISIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVISIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISTANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISTANCE
            End Get
        End Property
        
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
        Public ReadOnly Property FAULTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAULT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RINGNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRINGNO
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VARIANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVARIANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WINNINGMARGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWINNINGMARGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POOLSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOOLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NTFSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNTFS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RACECODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRACECODE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SanpoDataRow
            Get
                Return CType(Me.Rows(index),SanpoDataRow)
            End Get
        End Property
        
        Public Event SanpoDataRowChanging As SanpoDataRowChangeEventHandler
        
        Public Event SanpoDataRowChanged As SanpoDataRowChangeEventHandler
        
        Public Event SanpoDataRowDeleting As SanpoDataRowChangeEventHandler
        
        Public Event SanpoDataRowDeleted As SanpoDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSanpoDataRow(ByVal row As SanpoDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSanpoDataRow( _
                    ByVal RECID As String,  _
                    ByVal POSO As Integer,  _
                    ByVal POSD As Integer,  _
                    ByVal POSC As Integer,  _
                    ByVal LOFTNO As String,  _
                    ByVal NAME As String,  _
                    ByVal JUNIOR As String,  _
                    ByVal CLUBABBR As String,  _
                    ByVal CLUBNO As String,  _
                    ByVal ORG As String,  _
                    ByVal DIVISIE As String,  _
                    ByVal DISTANCE As Integer,  _
                    ByVal CLOCKTIME As String,  _
                    ByVal CLOCKDATE As String,  _
                    ByVal FAULT As String,  _
                    ByVal MPM As Decimal,  _
                    ByVal RINGNO As String,  _
                    ByVal RINGSECTION As String,  _
                    ByVal YEAR As String,  _
                    ByVal COLOUR As String,  _
                    ByVal SEX As String,  _
                    ByVal VARIANCE As Integer,  _
                    ByVal WINNINGMARGIN As String,  _
                    ByVal PAYOUT As String,  _
                    ByVal POOLS As String,  _
                    ByVal NTFS As String,  _
                    ByVal RACECODE As String) As SanpoDataRow
            Dim rowSanpoDataRow As SanpoDataRow = CType(Me.NewRow,SanpoDataRow)
            Dim columnValuesArray() As Object = New Object() {RECID, POSO, POSD, POSC, LOFTNO, NAME, JUNIOR, CLUBABBR, CLUBNO, ORG, DIVISIE, DISTANCE, CLOCKTIME, CLOCKDATE, FAULT, MPM, RINGNO, RINGSECTION, YEAR, COLOUR, SEX, VARIANCE, WINNINGMARGIN, PAYOUT, POOLS, NTFS, RACECODE}
            rowSanpoDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSanpoDataRow)
            Return rowSanpoDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRINGNORINGSECTIONYEAR(ByVal RINGNO As String, ByVal RINGSECTION As String, ByVal YEAR As String) As SanpoDataRow
            Return CType(Me.Rows.Find(New Object() {RINGNO, RINGSECTION, YEAR}),SanpoDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SanpoDataDataTable = CType(MyBase.Clone,SanpoDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SanpoDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRECID = MyBase.Columns("RECID")
            Me.columnPOSO = MyBase.Columns("POSO")
            Me.columnPOSD = MyBase.Columns("POSD")
            Me.columnPOSC = MyBase.Columns("POSC")
            Me.columnLOFTNO = MyBase.Columns("LOFTNO")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnJUNIOR = MyBase.Columns("JUNIOR")
            Me.columnCLUBABBR = MyBase.Columns("CLUBABBR")
            Me.columnCLUBNO = MyBase.Columns("CLUBNO")
            Me.columnORG = MyBase.Columns("ORG")
            Me.columnDIVISIE = MyBase.Columns("DIVISIE")
            Me.columnDISTANCE = MyBase.Columns("DISTANCE")
            Me.columnCLOCKTIME = MyBase.Columns("CLOCKTIME")
            Me.columnCLOCKDATE = MyBase.Columns("CLOCKDATE")
            Me.columnFAULT = MyBase.Columns("FAULT")
            Me.columnMPM = MyBase.Columns("MPM")
            Me.columnRINGNO = MyBase.Columns("RINGNO")
            Me.columnRINGSECTION = MyBase.Columns("RINGSECTION")
            Me.columnYEAR = MyBase.Columns("YEAR")
            Me.columnCOLOUR = MyBase.Columns("COLOUR")
            Me.columnSEX = MyBase.Columns("SEX")
            Me.columnVARIANCE = MyBase.Columns("VARIANCE")
            Me.columnWINNINGMARGIN = MyBase.Columns("WINNINGMARGIN")
            Me.columnPAYOUT = MyBase.Columns("PAYOUT")
            Me.columnPOOLS = MyBase.Columns("POOLS")
            Me.columnNTFS = MyBase.Columns("NTFS")
            Me.columnRACECODE = MyBase.Columns("RACECODE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRECID = New Global.System.Data.DataColumn("RECID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECID)
            Me.columnPOSO = New Global.System.Data.DataColumn("POSO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSO)
            Me.columnPOSD = New Global.System.Data.DataColumn("POSD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSD)
            Me.columnPOSC = New Global.System.Data.DataColumn("POSC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSC)
            Me.columnLOFTNO = New Global.System.Data.DataColumn("LOFTNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOFTNO)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnJUNIOR = New Global.System.Data.DataColumn("JUNIOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUNIOR)
            Me.columnCLUBABBR = New Global.System.Data.DataColumn("CLUBABBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUBABBR)
            Me.columnCLUBNO = New Global.System.Data.DataColumn("CLUBNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUBNO)
            Me.columnORG = New Global.System.Data.DataColumn("ORG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORG)
            Me.columnDIVISIE = New Global.System.Data.DataColumn("DIVISIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISIE)
            Me.columnDISTANCE = New Global.System.Data.DataColumn("DISTANCE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISTANCE)
            Me.columnCLOCKTIME = New Global.System.Data.DataColumn("CLOCKTIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOCKTIME)
            Me.columnCLOCKDATE = New Global.System.Data.DataColumn("CLOCKDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOCKDATE)
            Me.columnFAULT = New Global.System.Data.DataColumn("FAULT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAULT)
            Me.columnMPM = New Global.System.Data.DataColumn("MPM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPM)
            Me.columnRINGNO = New Global.System.Data.DataColumn("RINGNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRINGNO)
            Me.columnRINGSECTION = New Global.System.Data.DataColumn("RINGSECTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRINGSECTION)
            Me.columnYEAR = New Global.System.Data.DataColumn("YEAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYEAR)
            Me.columnCOLOUR = New Global.System.Data.DataColumn("COLOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOUR)
            Me.columnSEX = New Global.System.Data.DataColumn("SEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEX)
            Me.columnVARIANCE = New Global.System.Data.DataColumn("VARIANCE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVARIANCE)
            Me.columnWINNINGMARGIN = New Global.System.Data.DataColumn("WINNINGMARGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWINNINGMARGIN)
            Me.columnPAYOUT = New Global.System.Data.DataColumn("PAYOUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYOUT)
            Me.columnPOOLS = New Global.System.Data.DataColumn("POOLS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOOLS)
            Me.columnNTFS = New Global.System.Data.DataColumn("NTFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTFS)
            Me.columnRACECODE = New Global.System.Data.DataColumn("RACECODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRACECODE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SanpoDataKey1", New Global.System.Data.DataColumn() {Me.columnRINGNO, Me.columnRINGSECTION, Me.columnYEAR}, true))
            Me.columnRINGNO.AllowDBNull = false
            Me.columnRINGSECTION.AllowDBNull = false
            Me.columnYEAR.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSanpoDataRow() As SanpoDataRow
            Return CType(Me.NewRow,SanpoDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SanpoDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SanpoDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SanpoDataRowChanged(Me, New SanpoDataRowChangeEvent(CType(e.Row,SanpoDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SanpoDataRowChanging(Me, New SanpoDataRowChangeEvent(CType(e.Row,SanpoDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SanpoDataRowDeleted(Me, New SanpoDataRowChangeEvent(CType(e.Row,SanpoDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SanpoDataRowDeleting(Me, New SanpoDataRowChangeEvent(CType(e.Row,SanpoDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSanpoDataRow(ByVal row As SanpoDataRow)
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
            attribute2.FixedValue = "SanpoDataDataTable"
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
    Partial Public Class PigeonUniverseDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of PigeonUniverseDataRow)
        
        Private columnRECID As Global.System.Data.DataColumn
        
        Private columnPOSC As Global.System.Data.DataColumn
        
        Private columnPOSD As Global.System.Data.DataColumn
        
        Private columnPOSO As Global.System.Data.DataColumn
        
        Private columnRACECODE As Global.System.Data.DataColumn
        
        Private columnLOFTNO As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnCLUBABBR As Global.System.Data.DataColumn
        
        Private columnDIVCODE As Global.System.Data.DataColumn
        
        Private columnDISTANCE As Global.System.Data.DataColumn
        
        Private columnCLOCKTIME As Global.System.Data.DataColumn
        
        Private columnCLOCKDATE As Global.System.Data.DataColumn
        
        Private columnMPM As Global.System.Data.DataColumn
        
        Private columnRINGSECTION As Global.System.Data.DataColumn
        
        Private columnYEAR As Global.System.Data.DataColumn
        
        Private columnRINGNO As Global.System.Data.DataColumn
        
        Private columnCOLOUR As Global.System.Data.DataColumn
        
        Private columnSEX As Global.System.Data.DataColumn
        
        Public Event PigeonUniverseDataRowChanging As PigeonUniverseDataRowChangeEventHandler
        
        Public Event PigeonUniverseDataRowChanged As PigeonUniverseDataRowChangeEventHandler
        
        Public Event PigeonUniverseDataRowDeleting As PigeonUniverseDataRowChangeEventHandler
        
        Public Event PigeonUniverseDataRowDeleted As PigeonUniverseDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PigeonUniverseData"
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
        Public ReadOnly Property RECIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RACECODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRACECODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOFTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOFTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLUBABBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUBABBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISTANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISTANCE
            End Get
        End Property
        
    End Class
    
End Class
