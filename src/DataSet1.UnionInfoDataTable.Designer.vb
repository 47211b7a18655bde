Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class UnionInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of UnionInfoRow)
        
        Private columnUnionName As Global.System.Data.DataColumn
        
        Private columnSecPerHour As Global.System.Data.DataColumn
        
        Private columnUnlockKey As Global.System.Data.DataColumn
        
        Private columnUnionAbrev As Global.System.Data.DataColumn
        
        Private columnDarkHoursLat As Global.System.Data.DataColumn
        
        Private columnDarkHoursLong As Global.System.Data.DataColumn
        
        Private columnMinAfterSunset As Global.System.Data.DataColumn
        
        Private columnMinBeforeSunrise As Global.System.Data.DataColumn
        
        Private columnUTCtime As Global.System.Data.DataColumn
        
        Private columnPool1 As Global.System.Data.DataColumn
        
        Private columnPool2 As Global.System.Data.DataColumn
        
        Private columnPool3 As Global.System.Data.DataColumn
        
        Private columnPool4 As Global.System.Data.DataColumn
        
        Private columnPool5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UnionInfo"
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
        Public ReadOnly Property UnionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecPerHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecPerHour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnlockKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnlockKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionAbrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionAbrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarkHoursLatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarkHoursLat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarkHoursLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarkHoursLong
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinAfterSunsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAfterSunset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinBeforeSunriseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinBeforeSunrise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTCtimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTCtime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UnionInfoRow
            Get
                Return CType(Me.Rows(index),UnionInfoRow)
            End Get
        End Property
        
        Public Event UnionInfoRowChanging As UnionInfoRowChangeEventHandler
        
        Public Event UnionInfoRowChanged As UnionInfoRowChangeEventHandler
        
        Public Event UnionInfoRowDeleting As UnionInfoRowChangeEventHandler
        
        Public Event UnionInfoRowDeleted As UnionInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUnionInfoRow(ByVal row As UnionInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUnionInfoRow(ByVal UnionName As String, ByVal SecPerHour As Integer, ByVal UnlockKey As String, ByVal UnionAbrev As String, ByVal DarkHoursLat As Decimal, ByVal DarkHoursLong As Decimal, ByVal MinAfterSunset As Integer, ByVal MinBeforeSunrise As Integer, ByVal UTCtime As Decimal, ByVal Pool1 As String, ByVal Pool2 As String, ByVal Pool3 As String, ByVal Pool4 As String, ByVal Pool5 As String) As UnionInfoRow
            Dim rowUnionInfoRow As UnionInfoRow = CType(Me.NewRow,UnionInfoRow)
            Dim columnValuesArray() As Object = New Object() {(UnionName), (SecPerHour), (UnlockKey), (UnionAbrev), (DarkHoursLat), (DarkHoursLong), (MinAfterSunset), (MinBeforeSunrise), (UTCtime), (Pool1), (Pool2), (Pool3), (Pool4), (Pool5)}
            rowUnionInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUnionInfoRow)
            Return rowUnionInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUnionName(ByVal UnionName As String) As UnionInfoRow
            Return CType(Me.Rows.Find(New Object() {UnionName}),UnionInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UnionInfoDataTable = CType(MyBase.Clone,UnionInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UnionInfoDataTable()
        End Function
        
    End Class
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableUnionInfo = CType(MyBase.Tables("UnionInfo"),UnionInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnionInfo) Is Nothing) Then
                Me.tableUnionInfo.InitVars
            End If
        End If
        Me.tableClubs = CType(MyBase.Tables("Clubs"),ClubsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClubs) Is Nothing) Then
                Me.tableClubs.InitVars
            End If
        End If
        Me.tableFederations = CType(MyBase.Tables("Federations"),FederationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFederations) Is Nothing) Then
                Me.tableFederations.InitVars
            End If
        End If
        Me.tableCombines = CType(MyBase.Tables("Combines"),CombinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCombines) Is Nothing) Then
                Me.tableCombines.InitVars
            End If
        End If
        Me.tableMembers = CType(MyBase.Tables("Members"),MembersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMembers) Is Nothing) Then
                Me.tableMembers.InitVars
            End If
        End If
        Me.tableBirds = CType(MyBase.Tables("Birds"),BirdsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirds) Is Nothing) Then
                Me.tableBirds.InitVars
            End If
        End If
        Me.tableRacePoints = CType(MyBase.Tables("RacePoints"),RacePointsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRacePoints) Is Nothing) Then
                Me.tableRacePoints.InitVars
            End If
        End If
        Me.tableRaceProgram = CType(MyBase.Tables("RaceProgram"),RaceProgramDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaceProgram) Is Nothing) Then
                Me.tableRaceProgram.InitVars
            End If
        End If
        Me.tableSchemes = CType(MyBase.Tables("Schemes"),SchemesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchemes) Is Nothing) Then
                Me.tableSchemes.InitVars
            End If
        End If
        Me.tableParticipants = CType(MyBase.Tables("Participants"),ParticipantsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipants) Is Nothing) Then
                Me.tableParticipants.InitVars
            End If
        End If
        Me.tableClockDetail = CType(MyBase.Tables("ClockDetail"),ClockDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClockDetail) Is Nothing) Then
                Me.tableClockDetail.InitVars
            End If
        End If
        Me.tableRaceResults = CType(MyBase.Tables("RaceResults"),RaceResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaceResults) Is Nothing) Then
                Me.tableRaceResults.InitVars
            End If
        End If
        Me.tableTempBirds = CType(MyBase.Tables("TempBirds"),TempBirdsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempBirds) Is Nothing) Then
                Me.tableTempBirds.InitVars
            End If
        End If
        Me.tableElectronicClocks = CType(MyBase.Tables("ElectronicClocks"),ElectronicClocksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElectronicClocks) Is Nothing) Then
                Me.tableElectronicClocks.InitVars
            End If
        End If
        Me.tableTempRaceResults = CType(MyBase.Tables("TempRaceResults"),TempRaceResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempRaceResults) Is Nothing) Then
                Me.tableTempRaceResults.InitVars
            End If
        End If
        Me.tableGetSchemeLog = CType(MyBase.Tables("GetSchemeLog"),GetSchemeLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSchemeLog) Is Nothing) Then
                Me.tableGetSchemeLog.InitVars
            End If
        End If
        Me.tableGetOverallLog = CType(MyBase.Tables("GetOverallLog"),GetOverallLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetOverallLog) Is Nothing) Then
                Me.tableGetOverallLog.InitVars
            End If
        End If
        Me.tableRaceResultsForDisplay = CType(MyBase.Tables("RaceResultsForDisplay"),RaceResultsForDisplayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaceResultsForDisplay) Is Nothing) Then
                Me.tableRaceResultsForDisplay.InitVars
            End If
        End If
        Me.tableSchemeLog = CType(MyBase.Tables("SchemeLog"),SchemeLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchemeLog) Is Nothing) Then
                Me.tableSchemeLog.InitVars
            End If
        End If
        Me.tableBirdsLog = CType(MyBase.Tables("BirdsLog"),BirdsLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirdsLog) Is Nothing) Then
                Me.tableBirdsLog.InitVars
            End If
        End If
        Me.tableBirdsOverallLog = CType(MyBase.Tables("BirdsOverallLog"),BirdsOverallLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirdsOverallLog) Is Nothing) Then
                Me.tableBirdsOverallLog.InitVars
            End If
        End If
        Me.tableDistances = CType(MyBase.Tables("Distances"),DistancesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDistances) Is Nothing) Then
                Me.tableDistances.InitVars
            End If
        End If
        Me.tableTempMembers = CType(MyBase.Tables("TempMembers"),TempMembersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempMembers) Is Nothing) Then
                Me.tableTempMembers.InitVars
            End If
        End If
        Me.tableTempRaceResultsNoBoard = CType(MyBase.Tables("TempRaceResultsNoBoard"),TempRaceResultsNoBoardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempRaceResultsNoBoard) Is Nothing) Then
                Me.tableTempRaceResultsNoBoard.InitVars
            End If
        End If
        Me.tableSanpoData = CType(MyBase.Tables("SanpoData"),SanpoDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSanpoData) Is Nothing) Then
                Me.tableSanpoData.InitVars
            End If
        End If
        Me.tablePigeonUniverseData = CType(MyBase.Tables("PigeonUniverseData"),PigeonUniverseDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePigeonUniverseData) Is Nothing) Then
                Me.tablePigeonUniverseData.InitVars
            End If
        End If
        Me.tableTruckRaceProgram = CType(MyBase.Tables("TruckRaceProgram"),TruckRaceProgramDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTruckRaceProgram) Is Nothing) Then
                Me.tableTruckRaceProgram.InitVars
            End If
        End If
        Me.tableTruckRaceResults = CType(MyBase.Tables("TruckRaceResults"),TruckRaceResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTruckRaceResults) Is Nothing) Then
                Me.tableTruckRaceResults.InitVars
            End If
        End If
        Me.tableClubLimits = CType(MyBase.Tables("ClubLimits"),ClubLimitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClubLimits) Is Nothing) Then
                Me.tableClubLimits.InitVars
            End If
        End If
        Me.tableTopigeonClock = CType(MyBase.Tables("TopigeonClock"),TopigeonClockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTopigeonClock) Is Nothing) Then
                Me.tableTopigeonClock.InitVars
            End If
        End If
        Me.tableNewTOpigeonClockTimes = CType(MyBase.Tables("NewTOpigeonClockTimes"),NewTOpigeonClockTimesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNewTOpigeonClockTimes) Is Nothing) Then
                Me.tableNewTOpigeonClockTimes.InitVars
            End If
        End If
        Me.relationFK_RaceProgram_ClockDetail = Me.Relations("FK_RaceProgram_ClockDetail")
        Me.relationFK_RaceProgram_Participants = Me.Relations("FK_RaceProgram_Participants")
        Me.relationFK_Members_Birds = Me.Relations("FK_Members_Birds")
        Me.relationTempMembers_Members = Me.Relations("TempMembers_Members")
        Me.relationFK_RaceProgram_RaceResults = Me.Relations("FK_RaceProgram_RaceResults")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableUnionInfo = New UnionInfoDataTable()
        MyBase.Tables.Add(Me.tableUnionInfo)
        Me.tableClubs = New ClubsDataTable()
        MyBase.Tables.Add(Me.tableClubs)
        Me.tableFederations = New FederationsDataTable()
        MyBase.Tables.Add(Me.tableFederations)
        Me.tableCombines = New CombinesDataTable()
        MyBase.Tables.Add(Me.tableCombines)
        Me.tableMembers = New MembersDataTable()
        MyBase.Tables.Add(Me.tableMembers)
        Me.tableBirds = New BirdsDataTable()
        MyBase.Tables.Add(Me.tableBirds)
        Me.tableRacePoints = New RacePointsDataTable()
        MyBase.Tables.Add(Me.tableRacePoints)
        Me.tableRaceProgram = New RaceProgramDataTable()
        MyBase.Tables.Add(Me.tableRaceProgram)
        Me.tableSchemes = New SchemesDataTable()
        MyBase.Tables.Add(Me.tableSchemes)
        Me.tableParticipants = New ParticipantsDataTable()
        MyBase.Tables.Add(Me.tableParticipants)
        Me.tableClockDetail = New ClockDetailDataTable()
        MyBase.Tables.Add(Me.tableClockDetail)
        Me.tableRaceResults = New RaceResultsDataTable()
        MyBase.Tables.Add(Me.tableRaceResults)
        Me.tableTempBirds = New TempBirdsDataTable()
        MyBase.Tables.Add(Me.tableTempBirds)
        Me.tableElectronicClocks = New ElectronicClocksDataTable()
        MyBase.Tables.Add(Me.tableElectronicClocks)
        Me.tableTempRaceResults = New TempRaceResultsDataTable()
        MyBase.Tables.Add(Me.tableTempRaceResults)
        Me.tableGetSchemeLog = New GetSchemeLogDataTable()
        MyBase.Tables.Add(Me.tableGetSchemeLog)
        Me.tableGetOverallLog = New GetOverallLogDataTable()
        MyBase.Tables.Add(Me.tableGetOverallLog)
        Me.tableRaceResultsForDisplay = New RaceResultsForDisplayDataTable()
        MyBase.Tables.Add(Me.tableRaceResultsForDisplay)
        Me.tableSchemeLog = New SchemeLogDataTable()
        MyBase.Tables.Add(Me.tableSchemeLog)
        Me.tableBirdsLog = New BirdsLogDataTable()
        MyBase.Tables.Add(Me.tableBirdsLog)
        Me.tableBirdsOverallLog = New BirdsOverallLogDataTable()
        MyBase.Tables.Add(Me.tableBirdsOverallLog)
        Me.tableDistances = New DistancesDataTable()
        MyBase.Tables.Add(Me.tableDistances)
        Me.tableTempMembers = New TempMembersDataTable()
        MyBase.Tables.Add(Me.tableTempMembers)
        Me.tableTempRaceResultsNoBoard = New TempRaceResultsNoBoardDataTable()
        MyBase.Tables.Add(Me.tableTempRaceResultsNoBoard)
        Me.tableSanpoData = New SanpoDataDataTable()
        MyBase.Tables.Add(Me.tableSanpoData)
        Me.tablePigeonUniverseData = New PigeonUniverseDataDataTable()
        MyBase.Tables.Add(Me.tablePigeonUniverseData)
        Me.tableTruckRaceProgram = New TruckRaceProgramDataTable()
        MyBase.Tables.Add(Me.tableTruckRaceProgram)
        Me.tableTruckRaceResults = New TruckRaceResultsDataTable()
        MyBase.Tables.Add(Me.tableTruckRaceResults)
        Me.tableClubLimits = New ClubLimitsDataTable()
        MyBase.Tables.Add(Me.tableClubLimits)
        Me.tableTopigeonClock = New TopigeonClockDataTable()
        MyBase.Tables.Add(Me.tableTopigeonClock)
        Me.tableNewTOpigeonClockTimes = New NewTOpigeonClockTimesDataTable()
        MyBase.Tables.Add(Me.tableNewTOpigeonClockTimes)
        Me.relationFK_RaceProgram_ClockDetail = New Global.System.Data.DataRelation("FK_RaceProgram_ClockDetail", New Global.System.Data.DataColumn() {Me.tableRaceProgram.RaceNameColumn}, New Global.System.Data.DataColumn() {Me.tableClockDetail.RaceNameColumn}, false)
        Me.Relations.Add(Me.relationFK_RaceProgram_ClockDetail)
        Me.relationFK_RaceProgram_Participants = New Global.System.Data.DataRelation("FK_RaceProgram_Participants", New Global.System.Data.DataColumn() {Me.tableRaceProgram.RaceNameColumn}, New Global.System.Data.DataColumn() {Me.tableParticipants.RaceNameColumn}, false)
        Me.Relations.Add(Me.relationFK_RaceProgram_Participants)
        Me.relationFK_Members_Birds = New Global.System.Data.DataRelation("FK_Members_Birds", New Global.System.Data.DataColumn() {Me.tableMembers.MemberNoColumn}, New Global.System.Data.DataColumn() {Me.tableBirds.MemberNoColumn}, false)
        Me.Relations.Add(Me.relationFK_Members_Birds)
        Me.relationTempMembers_Members = New Global.System.Data.DataRelation("TempMembers_Members", New Global.System.Data.DataColumn() {Me.tableTempMembers.MemberNoColumn}, New Global.System.Data.DataColumn() {Me.tableMembers.MemberNoColumn}, false)
        Me.Relations.Add(Me.relationTempMembers_Members)
        Me.relationFK_RaceProgram_RaceResults = New Global.System.Data.DataRelation("FK_RaceProgram_RaceResults", New Global.System.Data.DataColumn() {Me.tableRaceProgram.RaceNameColumn}, New Global.System.Data.DataColumn() {Me.tableRaceResults.RaceNameColumn}, false)
        Me.Relations.Add(Me.relationFK_RaceProgram_RaceResults)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUnionInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClubs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFederations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCombines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMembers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRacePoints() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRaceProgram() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSchemes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeParticipants() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClockDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRaceResults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempBirds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeElectronicClocks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempRaceResults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSchemeLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetOverallLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRaceResultsForDisplay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSchemeLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirdsLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirdsOverallLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDistances() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempMembers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempRaceResultsNoBoard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSanpoData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePigeonUniverseData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTruckRaceProgram() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTruckRaceResults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClubLimits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTopigeonClock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNewTOpigeonClockTimes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
