Imports Mono.Data.Sqlite

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Presses Form1's buttons in the order a user takes them, in a fresh working folder with a "c:" folder.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' A new Form1 is made for each test instance, after the working directory has been switched,
    ''' so whatever the form creates relative to it lands in the fresh temp folder.
    ''' </summary>
    Private ReadOnly form As ADOX.Form1
    ''' <summary>
    ''' Captured in the field initializer, before the constructor changes the directory, so Dispose
    ''' can restore it.
    ''' </summary>
    Private ReadOnly oldDir As String = Environment.CurrentDirectory

    Public Sub New()
        ' A GUID in the folder name gives every test its own folder, so no test sees the databases
        ' another test made.
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "adox" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "c:"))
        Environment.CurrentDirectory = dir
        form = New ADOX.Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Environment.CurrentDirectory = oldDir
    End Sub

    ' Presses the buttons; a message box they show is closed.
    Private Sub Press(ByVal ParamArray names() As String)
        For Each name As String In names
            ' A click runs its handler synchronously, and a message box blocks inside that
            ' handler. The 300 ms timer therefore ticks inside the box's loop and closes every
            ' open form whose type name is MessageBoxForm. It is stopped after the click so it
            ' cannot close later boxes.
            Dim t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(f) f.Close())
            t.Start()
            ' Names starting with toolStrip are items of ToolStrip1, which is clicked after
            ' selecting tab index 4. Any other name is looked up anywhere in the form;
            ' Find(...)(0) throws when no control has that name, and the DirectCast throws when
            ' its parent is not a TabPage.
            If name.StartsWith("toolStrip") Then
                form.TabControl1.SelectedIndex = 4
                form.ToolStrip1.Items(name).PerformClick()
            Else
                Dim b As Control = form.Controls.Find(name, True)(0)
                form.TabControl1.SelectedTab = DirectCast(b.Parent, TabPage)
                DirectCast(b, Button).PerformClick()
            End If
            t.Stop()
        Next
    End Sub

    Private Function List(ByVal name As String) As String()
        ' Returns the ToString of each item in the named ListBox, in list order.
        Return DirectCast(form.Controls.Find(name, True)(0), ListBox).Items.Cast(Of Object)().Select(Function(x) x.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Opens the file through Jet.JetFile.Open with the password given in the connection string and
    ''' loads the reader into a DataTable. Statements that return no rows yield an empty table, so
    ''' the same helper serves for DDL and inserts.
    ''' </summary>
    Private Shared Function Sql(ByVal file As String, ByVal text As String) As DataTable
        Using cn As SqliteConnection = Jet.JetFile.Open("Data Source=" & file & ";Jet OLEDB:Database Password=test"), cmd As New SqliteCommand(text, cn)
            Dim t As New DataTable
            t.Load(cmd.ExecuteReader())
            Return t
        End Using
    End Function

    ''' <summary>
    ''' Clicks through the create tab in order. After Button3 two customers are inserted so the
    ''' later buttons have rows to work on. Raeume and Personen are created directly before Button9,
    ''' because the test reads the RaumPerson key on Personen pointing at Raeume.
    ''' </summary>
    Private Sub Erstellen()
        Press("Button1", "Button2", "Button3")
        Sql("c:\testdb.mdb", "INSERT INTO Kundenstammdaten VALUES('Meier','Anna'),('Meier','Jan')")
        Press("Button4", "Button5", "Button6", "Button7", "Button8")
        Sql("c:\testdb.mdb", "CREATE TABLE Raeume(Id INTEGER PRIMARY KEY, Bezeichnung VARCHAR(50)); CREATE TABLE Personen(Id INTEGER PRIMARY KEY, Name VARCHAR(50), RaumID INTEGER);" &
            "INSERT INTO Raeume VALUES(1,'Büro'); INSERT INTO Personen VALUES(1,'Meier',1)")
        Press("Button9")
    End Sub

    ''' <summary>
    ''' Gehälter is created in test.mdb between Button10 and Button11, so the later steps have the
    ''' table whose rights the tests read.
    ''' </summary>
    Private Sub Sicherheit()
        Press("Button10")
        Sql("c:\test.mdb", "CREATE TABLE Gehälter(Id INTEGER PRIMARY KEY, Gehalt CURRENCY)")
        Press("Button11", "Button12")
    End Sub

    <Fact>
    Public Sub ErstellenTab_CreatesDatabaseTableCounterIndexesViewProcedureAndRelation()
        Erstellen()
        Dim cnn As New ADODB.Connection
        ' Opened with only the data source, no password, to read back what the buttons built.
        cnn.Open("Data Source=c:\testdb.mdb")
        Dim cat As New ADOX.Catalog
        cat.ActiveConnection = cnn
        Dim t As ADOX.Table = cat.Tables("Kundenstammdaten")
        Assert.Equal(ADOX.DataTypeEnum.adVarWChar, t.Columns("Nachname").Type)
        ' Order matters here: the primary key first, then the single-column and two-column
        ' indexes.
        Assert.Equal(New String() {"PrimaryKey", "Nachname", "NachnameVorname"}, t.Indexes.Cast(Of ADOX.Index)().Select(Function(i) i.Name).ToArray())
        Assert.True(t.Indexes("NachnameVorname").Unique)
        Assert.Equal("SELECT * FROM Kundenstammdaten", cat.Views("Abfrage_Test_1").Command.CommandText)
        Assert.Equal("name", cat.Procedures("Abfrage_Test_2").Command.Parameters(0).Name)
        Dim rel As ADOX.Key = cat.Tables("Personen").Keys("RaumPerson")
        Assert.Equal("Raeume", rel.RelatedTable)
        Assert.Equal(ADOX.RuleEnum.adRICascade, rel.DeleteRule)
    End Sub

    <Fact>
    Public Sub SicherheitTab_UsersGroupsRightsAndPassword()
        Sicherheit()
        ' The buttons have left SYSTEM.MDW in the current directory, that is, the test's temp
        ' folder.
        Assert.True(IO.File.Exists("SYSTEM.MDW"))
        Dim cnn As New ADODB.Connection
        cnn.Open("Data Source=c:\test.mdb")
        Dim cat As New ADOX.Catalog
        cat.ActiveConnection = cnn
        Assert.Equal(New String() {"Braun", "Müller"}, cat.Groups("Buchhalter").Users.Cast(Of ADOX.User)().Select(Function(u) u.Name).ToArray())
        Assert.Equal(ADOX.RightsEnum.adRightRead, cat.Groups("Buchhalter").GetPermissions("Gehälter", ADOX.ObjectTypeEnum.adPermObjTable))
        Assert.NotEqual(0, cat.Users("Braun").GetPermissions("Gehälter", ADOX.ObjectTypeEnum.adPermObjTable) And ADOX.RightsEnum.adRightWriteDesign)
        Assert.Equal(ADOX.RightsEnum.adRightNone, cat.Users("Chef").GetPermissions("Gehälter", ADOX.ObjectTypeEnum.adPermObjTable))
        ' An empty old password is refused, while pwChef is accepted as the old one.
        Assert.ThrowsAny(Of Exception)(Sub() cat.Users("Chef").ChangePassword("", "neu"))
        cat.Users("Chef").ChangePassword("pwChef", "neu")

        ' After Button13, opening without a password fails with a message containing Kennwort, no
        ' test_BCK.mdb file is there, and opening with the password still finds Gehälter.
        Press("Button13")
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() Jet.JetFile.Open("Data Source=c:\test.mdb"))
        Assert.Contains("Kennwort", ex.Message)
        Assert.Throws(Of IO.FileNotFoundException)(Sub() Jet.JetFile.Open("Data Source=c:\test_BCK.mdb"))
        Assert.Equal(1, Sql("c:\test.mdb", "SELECT * FROM sqlite_master WHERE name = 'Gehälter'").Rows.Count)
    End Sub

    <Fact>
    Public Sub AnalysierenUndTippsTabs_ListWhatTheOtherTabsMade()
        Erstellen()
        Sicherheit()
        ' Adds a table and an MSysProperties row describing its Gehalt column, so the analysis
        ' buttons have a description to list.
        Sql("c:\testdb.mdb", "CREATE TABLE Mitarbeiter(Id INTEGER PRIMARY KEY, Gehalt CURRENCY); INSERT INTO MSysProperties VALUES('Mitarbeiter','Gehalt','Description','Bruttogehalt')")
        Press("Button14")
        Assert.Contains("Data Source: c:\testdb.mdb", List("listBox1"))
        Press("Button15")
        Assert.Contains("        NachnameVorname -> [Nachname Vorname]", List("listBox1"))
        Assert.Contains("        RaumPerson -> [RaumID]", List("listBox1"))
        Assert.Contains("        Temporary Table: False", List("listBox1"))
        Press("Button16")
        Assert.Contains("    SQL        : SELECT * FROM Kundenstammdaten", List("listBox1"))
        Press("Button17")
        Assert.Contains("    SQL        : PARAMETERS [name] Text; SELECT * FROM Kundenstammdaten WHERE nachname = [name];", List("listBox1"))
        Press("Button18")
        ' Skips to the Buchhalter line and takes it with the two member lines that follow it.
        Assert.Equal(New String() {"Buchhalter", " --> Braun", " --> Müller"}, List("listBox1").SkipWhile(Function(s) s <> "Buchhalter").Take(3).ToArray())
        Press("Button19")
        Assert.Equal(New String() {"Admin", "   adRightReadDesign: True", "   adRightWriteDesign: True", "   adRightCreate: False"}, List("listBox1").Take(4).ToArray())

        Press("Button20", "Button21", "Button22", "button23")
        Assert.Contains("  Login: Admin", List("listBox2"))
        ' Checks that every GUIDId value in Kundenstammdaten is read back as a Guid.
        Assert.True(Sql("c:\testdb.mdb", "SELECT GUIDId FROM Kundenstammdaten").Rows.Cast(Of DataRow)().All(Function(r) TypeOf r(0) Is Guid))
    End Sub

    <Fact>
    Public Sub AdoNetTab_ShowsSchemaCollectionsWithRestrictions()
        Erstellen()
        Dim grid As DataGridView = DirectCast(form.Controls.Find("dataGridView1", True)(0), DataGridView)
        Press("toolStripButton1")
        Assert.Equal(10, DirectCast(grid.DataSource, DataTable).Rows.Count)
        Press("toolStripButton2")
        Assert.Contains("Abfrage_Test_1", DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TABLE_NAME"))))
        Press("toolStripButton3")
        Dim cols As DataTable = DirectCast(grid.DataSource, DataTable)
        Assert.Equal(New String() {"Nachname", "Vorname", "Id"}, cols.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("COLUMN_NAME"))).ToArray())
        ' The combo box item picks the schema collection that toolStripButton4 shows; the rows are
        ' then counted with a DataTable filter on TABLE_NAME.
        DirectCast(form.ToolStrip1.Items("toolStripComboBox1"), ToolStripComboBox).SelectedItem = "Indexes"
        Press("toolStripButton4")
        Assert.Equal(4, DirectCast(grid.DataSource, DataTable).Select("TABLE_NAME = 'Kundenstammdaten'").Length)
    End Sub
End Class
