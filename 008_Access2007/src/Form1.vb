' Each button handler works against one fixed ACCDB file, so the handlers depend on each other by
' click order. Button1 creates the empty file through ADOX. Buttons 2, 3 and 7 add tables through
' DAO: one with an append-only memo, one with an attachment field, and one with a rich-text memo.
' Buttons 4 and 5 need tblAnlage from Button3, and Button6 needs tblNurAnfuegen from Button2. Each
' click opens its own DBEngine and Database and closes it at the end, so no state is carried
' between clicks.
Imports Microsoft.Office.Interop.Access.Dao

Public Class Form1

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cat As New ADOX.Catalog
        ' Create makes a new database through the ACE 12.0 OLEDB provider and fails if the file
        ' already exists.
        cat.Create("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=c:\Acc2007Test.accdb")
        ' Closing the connection releases the file so the DAO handlers can open it.
        cat.ActiveConnection.Close()
    End Sub

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dbAcc2007 As Database

        ' A fresh engine per click; nothing is shared with other handlers.
        Dim en As New DBEngine
        dbAcc2007 = en.OpenDatabase("c:\Acc2007Test.accdb")

        ' Beispieltabelle anlegen
        Dim tbl As TableDef, fld As Field
        tbl = dbAcc2007.CreateTableDef("tblNurAnfuegen")
        ' Id has no key or autonumber, and neither insert handler sets it.
        fld = tbl.CreateField("Id", DataTypeEnum.dbLong)

        tbl.Fields.Append(fld)
        ' Memo-Feld Bemerkung anlegen (in Access 2007: Langer Text)
        fld = tbl.CreateField("Bemerkung", DataTypeEnum.dbMemo)
        tbl.Fields.Append(fld)
        ' Tabelle zur Datenbank hinzufügen

        dbAcc2007.TableDefs.Append(tbl)

        ' fld still refers to Bemerkung, so AppendOnly lands on the memo field, set after the
        ' table has been appended to the database.
        fld.Properties("AppendOnly").Value = True
        dbAcc2007.Close()
    End Sub

    ' Anlage-Feld in bestehender ACCDB anlegen
    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dbAcc2007 As Database
        Dim en As New DBEngine
        dbAcc2007 = en.OpenDatabase("c:\Acc2007Test.accdb")

        ' Beispieltabelle anlegen
        Dim tbl As TableDef, fld As Field

        tbl = dbAcc2007.CreateTableDef("tblAnlage")
        fld = tbl.CreateField("Id", DataTypeEnum.dbLong)
        tbl.Fields.Append(fld)
        ' Anlagefeld
        fld = tbl.CreateField("Anhang", DataTypeEnum.dbAttachment)
        tbl.Fields.Append(fld)
        ' Tabelle zur Datenbank hinzufügen
        dbAcc2007.TableDefs.Append(tbl)
        dbAcc2007.Close()
    End Sub

    Private Sub button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Cancelling the dialog leaves the database untouched.
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim dbAcc2007 As Database
            Dim en As New DBEngine
            dbAcc2007 = en.OpenDatabase("c:\Acc2007Test.accdb")

            'Anlage-Feld anreichern
            Dim rs1 As Recordset, rs1Anhang As Recordset2

            rs1 = dbAcc2007.OpenRecordset("tblAnlage")
            rs1.AddNew()
            rs1Anhang = TryCast(rs1.Fields("Anhang").Value, Recordset2)
            rs1Anhang.AddNew()
            ' FileData is filled from the chosen file through Field2.LoadFromFile.
            TryCast(rs1Anhang.Fields("FileData"), Field2).LoadFromFile(OpenFileDialog1.FileName)
            ' The child Update comes before rs1.Update, so the attachment is stored with the new
            ' parent row.
            rs1Anhang.Update()
            rs1.Update()
            dbAcc2007.Close()
        End If
    End Sub

    Private Sub button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim dbAcc2007 As Database
        Dim en As New DBEngine
        dbAcc2007 = en.OpenDatabase("c:\Acc2007Test.accdb")

        'Einfügen und Bearbeiten bei Anfüge-Feld
        Dim rs3 As Recordset

        rs3 = dbAcc2007.OpenRecordset("tblNurAnfuegen")
        rs3.AddNew()
        rs3.Fields("Bemerkung").Value = "Mein erster Text"
        rs3.Update()

        ' After adding, the cursor stays put; the bookmark of the last modified record makes the
        ' new row current.
        rs3.Bookmark = rs3.LastModified
        ' After Edit and Update the current record stays put, so the third edit at 121 hits the
        ' same row; with AppendOnly, each saved text is kept in the field's history.
        rs3.Edit()
        rs3.Fields("Bemerkung").Value = "Mein zweiter Text"
        rs3.Update()

        rs3.Edit()
        rs3.Fields("Bemerkung").Value = "Mein dritter Text"
        rs3.Update()
        dbAcc2007.Close()
    End Sub

    Private Sub button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim dbAcc2007 As Database
        Dim en As New DBEngine
        dbAcc2007 = en.OpenDatabase("c:\Acc2007Test.accdb")

        'Datensatz anzeigen
        Dim rs2 As Recordset, rs2Anhang As Recordset2

        rs2 = dbAcc2007.OpenRecordset("tblAnlage")
        ' Clearing first makes each click show only the current contents.
        ListBox1.Items.Clear()
        ' Every row's attachments are read; an empty tblAnlage lists nothing.
        While rs2.EOF = False
            rs2Anhang = TryCast(rs2.Fields("Anhang").Value, Recordset2)

            While rs2Anhang.EOF = False
                ' Each attachment adds three entries; two rows with one and two attachments give 9
                ' entries.
                ListBox1.Items.Add(rs2Anhang.Fields("FileName").Value)
                ListBox1.Items.Add(rs2Anhang.Fields("FileType").Value)
                ' FileData is added as the raw object, so the list shows its ToString text rather
                ' than the content.
                ListBox1.Items.Add(rs2Anhang.Fields("FileData").Value)
                rs2Anhang.MoveNext()
            End While
            rs2.MoveNext()
        End While
        dbAcc2007.Close()
    End Sub

    Private Sub button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim dbAcc2007 As Database
        Dim en As New DBEngine
        dbAcc2007 = en.OpenDatabase("c:\Acc2007Test.accdb")

        ' Beispieltabelle anlegen
        Dim tbl As TableDef, fld As Field, prp As [Property]

        tbl = dbAcc2007.CreateTableDef("tblRTF")
        fld = tbl.CreateField("Id", DataTypeEnum.dbLong)
        tbl.Fields.Append(fld)
        ' Memo-Feld Bemerkung anlegen (in Access 2007: Langer Text)
        fld = tbl.CreateField("Bemerkung", DataTypeEnum.dbMemo)
        tbl.Fields.Append(fld)
        ' Tabelle zur Datenbank hinzufügen
        dbAcc2007.TableDefs.Append(tbl)

        ' Bei einem Memo-Feld das RTF-Format aktivieren
        prp = fld.CreateProperty("TextFormat", DataTypeEnum.dbByte, 1)
        fld.Properties.Append(prp)
        dbAcc2007.Close()
    End Sub
End Class
