<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TestDatenbank
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.dgvTeacher = New System.Windows.Forms.DataGridView()
        Me.dgvStudent = New System.Windows.Forms.DataGridView()
        Me.lblStudent = New System.Windows.Forms.Label()
        Me.btnSpeichern = New System.Windows.Forms.Button()
        Me.btnLoeschen = New System.Windows.Forms.Button()
        Me.btnKill = New System.Windows.Forms.Button()
        Me.btnCount = New System.Windows.Forms.Button()
        Me.grpNeu = New System.Windows.Forms.GroupBox()
        Me.lblVorname = New System.Windows.Forms.Label()
        Me.txtVorname = New System.Windows.Forms.TextBox()
        Me.lblNachname = New System.Windows.Forms.Label()
        Me.txtNachname = New System.Windows.Forms.TextBox()
        Me.lblGeburtstag = New System.Windows.Forms.Label()
        Me.txtGeburtstag = New System.Windows.Forms.TextBox()
        Me.btnNeu = New System.Windows.Forms.Button()
        Me.lblMeldung = New System.Windows.Forms.Label()
        CType(Me.dgvTeacher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNeu.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvTeacher
        '
        Me.dgvTeacher.AllowUserToDeleteRows = False
        Me.dgvTeacher.Location = New System.Drawing.Point(12, 12)
        Me.dgvTeacher.Name = "dgvTeacher"
        Me.dgvTeacher.Size = New System.Drawing.Size(610, 290)
        Me.dgvTeacher.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTeacher.MultiSelect = False
        '
        'lblStudent
        '
        Me.lblStudent.AutoSize = True
        Me.lblStudent.Location = New System.Drawing.Point(12, 312)
        Me.lblStudent.Name = "lblStudent"
        Me.lblStudent.Text = "Schüler des gewählten Lehrers (StudentsbyTeacher):"
        '
        'dgvStudent
        '
        Me.dgvStudent.AllowUserToAddRows = False
        Me.dgvStudent.AllowUserToDeleteRows = False
        Me.dgvStudent.ReadOnly = True
        Me.dgvStudent.Location = New System.Drawing.Point(12, 332)
        Me.dgvStudent.Name = "dgvStudent"
        Me.dgvStudent.Size = New System.Drawing.Size(610, 170)
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Location = New System.Drawing.Point(640, 12)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(220, 27)
        Me.btnSpeichern.Text = "Speichern"
        '
        'btnLoeschen
        '
        Me.btnLoeschen.Location = New System.Drawing.Point(640, 45)
        Me.btnLoeschen.Name = "btnLoeschen"
        Me.btnLoeschen.Size = New System.Drawing.Size(220, 27)
        Me.btnLoeschen.Text = "Lehrer löschen"
        '
        'btnKill
        '
        Me.btnKill.Location = New System.Drawing.Point(640, 78)
        Me.btnKill.Name = "btnKill"
        Me.btnKill.Size = New System.Drawing.Size(220, 27)
        Me.btnKill.Text = "KillTeacherById"
        '
        'btnCount
        '
        Me.btnCount.Location = New System.Drawing.Point(640, 111)
        Me.btnCount.Name = "btnCount"
        Me.btnCount.Size = New System.Drawing.Size(220, 27)
        Me.btnCount.Text = "TeacherCount"
        '
        'grpNeu
        '
        Me.grpNeu.Controls.Add(Me.lblVorname)
        Me.grpNeu.Controls.Add(Me.txtVorname)
        Me.grpNeu.Controls.Add(Me.lblNachname)
        Me.grpNeu.Controls.Add(Me.txtNachname)
        Me.grpNeu.Controls.Add(Me.lblGeburtstag)
        Me.grpNeu.Controls.Add(Me.txtGeburtstag)
        Me.grpNeu.Controls.Add(Me.btnNeu)
        Me.grpNeu.Location = New System.Drawing.Point(640, 150)
        Me.grpNeu.Name = "grpNeu"
        Me.grpNeu.Size = New System.Drawing.Size(220, 152)
        Me.grpNeu.Text = "NewTeacher"
        '
        'lblVorname
        '
        Me.lblVorname.Location = New System.Drawing.Point(8, 24)
        Me.lblVorname.Size = New System.Drawing.Size(75, 20)
        Me.lblVorname.Text = "Vorname"
        '
        'txtVorname
        '
        Me.txtVorname.Location = New System.Drawing.Point(88, 21)
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(122, 20)
        '
        'lblNachname
        '
        Me.lblNachname.Location = New System.Drawing.Point(8, 52)
        Me.lblNachname.Size = New System.Drawing.Size(75, 20)
        Me.lblNachname.Text = "Nachname"
        '
        'txtNachname
        '
        Me.txtNachname.Location = New System.Drawing.Point(88, 49)
        Me.txtNachname.Name = "txtNachname"
        Me.txtNachname.Size = New System.Drawing.Size(122, 20)
        '
        'lblGeburtstag
        '
        Me.lblGeburtstag.Location = New System.Drawing.Point(8, 80)
        Me.lblGeburtstag.Size = New System.Drawing.Size(75, 20)
        Me.lblGeburtstag.Text = "Geburtstag"
        '
        'txtGeburtstag
        '
        Me.txtGeburtstag.Location = New System.Drawing.Point(88, 77)
        Me.txtGeburtstag.Name = "txtGeburtstag"
        Me.txtGeburtstag.Size = New System.Drawing.Size(122, 20)
        '
        'btnNeu
        '
        Me.btnNeu.Location = New System.Drawing.Point(88, 110)
        Me.btnNeu.Name = "btnNeu"
        Me.btnNeu.Size = New System.Drawing.Size(122, 27)
        Me.btnNeu.Text = "Anlegen"
        '
        'lblMeldung
        '
        Me.lblMeldung.Location = New System.Drawing.Point(640, 312)
        Me.lblMeldung.Name = "lblMeldung"
        Me.lblMeldung.Size = New System.Drawing.Size(220, 190)
        '
        'TestDatenbank
        '
        Me.ClientSize = New System.Drawing.Size(874, 514)
        Me.Controls.Add(Me.dgvTeacher)
        Me.Controls.Add(Me.lblStudent)
        Me.Controls.Add(Me.dgvStudent)
        Me.Controls.Add(Me.btnSpeichern)
        Me.Controls.Add(Me.btnLoeschen)
        Me.Controls.Add(Me.btnKill)
        Me.Controls.Add(Me.btnCount)
        Me.Controls.Add(Me.grpNeu)
        Me.Controls.Add(Me.lblMeldung)
        Me.Name = "TestDatenbank"
        Me.Text = "TestDatenbank"
        CType(Me.dgvTeacher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStudent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNeu.ResumeLayout(False)
        Me.grpNeu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents dgvTeacher As System.Windows.Forms.DataGridView
    Friend WithEvents dgvStudent As System.Windows.Forms.DataGridView
    Friend WithEvents lblStudent As System.Windows.Forms.Label
    Friend WithEvents btnSpeichern As System.Windows.Forms.Button
    Friend WithEvents btnLoeschen As System.Windows.Forms.Button
    Friend WithEvents btnKill As System.Windows.Forms.Button
    Friend WithEvents btnCount As System.Windows.Forms.Button
    Friend WithEvents grpNeu As System.Windows.Forms.GroupBox
    Friend WithEvents lblVorname As System.Windows.Forms.Label
    Friend WithEvents txtVorname As System.Windows.Forms.TextBox
    Friend WithEvents lblNachname As System.Windows.Forms.Label
    Friend WithEvents txtNachname As System.Windows.Forms.TextBox
    Friend WithEvents lblGeburtstag As System.Windows.Forms.Label
    Friend WithEvents txtGeburtstag As System.Windows.Forms.TextBox
    Friend WithEvents btnNeu As System.Windows.Forms.Button
    Friend WithEvents lblMeldung As System.Windows.Forms.Label
End Class
