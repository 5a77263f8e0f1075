using Microsoft.VisualBasic.CompilerServices;

namespace WindowsApplication1
{
	[DesignerGenerated()]
	public partial class Form1 : System.Windows.Forms.Form
	{

		// Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try {
				if (disposing && components != null) {
					components.Dispose();
				}
			} finally {
				base.Dispose(disposing);
			}
		}

		// Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
			this.Northwind1DataSet = new Northwind1DataSet();
			this.CustomersBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.CustomersTableAdapter = new Northwind1DataSetTableAdapters.CustomersTableAdapter();
			this.TableAdapterManager = new Northwind1DataSetTableAdapters.TableAdapterManager();
			this.CustomersBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
			this.BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
			this.BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
			this.BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
			this.BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
			this.BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
			this.BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
			this.CustomersBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
			this.CustomerIDTextBox = new System.Windows.Forms.TextBox();
			this.CompanyNameTextBox = new System.Windows.Forms.TextBox();
			this.ContactNameTextBox = new System.Windows.Forms.TextBox();
			this.ContactTitleTextBox = new System.Windows.Forms.TextBox();
			this.AddressTextBox = new System.Windows.Forms.TextBox();
			this.CityTextBox = new System.Windows.Forms.TextBox();
			this.RegionTextBox = new System.Windows.Forms.TextBox();
			this.PostalCodeTextBox = new System.Windows.Forms.TextBox();
			this.CountryTextBox = new System.Windows.Forms.TextBox();
			this.PhoneTextBox = new System.Windows.Forms.TextBox();
			this.FaxTextBox = new System.Windows.Forms.TextBox();
			System.Windows.Forms.Label CustomerIDLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label CompanyNameLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label ContactNameLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label ContactTitleLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label AddressLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label CityLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label RegionLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label PostalCodeLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label CountryLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label PhoneLabel = new System.Windows.Forms.Label();
			System.Windows.Forms.Label FaxLabel = new System.Windows.Forms.Label();
			((System.ComponentModel.ISupportInitialize)this.Northwind1DataSet).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.CustomersBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.CustomersBindingNavigator).BeginInit();
			this.CustomersBindingNavigator.SuspendLayout();
			this.SuspendLayout();
			// 
			// Northwind1DataSet
			// 
			this.Northwind1DataSet.DataSetName = "Northwind1DataSet";
			this.Northwind1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// CustomersBindingSource
			// 
			this.CustomersBindingSource.DataMember = "Customers";
			this.CustomersBindingSource.DataSource = this.Northwind1DataSet;
			// 
			// CustomersTableAdapter
			// 
			this.CustomersTableAdapter.ClearBeforeFill = true;
			// 
			// TableAdapterManager
			// 
			this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
			this.TableAdapterManager.CustomersTableAdapter = this.CustomersTableAdapter;
			this.TableAdapterManager.UpdateOrder = WindowsApplication1.Northwind1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
			// 
			// CustomersBindingNavigator
			// 
			this.CustomersBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
			this.CustomersBindingNavigator.BindingSource = this.CustomersBindingSource;
			this.CustomersBindingNavigator.CountItem = this.BindingNavigatorCountItem;
			this.CustomersBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
			this.CustomersBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.BindingNavigatorMoveFirstItem,
				this.BindingNavigatorMovePreviousItem,
				this.BindingNavigatorSeparator,
				this.BindingNavigatorPositionItem,
				this.BindingNavigatorCountItem,
				this.BindingNavigatorSeparator1,
				this.BindingNavigatorMoveNextItem,
				this.BindingNavigatorMoveLastItem,
				this.BindingNavigatorSeparator2,
				this.BindingNavigatorAddNewItem,
				this.BindingNavigatorDeleteItem,
				this.CustomersBindingNavigatorSaveItem
			});
			this.CustomersBindingNavigator.Location = new System.Drawing.Point(0, 0);
			this.CustomersBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
			this.CustomersBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
			this.CustomersBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
			this.CustomersBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
			this.CustomersBindingNavigator.Name = "CustomersBindingNavigator";
			this.CustomersBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
			this.CustomersBindingNavigator.Size = new System.Drawing.Size(338, 25);
			this.CustomersBindingNavigator.TabIndex = 0;
			this.CustomersBindingNavigator.Text = "BindingNavigator1";
			// 
			// BindingNavigatorMoveFirstItem
			// 
			this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
			this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
			this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
			this.BindingNavigatorMoveFirstItem.Text = "Erste verschieben";
			// 
			// BindingNavigatorMovePreviousItem
			// 
			this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
			this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
			this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
			this.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben";
			// 
			// BindingNavigatorSeparator
			// 
			this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
			this.BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
			// 
			// BindingNavigatorPositionItem
			// 
			this.BindingNavigatorPositionItem.AccessibleName = "Position";
			this.BindingNavigatorPositionItem.AutoSize = false;
			this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
			this.BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 21);
			this.BindingNavigatorPositionItem.Text = "0";
			this.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position";
			// 
			// BindingNavigatorCountItem
			// 
			this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
			this.BindingNavigatorCountItem.Size = new System.Drawing.Size(44, 15);
			this.BindingNavigatorCountItem.Text = "von {0}";
			this.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente.";
			// 
			// BindingNavigatorSeparator1
			// 
			this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator";
			this.BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 6);
			// 
			// BindingNavigatorMoveNextItem
			// 
			this.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
			this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
			this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 20);
			this.BindingNavigatorMoveNextItem.Text = "Nächste verschieben";
			// 
			// BindingNavigatorMoveLastItem
			// 
			this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
			this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
			this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 20);
			this.BindingNavigatorMoveLastItem.Text = "Letzte verschieben";
			// 
			// BindingNavigatorSeparator2
			// 
			this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator";
			this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 6);
			// 
			// BindingNavigatorAddNewItem
			// 
			this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
			this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
			this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
			this.BindingNavigatorAddNewItem.Text = "Neu hinzufügen";
			// 
			// BindingNavigatorDeleteItem
			// 
			this.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
			this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
			this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 20);
			this.BindingNavigatorDeleteItem.Text = "Löschen";
			// 
			// CustomersBindingNavigatorSaveItem
			// 
			this.CustomersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.CustomersBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("CustomersBindingNavigatorSaveItem.Image");
			this.CustomersBindingNavigatorSaveItem.Name = "CustomersBindingNavigatorSaveItem";
			this.CustomersBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 23);
			this.CustomersBindingNavigatorSaveItem.Text = "Daten speichern";
			// 
			// CustomerIDTextBox
			// 
			this.CustomerIDTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "CustomerID", true));
			this.CustomerIDTextBox.Location = new System.Drawing.Point(112, 44);
			this.CustomerIDTextBox.Name = "CustomerIDTextBox";
			this.CustomerIDTextBox.Size = new System.Drawing.Size(100, 20);
			this.CustomerIDTextBox.TabIndex = 2;
			// 
			// CompanyNameTextBox
			// 
			this.CompanyNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "CompanyName", true));
			this.CompanyNameTextBox.Location = new System.Drawing.Point(112, 70);
			this.CompanyNameTextBox.Name = "CompanyNameTextBox";
			this.CompanyNameTextBox.Size = new System.Drawing.Size(100, 20);
			this.CompanyNameTextBox.TabIndex = 4;
			// 
			// ContactNameTextBox
			// 
			this.ContactNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "ContactName", true));
			this.ContactNameTextBox.Location = new System.Drawing.Point(112, 96);
			this.ContactNameTextBox.Name = "ContactNameTextBox";
			this.ContactNameTextBox.Size = new System.Drawing.Size(100, 20);
			this.ContactNameTextBox.TabIndex = 6;
			// 
			// ContactTitleTextBox
			// 
			this.ContactTitleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "ContactTitle", true));
			this.ContactTitleTextBox.Location = new System.Drawing.Point(112, 122);
			this.ContactTitleTextBox.Name = "ContactTitleTextBox";
			this.ContactTitleTextBox.Size = new System.Drawing.Size(100, 20);
			this.ContactTitleTextBox.TabIndex = 8;
			// 
			// AddressTextBox
			// 
			this.AddressTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "Address", true));
			this.AddressTextBox.Location = new System.Drawing.Point(112, 148);
			this.AddressTextBox.Name = "AddressTextBox";
			this.AddressTextBox.Size = new System.Drawing.Size(100, 20);
			this.AddressTextBox.TabIndex = 10;
			// 
			// CityTextBox
			// 
			this.CityTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "City", true));
			this.CityTextBox.Location = new System.Drawing.Point(112, 174);
			this.CityTextBox.Name = "CityTextBox";
			this.CityTextBox.Size = new System.Drawing.Size(100, 20);
			this.CityTextBox.TabIndex = 12;
			// 
			// RegionTextBox
			// 
			this.RegionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "Region", true));
			this.RegionTextBox.Location = new System.Drawing.Point(112, 200);
			this.RegionTextBox.Name = "RegionTextBox";
			this.RegionTextBox.Size = new System.Drawing.Size(100, 20);
			this.RegionTextBox.TabIndex = 14;
			// 
			// PostalCodeTextBox
			// 
			this.PostalCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "PostalCode", true));
			this.PostalCodeTextBox.Location = new System.Drawing.Point(112, 226);
			this.PostalCodeTextBox.Name = "PostalCodeTextBox";
			this.PostalCodeTextBox.Size = new System.Drawing.Size(100, 20);
			this.PostalCodeTextBox.TabIndex = 16;
			// 
			// CountryTextBox
			// 
			this.CountryTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "Country", true));
			this.CountryTextBox.Location = new System.Drawing.Point(112, 252);
			this.CountryTextBox.Name = "CountryTextBox";
			this.CountryTextBox.Size = new System.Drawing.Size(100, 20);
			this.CountryTextBox.TabIndex = 18;
			// 
			// PhoneTextBox
			// 
			this.PhoneTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "Phone", true));
			this.PhoneTextBox.Location = new System.Drawing.Point(112, 278);
			this.PhoneTextBox.Name = "PhoneTextBox";
			this.PhoneTextBox.Size = new System.Drawing.Size(100, 20);
			this.PhoneTextBox.TabIndex = 20;
			// 
			// FaxTextBox
			// 
			this.FaxTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.CustomersBindingSource, "Fax", true));
			this.FaxTextBox.Location = new System.Drawing.Point(112, 304);
			this.FaxTextBox.Name = "FaxTextBox";
			this.FaxTextBox.Size = new System.Drawing.Size(100, 20);
			this.FaxTextBox.TabIndex = 22;
			// 
			// CustomerIDLabel
			// 
			CustomerIDLabel.AutoSize = true;
			CustomerIDLabel.Location = new System.Drawing.Point(16, 47);
			CustomerIDLabel.Name = "CustomerIDLabel";
			CustomerIDLabel.Size = new System.Drawing.Size(68, 13);
			CustomerIDLabel.TabIndex = 1;
			CustomerIDLabel.Text = "Customer ID:";
			// 
			// CompanyNameLabel
			// 
			CompanyNameLabel.AutoSize = true;
			CompanyNameLabel.Location = new System.Drawing.Point(16, 73);
			CompanyNameLabel.Name = "CompanyNameLabel";
			CompanyNameLabel.Size = new System.Drawing.Size(85, 13);
			CompanyNameLabel.TabIndex = 3;
			CompanyNameLabel.Text = "Company Name:";
			// 
			// ContactNameLabel
			// 
			ContactNameLabel.AutoSize = true;
			ContactNameLabel.Location = new System.Drawing.Point(16, 99);
			ContactNameLabel.Name = "ContactNameLabel";
			ContactNameLabel.Size = new System.Drawing.Size(78, 13);
			ContactNameLabel.TabIndex = 5;
			ContactNameLabel.Text = "Contact Name:";
			// 
			// ContactTitleLabel
			// 
			ContactTitleLabel.AutoSize = true;
			ContactTitleLabel.Location = new System.Drawing.Point(16, 125);
			ContactTitleLabel.Name = "ContactTitleLabel";
			ContactTitleLabel.Size = new System.Drawing.Size(70, 13);
			ContactTitleLabel.TabIndex = 7;
			ContactTitleLabel.Text = "Contact Title:";
			// 
			// AddressLabel
			// 
			AddressLabel.AutoSize = true;
			AddressLabel.Location = new System.Drawing.Point(16, 151);
			AddressLabel.Name = "AddressLabel";
			AddressLabel.Size = new System.Drawing.Size(48, 13);
			AddressLabel.TabIndex = 9;
			AddressLabel.Text = "Address:";
			// 
			// CityLabel
			// 
			CityLabel.AutoSize = true;
			CityLabel.Location = new System.Drawing.Point(16, 177);
			CityLabel.Name = "CityLabel";
			CityLabel.Size = new System.Drawing.Size(27, 13);
			CityLabel.TabIndex = 11;
			CityLabel.Text = "City:";
			// 
			// RegionLabel
			// 
			RegionLabel.AutoSize = true;
			RegionLabel.Location = new System.Drawing.Point(16, 203);
			RegionLabel.Name = "RegionLabel";
			RegionLabel.Size = new System.Drawing.Size(44, 13);
			RegionLabel.TabIndex = 13;
			RegionLabel.Text = "Region:";
			// 
			// PostalCodeLabel
			// 
			PostalCodeLabel.AutoSize = true;
			PostalCodeLabel.Location = new System.Drawing.Point(16, 229);
			PostalCodeLabel.Name = "PostalCodeLabel";
			PostalCodeLabel.Size = new System.Drawing.Size(67, 13);
			PostalCodeLabel.TabIndex = 15;
			PostalCodeLabel.Text = "Postal Code:";
			// 
			// CountryLabel
			// 
			CountryLabel.AutoSize = true;
			CountryLabel.Location = new System.Drawing.Point(16, 255);
			CountryLabel.Name = "CountryLabel";
			CountryLabel.Size = new System.Drawing.Size(46, 13);
			CountryLabel.TabIndex = 17;
			CountryLabel.Text = "Country:";
			// 
			// PhoneLabel
			// 
			PhoneLabel.AutoSize = true;
			PhoneLabel.Location = new System.Drawing.Point(16, 281);
			PhoneLabel.Name = "PhoneLabel";
			PhoneLabel.Size = new System.Drawing.Size(41, 13);
			PhoneLabel.TabIndex = 19;
			PhoneLabel.Text = "Phone:";
			// 
			// FaxLabel
			// 
			FaxLabel.AutoSize = true;
			FaxLabel.Location = new System.Drawing.Point(16, 307);
			FaxLabel.Name = "FaxLabel";
			FaxLabel.Size = new System.Drawing.Size(27, 13);
			FaxLabel.TabIndex = 21;
			FaxLabel.Text = "Fax:";
			// 
			// Form1
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(338, 352);
			this.Controls.Add(CustomerIDLabel);
			this.Controls.Add(this.CustomerIDTextBox);
			this.Controls.Add(CompanyNameLabel);
			this.Controls.Add(this.CompanyNameTextBox);
			this.Controls.Add(ContactNameLabel);
			this.Controls.Add(this.ContactNameTextBox);
			this.Controls.Add(ContactTitleLabel);
			this.Controls.Add(this.ContactTitleTextBox);
			this.Controls.Add(AddressLabel);
			this.Controls.Add(this.AddressTextBox);
			this.Controls.Add(CityLabel);
			this.Controls.Add(this.CityTextBox);
			this.Controls.Add(RegionLabel);
			this.Controls.Add(this.RegionTextBox);
			this.Controls.Add(PostalCodeLabel);
			this.Controls.Add(this.PostalCodeTextBox);
			this.Controls.Add(CountryLabel);
			this.Controls.Add(this.CountryTextBox);
			this.Controls.Add(PhoneLabel);
			this.Controls.Add(this.PhoneTextBox);
			this.Controls.Add(FaxLabel);
			this.Controls.Add(this.FaxTextBox);
			this.Controls.Add(this.CustomersBindingNavigator);
			this.Name = "Form1";
			this.Text = "Form1";
			((System.ComponentModel.ISupportInitialize)this.Northwind1DataSet).EndInit();
			((System.ComponentModel.ISupportInitialize)this.CustomersBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.CustomersBindingNavigator).EndInit();
			this.CustomersBindingNavigator.ResumeLayout(false);
			this.CustomersBindingNavigator.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();

		}

		internal virtual Northwind1DataSet Northwind1DataSet {
			get { return withEventsField_Northwind1DataSet; }
			set { withEventsField_Northwind1DataSet = value; }
		}
		private Northwind1DataSet withEventsField_Northwind1DataSet;
		internal virtual System.Windows.Forms.BindingSource CustomersBindingSource {
			get { return withEventsField_CustomersBindingSource; }
			set { withEventsField_CustomersBindingSource = value; }
		}
		private System.Windows.Forms.BindingSource withEventsField_CustomersBindingSource;
		internal virtual Northwind1DataSetTableAdapters.CustomersTableAdapter CustomersTableAdapter {
			get { return withEventsField_CustomersTableAdapter; }
			set { withEventsField_CustomersTableAdapter = value; }
		}
		private Northwind1DataSetTableAdapters.CustomersTableAdapter withEventsField_CustomersTableAdapter;
		internal virtual Northwind1DataSetTableAdapters.TableAdapterManager TableAdapterManager {
			get { return withEventsField_TableAdapterManager; }
			set { withEventsField_TableAdapterManager = value; }
		}
		private Northwind1DataSetTableAdapters.TableAdapterManager withEventsField_TableAdapterManager;
		internal virtual System.Windows.Forms.BindingNavigator CustomersBindingNavigator {
			get { return withEventsField_CustomersBindingNavigator; }
			set { withEventsField_CustomersBindingNavigator = value; }
		}
		private System.Windows.Forms.BindingNavigator withEventsField_CustomersBindingNavigator;
		internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem {
			get { return withEventsField_BindingNavigatorAddNewItem; }
			set { withEventsField_BindingNavigatorAddNewItem = value; }
		}
		private System.Windows.Forms.ToolStripButton withEventsField_BindingNavigatorAddNewItem;
		internal virtual System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem {
			get { return withEventsField_BindingNavigatorCountItem; }
			set { withEventsField_BindingNavigatorCountItem = value; }
		}
		private System.Windows.Forms.ToolStripLabel withEventsField_BindingNavigatorCountItem;
		internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem {
			get { return withEventsField_BindingNavigatorDeleteItem; }
			set { withEventsField_BindingNavigatorDeleteItem = value; }
		}
		private System.Windows.Forms.ToolStripButton withEventsField_BindingNavigatorDeleteItem;
		internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem {
			get { return withEventsField_BindingNavigatorMoveFirstItem; }
			set { withEventsField_BindingNavigatorMoveFirstItem = value; }
		}
		private System.Windows.Forms.ToolStripButton withEventsField_BindingNavigatorMoveFirstItem;
		internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem {
			get { return withEventsField_BindingNavigatorMovePreviousItem; }
			set { withEventsField_BindingNavigatorMovePreviousItem = value; }
		}
		private System.Windows.Forms.ToolStripButton withEventsField_BindingNavigatorMovePreviousItem;
		internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator {
			get { return withEventsField_BindingNavigatorSeparator; }
			set { withEventsField_BindingNavigatorSeparator = value; }
		}
		private System.Windows.Forms.ToolStripSeparator withEventsField_BindingNavigatorSeparator;
		internal virtual System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem {
			get { return withEventsField_BindingNavigatorPositionItem; }
			set { withEventsField_BindingNavigatorPositionItem = value; }
		}
		private System.Windows.Forms.ToolStripTextBox withEventsField_BindingNavigatorPositionItem;
		internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1 {
			get { return withEventsField_BindingNavigatorSeparator1; }
			set { withEventsField_BindingNavigatorSeparator1 = value; }
		}
		private System.Windows.Forms.ToolStripSeparator withEventsField_BindingNavigatorSeparator1;
		internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem {
			get { return withEventsField_BindingNavigatorMoveNextItem; }
			set { withEventsField_BindingNavigatorMoveNextItem = value; }
		}
		private System.Windows.Forms.ToolStripButton withEventsField_BindingNavigatorMoveNextItem;
		internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem {
			get { return withEventsField_BindingNavigatorMoveLastItem; }
			set { withEventsField_BindingNavigatorMoveLastItem = value; }
		}
		private System.Windows.Forms.ToolStripButton withEventsField_BindingNavigatorMoveLastItem;
		internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2 {
			get { return withEventsField_BindingNavigatorSeparator2; }
			set { withEventsField_BindingNavigatorSeparator2 = value; }
		}
		private System.Windows.Forms.ToolStripSeparator withEventsField_BindingNavigatorSeparator2;
		internal virtual System.Windows.Forms.ToolStripButton CustomersBindingNavigatorSaveItem {
			get { return withEventsField_CustomersBindingNavigatorSaveItem; }
			set {
				if (withEventsField_CustomersBindingNavigatorSaveItem != null) {
					withEventsField_CustomersBindingNavigatorSaveItem.Click -= CustomersBindingNavigatorSaveItem_Click;
				}
				withEventsField_CustomersBindingNavigatorSaveItem = value;
				if (withEventsField_CustomersBindingNavigatorSaveItem != null) {
					withEventsField_CustomersBindingNavigatorSaveItem.Click += CustomersBindingNavigatorSaveItem_Click;
				}
			}
		}
		private System.Windows.Forms.ToolStripButton withEventsField_CustomersBindingNavigatorSaveItem;
		internal virtual System.Windows.Forms.TextBox CustomerIDTextBox {
			get { return withEventsField_CustomerIDTextBox; }
			set { withEventsField_CustomerIDTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_CustomerIDTextBox;
		internal virtual System.Windows.Forms.TextBox CompanyNameTextBox {
			get { return withEventsField_CompanyNameTextBox; }
			set { withEventsField_CompanyNameTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_CompanyNameTextBox;
		internal virtual System.Windows.Forms.TextBox ContactNameTextBox {
			get { return withEventsField_ContactNameTextBox; }
			set { withEventsField_ContactNameTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_ContactNameTextBox;
		internal virtual System.Windows.Forms.TextBox ContactTitleTextBox {
			get { return withEventsField_ContactTitleTextBox; }
			set { withEventsField_ContactTitleTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_ContactTitleTextBox;
		internal virtual System.Windows.Forms.TextBox AddressTextBox {
			get { return withEventsField_AddressTextBox; }
			set { withEventsField_AddressTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_AddressTextBox;
		internal virtual System.Windows.Forms.TextBox CityTextBox {
			get { return withEventsField_CityTextBox; }
			set { withEventsField_CityTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_CityTextBox;
		internal virtual System.Windows.Forms.TextBox RegionTextBox {
			get { return withEventsField_RegionTextBox; }
			set { withEventsField_RegionTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_RegionTextBox;
		internal virtual System.Windows.Forms.TextBox PostalCodeTextBox {
			get { return withEventsField_PostalCodeTextBox; }
			set { withEventsField_PostalCodeTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_PostalCodeTextBox;
		internal virtual System.Windows.Forms.TextBox CountryTextBox {
			get { return withEventsField_CountryTextBox; }
			set { withEventsField_CountryTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_CountryTextBox;
		internal virtual System.Windows.Forms.TextBox PhoneTextBox {
			get { return withEventsField_PhoneTextBox; }
			set { withEventsField_PhoneTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_PhoneTextBox;
		internal virtual System.Windows.Forms.TextBox FaxTextBox {
			get { return withEventsField_FaxTextBox; }
			set { withEventsField_FaxTextBox = value; }
		}
		private System.Windows.Forms.TextBox withEventsField_FaxTextBox;
	}
}
