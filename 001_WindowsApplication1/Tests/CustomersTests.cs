/*
 * Tests the customer form and the table adapters against a temporary SQLite database, built fresh
 * for each test from the Northwind1.sql script next to the test assembly. The constructor points
 * the shared connection-string setting at that file, and Dispose deletes it. Form tests drive the
 * navigator buttons and then check the database through Abfrage. The last test calls UpdateAll
 * directly.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using Mono.Data.Sqlite;
using WindowsApplication1.Northwind1DataSetTableAdapters;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace WindowsApplication1.Tests
{
	public class CustomersTests : IDisposable
	{
		/// <summary>
		/// xUnit makes a new instance for each test, so the Guid gives each test its own database
		/// file.
		/// </summary>
		private readonly string datei = Path.Combine(Path.GetTempPath(), "Northwind1-" + Guid.NewGuid().ToString("N") + ".db");

		// Jeder Test bekommt eine frische Datenbank aus dem mitgelieferten Skript; die Einstellung zeigt auf sie.
		public CustomersTests()
		{
			// CodeBase is a URI, so it is turned into a local path to find the script beside the
			// built assembly.
			string skript = Path.Combine(Path.GetDirectoryName(new Uri(typeof(CustomersTests).Assembly.CodeBase).LocalPath), "Northwind1.sql");
			using (var conn = new SqliteConnection("Data Source=" + datei))
			{
				conn.Open();
				new SqliteCommand(File.ReadAllText(skript), conn).ExecuteNonQuery();
			}
			// The indexer is used because the property has only a getter. Settings.Default is
			// static and shared by every test, which is why the assembly turns off parallel tests.
			Properties.Settings.Default["Northwind1ConnectionString"] = "Data Source=" + datei;
		}

		public void Dispose()
		{
			File.Delete(datei);
		}

		private string Abfrage(string sql)
		{
			using (var conn = new SqliteConnection("Data Source=" + datei))
			{
				conn.Open();
				// Returns the first column of every row, joined by ";". For example, rows BAECK
				// and BLUME give "BAECK;BLUME", and an empty result gives "".
				return string.Join(";", new SqliteCommand(sql, conn).ExecuteReader().Cast<IDataRecord>().Select(r => Convert.ToString(r[0])));
			}
		}

		private static Form1 Zeigen()
		{
			Form1 form = Program.CreateForm();
			form.Show();
			return form;
		}

		[Fact]
		public void Kunden_blaettern_anlegen_aendern_loeschen_und_speichern()
		{
			using (Form1 form = Zeigen())
			{
				Assert.Equal("BAECK", form.CustomerIDTextBox.Text);
				Assert.Equal(5, form.CustomersBindingSource.Count);
				form.BindingNavigatorMoveNextItem.PerformClick();
				Assert.Equal("Blumenhaus Wagner", form.CompanyNameTextBox.Text);
				form.CityTextBox.Text = "Bonn";
				form.BindingNavigatorMoveLastItem.PerformClick();
				Assert.Equal("WEINH", form.CustomerIDTextBox.Text);
				form.BindingNavigatorDeleteItem.PerformClick();
				form.BindingNavigatorAddNewItem.PerformClick();
				form.CustomerIDTextBox.Text = "NEUKU";
				form.CompanyNameTextBox.Text = "Neukunde GmbH";
				form.CustomersBindingNavigatorSaveItem.PerformClick();
			}
			// WEINH is gone and NEUKU is added, so there are still five customers.
			Assert.Equal("BAECK;BLUME;FEINK;KAESE;NEUKU", Abfrage("SELECT CustomerID FROM Customers ORDER BY CustomerID"));
			using (Form1 form = Zeigen())
			{
				Assert.Equal(5, form.CustomersBindingSource.Count);
				form.BindingNavigatorMoveNextItem.PerformClick();
				Assert.Equal("Bonn", form.CityTextBox.Text);
				form.BindingNavigatorMoveLastItem.PerformClick();
				Assert.Equal("Neukunde GmbH", form.CompanyNameTextBox.Text);
			}
		}

		[Fact]
		public void Blaettern_allein_laesst_leere_Felder_NULL()
		{
			using (Form1 form = Zeigen())
			{
				for (int i = 0; i < 4; i++)
					form.BindingNavigatorMoveNextItem.PerformClick();
				Assert.False(form.Northwind1DataSet.HasChanges());
				form.CustomersBindingNavigatorSaveItem.PerformClick();
			}
			// Nothing was changed, so saving writes nothing. These three rows must keep their
			// NULLs rather than get empty strings from the fields that showed them.
			Assert.Equal("BLUME;FEINK;KAESE", Abfrage("SELECT CustomerID FROM Customers WHERE Region IS NULL OR Fax IS NULL ORDER BY CustomerID"));
		}

		[Fact]
		public void Neuer_Kunde_ohne_CustomerID_wird_abgewiesen()
		{
			using (Form1 form = Zeigen())
			{
				form.BindingNavigatorAddNewItem.PerformClick();
				form.CompanyNameTextBox.Text = "Ohne Nummer AG";
				// CustomerID is the primary key and cannot be null, so the save throws before
				// anything is written.
				Assert.Throws<NoNullAllowedException>(() => form.CustomersBindingNavigatorSaveItem.PerformClick());
			}
			Assert.Equal("5", Abfrage("SELECT COUNT(*) FROM Customers"));
		}

		[Fact]
		public void UpdateAll_fuegt_zuerst_ein_und_schreibt_bei_Fehler_nichts()
		{
			var ds = new Northwind1DataSet();
			var adapter = new CustomersTableAdapter { ClearBeforeFill = true };
			var manager = new TableAdapterManager { CustomersTableAdapter = adapter, UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete };
			adapter.Fill(ds.Customers);
			ds.Customers.Rows.Find("BLUME")["City"] = "Bonn";
			ds.Customers.Rows.Find("KAESE").Delete();
			ds.Customers.Rows.Add("NEUKU", "Neukunde GmbH");
			ds.Customers.Rows.Add("KAESE", "Käserei Neu");
			// Die Einfügung von KAESE kommt vor dem Löschen des alten KAESE und verletzt den Schlüssel.
			Assert.Throws<SqliteException>(() => manager.UpdateAll(ds));
			// UpdateAll never reached Commit, so the NEUKU insert is rolled back as well.
			Assert.Equal("BAECK;BLUME;FEINK;KAESE;WEINH", Abfrage("SELECT CustomerID FROM Customers ORDER BY CustomerID"));
			// Under InsertUpdateDelete the BLUME update is never run, because the failing insert
			// comes first.
			Assert.Equal("Köln", Abfrage("SELECT City FROM Customers WHERE CustomerID = 'BLUME'"));
			// AcceptChanges is skipped by the exception, so the changes can be saved again.
			Assert.True(ds.HasChanges());
		}
	}
}
