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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DatumLabel As System.Windows.Forms.Label
        Dim PreisLabel As System.Windows.Forms.Label
        Dim ProduktLabel As System.Windows.Forms.Label
        Dim VerkäuferLabel As System.Windows.Forms.Label
        Me.CVerkaufBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CVerkaufBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.CVerkaufBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PreisTextBox = New System.Windows.Forms.TextBox()
        Me.ProduktTextBox = New System.Windows.Forms.TextBox()
        Me.VerkäuferTextBox = New System.Windows.Forms.TextBox()
        DatumLabel = New System.Windows.Forms.Label()
        PreisLabel = New System.Windows.Forms.Label()
        ProduktLabel = New System.Windows.Forms.Label()
        VerkäuferLabel = New System.Windows.Forms.Label()
        CType(Me.CVerkaufBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CVerkaufBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CVerkaufBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'CVerkaufBindingSource
        '
        Me.CVerkaufBindingSource.DataSource = GetType(DesignTimeDataBinding.CVerkauf)
        '
        'CVerkaufBindingNavigator
        '
        Me.CVerkaufBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CVerkaufBindingNavigator.BindingSource = Me.CVerkaufBindingSource
        Me.CVerkaufBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CVerkaufBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CVerkaufBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CVerkaufBindingNavigatorSaveItem})
        Me.CVerkaufBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CVerkaufBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CVerkaufBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CVerkaufBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CVerkaufBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CVerkaufBindingNavigator.Name = "CVerkaufBindingNavigator"
        Me.CVerkaufBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CVerkaufBindingNavigator.Size = New System.Drawing.Size(490, 25)
        Me.CVerkaufBindingNavigator.TabIndex = 0
        Me.CVerkaufBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'CVerkaufBindingNavigatorSaveItem
        '
        Me.CVerkaufBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CVerkaufBindingNavigatorSaveItem.Enabled = False
        Me.CVerkaufBindingNavigatorSaveItem.Image = CType(resources.GetObject("CVerkaufBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CVerkaufBindingNavigatorSaveItem.Name = "CVerkaufBindingNavigatorSaveItem"
        Me.CVerkaufBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CVerkaufBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(32, 68)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 1
        DatumLabel.Text = "Datum:"
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CVerkaufBindingSource, "Datum", True))
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(96, 64)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DatumDateTimePicker.TabIndex = 2
        '
        'PreisLabel
        '
        PreisLabel.AutoSize = True
        PreisLabel.Location = New System.Drawing.Point(32, 93)
        PreisLabel.Name = "PreisLabel"
        PreisLabel.Size = New System.Drawing.Size(33, 13)
        PreisLabel.TabIndex = 3
        PreisLabel.Text = "Preis:"
        '
        'PreisTextBox
        '
        Me.PreisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CVerkaufBindingSource, "Preis", True))
        Me.PreisTextBox.Location = New System.Drawing.Point(96, 90)
        Me.PreisTextBox.Name = "PreisTextBox"
        Me.PreisTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PreisTextBox.TabIndex = 4
        '
        'ProduktLabel
        '
        ProduktLabel.AutoSize = True
        ProduktLabel.Location = New System.Drawing.Point(32, 119)
        ProduktLabel.Name = "ProduktLabel"
        ProduktLabel.Size = New System.Drawing.Size(47, 13)
        ProduktLabel.TabIndex = 5
        ProduktLabel.Text = "Produkt:"
        '
        'ProduktTextBox
        '
        Me.ProduktTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CVerkaufBindingSource, "Produkt", True))
        Me.ProduktTextBox.Location = New System.Drawing.Point(96, 116)
        Me.ProduktTextBox.Name = "ProduktTextBox"
        Me.ProduktTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ProduktTextBox.TabIndex = 6
        '
        'VerkäuferLabel
        '
        VerkäuferLabel.AutoSize = True
        VerkäuferLabel.Location = New System.Drawing.Point(32, 145)
        VerkäuferLabel.Name = "VerkäuferLabel"
        VerkäuferLabel.Size = New System.Drawing.Size(56, 13)
        VerkäuferLabel.TabIndex = 7
        VerkäuferLabel.Text = "Verkäufer:"
        '
        'VerkäuferTextBox
        '
        Me.VerkäuferTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CVerkaufBindingSource, "Verkäufer", True))
        Me.VerkäuferTextBox.Location = New System.Drawing.Point(96, 142)
        Me.VerkäuferTextBox.Name = "VerkäuferTextBox"
        Me.VerkäuferTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VerkäuferTextBox.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 266)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumDateTimePicker)
        Me.Controls.Add(PreisLabel)
        Me.Controls.Add(Me.PreisTextBox)
        Me.Controls.Add(ProduktLabel)
        Me.Controls.Add(Me.ProduktTextBox)
        Me.Controls.Add(VerkäuferLabel)
        Me.Controls.Add(Me.VerkäuferTextBox)
        Me.Controls.Add(Me.CVerkaufBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Datenbindung zur Entwurfszeit"
        CType(Me.CVerkaufBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CVerkaufBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CVerkaufBindingNavigator.ResumeLayout(False)
        Me.CVerkaufBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CVerkaufBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CVerkaufBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CVerkaufBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PreisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProduktTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VerkäuferTextBox As System.Windows.Forms.TextBox

End Class
