/*
 * Holds customers in a DataSet with one table of string columns keyed by CustomerID.
 * CustomersTableAdapter fills it from SQLite and writes it back with parameterized insert, update
 * and delete commands. TableAdapterManager opens one connection and transaction, hands the adapter
 * the rows of each state in the chosen order, and commits only after all passes. Only then does it
 * accept the changes.
 */
using System.Data;
using System.Linq;
using Mono.Data.Sqlite;

namespace WindowsApplication1
{
	// Typisiertes DataSet der Northwind1-Datenbank mit der Tabelle Customers (Schlüssel CustomerID).
	public class Northwind1DataSet : DataSet
	{
		/// <summary>
		/// One column order drives the table columns, the SELECT list and the parameters, and it
		/// must match the database table.
		/// </summary>
		internal static readonly string[] CustomerColumns = { "CustomerID", "CompanyName", "ContactName", "ContactTitle",
			"Address", "City", "Region", "PostalCode", "Country", "Phone", "Fax" };

		public Northwind1DataSet()
		{
			DataSetName = "Northwind1DataSet";
			Customers = new DataTable("Customers");
			foreach (string name in CustomerColumns)
				Customers.Columns.Add(name, typeof(string));
			// The key lets Rows.Find work and makes the table reject null or duplicate IDs.
			Customers.PrimaryKey = new[] { Customers.Columns["CustomerID"] };
			Tables.Add(Customers);
		}

		public DataTable Customers { get; }
	}
}

namespace WindowsApplication1.Northwind1DataSetTableAdapters
{
	// Liest und schreibt die Tabelle Customers der SQLite-Datenbank aus der Einstellung Northwind1ConnectionString.
	public class CustomersTableAdapter : System.ComponentModel.Component
	{
		private readonly SqliteDataAdapter adapter = new SqliteDataAdapter();

		public CustomersTableAdapter()
		{
			string[] cols = Northwind1DataSet.CustomerColumns;
			adapter.SelectCommand = new SqliteCommand("SELECT " + string.Join(", ", cols) + " FROM Customers");
			adapter.InsertCommand = Command("INSERT INTO Customers (" + string.Join(", ", cols) + ") VALUES ("
				+ string.Join(", ", cols.Select(c => "@" + c)) + ")", cols);
			// This gives "SET CustomerID = @CustomerID, ... WHERE CustomerID =
			// @Original_CustomerID", so an edited key still finds its old row.
			adapter.UpdateCommand = Command("UPDATE Customers SET " + string.Join(", ", cols.Select(c => c + " = @" + c))
				+ " WHERE CustomerID = @Original_CustomerID", cols);
			adapter.DeleteCommand = Command("DELETE FROM Customers WHERE CustomerID = @Original_CustomerID");
			// Rows stay changed after each pass, so a later failure leaves the DataSet able to
			// retry.
			adapter.AcceptChangesDuringUpdate = false;
		}

		private static SqliteCommand Command(string sql, params string[] cols)
		{
			var cmd = new SqliteCommand(sql);
			foreach (string c in cols)
				cmd.Parameters.Add(new SqliteParameter("@" + c) { SourceColumn = c });
			// The original version is needed because a deleted row has no current values.
			if (sql.Contains("@Original_CustomerID"))
				cmd.Parameters.Add(new SqliteParameter("@Original_CustomerID") { SourceColumn = "CustomerID", SourceVersion = DataRowVersion.Original });
			return cmd;
		}

		public bool ClearBeforeFill { get; set; }

		internal static SqliteConnection OpenConnection()
		{
			var conn = new SqliteConnection(Properties.Settings.Default.Northwind1ConnectionString);
			conn.Open();
			return conn;
		}

		public virtual int Fill(DataTable dataTable)
		{
			using (SqliteConnection conn = OpenConnection())
			{
				adapter.SelectCommand.Connection = conn;
				// Without clearing, rows already in the table stay.
				if (ClearBeforeFill)
					dataTable.Clear();
				return adapter.Fill(dataTable);
			}
		}

		// Schreibt die Zeilen innerhalb der Transaktion; die Zeilen behalten ihren Zustand, bis der Aufrufer AcceptChanges ruft.
		internal int Update(DataRow[] rows, SqliteTransaction transaction)
		{
			foreach (SqliteCommand cmd in new[] { adapter.InsertCommand, adapter.UpdateCommand, adapter.DeleteCommand })
			{
				// The commands are bound to the caller's connection and transaction on every call.
				cmd.Connection = transaction.Connection;
				cmd.Transaction = transaction;
			}
			return rows.Length == 0 ? 0 : adapter.Update(rows);
		}
	}

	// Schreibt alle Änderungen des DataSets in einer Transaktion, in der Reihenfolge von UpdateOrder.
	public class TableAdapterManager : System.ComponentModel.Component
	{
		public enum UpdateOrderOption
		{
			InsertUpdateDelete = 0,
			UpdateInsertDelete = 1
		}

		public UpdateOrderOption UpdateOrder { get; set; }

		public bool BackupDataSetBeforeUpdate { get; set; }

		public CustomersTableAdapter CustomersTableAdapter { get; set; }

		public virtual int UpdateAll(Northwind1DataSet dataSet)
		{
			// With no changes, no connection is opened and 0 is returned.
			if (!dataSet.HasChanges())
				return 0;
			// The default value 0 is InsertUpdateDelete.
			DataRowState[] order = UpdateOrder == UpdateOrderOption.UpdateInsertDelete
				? new[] { DataRowState.Modified, DataRowState.Added, DataRowState.Deleted }
				: new[] { DataRowState.Added, DataRowState.Modified, DataRowState.Deleted };
			int count = 0;
			using (SqliteConnection conn = CustomersTableAdapter.OpenConnection())
			using (SqliteTransaction transaction = conn.BeginTransaction())
			{
				foreach (DataRowState state in order)
					count += CustomersTableAdapter.Update(dataSet.Customers.Rows.Cast<DataRow>().Where(r => r.RowState == state).ToArray(), transaction);
				// If any pass throws, the transaction is disposed without Commit and none of the
				// writes remain.
				transaction.Commit();
			}
			// Deleted rows are removed, and added or modified rows become Unchanged.
			dataSet.Customers.AcceptChanges();
			return count;
		}
	}
}
