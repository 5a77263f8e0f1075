using System;
using System.Windows.Forms;

namespace WindowsApplication1
{
	static class Program
	{
		[STAThread]
		static void Main()
		{
			Application.EnableVisualStyles();
			// Mono ends the program on an error in an event handler; show it and go on, as Windows does.
			Application.ThreadException += (s, e) => new ThreadExceptionDialog(e.Exception).ShowDialog();
			Application.Run(CreateForm());
		}

		// Mono's BindingSource.AddNew stays on the current customer; move to the new one, as Windows does.
		// Mono's Validate does nothing, so the field being edited would not reach the row on Save: write each change at once.
		// Mono also raises TextChanged for the values the navigator shows, so write only text that differs from the row.
		internal static Form1 CreateForm()
		{
			var form = new Form1();
			form.BindingNavigatorAddNewItem.Click += (s, e) => form.CustomersBindingSource.MoveLast();
			foreach (Control c in form.Controls)
				foreach (Binding b in c.DataBindings)
				{
					b.DataSourceUpdateMode = DataSourceUpdateMode.Never;
					c.TextChanged += (s, e) =>
					{
						var row = form.CustomersBindingSource.Current as System.Data.DataRowView;
						if (row != null && c.Text != Convert.ToString(row[b.BindingMemberInfo.BindingField]))
							b.WriteValue();
					};
				}
			return form;
		}
	}
}
