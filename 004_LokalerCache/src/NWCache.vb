' Sets up a data cache with Microsoft Sync Services for ADO.NET, synchronizing a SQL Server
' Compact database on the client with five server tables. NWCacheSyncAgent is the entry point: its
' constructor creates the local and remote providers, then registers one SyncTable per table, each
' in its own SyncGroup, in the agent's Configuration. The client provider takes its connection
' string from application settings unless one is passed in. Order_DetailsSyncAdapter holds the
' server-side SQL for one table. It finds changes and detects conflicts by comparing DateTime
' anchors with CreationDate, LastEditDate and a tombstone table's DeletionDate.
Imports System.Data.SqlClient
Imports Microsoft.Synchronization
Imports Microsoft.Synchronization.Data
Imports Microsoft.Synchronization.Data.Server
Imports Microsoft.Synchronization.Data.SqlServerCe

''' <summary>
''' Client side of the sync: a SQL Server Compact provider whose only setting here is the connection
''' string.
''' </summary>
Public Class NWCacheClientSyncProvider
    Inherits SqlCeClientSyncProvider

    Public Sub New()
        MyBase.New()
        ' The agent uses this parameterless form, so by default it always syncs into the database
        ' named in the application's settings.
        Me.ConnectionString = Global.LokalerCache.My.MySettings.Default.ClientNorthwindConnectionString
    End Sub

    ''' <summary>
    ''' Lets a caller point the client provider at a different Compact database without changing
    ''' settings.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New()
        Me.ConnectionString = connectionString
    End Sub
End Class

''' <summary>
''' Ties the providers and tables together; calling the inherited Synchronize runs one sync over
''' every table held in Configuration.SyncTables.
''' </summary>
Public Class NWCacheSyncAgent
    Inherits SyncAgent

    ''' <summary>
    ''' One field per synchronized table; each mirrors an entry in Configuration.SyncTables, and the
    ''' property setters below keep the two in step.
    ''' </summary>
    Private _order_DetailsSyncTable As Order_DetailsSyncTable
    Private _categoriesSyncTable As CategoriesSyncTable
    Private _customersSyncTable As CustomersSyncTable
    Private _ordersSyncTable As OrdersSyncTable
    Private _productsSyncTable As ProductsSyncTable

    Public Sub New()
        MyBase.New()
        ' Providers and tables are both set up here, so both are in place before any Synchronize
        ' call.
        Me.InitializeSyncProviders()
        Me.InitializeSyncTables()
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeSyncProviders()
        Me.RemoteProvider = New NWCacheServerSyncProvider
        ' The local provider is built with its parameterless constructor, so the settings
        ' connection string applies.
        Me.LocalProvider = New NWCacheClientSyncProvider
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeSyncTables()
        Me._order_DetailsSyncTable = New Order_DetailsSyncTable
        ' Each table gets a group of its own, so no two tables share a SyncGroup; to have, for
        ' example, Orders and Order Details applied together they would have to be placed in one
        ' group.
        Me._order_DetailsSyncTable.SyncGroup = New SyncGroup("Order_DetailsSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._order_DetailsSyncTable)
        Me._categoriesSyncTable = New CategoriesSyncTable
        Me._categoriesSyncTable.SyncGroup = New SyncGroup("CategoriesSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._categoriesSyncTable)
        Me._customersSyncTable = New CustomersSyncTable
        Me._customersSyncTable.SyncGroup = New SyncGroup("CustomersSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._customersSyncTable)
        Me._ordersSyncTable = New OrdersSyncTable
        Me._ordersSyncTable.SyncGroup = New SyncGroup("OrdersSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._ordersSyncTable)
        Me._productsSyncTable = New ProductsSyncTable
        Me._productsSyncTable.SyncGroup = New SyncGroup("ProductsSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._productsSyncTable)
    End Sub
#Region "Table Property(s)"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Order_Details() As Order_DetailsSyncTable
        Get
            Return Me._order_DetailsSyncTable
        End Get
        Set(ByVal value As Order_DetailsSyncTable)
            ' Removing the old instance before adding the new one keeps exactly one entry per
            ' table in the configuration; without the Remove the old table would stay registered
            ' too. The replacement keeps whatever SyncGroup it already has, as none is assigned
            ' here.
            Me.Configuration.SyncTables.Remove(Me._order_DetailsSyncTable)
            Me._order_DetailsSyncTable = value
            Me.Configuration.SyncTables.Add(Me._order_DetailsSyncTable)
        End Set
    End Property
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Categories() As CategoriesSyncTable
        Get
            Return Me._categoriesSyncTable
        End Get
        Set(ByVal value As CategoriesSyncTable)
            Me.Configuration.SyncTables.Remove(Me._categoriesSyncTable)
            Me._categoriesSyncTable = value
            Me.Configuration.SyncTables.Add(Me._categoriesSyncTable)
        End Set
    End Property
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Customers() As CustomersSyncTable
        Get
            Return Me._customersSyncTable
        End Get
        Set(ByVal value As CustomersSyncTable)
            Me.Configuration.SyncTables.Remove(Me._customersSyncTable)
            Me._customersSyncTable = value
            Me.Configuration.SyncTables.Add(Me._customersSyncTable)
        End Set
    End Property
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Orders() As OrdersSyncTable
        Get
            Return Me._ordersSyncTable
        End Get
        Set(ByVal value As OrdersSyncTable)
            Me.Configuration.SyncTables.Remove(Me._ordersSyncTable)
            Me._ordersSyncTable = value
            Me.Configuration.SyncTables.Add(Me._ordersSyncTable)
        End Set
    End Property
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Products() As ProductsSyncTable
        Get
            Return Me._productsSyncTable
        End Get
        Set(ByVal value As ProductsSyncTable)
            Me.Configuration.SyncTables.Remove(Me._productsSyncTable)
            Me._productsSyncTable = value
            Me.Configuration.SyncTables.Add(Me._productsSyncTable)
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Client-side description of the "Order Details" table; its TableName must equal the TableName
    ''' of Order_DetailsSyncAdapter for the two to be paired.
    ''' </summary>
    Public Class Order_DetailsSyncTable
        Inherits SyncTable

        Public Sub New()
            MyBase.New()
            Me.InitializeTableOptions()
        End Sub
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Order Details"
            ' UploadExistingOrCreateNewTable: if the table already exists in the client database
            ' its rows are uploaded, otherwise the table is created on the client from the server
            ' schema.
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class
    ''' <summary>
    ''' Same pattern as Order_DetailsSyncTable with only the TableName changed; the three classes
    ''' below follow it as well.
    ''' </summary>
    Public Class CategoriesSyncTable
        Inherits SyncTable

        Public Sub New()
            MyBase.New()
            Me.InitializeTableOptions()
        End Sub
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Categories"
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class
    Public Class CustomersSyncTable
        Inherits SyncTable

        Public Sub New()
            MyBase.New()
            Me.InitializeTableOptions()
        End Sub
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Customers"
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class
    Public Class OrdersSyncTable
        Inherits SyncTable

        Public Sub New()
            MyBase.New()
            Me.InitializeTableOptions()
        End Sub
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Orders"
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class
    Public Class ProductsSyncTable
        Inherits SyncTable

        Public Sub New()
            MyBase.New()
            Me.InitializeTableOptions()
        End Sub
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Products"
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class

End Class

''' <summary>
''' Server-side SQL for "Order Details", with each row identified by OrderID plus ProductID. Change
''' tracking rests on three timestamps: CreationDate and LastEditDate in the table and DeletionDate
''' in Order Details_Tombstone, all compared with DateTime anchors supplied by Sync Services.
''' </summary>
Public Class Order_DetailsSyncAdapter
    Inherits Microsoft.Synchronization.Data.Server.SyncAdapter

    Public Sub New()
        MyBase.New()
        Me.InitializeCommands()
        Me.InitializeAdapterProperties()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeCommands()
        Me.InsertCommand = New SqlCommand
        ' Inserts carry no anchor condition; the trailing SET returns the number of rows written,
        ' and Sync Services treats 0 as a row that could not be applied.
        Me.InsertCommand.CommandText = "INSERT INTO dbo.[Order Details] ([OrderID], [ProductID], [UnitPrice], [Quantity], [Discount], [LastEditDate], [CreationDate]) VALUES (@OrderID, @ProductID, @UnitPrice, @Quantity, @Discount, @LastEditDate, @CreationDate) SET @sync_row_count = @@rowcount"
        Me.InsertCommand.CommandType = System.Data.CommandType.Text
        Me.InsertCommand.Parameters.Add(New SqlParameter("@OrderID", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New SqlParameter("@ProductID", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New SqlParameter("@UnitPrice", System.Data.SqlDbType.Money))
        Me.InsertCommand.Parameters.Add(New SqlParameter("@Quantity", System.Data.SqlDbType.SmallInt))
        Me.InsertCommand.Parameters.Add(New SqlParameter("@Discount", System.Data.SqlDbType.Real))
        Me.InsertCommand.Parameters.Add(New SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.InsertCommand.Parameters.Add(New SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Dim insertRowCountParameter As SqlParameter = New SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        ' Output direction lets the statement's SET @sync_row_count = @@rowcount pass the affected
        ' row count back to Sync Services.
        insertRowCountParameter.Direction = System.Data.ParameterDirection.Output
        Me.InsertCommand.Parameters.Add(insertRowCountParameter)
        Me.DeleteCommand = New SqlCommand
        ' A delete only goes through if the server row has not been edited since the client's last
        ' download, unless Sync Services sets @sync_force_write to 1 when resolving a conflict.
        ' Example: last received anchor 10:00 and server LastEditDate 10:05 make the condition
        ' false, 0 rows are deleted, and @sync_row_count = 0 signals a conflict.
        Me.DeleteCommand.CommandText = "DELETE FROM dbo.[Order Details] WHERE ([OrderID] = @OrderID AND [ProductID] = @ProductID) AND (@sync_force_write = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count = @@rowcount"
        Me.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me.DeleteCommand.Parameters.Add(New SqlParameter("@OrderID", System.Data.SqlDbType.Int))
        Me.DeleteCommand.Parameters.Add(New SqlParameter("@ProductID", System.Data.SqlDbType.Int))
        Me.DeleteCommand.Parameters.Add(New SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.DeleteCommand.Parameters.Add(New SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Dim deleteRowCountParameter As SqlParameter = New SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        deleteRowCountParameter.Direction = System.Data.ParameterDirection.Output
        Me.DeleteCommand.Parameters.Add(deleteRowCountParameter)
        Me.UpdateCommand = New SqlCommand
        ' Same concurrency guard as the delete. The parameters are added in a different order than
        ' they appear in the SQL text, which does not matter because SqlClient binds parameters by
        ' name.
        Me.UpdateCommand.CommandText = "UPDATE dbo.[Order Details] SET [UnitPrice] = @UnitPrice, [Quantity] = @Quantity, [Discount] = @Discount, [LastEditDate] = @LastEditDate, [CreationDate] = @CreationDate WHERE ([OrderID] = @OrderID AND [ProductID] = @ProductID) AND (@sync_force_write = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count = @@rowcount"
        Me.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@UnitPrice", System.Data.SqlDbType.Money))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@Quantity", System.Data.SqlDbType.SmallInt))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@Discount", System.Data.SqlDbType.Real))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@OrderID", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@ProductID", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.UpdateCommand.Parameters.Add(New SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Dim updateRowCountParameter As SqlParameter = New SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        updateRowCountParameter.Direction = System.Data.ParameterDirection.Output
        Me.UpdateCommand.Parameters.Add(updateRowCountParameter)
        Me.SelectConflictDeletedRowsCommand = New SqlCommand
        ' Used when a change could not be applied, to see whether the row is gone from the server:
        ' a match in the tombstone table means it was deleted there.
        Me.SelectConflictDeletedRowsCommand.CommandText = "SELECT [OrderID], [ProductID], [DeletionDate] FROM dbo.[Order Details_Tombstone] WHERE ([OrderID] = @OrderID AND [ProductID] = @ProductID)"
        Me.SelectConflictDeletedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictDeletedRowsCommand.Parameters.Add(New SqlParameter("@OrderID", System.Data.SqlDbType.Int))
        Me.SelectConflictDeletedRowsCommand.Parameters.Add(New SqlParameter("@ProductID", System.Data.SqlDbType.Int))
        Me.SelectConflictUpdatedRowsCommand = New SqlCommand
        ' Fetches the current server row for a conflicting key so it can be compared with the
        ' client's version.
        Me.SelectConflictUpdatedRowsCommand.CommandText = "SELECT [OrderID], [ProductID], [UnitPrice], [Quantity], [Discount], [LastEditDate], [CreationDate] FROM dbo.[Order Details] WHERE ([OrderID] = @OrderID AND [ProductID] = @ProductID)"
        Me.SelectConflictUpdatedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictUpdatedRowsCommand.Parameters.Add(New SqlParameter("@OrderID", System.Data.SqlDbType.Int))
        Me.SelectConflictUpdatedRowsCommand.Parameters.Add(New SqlParameter("@ProductID", System.Data.SqlDbType.Int))
        Me.SelectIncrementalInsertsCommand = New SqlCommand
        ' The window is half-open, after the last anchor and at or before the new one. With
        ' anchors 10:00 and 10:30, a row created at 10:30 goes into this download, while one
        ' created at exactly 10:00 was already covered by the previous window, so no row is sent
        ' twice or skipped.
        Me.SelectIncrementalInsertsCommand.CommandText = "SELECT [OrderID], [ProductID], [UnitPrice], [Quantity], [Discount], [LastEditDate], [CreationDate] FROM dbo.[Order Details] WHERE ([CreationDate] > @sync_last_received_anchor AND [CreationDate] <= @sync_new_received_anchor)"
        Me.SelectIncrementalInsertsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand = New SqlCommand
        ' @sync_initialized is 0 on a client's first sync, when it holds no rows yet, so no
        ' deletes are sent then.
        Me.SelectIncrementalDeletesCommand.CommandText = "SELECT [OrderID], [ProductID], [DeletionDate] FROM dbo.[Order Details_Tombstone] WHERE (@sync_initialized = 1 AND [DeletionDate] > @sync_last_received_anchor AND [DeletionDate] <= @sync_new_received_anchor)"
        Me.SelectIncrementalDeletesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New SqlParameter("@sync_initialized", System.Data.SqlDbType.Bit))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand = New SqlCommand
        ' The CreationDate <= last anchor condition keeps new rows out of the updates. With
        ' anchors 10:00 and 10:30, a row created 10:15 and edited 10:20 is sent only as an insert,
        ' while one created 09:00 and edited 10:20 is sent as an update.
        Me.SelectIncrementalUpdatesCommand.CommandText = "SELECT [OrderID], [ProductID], [UnitPrice], [Quantity], [Discount], [LastEditDate], [CreationDate] FROM dbo.[Order Details] WHERE ([LastEditDate] > @sync_last_received_anchor AND [LastEditDate] <= @sync_new_received_anchor AND [CreationDate] <= @sync_last_received_anchor)"
        Me.SelectIncrementalUpdatesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeAdapterProperties()
        ' Must equal the TableName "Order Details" set in Order_DetailsSyncTable, since Sync
        ' Services matches a server adapter to its table by this name.
        Me.TableName = "Order Details"
    End Sub
End Class
