/*
 * Fills the Customers table on form load; the save button commits pending edits and writes dataset
 * changes back through the table adapter manager.
 */
using System;
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace WindowsApplication1
{
	public partial class Form1
	{
		[System.Diagnostics.DebuggerNonUserCode()]
		public Form1()
		{
			Load += Form1_Load;

			//This call is required by the designer.
			InitializeComponent();
		}

		private void Form1_Load(object sender, EventArgs e)
		{
			this.CustomersTableAdapter.Fill(this.Northwind1DataSet.Customers);

		}

		private void CustomersBindingNavigatorSaveItem_Click(object sender, EventArgs e)
		{
			this.Validate();
			// Commits the current row's pending edit so UpdateAll sees it.
			this.CustomersBindingSource.EndEdit();
			this.TableAdapterManager.UpdateAll(this.Northwind1DataSet);

		}
	}
}
