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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button5 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(225, 38)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Access 2007-Datenbank erzeugen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(16, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(224, 39)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Anfügefeld erzeugen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 110)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(221, 41)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Anlagefeld erzeugen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(248, 110)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 41)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Anlage hinzufügen"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Alle|*.*"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(373, 110)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(116, 41)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Anlagen anzeigen"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(496, 10)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(251, 199)
        Me.ListBox1.TabIndex = 5
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(248, 60)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(119, 39)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Texte speichern"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(18, 161)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(218, 46)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Rich-Text-Feld erzeugen"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 220)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Access 2007 unterstützen"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents Button4 As System.Windows.Forms.Button
    Private OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Private WithEvents Button5 As System.Windows.Forms.Button
    Private ListBox1 As System.Windows.Forms.ListBox
    Private WithEvents Button6 As System.Windows.Forms.Button
    Private WithEvents Button7 As System.Windows.Forms.Button

End Class
