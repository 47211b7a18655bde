Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableUnionInfo As UnionInfoDataTable
    
    Private tableClubs As ClubsDataTable
    
    Private tableFederations As FederationsDataTable
    
    Private tableCombines As CombinesDataTable
    
    Private tableMembers As MembersDataTable
    
    Private tableBirds As BirdsDataTable
    
    Private tableRacePoints As RacePointsDataTable
    
    Private tableRaceProgram As RaceProgramDataTable
    
    Private tableSchemes As SchemesDataTable
    
    Private tableParticipants As ParticipantsDataTable
    
    Private tableClockDetail As ClockDetailDataTable
    
    Private tableRaceResults As RaceResultsDataTable
    
    Private tableTempBirds As TempBirdsDataTable
    
    Private tableElectronicClocks As ElectronicClocksDataTable
    
    Private tableTempRaceResults As TempRaceResultsDataTable
    
    Private tableGetSchemeLog As GetSchemeLogDataTable
    
    Private tableGetOverallLog As GetOverallLogDataTable
    
    Private tableRaceResultsForDisplay As RaceResultsForDisplayDataTable
    
    Private tableSchemeLog As SchemeLogDataTable
    
    Private tableBirdsLog As BirdsLogDataTable
    
    Private tableBirdsOverallLog As BirdsOverallLogDataTable
    
    Private tableDistances As DistancesDataTable
    
    Private tableTempMembers As TempMembersDataTable
    
    Private tableTempRaceResultsNoBoard As TempRaceResultsNoBoardDataTable
    
    Private tableSanpoData As SanpoDataDataTable
    
    Private tablePigeonUniverseData As PigeonUniverseDataDataTable
    
    Private tableTruckRaceProgram As TruckRaceProgramDataTable
    
    Private tableTruckRaceResults As TruckRaceResultsDataTable
    
    Private tableClubLimits As ClubLimitsDataTable
    
    Private tableTopigeonClock As TopigeonClockDataTable
    
    Private tableNewTOpigeonClockTimes As NewTOpigeonClockTimesDataTable
    
    Private relationFK_RaceProgram_ClockDetail As Global.System.Data.DataRelation
    
    Private relationFK_RaceProgram_Participants As Global.System.Data.DataRelation
    
    Private relationFK_Members_Birds As Global.System.Data.DataRelation
    
    Private relationTempMembers_Members As Global.System.Data.DataRelation
    
    Private relationFK_RaceProgram_RaceResults As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("UnionInfo")) Is Nothing) Then
                MyBase.Tables.Add(New UnionInfoDataTable(ds.Tables("UnionInfo")))
            End If
            If (Not (ds.Tables("Clubs")) Is Nothing) Then
                MyBase.Tables.Add(New ClubsDataTable(ds.Tables("Clubs")))
            End If
            If (Not (ds.Tables("Federations")) Is Nothing) Then
                MyBase.Tables.Add(New FederationsDataTable(ds.Tables("Federations")))
            End If
            If (Not (ds.Tables("Combines")) Is Nothing) Then
                MyBase.Tables.Add(New CombinesDataTable(ds.Tables("Combines")))
            End If
            If (Not (ds.Tables("Members")) Is Nothing) Then
                MyBase.Tables.Add(New MembersDataTable(ds.Tables("Members")))
            End If
            If (Not (ds.Tables("Birds")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsDataTable(ds.Tables("Birds")))
            End If
            If (Not (ds.Tables("RacePoints")) Is Nothing) Then
                MyBase.Tables.Add(New RacePointsDataTable(ds.Tables("RacePoints")))
            End If
            If (Not (ds.Tables("RaceProgram")) Is Nothing) Then
                MyBase.Tables.Add(New RaceProgramDataTable(ds.Tables("RaceProgram")))
            End If
            If (Not (ds.Tables("Schemes")) Is Nothing) Then
                MyBase.Tables.Add(New SchemesDataTable(ds.Tables("Schemes")))
            End If
            If (Not (ds.Tables("Participants")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantsDataTable(ds.Tables("Participants")))
            End If
            If (Not (ds.Tables("ClockDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ClockDetailDataTable(ds.Tables("ClockDetail")))
            End If
            If (Not (ds.Tables("RaceResults")) Is Nothing) Then
                MyBase.Tables.Add(New RaceResultsDataTable(ds.Tables("RaceResults")))
            End If
            If (Not (ds.Tables("TempBirds")) Is Nothing) Then
                MyBase.Tables.Add(New TempBirdsDataTable(ds.Tables("TempBirds")))
            End If
            If (Not (ds.Tables("ElectronicClocks")) Is Nothing) Then
                MyBase.Tables.Add(New ElectronicClocksDataTable(ds.Tables("ElectronicClocks")))
            End If
            If (Not (ds.Tables("TempRaceResults")) Is Nothing) Then
                MyBase.Tables.Add(New TempRaceResultsDataTable(ds.Tables("TempRaceResults")))
            End If
            If (Not (ds.Tables("GetSchemeLog")) Is Nothing) Then
                MyBase.Tables.Add(New GetSchemeLogDataTable(ds.Tables("GetSchemeLog")))
            End If
            If (Not (ds.Tables("GetOverallLog")) Is Nothing) Then
                MyBase.Tables.Add(New GetOverallLogDataTable(ds.Tables("GetOverallLog")))
            End If
            If (Not (ds.Tables("RaceResultsForDisplay")) Is Nothing) Then
                MyBase.Tables.Add(New RaceResultsForDisplayDataTable(ds.Tables("RaceResultsForDisplay")))
            End If
            If (Not (ds.Tables("SchemeLog")) Is Nothing) Then
                MyBase.Tables.Add(New SchemeLogDataTable(ds.Tables("SchemeLog")))
            End If
            If (Not (ds.Tables("BirdsLog")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsLogDataTable(ds.Tables("BirdsLog")))
            End If
            If (Not (ds.Tables("BirdsOverallLog")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsOverallLogDataTable(ds.Tables("BirdsOverallLog")))
            End If
            If (Not (ds.Tables("Distances")) Is Nothing) Then
                MyBase.Tables.Add(New DistancesDataTable(ds.Tables("Distances")))
            End If
            If (Not (ds.Tables("TempMembers")) Is Nothing) Then
                MyBase.Tables.Add(New TempMembersDataTable(ds.Tables("TempMembers")))
            End If
            If (Not (ds.Tables("TempRaceResultsNoBoard")) Is Nothing) Then
                MyBase.Tables.Add(New TempRaceResultsNoBoardDataTable(ds.Tables("TempRaceResultsNoBoard")))
            End If
            If (Not (ds.Tables("SanpoData")) Is Nothing) Then
                MyBase.Tables.Add(New SanpoDataDataTable(ds.Tables("SanpoData")))
            End If
            If (Not (ds.Tables("PigeonUniverseData")) Is Nothing) Then
                MyBase.Tables.Add(New PigeonUniverseDataDataTable(ds.Tables("PigeonUniverseData")))
            End If
            If (Not (ds.Tables("TruckRaceProgram")) Is Nothing) Then
                MyBase.Tables.Add(New TruckRaceProgramDataTable(ds.Tables("TruckRaceProgram")))
            End If
            If (Not (ds.Tables("TruckRaceResults")) Is Nothing) Then
                MyBase.Tables.Add(New TruckRaceResultsDataTable(ds.Tables("TruckRaceResults")))
            End If
            If (Not (ds.Tables("ClubLimits")) Is Nothing) Then
                MyBase.Tables.Add(New ClubLimitsDataTable(ds.Tables("ClubLimits")))
            End If
            If (Not (ds.Tables("TopigeonClock")) Is Nothing) Then
                MyBase.Tables.Add(New TopigeonClockDataTable(ds.Tables("TopigeonClock")))
            End If
            If (Not (ds.Tables("NewTOpigeonClockTimes")) Is Nothing) Then
                MyBase.Tables.Add(New NewTOpigeonClockTimesDataTable(ds.Tables("NewTOpigeonClockTimes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnionInfo() As UnionInfoDataTable
        Get
            Return Me.tableUnionInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clubs() As ClubsDataTable
        Get
            Return Me.tableClubs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Federations() As FederationsDataTable
        Get
            Return Me.tableFederations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Combines() As CombinesDataTable
        Get
            Return Me.tableCombines
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Members() As MembersDataTable
        Get
            Return Me.tableMembers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Birds() As BirdsDataTable
        Get
            Return Me.tableBirds
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RacePoints() As RacePointsDataTable
        Get
            Return Me.tableRacePoints
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RaceProgram() As RaceProgramDataTable
        Get
            Return Me.tableRaceProgram
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schemes() As SchemesDataTable
        Get
            Return Me.tableSchemes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Participants() As ParticipantsDataTable
        Get
            Return Me.tableParticipants
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClockDetail() As ClockDetailDataTable
        Get
            Return Me.tableClockDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RaceResults() As RaceResultsDataTable
        Get
            Return Me.tableRaceResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempBirds() As TempBirdsDataTable
        Get
            Return Me.tableTempBirds
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElectronicClocks() As ElectronicClocksDataTable
        Get
            Return Me.tableElectronicClocks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempRaceResults() As TempRaceResultsDataTable
        Get
            Return Me.tableTempRaceResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSchemeLog() As GetSchemeLogDataTable
        Get
            Return Me.tableGetSchemeLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetOverallLog() As GetOverallLogDataTable
        Get
            Return Me.tableGetOverallLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RaceResultsForDisplay() As RaceResultsForDisplayDataTable
        Get
            Return Me.tableRaceResultsForDisplay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchemeLog() As SchemeLogDataTable
        Get
            Return Me.tableSchemeLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirdsLog() As BirdsLogDataTable
        Get
            Return Me.tableBirdsLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirdsOverallLog() As BirdsOverallLogDataTable
        Get
            Return Me.tableBirdsOverallLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Distances() As DistancesDataTable
        Get
            Return Me.tableDistances
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempMembers() As TempMembersDataTable
        Get
            Return Me.tableTempMembers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempRaceResultsNoBoard() As TempRaceResultsNoBoardDataTable
        Get
            Return Me.tableTempRaceResultsNoBoard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SanpoData() As SanpoDataDataTable
        Get
            Return Me.tableSanpoData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PigeonUniverseData() As PigeonUniverseDataDataTable
        Get
            Return Me.tablePigeonUniverseData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TruckRaceProgram() As TruckRaceProgramDataTable
        Get
            Return Me.tableTruckRaceProgram
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TruckRaceResults() As TruckRaceResultsDataTable
        Get
            Return Me.tableTruckRaceResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClubLimits() As ClubLimitsDataTable
        Get
            Return Me.tableClubLimits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TopigeonClock() As TopigeonClockDataTable
        Get
            Return Me.tableTopigeonClock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NewTOpigeonClockTimes() As NewTOpigeonClockTimesDataTable
        Get
            Return Me.tableNewTOpigeonClockTimes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("UnionInfo")) Is Nothing) Then
                MyBase.Tables.Add(New UnionInfoDataTable(ds.Tables("UnionInfo")))
            End If
            If (Not (ds.Tables("Clubs")) Is Nothing) Then
                MyBase.Tables.Add(New ClubsDataTable(ds.Tables("Clubs")))
            End If
            If (Not (ds.Tables("Federations")) Is Nothing) Then
                MyBase.Tables.Add(New FederationsDataTable(ds.Tables("Federations")))
            End If
            If (Not (ds.Tables("Combines")) Is Nothing) Then
                MyBase.Tables.Add(New CombinesDataTable(ds.Tables("Combines")))
            End If
            If (Not (ds.Tables("Members")) Is Nothing) Then
                MyBase.Tables.Add(New MembersDataTable(ds.Tables("Members")))
            End If
            If (Not (ds.Tables("Birds")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsDataTable(ds.Tables("Birds")))
            End If
            If (Not (ds.Tables("RacePoints")) Is Nothing) Then
                MyBase.Tables.Add(New RacePointsDataTable(ds.Tables("RacePoints")))
            End If
            If (Not (ds.Tables("RaceProgram")) Is Nothing) Then
                MyBase.Tables.Add(New RaceProgramDataTable(ds.Tables("RaceProgram")))
            End If
            If (Not (ds.Tables("Schemes")) Is Nothing) Then
                MyBase.Tables.Add(New SchemesDataTable(ds.Tables("Schemes")))
            End If
            If (Not (ds.Tables("Participants")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantsDataTable(ds.Tables("Participants")))
            End If
            If (Not (ds.Tables("ClockDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ClockDetailDataTable(ds.Tables("ClockDetail")))
            End If
            If (Not (ds.Tables("RaceResults")) Is Nothing) Then
                MyBase.Tables.Add(New RaceResultsDataTable(ds.Tables("RaceResults")))
            End If
            If (Not (ds.Tables("TempBirds")) Is Nothing) Then
                MyBase.Tables.Add(New TempBirdsDataTable(ds.Tables("TempBirds")))
            End If
            If (Not (ds.Tables("ElectronicClocks")) Is Nothing) Then
                MyBase.Tables.Add(New ElectronicClocksDataTable(ds.Tables("ElectronicClocks")))
            End If
            If (Not (ds.Tables("TempRaceResults")) Is Nothing) Then
                MyBase.Tables.Add(New TempRaceResultsDataTable(ds.Tables("TempRaceResults")))
            End If
            If (Not (ds.Tables("GetSchemeLog")) Is Nothing) Then
                MyBase.Tables.Add(New GetSchemeLogDataTable(ds.Tables("GetSchemeLog")))
            End If
            If (Not (ds.Tables("GetOverallLog")) Is Nothing) Then
                MyBase.Tables.Add(New GetOverallLogDataTable(ds.Tables("GetOverallLog")))
            End If
            If (Not (ds.Tables("RaceResultsForDisplay")) Is Nothing) Then
                MyBase.Tables.Add(New RaceResultsForDisplayDataTable(ds.Tables("RaceResultsForDisplay")))
            End If
            If (Not (ds.Tables("SchemeLog")) Is Nothing) Then
                MyBase.Tables.Add(New SchemeLogDataTable(ds.Tables("SchemeLog")))
            End If
            If (Not (ds.Tables("BirdsLog")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsLogDataTable(ds.Tables("BirdsLog")))
            End If
            If (Not (ds.Tables("BirdsOverallLog")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsOverallLogDataTable(ds.Tables("BirdsOverallLog")))
            End If
            If (Not (ds.Tables("Distances")) Is Nothing) Then
                MyBase.Tables.Add(New DistancesDataTable(ds.Tables("Distances")))
            End If
            If (Not (ds.Tables("TempMembers")) Is Nothing) Then
                MyBase.Tables.Add(New TempMembersDataTable(ds.Tables("TempMembers")))
            End If
            If (Not (ds.Tables("TempRaceResultsNoBoard")) Is Nothing) Then
                MyBase.Tables.Add(New TempRaceResultsNoBoardDataTable(ds.Tables("TempRaceResultsNoBoard")))
            End If
            If (Not (ds.Tables("SanpoData")) Is Nothing) Then
                MyBase.Tables.Add(New SanpoDataDataTable(ds.Tables("SanpoData")))
            End If
            If (Not (ds.Tables("PigeonUniverseData")) Is Nothing) Then
                MyBase.Tables.Add(New PigeonUniverseDataDataTable(ds.Tables("PigeonUniverseData")))
            End If
            If (Not (ds.Tables("TruckRaceProgram")) Is Nothing) Then
                MyBase.Tables.Add(New TruckRaceProgramDataTable(ds.Tables("TruckRaceProgram")))
            End If
            If (Not (ds.Tables("TruckRaceResults")) Is Nothing) Then
                MyBase.Tables.Add(New TruckRaceResultsDataTable(ds.Tables("TruckRaceResults")))
            End If
            If (Not (ds.Tables("ClubLimits")) Is Nothing) Then
                MyBase.Tables.Add(New ClubLimitsDataTable(ds.Tables("ClubLimits")))
            End If
            If (Not (ds.Tables("TopigeonClock")) Is Nothing) Then
                MyBase.Tables.Add(New TopigeonClockDataTable(ds.Tables("TopigeonClock")))
            End If
            If (Not (ds.Tables("NewTOpigeonClockTimes")) Is Nothing) Then
                MyBase.Tables.Add(New NewTOpigeonClockTimesDataTable(ds.Tables("NewTOpigeonClockTimes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
