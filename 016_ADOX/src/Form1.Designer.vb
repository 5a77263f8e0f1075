<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Me.Button3 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.TabControl1 = New System.Windows.Forms.TabControl
    Me.TabPage1 = New System.Windows.Forms.TabPage
    Me.Button9 = New System.Windows.Forms.Button
    Me.Button8 = New System.Windows.Forms.Button
    Me.Button7 = New System.Windows.Forms.Button
    Me.Button6 = New System.Windows.Forms.Button
    Me.Button5 = New System.Windows.Forms.Button
    Me.Button4 = New System.Windows.Forms.Button
    Me.Button1 = New System.Windows.Forms.Button
    Me.TabPage2 = New System.Windows.Forms.TabPage
    Me.Button13 = New System.Windows.Forms.Button
    Me.Button12 = New System.Windows.Forms.Button
    Me.Button11 = New System.Windows.Forms.Button
    Me.Button10 = New System.Windows.Forms.Button
    Me.TabPage3 = New System.Windows.Forms.TabPage
    Me.listBox1 = New System.Windows.Forms.ListBox
    Me.Button19 = New System.Windows.Forms.Button
    Me.Button18 = New System.Windows.Forms.Button
    Me.Button17 = New System.Windows.Forms.Button
    Me.Button16 = New System.Windows.Forms.Button
    Me.Button15 = New System.Windows.Forms.Button
    Me.Button14 = New System.Windows.Forms.Button
    Me.TabPage4 = New System.Windows.Forms.TabPage
    Me.button23 = New System.Windows.Forms.Button
    Me.listBox2 = New System.Windows.Forms.ListBox
    Me.Button22 = New System.Windows.Forms.Button
    Me.Button21 = New System.Windows.Forms.Button
    Me.Button20 = New System.Windows.Forms.Button
    Me.tabPage5 = New System.Windows.Forms.TabPage
    Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
    Me.toolStripButton1 = New System.Windows.Forms.ToolStripButton
    Me.toolStripButton2 = New System.Windows.Forms.ToolStripButton
    Me.toolStripButton3 = New System.Windows.Forms.ToolStripButton
    Me.toolStripButton4 = New System.Windows.Forms.ToolStripButton
    Me.toolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
    Me.dataGridView1 = New System.Windows.Forms.DataGridView
    Me.oleDbConnection1 = New System.Data.OleDb.OleDbConnection
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    Me.TabPage2.SuspendLayout()
    Me.TabPage3.SuspendLayout()
    Me.TabPage4.SuspendLayout()
    Me.tabPage5.SuspendLayout()
    Me.ToolStrip1.SuspendLayout()
    CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Button3
    '
    Me.Button3.Location = New System.Drawing.Point(8, 56)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(144, 24)
    Me.Button3.TabIndex = 11
    Me.Button3.Text = "Tabelle erstellen"
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(8, 32)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(144, 24)
    Me.Button2.TabIndex = 10
    Me.Button2.Text = "Connection zuordnen"
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage2)
    Me.TabControl1.Controls.Add(Me.TabPage3)
    Me.TabControl1.Controls.Add(Me.TabPage4)
    Me.TabControl1.Controls.Add(Me.tabPage5)
    Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TabControl1.Location = New System.Drawing.Point(0, 0)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(472, 330)
    Me.TabControl1.TabIndex = 19
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.Button9)
    Me.TabPage1.Controls.Add(Me.Button8)
    Me.TabPage1.Controls.Add(Me.Button7)
    Me.TabPage1.Controls.Add(Me.Button6)
    Me.TabPage1.Controls.Add(Me.Button5)
    Me.TabPage1.Controls.Add(Me.Button4)
    Me.TabPage1.Controls.Add(Me.Button3)
    Me.TabPage1.Controls.Add(Me.Button2)
    Me.TabPage1.Controls.Add(Me.Button1)
    Me.TabPage1.Location = New System.Drawing.Point(4, 22)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Size = New System.Drawing.Size(464, 304)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "Erstellen"
    '
    'Button9
    '
    Me.Button9.Location = New System.Drawing.Point(8, 200)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(144, 24)
    Me.Button9.TabIndex = 17
    Me.Button9.Text = "Relation erzeugen"
    '
    'Button8
    '
    Me.Button8.Location = New System.Drawing.Point(8, 176)
    Me.Button8.Name = "Button8"
    Me.Button8.Size = New System.Drawing.Size(144, 24)
    Me.Button8.TabIndex = 16
    Me.Button8.Text = "Erstelle Procedure"
    '
    'Button7
    '
    Me.Button7.Location = New System.Drawing.Point(8, 152)
    Me.Button7.Name = "Button7"
    Me.Button7.Size = New System.Drawing.Size(144, 24)
    Me.Button7.TabIndex = 15
    Me.Button7.Text = "Erstelle View"
    '
    'Button6
    '
    Me.Button6.Location = New System.Drawing.Point(8, 128)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(144, 24)
    Me.Button6.TabIndex = 14
    Me.Button6.Text = "Index erzeugen"
    '
    'Button5
    '
    Me.Button5.Location = New System.Drawing.Point(8, 104)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(144, 24)
    Me.Button5.TabIndex = 13
    Me.Button5.Text = "Zählerfeld einfügen"
    '
    'Button4
    '
    Me.Button4.Location = New System.Drawing.Point(8, 80)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(144, 24)
    Me.Button4.TabIndex = 12
    Me.Button4.Text = "Datentyp ermitteln"
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(8, 8)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(144, 24)
    Me.Button1.TabIndex = 9
    Me.Button1.Text = "Datenbank erstellen"
    '
    'TabPage2
    '
    Me.TabPage2.Controls.Add(Me.Button13)
    Me.TabPage2.Controls.Add(Me.Button12)
    Me.TabPage2.Controls.Add(Me.Button11)
    Me.TabPage2.Controls.Add(Me.Button10)
    Me.TabPage2.Location = New System.Drawing.Point(4, 22)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Size = New System.Drawing.Size(464, 304)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "Sicherheit"
    Me.TabPage2.Visible = False
    '
    'Button13
    '
    Me.Button13.Location = New System.Drawing.Point(8, 88)
    Me.Button13.Name = "Button13"
    Me.Button13.Size = New System.Drawing.Size(160, 24)
    Me.Button13.TabIndex = 7
    Me.Button13.Text = "Datei verschlüsseln"
    '
    'Button12
    '
    Me.Button12.Location = New System.Drawing.Point(8, 56)
    Me.Button12.Name = "Button12"
    Me.Button12.Size = New System.Drawing.Size(160, 24)
    Me.Button12.TabIndex = 6
    Me.Button12.Text = "Gruppen zuordnen"
    '
    'Button11
    '
    Me.Button11.Location = New System.Drawing.Point(8, 32)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(160, 24)
    Me.Button11.TabIndex = 5
    Me.Button11.Text = "Nutzer erstellen"
    '
    'Button10
    '
    Me.Button10.Location = New System.Drawing.Point(8, 8)
    Me.Button10.Name = "Button10"
    Me.Button10.Size = New System.Drawing.Size(160, 24)
    Me.Button10.TabIndex = 4
    Me.Button10.Text = "Datenbank erzeugen"
    '
    'TabPage3
    '
    Me.TabPage3.Controls.Add(Me.listBox1)
    Me.TabPage3.Controls.Add(Me.Button19)
    Me.TabPage3.Controls.Add(Me.Button18)
    Me.TabPage3.Controls.Add(Me.Button17)
    Me.TabPage3.Controls.Add(Me.Button16)
    Me.TabPage3.Controls.Add(Me.Button15)
    Me.TabPage3.Controls.Add(Me.Button14)
    Me.TabPage3.Location = New System.Drawing.Point(4, 22)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Size = New System.Drawing.Size(464, 304)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "Analysieren"
    Me.TabPage3.Visible = False
    '
    'listBox1
    '
    Me.listBox1.Location = New System.Drawing.Point(184, 8)
    Me.listBox1.Name = "listBox1"
    Me.listBox1.Size = New System.Drawing.Size(248, 212)
    Me.listBox1.TabIndex = 23
    '
    'Button19
    '
    Me.Button19.Location = New System.Drawing.Point(8, 128)
    Me.Button19.Name = "Button19"
    Me.Button19.Size = New System.Drawing.Size(168, 24)
    Me.Button19.TabIndex = 22
    Me.Button19.Text = "Rechte abfragen"
    '
    'Button18
    '
    Me.Button18.Location = New System.Drawing.Point(8, 104)
    Me.Button18.Name = "Button18"
    Me.Button18.Size = New System.Drawing.Size(168, 24)
    Me.Button18.TabIndex = 21
    Me.Button18.Text = "Nutzer und Gruppen"
    '
    'Button17
    '
    Me.Button17.Location = New System.Drawing.Point(8, 80)
    Me.Button17.Name = "Button17"
    Me.Button17.Size = New System.Drawing.Size(168, 24)
    Me.Button17.TabIndex = 19
    Me.Button17.Text = "Parameterabfragen bestimmen"
    '
    'Button16
    '
    Me.Button16.Location = New System.Drawing.Point(8, 56)
    Me.Button16.Name = "Button16"
    Me.Button16.Size = New System.Drawing.Size(168, 24)
    Me.Button16.TabIndex = 18
    Me.Button16.Text = "Abfragen bestimmen"
    '
    'Button15
    '
    Me.Button15.Location = New System.Drawing.Point(8, 32)
    Me.Button15.Name = "Button15"
    Me.Button15.Size = New System.Drawing.Size(168, 24)
    Me.Button15.TabIndex = 17
    Me.Button15.Text = "Tabellen bestimmen"
    '
    'Button14
    '
    Me.Button14.Location = New System.Drawing.Point(8, 8)
    Me.Button14.Name = "Button14"
    Me.Button14.Size = New System.Drawing.Size(168, 23)
    Me.Button14.TabIndex = 16
    Me.Button14.Text = "Datenbankeigenschaften"
    '
    'TabPage4
    '
    Me.TabPage4.Controls.Add(Me.button23)
    Me.TabPage4.Controls.Add(Me.listBox2)
    Me.TabPage4.Controls.Add(Me.Button22)
    Me.TabPage4.Controls.Add(Me.Button21)
    Me.TabPage4.Controls.Add(Me.Button20)
    Me.TabPage4.Location = New System.Drawing.Point(4, 22)
    Me.TabPage4.Name = "TabPage4"
    Me.TabPage4.Size = New System.Drawing.Size(464, 304)
    Me.TabPage4.TabIndex = 3
    Me.TabPage4.Text = "Tipps"
    Me.TabPage4.Visible = False
    '
    'button23
    '
    Me.button23.Location = New System.Drawing.Point(8, 86)
    Me.button23.Name = "button23"
    Me.button23.Size = New System.Drawing.Size(136, 23)
    Me.button23.TabIndex = 5
    Me.button23.Text = "Beschreibung"
    '
    'listBox2
    '
    Me.listBox2.Location = New System.Drawing.Point(152, 8)
    Me.listBox2.Name = "listBox2"
    Me.listBox2.Size = New System.Drawing.Size(280, 212)
    Me.listBox2.TabIndex = 4
    '
    'Button22
    '
    Me.Button22.Location = New System.Drawing.Point(8, 56)
    Me.Button22.Name = "Button22"
    Me.Button22.Size = New System.Drawing.Size(136, 24)
    Me.Button22.TabIndex = 3
    Me.Button22.Text = "GUID-Feld"
    '
    'Button21
    '
    Me.Button21.Location = New System.Drawing.Point(8, 32)
    Me.Button21.Name = "Button21"
    Me.Button21.Size = New System.Drawing.Size(136, 24)
    Me.Button21.TabIndex = 1
    Me.Button21.Text = "Aktive Nutzer"
    '
    'Button20
    '
    Me.Button20.Location = New System.Drawing.Point(8, 8)
    Me.Button20.Name = "Button20"
    Me.Button20.Size = New System.Drawing.Size(136, 24)
    Me.Button20.TabIndex = 0
    Me.Button20.Text = "ADO-Version"
    '
    'tabPage5
    '
    Me.tabPage5.Controls.Add(Me.ToolStrip1)
    Me.tabPage5.Controls.Add(Me.dataGridView1)
    Me.tabPage5.Location = New System.Drawing.Point(4, 22)
    Me.tabPage5.Name = "tabPage5"
    Me.tabPage5.Padding = New System.Windows.Forms.Padding(3)
    Me.tabPage5.Size = New System.Drawing.Size(464, 304)
    Me.tabPage5.TabIndex = 4
    Me.tabPage5.Text = "ADO.NET 2.0"
    Me.tabPage5.UseVisualStyleBackColor = True
    '
    'ToolStrip1
    '
    Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripButton1, Me.toolStripButton2, Me.toolStripButton3, Me.toolStripButton4, Me.toolStripComboBox1})
    Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
    Me.ToolStrip1.Name = "ToolStrip1"
    Me.ToolStrip1.Size = New System.Drawing.Size(458, 25)
    Me.ToolStrip1.TabIndex = 27
    Me.ToolStrip1.Text = "ToolStrip1"
    '
    'toolStripButton1
    '
    Me.toolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.toolStripButton1.Image = CType(resources.GetObject("toolStripButton1.Image"), System.Drawing.Image)
    Me.toolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.toolStripButton1.Name = "toolStripButton1"
    Me.toolStripButton1.Size = New System.Drawing.Size(58, 22)
    Me.toolStripButton1.Text = "MetaData"
    '
    'toolStripButton2
    '
    Me.toolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.toolStripButton2.Image = CType(resources.GetObject("toolStripButton2.Image"), System.Drawing.Image)
    Me.toolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.toolStripButton2.Name = "toolStripButton2"
    Me.toolStripButton2.Size = New System.Drawing.Size(42, 22)
    Me.toolStripButton2.Text = "Tables"
    '
    'toolStripButton3
    '
    Me.toolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.toolStripButton3.Image = CType(resources.GetObject("toolStripButton3.Image"), System.Drawing.Image)
    Me.toolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.toolStripButton3.Name = "toolStripButton3"
    Me.toolStripButton3.Size = New System.Drawing.Size(51, 22)
    Me.toolStripButton3.Text = "Columns"
    '
    'toolStripButton4
    '
    Me.toolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.toolStripButton4.Image = CType(resources.GetObject("toolStripButton4.Image"), System.Drawing.Image)
    Me.toolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.toolStripButton4.Name = "toolStripButton4"
    Me.toolStripButton4.Size = New System.Drawing.Size(106, 22)
    Me.toolStripButton4.Text = "ComboBox-Auswahl"
    '
    'toolStripComboBox1
    '
    Me.toolStripComboBox1.Items.AddRange(New Object() {"MetaDataCollections", "DataSourceInformation", "DataTypes", "Restrictions", "ReservedWords", "Tables", "Columns", "Procedures", "Views", "Indexes"})
    Me.toolStripComboBox1.Name = "toolStripComboBox1"
    Me.toolStripComboBox1.Size = New System.Drawing.Size(121, 25)
    '
    'dataGridView1
    '
    Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.dataGridView1.Location = New System.Drawing.Point(3, 31)
    Me.dataGridView1.Name = "dataGridView1"
    Me.dataGridView1.Size = New System.Drawing.Size(458, 270)
    Me.dataGridView1.TabIndex = 26
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(472, 330)
    Me.Controls.Add(Me.TabControl1)
    Me.Name = "Form1"
    Me.Text = "ADOX-Beispiele"
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    Me.TabPage2.ResumeLayout(False)
    Me.TabPage3.ResumeLayout(False)
    Me.TabPage4.ResumeLayout(False)
    Me.tabPage5.ResumeLayout(False)
    Me.tabPage5.PerformLayout()
    Me.ToolStrip1.ResumeLayout(False)
    Me.ToolStrip1.PerformLayout()
    CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
  Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
  Friend WithEvents Button9 As System.Windows.Forms.Button
  Friend WithEvents Button8 As System.Windows.Forms.Button
  Friend WithEvents Button7 As System.Windows.Forms.Button
  Friend WithEvents Button6 As System.Windows.Forms.Button
  Friend WithEvents Button5 As System.Windows.Forms.Button
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
  Friend WithEvents Button13 As System.Windows.Forms.Button
  Friend WithEvents Button12 As System.Windows.Forms.Button
  Friend WithEvents Button11 As System.Windows.Forms.Button
  Friend WithEvents Button10 As System.Windows.Forms.Button
  Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
  Private WithEvents listBox1 As System.Windows.Forms.ListBox
  Friend WithEvents Button19 As System.Windows.Forms.Button
  Friend WithEvents Button18 As System.Windows.Forms.Button
  Friend WithEvents Button17 As System.Windows.Forms.Button
  Friend WithEvents Button16 As System.Windows.Forms.Button
  Friend WithEvents Button15 As System.Windows.Forms.Button
  Friend WithEvents Button14 As System.Windows.Forms.Button
  Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Private WithEvents button23 As System.Windows.Forms.Button
    Private WithEvents listBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Private WithEvents tabPage5 As System.Windows.Forms.TabPage
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents oleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Private WithEvents toolStripButton1 As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripButton2 As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripButton3 As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripButton4 As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripComboBox1 As System.Windows.Forms.ToolStripComboBox

End Class
