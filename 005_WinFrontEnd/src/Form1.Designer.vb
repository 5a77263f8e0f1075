<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.button2 = New System.Windows.Forms.Button()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.dataGridView3 = New System.Windows.Forms.DataGridView()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.checkBox1 = New System.Windows.Forms.CheckBox()
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.dataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.BestellungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsRechnungsdaten = New WinFrontEnd.dsRechnungsdaten()
        Me.BestellungsDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabPage3.SuspendLayout()
        CType(Me.dataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPage2.SuspendLayout()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BestellungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsRechnungsdaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BestellungsDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(218, 445)
        Me.textBox1.Multiline = True
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(612, 55)
        Me.textBox1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(8, 470)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(183, 31)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Sichern"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(8, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(174, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(8, 478)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(124, 23)
        Me.button2.TabIndex = 1
        Me.button2.Text = "Sichern"
        Me.button2.UseVisualStyleBackColor = True
        '
        'tabPage3
        '
        Me.tabPage3.Controls.Add(Me.button2)
        Me.tabPage3.Controls.Add(Me.dataGridView3)
        Me.tabPage3.Location = New System.Drawing.Point(4, 22)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage3.Size = New System.Drawing.Size(839, 518)
        Me.tabPage3.TabIndex = 2
        Me.tabPage3.Text = "Kundenverwaltung"
        '
        'dataGridView3
        '
        Me.dataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView3.Location = New System.Drawing.Point(8, 6)
        Me.dataGridView3.Name = "dataGridView3"
        Me.dataGridView3.Size = New System.Drawing.Size(822, 466)
        Me.dataGridView3.TabIndex = 0
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.ReportViewer1)
        Me.tabPage2.Controls.Add(Me.ComboBox1)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(839, 518)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "Bestellungen"
        '
        'checkBox1
        '
        Me.checkBox1.AutoSize = True
        Me.checkBox1.Location = New System.Drawing.Point(10, 445)
        Me.checkBox1.Name = "checkBox1"
        Me.checkBox1.Size = New System.Drawing.Size(125, 17)
        Me.checkBox1.TabIndex = 7
        Me.checkBox1.Text = "Artikelgruppen filtern "
        '
        'dataGridView1
        '
        Me.dataGridView1.Location = New System.Drawing.Point(-2, 0)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dataGridView1.RowHeadersWidth = 20
        Me.dataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dataGridView1.Size = New System.Drawing.Size(214, 439)
        Me.dataGridView1.TabIndex = 1
        Me.dataGridView1.Text = "dataGridView1"
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Controls.Add(Me.tabPage3)
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl1.Location = New System.Drawing.Point(0, 0)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(847, 544)
        Me.tabControl1.TabIndex = 9
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me.checkBox1)
        Me.tabPage1.Controls.Add(Me.Button1)
        Me.tabPage1.Controls.Add(Me.textBox1)
        Me.tabPage1.Controls.Add(Me.dataGridView2)
        Me.tabPage1.Controls.Add(Me.dataGridView1)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(839, 518)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "Stammdatenverwaltung"
        '
        'dataGridView2
        '
        Me.dataGridView2.Location = New System.Drawing.Point(218, 0)
        Me.dataGridView2.Name = "dataGridView2"
        Me.dataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dataGridView2.RowHeadersWidth = 20
        Me.dataGridView2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dataGridView2.Size = New System.Drawing.Size(614, 439)
        Me.dataGridView2.TabIndex = 2
        Me.dataGridView2.Text = "dataGridView2"
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsRechnungsdaten_Bestellungen"
        ReportDataSource1.Value = Me.BestellungenBindingSource
        ReportDataSource2.Name = "dsRechnungsdaten_BestellungsDetails"
        ReportDataSource2.Value = Me.BestellungsDetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WinFrontEnd.Rechnung.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(10, 39)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(828, 467)
        Me.ReportViewer1.TabIndex = 1
        '
        'BestellungenBindingSource
        '
        Me.BestellungenBindingSource.DataMember = "Bestellungen"
        Me.BestellungenBindingSource.DataSource = Me.dsRechnungsdaten
        '
        'dsRechnungsdaten
        '
        Me.dsRechnungsdaten.DataSetName = "dsRechnungsdaten"
        Me.dsRechnungsdaten.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BestellungsDetailsBindingSource
        '
        Me.BestellungsDetailsBindingSource.DataMember = "BestellungsDetails"
        Me.BestellungsDetailsBindingSource.DataSource = Me.dsRechnungsdaten
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 544)
        Me.Controls.Add(Me.tabControl1)
        Me.Name = "Form1"
        Me.Text = "WebShop-Manager"
        Me.tabPage3.ResumeLayout(False)
        CType(Me.dataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPage2.ResumeLayout(False)
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl1.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage1.PerformLayout()
        CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BestellungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsRechnungsdaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BestellungsDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents BestellungenBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents dsRechnungsdaten As WinFrontEnd.dsRechnungsdaten
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents tabPage3 As System.Windows.Forms.TabPage
    Private WithEvents dataGridView3 As System.Windows.Forms.DataGridView
    Private WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents tabControl1 As System.Windows.Forms.TabControl
    Private WithEvents tabPage1 As System.Windows.Forms.TabPage
    Private WithEvents dataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents BestellungsDetailsBindingSource As System.Windows.Forms.BindingSource

End Class
