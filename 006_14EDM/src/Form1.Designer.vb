<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.button11 = New System.Windows.Forms.Button
        Me.listBox1 = New System.Windows.Forms.ListBox
        Me.button10 = New System.Windows.Forms.Button
        Me.button9 = New System.Windows.Forms.Button
        Me.dataGridView2 = New System.Windows.Forms.DataGridView
        Me.button8 = New System.Windows.Forms.Button
        Me.button7 = New System.Windows.Forms.Button
        Me.button6 = New System.Windows.Forms.Button
        Me.button5 = New System.Windows.Forms.Button
        Me.button4 = New System.Windows.Forms.Button
        Me.button3 = New System.Windows.Forms.Button
        Me.dataGridView1 = New System.Windows.Forms.DataGridView
        Me.button2 = New System.Windows.Forms.Button
        Me.button1 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'button11
        '
        Me.button11.Location = New System.Drawing.Point(10, 262)
        Me.button11.Name = "button11"
        Me.button11.Size = New System.Drawing.Size(238, 25)
        Me.button11.TabIndex = 27
        Me.button11.Text = "Anzeige ObjectStateManager"
        Me.button11.UseVisualStyleBackColor = True
        '
        'listBox1
        '
        Me.listBox1.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listBox1.FormattingEnabled = True
        Me.listBox1.ItemHeight = 18
        Me.listBox1.Location = New System.Drawing.Point(18, 344)
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(777, 94)
        Me.listBox1.TabIndex = 26
        '
        'button10
        '
        Me.button10.Location = New System.Drawing.Point(10, 233)
        Me.button10.Name = "button10"
        Me.button10.Size = New System.Drawing.Size(238, 23)
        Me.button10.TabIndex = 25
        Me.button10.Text = "Vereinsvorsitzenden abrufen"
        Me.button10.UseVisualStyleBackColor = True
        '
        'button9
        '
        Me.button9.Location = New System.Drawing.Point(10, 208)
        Me.button9.Name = "button9"
        Me.button9.Size = New System.Drawing.Size(238, 23)
        Me.button9.TabIndex = 24
        Me.button9.Text = "Mitgliedsliste C#-Verein"
        Me.button9.UseVisualStyleBackColor = True
        '
        'dataGridView2
        '
        Me.dataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView2.Location = New System.Drawing.Point(261, 180)
        Me.dataGridView2.Name = "dataGridView2"
        Me.dataGridView2.Size = New System.Drawing.Size(535, 152)
        Me.dataGridView2.TabIndex = 23
        '
        'button8
        '
        Me.button8.Location = New System.Drawing.Point(10, 183)
        Me.button8.Name = "button8"
        Me.button8.Size = New System.Drawing.Size(238, 23)
        Me.button8.TabIndex = 22
        Me.button8.Text = "Vereinsmitgliedschaften anzeigen"
        Me.button8.UseVisualStyleBackColor = True
        '
        'button7
        '
        Me.button7.Location = New System.Drawing.Point(10, 158)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(238, 23)
        Me.button7.TabIndex = 21
        Me.button7.Text = "ApplyPropertyChanges"
        Me.button7.UseVisualStyleBackColor = True
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(10, 133)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(238, 23)
        Me.button6.TabIndex = 20
        Me.button6.Text = "Verein + Mitglieder erzeugen"
        Me.button6.UseVisualStyleBackColor = True
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(10, 108)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(238, 23)
        Me.button5.TabIndex = 19
        Me.button5.Text = "Verein Taubenzüchter erzeugen"
        Me.button5.UseVisualStyleBackColor = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(10, 83)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(238, 23)
        Me.button4.TabIndex = 18
        Me.button4.Text = "Einige Mitglieder erzeugen"
        Me.button4.UseVisualStyleBackColor = True
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(10, 58)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(238, 23)
        Me.button3.TabIndex = 17
        Me.button3.Text = "Sichern"
        Me.button3.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Location = New System.Drawing.Point(261, 12)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(535, 158)
        Me.dataGridView1.TabIndex = 16
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(10, 33)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(238, 23)
        Me.button2.TabIndex = 15
        Me.button2.Text = "Mitglieder abrufen"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(10, 8)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(238, 23)
        Me.button1.TabIndex = 14
        Me.button1.Text = "Context öffnen"
        Me.button1.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(10, 293)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(238, 23)
        Me.Button12.TabIndex = 28
        Me.Button12.Text = "EntityClient"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(10, 315)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(238, 23)
        Me.Button13.TabIndex = 29
        Me.Button13.Text = "ESQL"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(9, 357)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 30
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 446)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.button11)
        Me.Controls.Add(Me.listBox1)
        Me.Controls.Add(Me.button10)
        Me.Controls.Add(Me.button9)
        Me.Controls.Add(Me.dataGridView2)
        Me.Controls.Add(Me.button8)
        Me.Controls.Add(Me.button7)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Name = "Form1"
        Me.Text = "Entity Framework"
        CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents button11 As System.Windows.Forms.Button
    Private WithEvents listBox1 As System.Windows.Forms.ListBox
    Private WithEvents button10 As System.Windows.Forms.Button
    Private WithEvents button9 As System.Windows.Forms.Button
    Private WithEvents dataGridView2 As System.Windows.Forms.DataGridView
    Private WithEvents button8 As System.Windows.Forms.Button
    Private WithEvents button7 As System.Windows.Forms.Button
    Private WithEvents button6 As System.Windows.Forms.Button
    Private WithEvents button5 As System.Windows.Forms.Button
    Private WithEvents button4 As System.Windows.Forms.Button
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button

End Class
