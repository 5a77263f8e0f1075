' Each button handler runs one independent catalog or schema operation against Jet database files
' on the local drive. Most handlers open an ADODB connection with a Jet OLE DB connection string
' and hand it to an ADOX Catalog through ActiveConnection. They then create or read tables,
' columns, indexes, keys, views, procedures, groups, users or permissions through the catalog's
' collections. No state is shared between handlers, since every call builds its own catalog and
' connection, but the order of clicks matters: the database must exist before Kundenstammdaten is
' added, that table needs its Nachname and Vorname columns before indexes name them, and groups
' and users must exist before membership and rights are set. Two private helpers and one handler
' rewrite a database by compacting it into a side file with JRO and swapping that file in, while
' the tool-strip handlers read OleDb GetSchema results into the grid.
Imports ADODB
Imports JRO
Imports System.IO
Imports System.Data.OleDb

Public Class Form1

    ''' <summary>
    ''' Catalog.Create writes a new, empty Jet database file described by the connection string and
    ''' leaves the catalog connected to it; Jet refuses to overwrite, so a second click while the
    ''' file still exists raises a COM error.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mycat As New Catalog
        mycat.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb")
    End Sub

    ''' <summary>
    ''' Binds an existing database to a catalog and closes the connection at once; nothing is read
    ''' or changed, so the handler only shows the steps needed to attach a catalog.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection

        'bestimmt eine vorhandene DB als AktiveConnection
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb;"
        ' The three empty strings leave user id and password to the connection string, and option
        ' 0 requests no special open mode.
        cnn.Open("", "", "", 0)
        mycat.ActiveConnection = cnn
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Adds the table Kundenstammdaten with two columns; running it again fails because the table
    ''' name already exists in the database.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection
        Dim tblPersonen As New Table

        'Connectionstring an geöffnete Datenbank oder analog ODBC-DB anfügen

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        ' Open with no arguments uses the ConnectionString set just before, so that assignment
        ' must come first.
        cnn.Open()

        ' The catalog needs an active connection before its Tables collection can be changed;
        ' appends then write straight into the database file.
        mycat.ActiveConnection = cnn

        'Eine Tabelle erstellen, Eigenschaften zuweisen und als Member an  mycat.Tables anfügen
        tblPersonen.Name = "Kundenstammdaten"
        ' Append with name, type and size builds the column in one call; adVarWChar is
        ' variable-length Unicode text and 50 is its maximum length in characters.
        tblPersonen.Columns.Append("Nachname", ADOX.DataTypeEnum.adVarWChar, 50)
        tblPersonen.Columns.Append("Vorname", ADOX.DataTypeEnum.adVarWChar, 50)
        ' The table only reaches the database when appended here, and both columns go in with it,
        ' so they must be added beforehand.
        mycat.Tables.Append(tblPersonen)

    End Sub

    ''' <summary>
    ''' Reads the table back from the catalog and shows the type of one column, which requires the
    ''' table from Button3.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection
        Dim tblPersonen As New Table

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()


        mycat.ActiveConnection = cnn

        'Tabelle aus mycat.Tables auslesen
        tblPersonen = mycat.Tables("Kundenstammdaten")

        'Datentyp eines Feldes bestimmen und ausgeben
        MessageBox.Show(tblPersonen.Columns("Nachname").Type.ToString)
    End Sub

    ''' <summary>
    ''' Adds an auto-numbered Id column as primary key and a unique two-column index to
    ''' Kundenstammdaten; it needs the table and columns from Button3 and fails on a second run
    ''' because Id then already exists.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim mycat As New Catalog

        Dim cnn As New ADODB.Connection
        Dim tblPersonen As New Table
        Dim idx As ADOX.Index
        Dim col As ADOX.Column

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        mycat.ActiveConnection = cnn

        tblPersonen = mycat.Tables("Kundenstammdaten")

        'Spalte instanzieren und Parentcatalog zuweisen
        col = New ADOX.Column
        ' ParentCatalog must be set before Properties is touched, because provider-specific
        ' properties such as the Jet ones below are only reachable through the catalog's provider.
        col.ParentCatalog = mycat

        'Feldname und Typ festlegen
        col.Name = "Id"
        ' adInteger is a 4-byte signed integer, the type Jet uses for auto-numbered columns.
        col.Type = DataTypeEnum.adInteger

        'Jetspezifische Eigenschaften
        col.Properties("Nullable").Value = False
        col.Properties("Jet OLEDB:Allow Zero Length").Value = False
        ' With AutoIncrement Jet fills Id with increasing numbers on insert, so new rows need no
        ' value for it; the Append that follows passes the finished Column object, whose own type
        ' is used rather than the type argument.
        col.Properties("AutoIncrement").Value = True

        'Spalte der Tabelle anfügen
        tblPersonen.Columns.Append(col, ADOX.DataTypeEnum.adIUnknown)

        'Instanz Index erzeugen und Eigenschaften festlegen
        idx = New ADOX.Index
        ' The index is built detached and attached only after its column list is set; the column
        ' Id must already belong to the table, which is why the column is appended first, and its
        ' type and size are copied from that table column.
        idx.Name = "PrimaryKey"
        ' PrimaryKey implies unique, non-null values, and a table holds only one primary key, so
        ' attaching a second one fails.
        idx.PrimaryKey = True

        'Feld(er) als Member von Index.Columns anfügen
        idx.Columns.Append("Id", tblPersonen.Columns("Id").Type, tblPersonen.Columns("Id").DefinedSize)

        'Index als Member vob tblPersonen.Indexes anfügen 
        tblPersonen.Indexes.Append(idx, Nothing)

        'Analoges Vorgehen für Unique Indexes
        idx = New ADOX.Index

        ' This index covers the pair Nachname then Vorname; uniqueness applies to the combination,
        ' so two rows may share Nachname as long as Vorname differs.
        idx.Name = "NachnameVorname"
        idx.Unique = True
        idx.Columns.Append("Nachname", tblPersonen.Columns("Nachname").Type, tblPersonen.Columns("nachname").DefinedSize)
        idx.Columns.Append("Vorname", tblPersonen.Columns("Vorname").Type, tblPersonen.Columns("Vorname").DefinedSize)
        ' Nothing is passed for the columns argument because the Index object already lists its
        ' own columns.
        tblPersonen.Indexes.Append(idx, Nothing)

    End Sub

    ''' <summary>
    ''' Adds a plain index named Nachname on the column of the same name; Unique and PrimaryKey stay
    ''' at their defaults, so duplicate surnames remain allowed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection
        Dim tblPersonen As New Table
        Dim idx As New Index

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        mycat.ActiveConnection = cnn
        ' As in Button4, the Table created in the Dim is replaced by the catalog's existing table.
        tblPersonen = mycat.Tables("Kundenstammdaten")

        'Eigenschaften des Index festlegen
        idx.Name = "Nachname"

        'Spalten als Member zuweisen
        idx.Columns.Append("Nachname", tblPersonen.Columns("Nachname").Type, tblPersonen.Columns("Nachname").DefinedSize)

        'Index zu tblPersonen.Indexes als Member anfügen
        tblPersonen.Indexes.Append(idx, Nothing)
    End Sub

    ''' <summary>
    ''' Saves a row-returning query in the database under the name Abfrage_Test_1; Jet lists such
    ''' queries without parameters in the Views collection.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection
        Dim cmdAbfrage As New ADODB.Command

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        mycat.ActiveConnection = cnn

        ' The text is Jet SQL stored as-is and run by the engine whenever the saved query is
        ' opened.
        cmdAbfrage.CommandText = "SELECT * FROM Kundenstammdaten;"

        'Commandtyp auf Text einstellen
        cmdAbfrage.CommandType = CommandTypeEnum.adCmdText

        'View zu mycat.views anfügen
        mycat.Views.Append("Abfrage_Test_1", cmdAbfrage)
    End Sub

    ''' <summary>
    ''' Saves a parameter query under the name Abfrage_Test_2; Jet keeps parameterized and action
    ''' queries in Procedures rather than Views, which is why this one is appended there.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection
        Dim cmdAbfrage As New ADODB.Command

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()
        mycat.ActiveConnection = cnn

        'Abfragetext (Access-SQL) zuweisen
        cmdAbfrage.CommandText = "PARAMETERS [name] Text; SELECT * FROM Kundenstammdaten WHERE nachname = [name];"
        ' The PARAMETERS clause declares [name] as Text, so whoever runs the stored query must
        ' supply a value, which the WHERE clause compares with nachname.
        cmdAbfrage.CommandType = CommandTypeEnum.adCmdText
        'Procedure zur Menge catalog.procedures anfügen
        mycat.Procedures.Append("Abfrage_Test_2", cmdAbfrage)

    End Sub

    ''' <summary>
    ''' Adds a foreign key from Personen.RaumID to Raeume.Id; both tables and both columns must
    ''' already exist in the database or the lookups and the append fail.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim rel As Key

        Dim mycat As New Catalog

        Dim cnn As New ADODB.Connection
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()
        mycat.ActiveConnection = cnn

        'Relationsinstanz schaffen
        rel = New Key

        'Relationsname, Typ und -Partner festlegen
        rel.Name = "RaumPerson"
        ' adKeyForeign makes the key a referential constraint rather than a primary or unique key.
        rel.Type = KeyTypeEnum.adKeyForeign
        ' RelatedTable names the referenced table, and RelatedColumn on each key column names its
        ' counterpart there.
        rel.RelatedTable = "Raeume"

        'Spalten zuweisen
        rel.Columns().Append("RaumID", mycat.Tables("Personen").Columns("RaumID").Type, mycat.Tables("Personen").Columns("RaumID").DefinedSize)
        ' With adRICascade as DeleteRule, deleting a row in Raeume also deletes the Personen rows
        ' whose RaumID points to it.
        rel.Columns("RaumId").RelatedColumn = "Id"

        'Regel beim Löschen, ob Cascade oder Set NULL
        rel.DeleteRule = RuleEnum.adRICascade

        'Relation zur Menge Keys anfügen
        mycat.Tables("Personen").Keys.Append(rel, KeyTypeEnum.adKeyForeign, Nothing)


    End Sub

    ''' <summary>
    ''' The System Database option makes Jet use the named workgroup file for accounts and
    ''' permissions instead of the default one; the relative path is resolved against the process's
    ''' current directory.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim mycat As New Catalog
        'c:\test.mdb anlegen, das eine andere SYSTEM.MDW als die Standard-SYSTEM.MDW einfügt
        mycat.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\test.mdb;JET OLEDB:System Database=.\SYSTEM.MDW")
    End Sub

    ''' <summary>
    ''' Creates one group and three users; users and groups are stored in the workgroup file named
    ''' in the connection string, not in the database, and appending a name that already exists
    ''' fails.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection

        'ConnectionString übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\test.mdb;Jet OLEDB:System database=C:\Dokumente und Einstellungen\Administrator\Anwendungsdaten\Microsoft\Access\SYSTEM.MDW"
        ' Opening with the System database option is what makes Groups and Users below refer to
        ' that workgroup file.
        cnn.Open()

        'Connection mycat übergeben
        mycat.ActiveConnection = cnn

        'Gruppen "Buchhalter" und Nutzer "Müller" und "Braun" und "Chef" anlegen
        mycat.Groups.Append("Buchhalter")
        ' The second argument is the initial password, left empty here.
        mycat.Users.Append("Müller", "")
        mycat.Users.Append("Braun", "")
        ' A password is set afterwards with ChangePassword, which requires the current password,
        ' here the empty one given at creation, as its first argument.
        mycat.Users.Append("Chef", "")

        'Nutzer mit Kennwort anlegen und festlegen
        mycat.Users("Chef").ChangePassword("", "pwChef")

    End Sub

    ''' <summary>
    ''' Puts two users into the group and grants rights on the table Gehälter; it needs the group
    ''' and users from Button11 and that table in the database.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\test.mdb;Jet OLEDB:System database=C:\Dokumente und Einstellungen\Administrator\Anwendungsdaten\Microsoft\Access\SYSTEM.MDW"
        cnn.Open()
        mycat.ActiveConnection = cnn

        'Nutzer Müller und Braun als Belegschaft der Gruppe Buchhalter zuweisen
        mycat.Groups("Buchhalter").Users.Append("Müller", "")
        ' Membership is added through the group's Users collection; the user must already exist in
        ' the workgroup.
        mycat.Groups("Buchhalter").Users.Append("Braun", "")

        'Nutzer Braun als Einzelperson mit bestimmten Rechten ausstatten
        mycat.Users("Braun").SetPermissions("Gehälter", ObjectTypeEnum.adPermObjTable, ActionEnum.adAccessSet, RightsEnum.adRightFull, InheritTypeEnum.adInheritNone, Nothing)

        ' adAccessSet replaces any rights already set for that account rather than adding to them;
        ' the user got full rights directly, the group gets read only, and Jet combines a user's
        ' own rights with those of its groups.
        mycat.Groups("Buchhalter").SetPermissions("Gehälter", ObjectTypeEnum.adPermObjTable, ActionEnum.adAccessSet, RightsEnum.adRightRead, InheritTypeEnum.adInheritNone, Nothing)
    End Sub

    ''' <summary>
    ''' Encrypts test.mdb and sets its password by compacting it into test_BCK.mdb and then swapping
    ''' that copy in.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click


        ' CompactDatabase always writes a new destination file and refuses an existing one, which
        ' is why any old backup is deleted first; the source is opened with its password and the
        ' copy is encrypted with the password test.
        Dim db As New JetEngineClass

        'Kann in einer ausführbaren Anwendung nicht vorkommen: Backup überflüssig
        If File.Exists("c:/test_BCK.mdb") = True Then File.Delete("c:/test_BCK.mdb")

        'Verschlüsseln und in Backup-Datei ablegen, dabei Ausgangsdatenbank mit Kennwort versehen
        db.CompactDatabase("Data Source=c:/test.mdb;Jet OLEDB:Database Password=test;", "Data Source=c:/test_BCK.mdb;Jet OLEDB:Encrypt Database=True;Jet OLEDB:Database Password=test")

        ' The original is deleted only when the compacted copy exists, so test.mdb is never
        ' removed without a replacement.
        If File.Exists("c:/test_BCK.mdb") = True Then File.Delete("c:/test.mdb")
        'Ausgangsdatei löschen und Backupdatei in Ausgangsdatei kopieren
        System.IO.File.Copy("c:/test_BCK.mdb", "c:/test.mdb")
        'Backupdatei wieder löschen
        If File.Exists("c:/test.mdb") = True Then File.Delete("c:/test_BCK.mdb")

    End Sub

    ''' <summary>
    ''' Lists every property of an open connection in listBox1 as name: value.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Dim cnn As New ADODB.Connection

        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        ' Clearing first keeps repeated clicks from piling up output.
        listBox1.Items.Clear()

        'Connection-Properties mit listBox1Eigenschaften eines Properties ausgeben

        For i As Integer = 0 To cnn.Properties.Count - 1
            ' Some properties throw when read or hold Nothing, so ToString fails; the empty Catch
            ' skips that property and the loop goes on.
            Try
                listBox1.Items.Add(cnn.Properties(i).Name + ": " + (cnn.Properties(i).Value).ToString)
            Catch
                'nichts tun
            End Try
        Next


    End Sub

    ''' <summary>
    ''' Dumps, for each table the catalog reports, including Jet's system tables, its type, dates,
    ''' properties, columns, indexes and keys into listBox1.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection


        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        listBox1.Items.Clear()
        mycat.ActiveConnection = cnn

        'Alle Tabellen anhand eines Laufindex durchsuchen
        For i As Integer = 0 To mycat.Tables.Count - 1

            'Name, Typ, Erstelldatum und Änderungsdatum ausgeben
            listBox1.Items.Add(mycat.Tables(i).Name)
            ' Type is a provider string such as TABLE or SYSTEM TABLE.
            listBox1.Items.Add("    Typ        : " & mycat.Tables(i).Type)
            listBox1.Items.Add("    Erstellt am: " + mycat.Tables(i).DateCreated)
            listBox1.Items.Add("    Änderung am: " + mycat.Tables(i).DateModified)
            Dim spalte As Integer

            'Eigenschaften des Tabellenobjektes durchsuchen
            listBox1.Items.Add("    Properties : ")
            ' Each property read is guarded on its own, so one failing property drops only its own
            ' line.
            For spalte = 0 To mycat.Tables(i).Properties.Count - 1

                Try
                    listBox1.Items.Add("        " + mycat.Tables(i).Properties(spalte).Name + ": " & mycat.Tables(i).Properties(spalte).Value)
                Catch
                    'nichts tun
                End Try
            Next

            ' Only column names are listed; the columns' own property collections are skipped.
            Dim col As Integer
            listBox1.Items.Add("    Spalten : ")
            'Spalteneigentschaften auflisten, aber Eigenschaftsauflistung auslassen
            For col = 0 To mycat.Tables(i).Columns.Count - 1
                listBox1.Items.Add("        " & mycat.Tables(i).Columns(col).Name)
            Next

            Dim ind As Integer

            'Auflistung der Indexe
            listBox1.Items.Add("    Indizes : ")
            For ind = 0 To mycat.Tables(i).Indexes.Count - 1
                Dim m As Integer
                ' Column names are collected each followed by a space and the trailing one is
                ' trimmed, so NachnameVorname prints as "NachnameVorname -> [Nachname Vorname]".
                Dim lstrIndex As String = ""
                For m = 0 To mycat.Tables(i).Indexes(ind).Columns.Count - 1
                    lstrIndex = lstrIndex & mycat.Tables(i).Indexes(ind).Columns(m).Name & " "

                Next
                listBox1.Items.Add("        " & mycat.Tables(i).Indexes(ind).Name & " -> [" & lstrIndex.Trim & "]")

            Next

            Dim key As Integer

            'Auflistung der Keys
            listBox1.Items.Add("    Schlüssel: ")
            ' Keys holds the table's primary, unique and foreign keys, listed in the same name ->
            ' [columns] format as the indexes.
            For key = 0 To mycat.Tables(i).Keys.Count - 1
                Dim m As Integer
                Dim lstrKey As String = ""
                For m = 0 To mycat.Tables(i).Keys(key).Columns.Count - 1
                    lstrKey = lstrKey & mycat.Tables(i).Keys(key).Columns(m).Name & " "
                Next
                listBox1.Items.Add("        " & mycat.Tables(i).Keys(key).Name & " -> [" & lstrKey.Trim & "]")
            Next

        Next


    End Sub

    ''' <summary>
    ''' Lists each saved view with its dates, SQL text and command properties.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection


        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        listBox1.Items.Clear()
        mycat.ActiveConnection = cnn

        'Alle Views anhand eines Laufindex durchsuchen
        For i As Integer = 0 To mycat.Views.Count - 1

            'Name, Erstell- und Änderungsdatum ausgeben
            listBox1.Items.Add(mycat.Views(i).Name)
            listBox1.Items.Add("    Erstellt am: " + mycat.Views(i).DateCreated)
            listBox1.Items.Add("    Änderung am: " + mycat.Views(i).DateModified)

            'Hinzugefügt: SQL-Statement ausgeben
            listBox1.Items.Add("    SQL        : " & TryCast(mycat.Views(i).Command, ADODB.Command).CommandText)
            ' Command comes back as Object, so TryCast to ADODB.Command is needed before
            ' CommandText, Properties or Parameters can be read.
            For spalte As Integer = 0 To TryCast(mycat.Views(i).Command, ADODB.Command).Properties.Count - 1
                Try
                    ' ToString on a Nothing value throws, and the Catch then drops that property
                    ' line.
                    listBox1.Items.Add("      Property (" & TryCast(mycat.Views(i).Command, ADODB.Command).Properties(spalte).Name & ") : " & TryCast(mycat.Views(i).Command, ADODB.Command).Properties(spalte).Value.ToString)
                Catch
                    'nichts tun
                End Try
            Next
        Next
    End Sub

    ''' <summary>
    ''' Lists each stored procedure like Button16 does and adds its parameters.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection

        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        listBox1.Items.Clear()
        mycat.ActiveConnection = cnn

        'Alle Prozedures anhand eines Laufindex durchsuchen
        For i As Integer = 0 To mycat.Procedures.Count - 1

            'Name, Erstell- und Änderungsdatum und Name der Eigenschaft ausgeben
            listBox1.Items.Add(mycat.Procedures(i).Name)
            listBox1.Items.Add("    Erstellt am: " + mycat.Procedures(i).DateCreated)
            listBox1.Items.Add("    Änderung am: " + mycat.Procedures(i).DateModified)
            ' This header line is written before the SQL line, so in the output the SQL appears
            ' between it and the properties.
            listBox1.Items.Add("    Properties : ")

            'Hinzugefügt: SQL-Statement ausgeben
            listBox1.Items.Add("    SQL        : " & TryCast(mycat.Procedures(i).Command, ADODB.Command).CommandText)

            'Spaltenbeschreibung ausgeben
            For spalte As Integer = 0 To TryCast(mycat.Procedures(i).Command, ADODB.Command).Properties.Count - 1
                Try
                    listBox1.Items.Add("      Property (" & TryCast(mycat.Procedures(i).Command, ADODB.Command).Properties(spalte).Name & ") : " & TryCast(mycat.Procedures(i).Command, ADODB.Command).Properties(spalte).Value.ToString)
                Catch
                    'nichts tun
                End Try
            Next

            ' Parameters come from the stored PARAMETERS clause, so Abfrage_Test_2 shows [name];
            ' when a Value is Nothing, ToString throws and that parameter line is skipped.
            For param As Integer = 0 To TryCast(mycat.Procedures(i).Command, ADODB.Command).Parameters.Count - 1
                Try
                    listBox1.Items.Add("      Parameter (" & TryCast(mycat.Procedures(i).Command, ADODB.Command).Parameters(param).Name & ") : " & TryCast(mycat.Procedures(i).Command, ADODB.Command).Parameters(param).Value.ToString)
                Catch
                    'nichts tun
                End Try
            Next
        Next

    End Sub

    ''' <summary>
    ''' Lists each group followed by its member users and a blank separator line.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection


        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        listBox1.Items.Clear()
        mycat.ActiveConnection = cnn

        'Alle Gruppen anhand eines Laufindex durchsuchen
        For group As Integer = 0 To mycat.Groups.Count - 1

            'Name der Gruppe
            listBox1.Items.Add(mycat.Groups(group).Name)

            For user As Integer = 0 To mycat.Groups(group).Users.Count - 1
                listBox1.Items.Add(" --> " & mycat.Groups(group).Users(user).Name)
            Next
            listBox1.Items.Add("")
        Next
    End Sub

    ''' <summary>
    ''' Compacts a database without a password into name.BAK and puts that copy in place of the
    ''' original; for name c:\a.mdb the side file is c:\a.mdb.BAK.
    ''' </summary>
    Private Sub RepairAndCompact(ByVal name As String)
        Dim engine As New JetEngineClass

        ' A stale .BAK must go first because CompactDatabase will not overwrite an existing
        ' destination.
        If File.Exists(name & ".BAK") Then File.Delete(name & ".BAK")
        engine.CompactDatabase("Data Source=" & name, "Data Source=" & name & ".BAK")
        ' The original is removed only when the compacted copy exists; File.Move fails if the
        ' target is still present, so this delete has to come before the move.
        If File.Exists(name & ".BAK") Then File.Delete(name)
        File.Move(name & ".BAK", name)

    End Sub
    ''' <summary>
    ''' Shows five rights that the built-in Admin user and Admins group each hold on the table
    ''' Mitarbeiter, the two reported separately rather than combined.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection


        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        listBox1.Items.Clear()
        mycat.ActiveConnection = cnn
        Dim rights As RightsEnum

        listBox1.Items.Add("Admin")
        ' GetPermissions returns the rights as bit flags; each line below masks out one flag and
        ' compares it with itself, so the result is True only when that bit is set.
        rights = mycat.Users("Admin").GetPermissions("Mitarbeiter", ADOX.ObjectTypeEnum.adPermObjTable, Nothing)
        listBox1.Items.Add("   adRightReadDesign: " & ((rights And RightsEnum.adRightReadDesign) = RightsEnum.adRightReadDesign).ToString)
        listBox1.Items.Add("   adRightWriteDesign: " & ((rights And RightsEnum.adRightWriteDesign) = RightsEnum.adRightWriteDesign).ToString)
        listBox1.Items.Add("   adRightCreate: " & ((rights And RightsEnum.adRightCreate) = RightsEnum.adRightCreate).ToString)
        listBox1.Items.Add("   adRightDelete: " & ((rights And RightsEnum.adRightDelete) = RightsEnum.adRightDelete).ToString)
        listBox1.Items.Add("   adRightInsert: " & ((rights And RightsEnum.adRightInsert) = RightsEnum.adRightInsert).ToString)
        listBox1.Items.Add("")

        ' The group's rights are read on their own, so they show what the group grants,
        ' independent of the Admin user's own rights above.
        listBox1.Items.Add("Admins")
        rights = mycat.Groups("Admins").GetPermissions("Mitarbeiter", ADOX.ObjectTypeEnum.adPermObjTable, Nothing)
        listBox1.Items.Add("   adRightReadDesign: " & ((rights And RightsEnum.adRightReadDesign) = RightsEnum.adRightReadDesign).ToString)
        listBox1.Items.Add("   adRightWriteDesign: " & ((rights And RightsEnum.adRightWriteDesign) = RightsEnum.adRightWriteDesign).ToString)
        listBox1.Items.Add("   adRightCreate: " & ((rights And RightsEnum.adRightCreate) = RightsEnum.adRightCreate).ToString)
        listBox1.Items.Add("   adRightDelete: " & ((rights And RightsEnum.adRightDelete) = RightsEnum.adRightDelete).ToString)
        listBox1.Items.Add("   adRightInsert: " & ((rights And RightsEnum.adRightInsert) = RightsEnum.adRightInsert).ToString)
        listBox1.Items.Add("")

    End Sub

    ''' <summary>
    ''' Version can be read without opening the connection and gives the installed ADO version as a
    ''' string.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim mycnn As New ADODB.Connection

        MessageBox.Show(mycnn.Version.ToString)
    End Sub

    ''' <summary>
    ''' Reads a provider-specific schema rowset selected by its GUID and writes each row's
    ''' COMPUTER_NAME and LOGIN_NAME to listBox2, which is not cleared first.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        Dim cnn As New ADODB.Connection

        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        Dim rs As ADODB.Recordset

        'Recordset bekommen
        rs = cnn.OpenSchema(SchemaEnum.adSchemaProviderSpecific, Nothing, "{947bb102-5d43-11d1-bdbf-00c04fb92675}")

        'Loggin-Info ausgeben
        Do Until rs.EOF
            ' A failed field read skips the rest of that row's output, and MoveNext sits outside
            ' the Try, so the loop always advances and ends at EOF.
            Try
                listBox2.Items.Add("Computer: " & rs.Fields("COMPUTER_NAME").Value.ToString)
                listBox2.Items.Add("  Login: " & rs.Fields("LOGIN_NAME").Value.ToString)
            Catch
            End Try
            rs.MoveNext()
        Loop

    End Sub

    ''' <summary>
    ''' Adds a GUID column that Jet fills on its own to Kundenstammdaten; a second run fails because
    ''' GUIDId then exists.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        Dim mycat As New Catalog
        Dim cnn As New ADODB.Connection
        Dim tblPersonen As New Table

        'Connection-String und geöffnete Connection übergeben
        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb"
        cnn.Open()

        mycat.ActiveConnection = cnn

        'Tabelle aus mycat.Tables auslesen
        tblPersonen = mycat.Tables("Kundenstammdaten")
        Dim col As Column
        col = New Column
        ' ParentCatalog is set first so that the Jet property below can be reached.
        col.ParentCatalog = mycat
        col.Name = "GUIDId"
        col.Type = DataTypeEnum.adGUID

        ' With AutoGenerate Jet assigns a new GUID to each inserted row, so inserts need no value
        ' for the column.
        col.Properties("Jet OLEDB:AutoGenerate").Value = True
        ' The Column object carries its own type, so the adEmpty type argument does not change it.
        tblPersonen.Columns.Append(col, DataTypeEnum.adEmpty)

    End Sub

    ''' <summary>
    ''' Works like RepairAndCompact but changes the database password: the source opens with oldpwd
    ''' and the copy is written with newpwd, so after the swap only newpwd opens the file.
    ''' </summary>
    Private Sub SetNewDatabasePwd(ByVal dbname As String, ByVal oldpwd As String, ByVal newpwd As String)
        Dim engine As New JetEngineClass
        If File.Exists(dbname & ".BAK") Then File.Delete(dbname & ".BAK")
        engine.CompactDatabase("Data Source=" & dbname & ";Jet OLEDB:Database Password=" & oldpwd, "Data Source=" & dbname & ".BAK; Jet OLEDB:Database Password=" & newpwd)
        ' The original is deleted only if the copy was written, and before the move, since
        ' File.Move will not replace an existing file.
        If File.Exists(dbname & ".BAK") Then File.Delete(dbname)
        File.Move(dbname & ".BAK", dbname)
    End Sub

    ''' <summary>
    ''' Shows the Description property of the column Gehalt in Mitarbeiter, opening through a named
    ''' workgroup file.
    ''' </summary>
    Private Sub button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button23.Click

        Dim myCat As New Catalog
        Dim cnn As New ADODB.Connection

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb;JET OLEDB:System Database=c:\SYSTEM.MDW"
        cnn.Open()
        myCat.ActiveConnection = cnn

        MessageBox.Show(myCat.Tables("Mitarbeiter").Columns("Gehalt").Properties("Description").Value.ToString)

    End Sub

    ''' <summary>
    ''' GetSchema("MetaDataCollections") lists the schema collection names this provider supports,
    ''' the names that GetSchema accepts elsewhere in this class.
    ''' </summary>
    Private Sub toolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripButton1.Click

        ' Verbindung definieren
        Dim cnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb")
        ' DataTable
        Dim tblShema As DataTable = Nothing

        ' Finally closes the connection even when the Catch leaves through Exit Sub; on an error
        ' the grid keeps its previous content.
        Try
            ' Verbindung öffnen
            cnn.Open()
            ' Schema lesen
            tblShema = cnn.GetSchema("MetaDataCollections")
        Catch exc As Exception
            MessageBox.Show("Fehler: " & exc.Message)
            Exit Sub
        Finally
            ' Verbindung schließen
            cnn.Close()
        End Try

        ' Schema in DataGridView anzeigen
        dataGridView1.DataSource = tblShema


    End Sub

    ''' <summary>
    ''' The Tables collection returns one row per table, with a TABLE_TYPE column that separates
    ''' user tables, system tables and views.
    ''' </summary>
    Private Sub toolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripButton2.Click

        ' Verbindung definieren
        Dim cnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb")
        ' DataTable
        Dim tblShema As DataTable = Nothing

        Try
            ' Verbindung öffnen
            cnn.Open()
            ' Schema lesen
            tblShema = cnn.GetSchema("Tables")
        Catch exc As Exception
            MessageBox.Show("Fehler: " & exc.Message)
            Exit Sub
        Finally
            ' Verbindung schließen
            cnn.Close()
        End Try

        ' Schema in DataGridView anzeigen
        dataGridView1.DataSource = tblShema


    End Sub

    ''' <summary>
    ''' Shows the column schema of a single table by passing a restrictions array.
    ''' </summary>
    Private Sub toolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripButton3.Click

        ' Verbindung definieren
        Dim cnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb")
        ' Restrictions
        Dim rest(3) As String
        ' DataTable
        Dim tblShema As DataTable = Nothing

        ' Definiert rest(2) auf eine existierende Tabelle
        ' du kannst auch andere Werte innerhalb rest() definieren

        ' rest(2)
        rest(2) = "Kundenstammdaten"

        ' Dim rest(3) makes four slots in the order catalog, schema, table, column; only slot 2
        ' holds a value, and the Nothing entries place no filter, so all columns of
        ' Kundenstammdaten come back.
        Try
            ' Verbindung öffnen
            cnn.Open()
            ' Schema lesen
            tblShema = cnn.GetSchema("Columns", rest)

        Catch exc As Exception
            ' Fehler anzeigen
            MessageBox.Show("Fehler: " & exc.Message)
            Exit Sub
        Finally
            ' Verbindung schließen
            cnn.Close()
        End Try

        ' Schema anzeigen
        dataGridView1.DataSource = tblShema


    End Sub

    ''' <summary>
    ''' Reads whichever schema collection is selected in the combo box and shows it in the grid.
    ''' </summary>
    Private Sub toolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripButton4.Click

        Dim cnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\testdb.mdb")
        Dim tblShema As DataTable = Nothing

        ' Auswahl in Combobox
        Dim strCol As String = DirectCast(toolStripComboBox1.SelectedItem, String)

        Try
            cnn.Open()
            ' A collection name the provider does not know raises an exception here, which the
            ' Catch shows as a message before leaving.
            tblShema = cnn.GetSchema(strCol)
        Catch exc As Exception
            MessageBox.Show("Fehler: " & exc.Message)
            Exit Sub
        Finally
            cnn.Close()
        End Try

        dataGridView1.DataSource = tblShema


    End Sub
End Class
