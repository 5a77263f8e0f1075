Option Strict Off
Option Explicit On

Namespace Rechnung
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NordwindDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class NordwindDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRechnungen As RechnungenDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Rechnungen")) Is Nothing) Then
                MyBase.Tables.Add(New RechnungenDataTable(ds.Tables("Rechnungen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rechnungen() As RechnungenDataTable
        Get
            Return Me.tableRechnungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As NordwindDataSet = CType(MyBase.Clone,NordwindDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Rechnungen")) Is Nothing) Then
                MyBase.Tables.Add(New RechnungenDataTable(ds.Tables("Rechnungen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRechnungen = CType(MyBase.Tables("Rechnungen"),RechnungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRechnungen) Is Nothing) Then
                Me.tableRechnungen.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "NordwindDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NordwindDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRechnungen = New RechnungenDataTable()
        MyBase.Tables.Add(Me.tableRechnungen)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRechnungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As NordwindDataSet = New NordwindDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub RechnungenRowChangeEventHandler(ByVal sender As Object, ByVal e As RechnungenRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RechnungenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEmpfaenger As Global.System.Data.DataColumn
        
        Private columnBestellungen_Strasse As Global.System.Data.DataColumn
        
        Private columnBestellungen_Ort As Global.System.Data.DataColumn
        
        Private columnBestellungen_PLZ As Global.System.Data.DataColumn
        
        Private columnKundenCode As Global.System.Data.DataColumn
        
        Private columnBestellNr As Global.System.Data.DataColumn
        
        Private columnBestelldatum As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnKunden_Strasse As Global.System.Data.DataColumn
        
        Private columnKunden_Ort As Global.System.Data.DataColumn
        
        Private columnKunden_PLZ As Global.System.Data.DataColumn
        
        Private columnArtikelNr As Global.System.Data.DataColumn
        
        Private columnEinzelpreis As Global.System.Data.DataColumn
        
        Private columnAnzahl As Global.System.Data.DataColumn
        
        Private columnArtikelname As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rechnungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpfaengerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpfaenger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bestellungen_StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellungen_Strasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bestellungen_OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellungen_Ort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bestellungen_PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellungen_PLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KundenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundenCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BestellNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BestelldatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestelldatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kunden_StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKunden_Strasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kunden_OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKunden_Ort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kunden_PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKunden_PLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtikelNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikelNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EinzelpreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinzelpreis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzahl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtikelnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikelname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RechnungenRow
            Get
                Return CType(Me.Rows(index),RechnungenRow)
            End Get
        End Property
        
        Public Event RechnungenRowChanging As RechnungenRowChangeEventHandler
        
        Public Event RechnungenRowChanged As RechnungenRowChangeEventHandler
        
        Public Event RechnungenRowDeleting As RechnungenRowChangeEventHandler
        
        Public Event RechnungenRowDeleted As RechnungenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRechnungenRow(ByVal row As RechnungenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRechnungenRow( _
                    ByVal Empfaenger As String,  _
                    ByVal Bestellungen_Strasse As String,  _
                    ByVal Bestellungen_Ort As String,  _
                    ByVal Bestellungen_PLZ As String,  _
                    ByVal KundenCode As String,  _
                    ByVal Bestelldatum As Date,  _
                    ByVal Firma As String,  _
                    ByVal Kunden_Strasse As String,  _
                    ByVal Kunden_Ort As String,  _
                    ByVal Kunden_PLZ As String,  _
                    ByVal ArtikelNr As Integer,  _
                    ByVal Einzelpreis As Decimal,  _
                    ByVal Anzahl As Short,  _
                    ByVal Artikelname As String) As RechnungenRow
            Dim rowRechnungenRow As RechnungenRow = CType(Me.NewRow,RechnungenRow)
            Dim columnValuesArray() As Object = New Object() {Empfaenger, Bestellungen_Strasse, Bestellungen_Ort, Bestellungen_PLZ, KundenCode, Nothing, Bestelldatum, Firma, Kunden_Strasse, Kunden_Ort, Kunden_PLZ, ArtikelNr, Einzelpreis, Anzahl, Artikelname}
            rowRechnungenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRechnungenRow)
            Return rowRechnungenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RechnungenDataTable = CType(MyBase.Clone,RechnungenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RechnungenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmpfaenger = MyBase.Columns("Empfaenger")
            Me.columnBestellungen_Strasse = MyBase.Columns("Bestellungen_Strasse")
            Me.columnBestellungen_Ort = MyBase.Columns("Bestellungen_Ort")
            Me.columnBestellungen_PLZ = MyBase.Columns("Bestellungen_PLZ")
            Me.columnKundenCode = MyBase.Columns("KundenCode")
            Me.columnBestellNr = MyBase.Columns("BestellNr")
            Me.columnBestelldatum = MyBase.Columns("Bestelldatum")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnKunden_Strasse = MyBase.Columns("Kunden_Strasse")
            Me.columnKunden_Ort = MyBase.Columns("Kunden_Ort")
            Me.columnKunden_PLZ = MyBase.Columns("Kunden_PLZ")
            Me.columnArtikelNr = MyBase.Columns("ArtikelNr")
            Me.columnEinzelpreis = MyBase.Columns("Einzelpreis")
            Me.columnAnzahl = MyBase.Columns("Anzahl")
            Me.columnArtikelname = MyBase.Columns("Artikelname")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmpfaenger = New Global.System.Data.DataColumn("Empfaenger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpfaenger)
            Me.columnBestellungen_Strasse = New Global.System.Data.DataColumn("Bestellungen_Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellungen_Strasse)
            Me.columnBestellungen_Ort = New Global.System.Data.DataColumn("Bestellungen_Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellungen_Ort)
            Me.columnBestellungen_PLZ = New Global.System.Data.DataColumn("Bestellungen_PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellungen_PLZ)
            Me.columnKundenCode = New Global.System.Data.DataColumn("KundenCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundenCode)
            Me.columnBestellNr = New Global.System.Data.DataColumn("BestellNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellNr)
            Me.columnBestelldatum = New Global.System.Data.DataColumn("Bestelldatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestelldatum)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnKunden_Strasse = New Global.System.Data.DataColumn("Kunden_Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKunden_Strasse)
            Me.columnKunden_Ort = New Global.System.Data.DataColumn("Kunden_Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKunden_Ort)
            Me.columnKunden_PLZ = New Global.System.Data.DataColumn("Kunden_PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKunden_PLZ)
            Me.columnArtikelNr = New Global.System.Data.DataColumn("ArtikelNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelNr)
            Me.columnEinzelpreis = New Global.System.Data.DataColumn("Einzelpreis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinzelpreis)
            Me.columnAnzahl = New Global.System.Data.DataColumn("Anzahl", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahl)
            Me.columnArtikelname = New Global.System.Data.DataColumn("Artikelname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelname)
            Me.columnEmpfaenger.MaxLength = 40
            Me.columnBestellungen_Strasse.Caption = "Bestellungen.Strasse"
            Me.columnBestellungen_Strasse.MaxLength = 60
            Me.columnBestellungen_Ort.Caption = "Bestellungen.Ort"
            Me.columnBestellungen_Ort.MaxLength = 15
            Me.columnBestellungen_PLZ.Caption = "Bestellungen.PLZ"
            Me.columnBestellungen_PLZ.MaxLength = 10
            Me.columnKundenCode.MaxLength = 5
            Me.columnBestellNr.AutoIncrement = true
            Me.columnFirma.MaxLength = 40
            Me.columnKunden_Strasse.Caption = "Kunden.Strasse"
            Me.columnKunden_Strasse.MaxLength = 60
            Me.columnKunden_Ort.Caption = "Kunden.Ort"
            Me.columnKunden_Ort.MaxLength = 15
            Me.columnKunden_PLZ.Caption = "Kunden.PLZ"
            Me.columnKunden_PLZ.MaxLength = 10
            Me.columnArtikelname.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRechnungenRow() As RechnungenRow
            Return CType(Me.NewRow,RechnungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RechnungenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RechnungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RechnungenRowChangedEvent) Is Nothing) Then
                RaiseEvent RechnungenRowChanged(Me, New RechnungenRowChangeEvent(CType(e.Row,RechnungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RechnungenRowChangingEvent) Is Nothing) Then
                RaiseEvent RechnungenRowChanging(Me, New RechnungenRowChangeEvent(CType(e.Row,RechnungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RechnungenRowDeletedEvent) Is Nothing) Then
                RaiseEvent RechnungenRowDeleted(Me, New RechnungenRowChangeEvent(CType(e.Row,RechnungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RechnungenRowDeletingEvent) Is Nothing) Then
                RaiseEvent RechnungenRowDeleting(Me, New RechnungenRowChangeEvent(CType(e.Row,RechnungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRechnungenRow(ByVal row As RechnungenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As NordwindDataSet = New NordwindDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RechnungenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RechnungenRow
        Inherits Global.System.Data.DataRow
        
        Private tableRechnungen As RechnungenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRechnungen = CType(Me.Table,RechnungenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Empfaenger() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.EmpfaengerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Empfaenger in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.EmpfaengerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestellungen_Strasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.Bestellungen_StrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestellungen_Strasse in Tabelle Rechnungen ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.Bestellungen_StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestellungen_Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.Bestellungen_OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestellungen_Ort in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.Bestellungen_OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestellungen_PLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.Bestellungen_PLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestellungen_PLZ in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.Bestellungen_PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KundenCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.KundenCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KundenCode in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.KundenCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BestellNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.BestellNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BestellNr in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.BestellNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestelldatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.BestelldatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestelldatum in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.BestelldatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Firma in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kunden_Strasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.Kunden_StrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kunden_Strasse in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.Kunden_StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kunden_Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.Kunden_OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kunden_Ort in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.Kunden_OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kunden_PLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.Kunden_PLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kunden_PLZ in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.Kunden_PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArtikelNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.ArtikelNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ArtikelNr in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.ArtikelNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einzelpreis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.EinzelpreisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Einzelpreis in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.EinzelpreisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anzahl() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.AnzahlColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.AnzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Artikelname() As String
            Get
                Try 
                    Return CType(Me(Me.tableRechnungen.ArtikelnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Artikelname in Tabelle Rechnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRechnungen.ArtikelnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpfaengerNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.EmpfaengerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpfaengerNull()
            Me(Me.tableRechnungen.EmpfaengerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellungen_StrasseNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.Bestellungen_StrasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellungen_StrasseNull()
            Me(Me.tableRechnungen.Bestellungen_StrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellungen_OrtNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.Bestellungen_OrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellungen_OrtNull()
            Me(Me.tableRechnungen.Bestellungen_OrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellungen_PLZNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.Bestellungen_PLZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellungen_PLZNull()
            Me(Me.tableRechnungen.Bestellungen_PLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKundenCodeNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.KundenCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKundenCodeNull()
            Me(Me.tableRechnungen.KundenCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellNrNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.BestellNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellNrNull()
            Me(Me.tableRechnungen.BestellNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestelldatumNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.BestelldatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestelldatumNull()
            Me(Me.tableRechnungen.BestelldatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmaNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.FirmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmaNull()
            Me(Me.tableRechnungen.FirmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKunden_StrasseNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.Kunden_StrasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKunden_StrasseNull()
            Me(Me.tableRechnungen.Kunden_StrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKunden_OrtNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.Kunden_OrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKunden_OrtNull()
            Me(Me.tableRechnungen.Kunden_OrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKunden_PLZNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.Kunden_PLZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKunden_PLZNull()
            Me(Me.tableRechnungen.Kunden_PLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtikelNrNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.ArtikelNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtikelNrNull()
            Me(Me.tableRechnungen.ArtikelNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinzelpreisNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.EinzelpreisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinzelpreisNull()
            Me(Me.tableRechnungen.EinzelpreisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnzahlNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.AnzahlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnzahlNull()
            Me(Me.tableRechnungen.AnzahlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtikelnameNull() As Boolean
            Return Me.IsNull(Me.tableRechnungen.ArtikelnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtikelnameNull()
            Me(Me.tableRechnungen.ArtikelnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RechnungenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RechnungenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RechnungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RechnungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
