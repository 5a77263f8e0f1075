Option Strict Off
Option Explicit On

Partial Public Class CategoriesSyncAdapter
    Inherits Microsoft.Synchronization.Data.Server.SyncAdapter
    
    Public Sub New()
        MyBase.New
        Me.InitializeCommands
        Me.InitializeAdapterProperties
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeCommands()
        Me.InsertCommand = New System.Data.SqlClient.SqlCommand()
        Me.InsertCommand.CommandText = " SET IDENTITY_INSERT dbo.Categories ON INSERT INTO dbo.Categories ([CategoryID]"& _ 
            ", [CategoryName], [Description], [Picture], [LastEditDate], [CreationDate]) VALU"& _ 
            "ES (@CategoryID, @CategoryName, @Description, @Picture, @LastEditDate, @CreationD"& _ 
            "ate) SET @sync_row_count = @@rowcount SET IDENTITY_INSERT dbo.Categories OFF "
        Me.InsertCommand.CommandType = System.Data.CommandType.Text
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryID", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryName", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NText))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Picture", System.Data.SqlDbType.Image))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Dim param As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param.Direction = System.Data.ParameterDirection.Output
        Me.InsertCommand.Parameters.Add(param)
        Me.DeleteCommand = New System.Data.SqlClient.SqlCommand()
        Me.DeleteCommand.CommandText = "DELETE FROM dbo.Categories WHERE ([CategoryID] = @CategoryID) AND (@sync_force_w"& _ 
            "rite = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count "& _ 
            "= @@rowcount"
        Me.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryID", System.Data.SqlDbType.Int))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        param = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param.Direction = System.Data.ParameterDirection.Output
        Me.DeleteCommand.Parameters.Add(param)
        Me.UpdateCommand = New System.Data.SqlClient.SqlCommand()
        Me.UpdateCommand.CommandText = "UPDATE dbo.Categories SET [CategoryName] = @CategoryName, [Description] = @Descri"& _ 
            "ption, [Picture] = @Picture, [LastEditDate] = @LastEditDate, [CreationDate] = @C"& _ 
            "reationDate WHERE ([CategoryID] = @CategoryID) AND (@sync_force_write = 1 OR (["& _ 
            "LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count = @@rowcount"
        Me.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryName", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NText))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Picture", System.Data.SqlDbType.Image))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryID", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        param = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param.Direction = System.Data.ParameterDirection.Output
        Me.UpdateCommand.Parameters.Add(param)
        Me.SelectConflictDeletedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictDeletedRowsCommand.CommandText = "SELECT [CategoryID], [DeletionDate] FROM dbo.Categories_Tombstone WHERE ([Categor"& _ 
            "yID] = @CategoryID)"
        Me.SelectConflictDeletedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictDeletedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryID", System.Data.SqlDbType.Int))
        Me.SelectConflictUpdatedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictUpdatedRowsCommand.CommandText = "SELECT [CategoryID], [CategoryName], [Description], [Picture], [LastEditDate], [Cr"& _ 
            "eationDate] FROM dbo.Categories WHERE ([CategoryID] = @CategoryID)"
        Me.SelectConflictUpdatedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictUpdatedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryID", System.Data.SqlDbType.Int))
        Me.SelectIncrementalInsertsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalInsertsCommand.CommandText = "SELECT [CategoryID], [CategoryName], [Description], [Picture], [LastEditDate], [Cr"& _ 
            "eationDate] FROM dbo.Categories WHERE ([CreationDate] > @sync_last_received_anch"& _ 
            "or AND [CreationDate] <= @sync_new_received_anchor)"
        Me.SelectIncrementalInsertsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalDeletesCommand.CommandText = "SELECT [CategoryID], [DeletionDate] FROM dbo.Categories_Tombstone WHERE (@sync_in"& _ 
            "itialized = 1 AND [DeletionDate] > @sync_last_received_anchor AND [DeletionDate"& _ 
            "] <= @sync_new_received_anchor)"
        Me.SelectIncrementalDeletesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_initialized", System.Data.SqlDbType.Bit))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalUpdatesCommand.CommandText = "SELECT [CategoryID], [CategoryName], [Description], [Picture], [LastEditDate], [Cr"& _ 
            "eationDate] FROM dbo.Categories WHERE ([LastEditDate] > @sync_last_received_anch"& _ 
            "or AND [LastEditDate] <= @sync_new_received_anchor AND [CreationDate] <= @sync_"& _ 
            "last_received_anchor)"
        Me.SelectIncrementalUpdatesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeAdapterProperties()
        Me.TableName = "Categories"
    End Sub
End Class

Partial Public Class CustomersSyncAdapter
    Inherits Microsoft.Synchronization.Data.Server.SyncAdapter
    
    Public Sub New()
        MyBase.New
        Me.InitializeCommands
        Me.InitializeAdapterProperties
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeCommands()
        Me.InsertCommand = New System.Data.SqlClient.SqlCommand()
        Me.InsertCommand.CommandText = "INSERT INTO dbo.Customers ([CustomerID], [CompanyName], [ContactName], [ContactTi"& _ 
            "tle], [Address], [City], [Region], [PostalCode], [Country], [Phone], [Fax], [La"& _ 
            "stEditDate], [CreationDate]) VALUES (@CustomerID, @CompanyName, @ContactName, @C"& _ 
            "ontactTitle, @Address, @City, @Region, @PostalCode, @Country, @Phone, @Fax, @Las"& _ 
            "tEditDate, @CreationDate) SET @sync_row_count = @@rowcount"
        Me.InsertCommand.CommandType = System.Data.CommandType.Text
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomerID", System.Data.SqlDbType.NChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ContactTitle", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Address", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@City", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Region", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PostalCode", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Country", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Dim param As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param.Direction = System.Data.ParameterDirection.Output
        Me.InsertCommand.Parameters.Add(param)
        Me.DeleteCommand = New System.Data.SqlClient.SqlCommand()
        Me.DeleteCommand.CommandText = "DELETE FROM dbo.Customers WHERE ([CustomerID] = @CustomerID) AND (@sync_force_wri"& _ 
            "te = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count = "& _ 
            "@@rowcount"
        Me.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomerID", System.Data.SqlDbType.NChar))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        param = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param.Direction = System.Data.ParameterDirection.Output
        Me.DeleteCommand.Parameters.Add(param)
        Me.UpdateCommand = New System.Data.SqlClient.SqlCommand()
        Me.UpdateCommand.CommandText = "UPDATE dbo.Customers SET [CompanyName] = @CompanyName, [ContactName] = @ContactNa"& _ 
            "me, [ContactTitle] = @ContactTitle, [Address] = @Address, [City] = @City, [Regio"& _ 
            "n] = @Region, [PostalCode] = @PostalCode, [Country] = @Country, [Phone] = @Phone"& _ 
            ", [Fax] = @Fax, [LastEditDate] = @LastEditDate, [CreationDate] = @CreationDate W"& _ 
            "HERE ([CustomerID] = @CustomerID) AND (@sync_force_write = 1 OR ([LastEditDate] "& _ 
            "<= @sync_last_received_anchor)) SET @sync_row_count = @@rowcount"
        Me.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ContactTitle", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Address", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@City", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Region", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PostalCode", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Country", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomerID", System.Data.SqlDbType.NChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        param = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param.Direction = System.Data.ParameterDirection.Output
        Me.UpdateCommand.Parameters.Add(param)
        Me.SelectConflictDeletedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictDeletedRowsCommand.CommandText = "SELECT [CustomerID], [DeletionDate] FROM dbo.Customers_Tombstone WHERE ([Customer"& _ 
            "ID] = @CustomerID)"
        Me.SelectConflictDeletedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictDeletedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomerID", System.Data.SqlDbType.NChar))
        Me.SelectConflictUpdatedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictUpdatedRowsCommand.CommandText = "SELECT [CustomerID], [CompanyName], [ContactName], [ContactTitle], [Address], [Cit"& _ 
            "y], [Region], [PostalCode], [Country], [Phone], [Fax], [LastEditDate], [Creation"& _ 
            "Date] FROM dbo.Customers WHERE ([CustomerID] = @CustomerID)"
        Me.SelectConflictUpdatedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictUpdatedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomerID", System.Data.SqlDbType.NChar))
        Me.SelectIncrementalInsertsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalInsertsCommand.CommandText = "SELECT [CustomerID], [CompanyName], [ContactName], [ContactTitle], [Address], [Cit"& _ 
            "y], [Region], [PostalCode], [Country], [Phone], [Fax], [LastEditDate], [Creation"& _ 
            "Date] FROM dbo.Customers WHERE ([CreationDate] > @sync_last_received_anchor AND"& _ 
            " [CreationDate] <= @sync_new_received_anchor)"
        Me.SelectIncrementalInsertsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalDeletesCommand.CommandText = "SELECT [CustomerID], [DeletionDate] FROM dbo.Customers_Tombstone WHERE (@sync_ini"& _ 
            "tialized = 1 AND [DeletionDate] > @sync_last_received_anchor AND [DeletionDate] "& _ 
            "<= @sync_new_received_anchor)"
        Me.SelectIncrementalDeletesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_initialized", System.Data.SqlDbType.Bit))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalUpdatesCommand.CommandText = "SELECT [CustomerID], [CompanyName], [ContactName], [ContactTitle], [Address], [Cit"& _ 
            "y], [Region], [PostalCode], [Country], [Phone], [Fax], [LastEditDate], [Creation"& _ 
            "Date] FROM dbo.Customers WHERE ([LastEditDate] > @sync_last_received_anchor AND "& _ 
            "[LastEditDate] <= @sync_new_received_anchor AND [CreationDate] <= @sync_last_rec"& _ 
            "eived_anchor)"
        Me.SelectIncrementalUpdatesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeAdapterProperties()
        Me.TableName = "Customers"
    End Sub
End Class
