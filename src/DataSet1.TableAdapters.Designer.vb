Option Strict Off
Option Explicit On

Namespace DataSet1TableAdapters
    
    '''<summary>
    '''What every table adapter below shares. Its commands are built from the columns and the primary key of its
    '''DataSet1 table, whose names are the names in the database: SELECT and INSERT of every column, UPDATE and
    '''DELETE of the row found by its original key values (so a changed key is saved too).
    '''</summary>
    Public MustInherit Class TableAdapterBase(Of TTable As {Global.System.Data.DataTable, New})
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
        
        Private ReadOnly Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection(Global.VelriRel.My.MySettings.Default.LanraRenDBConnectionString)
                End If
                Return Me._connection
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Private Sub InitAdapter()
            Dim table As TTable = New TTable()
            Dim names As New List(Of String)()
            Dim values As New List(Of String)()
            Dim sets As New List(Of String)()
            Dim updateKeys As New List(Of String)()
            Dim deleteKeys As New List(Of String)()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Me._adapter.SelectCommand = Me.NewCommand()
            Me._adapter.InsertCommand = Me.NewCommand()
            Me._adapter.UpdateCommand = Me.NewCommand()
            Me._adapter.DeleteCommand = Me.NewCommand()
            For Each column As Global.System.Data.DataColumn In table.Columns
                Dim name As String = "[" & column.ColumnName & "]"
                Dim p As String = "@p" & (names.Count + 1)
                names.Add(name)
                values.Add(p)
                sets.Add(name & " = " & p)
                AddParameter(Me._adapter.InsertCommand, p, column, Global.System.Data.DataRowVersion.Current)
                AddParameter(Me._adapter.UpdateCommand, p, column, Global.System.Data.DataRowVersion.Current)
            Next
            For Each column As Global.System.Data.DataColumn In table.PrimaryKey
                Dim name As String = "[" & column.ColumnName & "]"
                Dim p As String = "@p" & (names.Count + updateKeys.Count + 1)
                updateKeys.Add("(" & name & " = " & p & ")")
                AddParameter(Me._adapter.UpdateCommand, p, column, Global.System.Data.DataRowVersion.Original)
                p = "@p" & (deleteKeys.Count + 1)
                deleteKeys.Add("(" & name & " = " & p & ")")
                AddParameter(Me._adapter.DeleteCommand, p, column, Global.System.Data.DataRowVersion.Original)
            Next
            Dim tableName As String = "[" & table.TableName & "]"
            Me._adapter.SelectCommand.CommandText = "SELECT " & String.Join(", ", names) & " FROM " & tableName
            Me._adapter.InsertCommand.CommandText = "INSERT INTO " & tableName & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", values) & ")"
            Me._adapter.UpdateCommand.CommandText = "UPDATE " & tableName & " SET " & String.Join(", ", sets) & " WHERE " & String.Join(" AND ", updateKeys)
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM " & tableName & " WHERE " & String.Join(" AND ", deleteKeys)
        End Sub
        
        Private Function NewCommand() As Global.System.Data.SqlServerCe.SqlCeCommand
            Dim command As New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.UpdatedRowSource = Global.System.Data.UpdateRowSource.None
            Return command
        End Function
        
        Private Shared Sub AddParameter(ByVal command As Global.System.Data.SqlServerCe.SqlCeCommand, ByVal name As String, ByVal column As Global.System.Data.DataColumn, ByVal version As Global.System.Data.DataRowVersion)
            Dim parameter As Global.System.Data.Common.DbParameter = command.CreateParameter()
            parameter.ParameterName = name
            Select Case Global.System.Type.GetTypeCode(column.DataType)
                Case Global.System.TypeCode.Int16
                    parameter.DbType = Global.System.Data.DbType.Int16
                Case Global.System.TypeCode.Int32
                    parameter.DbType = Global.System.Data.DbType.Int32
                Case Global.System.TypeCode.Decimal
                    parameter.DbType = Global.System.Data.DbType.Decimal
                Case Global.System.TypeCode.Boolean
                    parameter.DbType = Global.System.Data.DbType.Boolean
                Case Global.System.TypeCode.DateTime
                    parameter.DbType = Global.System.Data.DbType.DateTime
                Case Else
                    parameter.DbType = Global.System.Data.DbType.String
            End Select
            parameter.SourceColumn = column.ColumnName
            parameter.SourceVersion = version
            command.Parameters.Add(parameter)
        End Sub
        
        Public Function Fill(ByVal dataTable As TTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Function Update(ByVal dataTable As TTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If (disposing AndAlso (Not (Me._connection) Is Nothing)) Then
                Me._connection.Dispose
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
    
    Partial Public Class UnionInfoTableAdapter
        Inherits TableAdapterBase(Of DataSet1.UnionInfoDataTable)
    End Class
    
    Partial Public Class ClubsTableAdapter
        Inherits TableAdapterBase(Of DataSet1.ClubsDataTable)
    End Class
    
    Partial Public Class FederationsTableAdapter
        Inherits TableAdapterBase(Of DataSet1.FederationsDataTable)
    End Class
    
    Partial Public Class CombinesTableAdapter
        Inherits TableAdapterBase(Of DataSet1.CombinesDataTable)
    End Class
    
    Partial Public Class MembersTableAdapter
        Inherits TableAdapterBase(Of DataSet1.MembersDataTable)
    End Class
    
    Partial Public Class BirdsTableAdapter
        Inherits TableAdapterBase(Of DataSet1.BirdsDataTable)
    End Class
    
    Partial Public Class RacePointsTableAdapter
        Inherits TableAdapterBase(Of DataSet1.RacePointsDataTable)
    End Class
    
    Partial Public Class RaceProgramTableAdapter
        Inherits TableAdapterBase(Of DataSet1.RaceProgramDataTable)
    End Class
    
    Partial Public Class SchemesTableAdapter
        Inherits TableAdapterBase(Of DataSet1.SchemesDataTable)
    End Class
    
    Partial Public Class ParticipantsTableAdapter
        Inherits TableAdapterBase(Of DataSet1.ParticipantsDataTable)
    End Class
    
    Partial Public Class ClockDetailTableAdapter
        Inherits TableAdapterBase(Of DataSet1.ClockDetailDataTable)
    End Class
    
    Partial Public Class RaceResultsTableAdapter
        Inherits TableAdapterBase(Of DataSet1.RaceResultsDataTable)
    End Class
    
    Partial Public Class TruckRaceProgramTableAdapter
        Inherits TableAdapterBase(Of DataSet1.TruckRaceProgramDataTable)
    End Class
    
    Partial Public Class ClubLimitsTableAdapter
        Inherits TableAdapterBase(Of DataSet1.ClubLimitsDataTable)
    End Class
    
    '''<summary>
    '''The members that the forms' designers set.
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property UnionInfoTableAdapter() As UnionInfoTableAdapter
        
        Public Property ClubsTableAdapter() As ClubsTableAdapter
        
        Public Property FederationsTableAdapter() As FederationsTableAdapter
        
        Public Property CombinesTableAdapter() As CombinesTableAdapter
        
        Public Property MembersTableAdapter() As MembersTableAdapter
        
        Public Property BirdsTableAdapter() As BirdsTableAdapter
        
        Public Property RacePointsTableAdapter() As RacePointsTableAdapter
        
        Public Property RaceProgramTableAdapter() As RaceProgramTableAdapter
        
        Public Property SchemesTableAdapter() As SchemesTableAdapter
        
        Public Property ParticipantsTableAdapter() As ParticipantsTableAdapter
        
        Public Property ClockDetailTableAdapter() As ClockDetailTableAdapter
        
        Public Property RaceResultsTableAdapter() As RaceResultsTableAdapter
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property Connection() As Global.System.Data.IDbConnection
        
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
