Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DatenDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DatenDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableArtikel As ArtikelDataTable
    
    Private tableBestelldetails As BestelldetailsDataTable
    
    Private tableBestellungen As BestellungenDataTable
    
    Private tableKategorien As KategorienDataTable
    
    Private tableKunden As KundenDataTable
    
    Private tableLieferanten As LieferantenDataTable
    
    Private tablePersonal As PersonalDataTable
    
    Private tableVersandfirmen As VersandfirmenDataTable
    
    Private _relation_404FBD61_F307_4A31_9B36_574EF93E7FC0_ As Global.System.Data.DataRelation
    
    Private _relation_A8790346_5CCB_4EB0_8834_1C8DCF008342_ As Global.System.Data.DataRelation
    
    Private _relation_3720071D_C967_4F32_9964_023F6B596B0D_ As Global.System.Data.DataRelation
    
    Private _relation_C298EAD7_0485_4538_B258_A6729218C4AE_ As Global.System.Data.DataRelation
    
    Private _relation_629FCE18_DDD8_4F48_A57A_AB5AD983DA97_ As Global.System.Data.DataRelation
    
    Private _relation_C645D78E_194E_4316_9F71_4597AFF176C9_ As Global.System.Data.DataRelation
    
    Private _relation_F279BF59_7C73_470C_9979_2354BEF5534D_ As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
            If (Not (ds.Tables("Artikel")) Is Nothing) Then
                MyBase.Tables.Add(New ArtikelDataTable(ds.Tables("Artikel")))
            End If
            If (Not (ds.Tables("Bestelldetails")) Is Nothing) Then
                MyBase.Tables.Add(New BestelldetailsDataTable(ds.Tables("Bestelldetails")))
            End If
            If (Not (ds.Tables("Bestellungen")) Is Nothing) Then
                MyBase.Tables.Add(New BestellungenDataTable(ds.Tables("Bestellungen")))
            End If
            If (Not (ds.Tables("Kategorien")) Is Nothing) Then
                MyBase.Tables.Add(New KategorienDataTable(ds.Tables("Kategorien")))
            End If
            If (Not (ds.Tables("Kunden")) Is Nothing) Then
                MyBase.Tables.Add(New KundenDataTable(ds.Tables("Kunden")))
            End If
            If (Not (ds.Tables("Lieferanten")) Is Nothing) Then
                MyBase.Tables.Add(New LieferantenDataTable(ds.Tables("Lieferanten")))
            End If
            If (Not (ds.Tables("Personal")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalDataTable(ds.Tables("Personal")))
            End If
            If (Not (ds.Tables("Versandfirmen")) Is Nothing) Then
                MyBase.Tables.Add(New VersandfirmenDataTable(ds.Tables("Versandfirmen")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Artikel() As ArtikelDataTable
        Get
            Return Me.tableArtikel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bestelldetails() As BestelldetailsDataTable
        Get
            Return Me.tableBestelldetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bestellungen() As BestellungenDataTable
        Get
            Return Me.tableBestellungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kategorien() As KategorienDataTable
        Get
            Return Me.tableKategorien
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunden() As KundenDataTable
        Get
            Return Me.tableKunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lieferanten() As LieferantenDataTable
        Get
            Return Me.tableLieferanten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personal() As PersonalDataTable
        Get
            Return Me.tablePersonal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Versandfirmen() As VersandfirmenDataTable
        Get
            Return Me.tableVersandfirmen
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
        Dim cln As DatenDataSet = CType(MyBase.Clone,DatenDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Artikel")) Is Nothing) Then
                MyBase.Tables.Add(New ArtikelDataTable(ds.Tables("Artikel")))
            End If
            If (Not (ds.Tables("Bestelldetails")) Is Nothing) Then
                MyBase.Tables.Add(New BestelldetailsDataTable(ds.Tables("Bestelldetails")))
            End If
            If (Not (ds.Tables("Bestellungen")) Is Nothing) Then
                MyBase.Tables.Add(New BestellungenDataTable(ds.Tables("Bestellungen")))
            End If
            If (Not (ds.Tables("Kategorien")) Is Nothing) Then
                MyBase.Tables.Add(New KategorienDataTable(ds.Tables("Kategorien")))
            End If
            If (Not (ds.Tables("Kunden")) Is Nothing) Then
                MyBase.Tables.Add(New KundenDataTable(ds.Tables("Kunden")))
            End If
            If (Not (ds.Tables("Lieferanten")) Is Nothing) Then
                MyBase.Tables.Add(New LieferantenDataTable(ds.Tables("Lieferanten")))
            End If
            If (Not (ds.Tables("Personal")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalDataTable(ds.Tables("Personal")))
            End If
            If (Not (ds.Tables("Versandfirmen")) Is Nothing) Then
                MyBase.Tables.Add(New VersandfirmenDataTable(ds.Tables("Versandfirmen")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableArtikel = CType(MyBase.Tables("Artikel"),ArtikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArtikel) Is Nothing) Then
                Me.tableArtikel.InitVars
            End If
        End If
        Me.tableBestelldetails = CType(MyBase.Tables("Bestelldetails"),BestelldetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBestelldetails) Is Nothing) Then
                Me.tableBestelldetails.InitVars
            End If
        End If
        Me.tableBestellungen = CType(MyBase.Tables("Bestellungen"),BestellungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBestellungen) Is Nothing) Then
                Me.tableBestellungen.InitVars
            End If
        End If
        Me.tableKategorien = CType(MyBase.Tables("Kategorien"),KategorienDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKategorien) Is Nothing) Then
                Me.tableKategorien.InitVars
            End If
        End If
        Me.tableKunden = CType(MyBase.Tables("Kunden"),KundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden) Is Nothing) Then
                Me.tableKunden.InitVars
            End If
        End If
        Me.tableLieferanten = CType(MyBase.Tables("Lieferanten"),LieferantenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLieferanten) Is Nothing) Then
                Me.tableLieferanten.InitVars
            End If
        End If
        Me.tablePersonal = CType(MyBase.Tables("Personal"),PersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonal) Is Nothing) Then
                Me.tablePersonal.InitVars
            End If
        End If
        Me.tableVersandfirmen = CType(MyBase.Tables("Versandfirmen"),VersandfirmenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVersandfirmen) Is Nothing) Then
                Me.tableVersandfirmen.InitVars
            End If
        End If
        Me._relation_404FBD61_F307_4A31_9B36_574EF93E7FC0_ = Me.Relations("{404FBD61-F307-4A31-9B36-574EF93E7FC0}")
        Me._relation_A8790346_5CCB_4EB0_8834_1C8DCF008342_ = Me.Relations("{A8790346-5CCB-4EB0-8834-1C8DCF008342}")
        Me._relation_3720071D_C967_4F32_9964_023F6B596B0D_ = Me.Relations("{3720071D-C967-4F32-9964-023F6B596B0D}")
        Me._relation_C298EAD7_0485_4538_B258_A6729218C4AE_ = Me.Relations("{C298EAD7-0485-4538-B258-A6729218C4AE}")
        Me._relation_629FCE18_DDD8_4F48_A57A_AB5AD983DA97_ = Me.Relations("{629FCE18-DDD8-4F48-A57A-AB5AD983DA97}")
        Me._relation_C645D78E_194E_4316_9F71_4597AFF176C9_ = Me.Relations("{C645D78E-194E-4316-9F71-4597AFF176C9}")
        Me._relation_F279BF59_7C73_470C_9979_2354BEF5534D_ = Me.Relations("{F279BF59-7C73-470C-9979-2354BEF5534D}")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DatenDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DatenDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArtikel = New ArtikelDataTable
        MyBase.Tables.Add(Me.tableArtikel)
        Me.tableBestelldetails = New BestelldetailsDataTable
        MyBase.Tables.Add(Me.tableBestelldetails)
        Me.tableBestellungen = New BestellungenDataTable
        MyBase.Tables.Add(Me.tableBestellungen)
        Me.tableKategorien = New KategorienDataTable
        MyBase.Tables.Add(Me.tableKategorien)
        Me.tableKunden = New KundenDataTable
        MyBase.Tables.Add(Me.tableKunden)
        Me.tableLieferanten = New LieferantenDataTable
        MyBase.Tables.Add(Me.tableLieferanten)
        Me.tablePersonal = New PersonalDataTable
        MyBase.Tables.Add(Me.tablePersonal)
        Me.tableVersandfirmen = New VersandfirmenDataTable
        MyBase.Tables.Add(Me.tableVersandfirmen)
        Me._relation_404FBD61_F307_4A31_9B36_574EF93E7FC0_ = New Global.System.Data.DataRelation("{404FBD61-F307-4A31-9B36-574EF93E7FC0}", New Global.System.Data.DataColumn() {Me.tableLieferanten.LieferantenNrColumn}, New Global.System.Data.DataColumn() {Me.tableArtikel.LieferantenNrColumn}, false)
        Me.Relations.Add(Me._relation_404FBD61_F307_4A31_9B36_574EF93E7FC0_)
        Me._relation_A8790346_5CCB_4EB0_8834_1C8DCF008342_ = New Global.System.Data.DataRelation("{A8790346-5CCB-4EB0-8834-1C8DCF008342}", New Global.System.Data.DataColumn() {Me.tableKategorien.KategorieNrColumn}, New Global.System.Data.DataColumn() {Me.tableArtikel.KategorieNrColumn}, false)
        Me.Relations.Add(Me._relation_A8790346_5CCB_4EB0_8834_1C8DCF008342_)
        Me._relation_3720071D_C967_4F32_9964_023F6B596B0D_ = New Global.System.Data.DataRelation("{3720071D-C967-4F32-9964-023F6B596B0D}", New Global.System.Data.DataColumn() {Me.tableArtikel.ArtikelNrColumn}, New Global.System.Data.DataColumn() {Me.tableBestelldetails.ArtikelNrColumn}, false)
        Me.Relations.Add(Me._relation_3720071D_C967_4F32_9964_023F6B596B0D_)
        Me._relation_C298EAD7_0485_4538_B258_A6729218C4AE_ = New Global.System.Data.DataRelation("{C298EAD7-0485-4538-B258-A6729218C4AE}", New Global.System.Data.DataColumn() {Me.tableBestellungen.BestellNrColumn}, New Global.System.Data.DataColumn() {Me.tableBestelldetails.BestellNrColumn}, false)
        Me.Relations.Add(Me._relation_C298EAD7_0485_4538_B258_A6729218C4AE_)
        Me._relation_629FCE18_DDD8_4F48_A57A_AB5AD983DA97_ = New Global.System.Data.DataRelation("{629FCE18-DDD8-4F48-A57A-AB5AD983DA97}", New Global.System.Data.DataColumn() {Me.tableVersandfirmen.FirmenNrColumn}, New Global.System.Data.DataColumn() {Me.tableBestellungen.VersandUeberColumn}, false)
        Me.Relations.Add(Me._relation_629FCE18_DDD8_4F48_A57A_AB5AD983DA97_)
        Me._relation_C645D78E_194E_4316_9F71_4597AFF176C9_ = New Global.System.Data.DataRelation("{C645D78E-194E-4316-9F71-4597AFF176C9}", New Global.System.Data.DataColumn() {Me.tablePersonal.PersonalNrColumn}, New Global.System.Data.DataColumn() {Me.tableBestellungen.PersonalNrColumn}, false)
        Me.Relations.Add(Me._relation_C645D78E_194E_4316_9F71_4597AFF176C9_)
        Me._relation_F279BF59_7C73_470C_9979_2354BEF5534D_ = New Global.System.Data.DataRelation("{F279BF59-7C73-470C-9979-2354BEF5534D}", New Global.System.Data.DataColumn() {Me.tableKunden.KundenCodeColumn}, New Global.System.Data.DataColumn() {Me.tableBestellungen.KundenCodeColumn}, false)
        Me.Relations.Add(Me._relation_F279BF59_7C73_470C_9979_2354BEF5534D_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArtikel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBestelldetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBestellungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKategorien() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKunden() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLieferanten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePersonal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVersandfirmen() As Boolean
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
        Dim ds As DatenDataSet = New DatenDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArtikelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnArtikelNr As Global.System.Data.DataColumn
        
        Private columnArtikelname As Global.System.Data.DataColumn
        
        Private columnLieferantenNr As Global.System.Data.DataColumn
        
        Private columnKategorieNr As Global.System.Data.DataColumn
        
        Private columnLiefereinheit As Global.System.Data.DataColumn
        
        Private columnEinzelpreis As Global.System.Data.DataColumn
        
        Private columnLagerbestand As Global.System.Data.DataColumn
        
        Private columnBestellteEinheiten As Global.System.Data.DataColumn
        
        Private columnMindestbestand As Global.System.Data.DataColumn
        
        Private columnAuslaufartikel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Artikel"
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
        Public ReadOnly Property ArtikelNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikelNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtikelnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikelname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LieferantenNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLieferantenNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KategorieNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorieNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LiefereinheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiefereinheit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EinzelpreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinzelpreis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LagerbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLagerbestand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BestellteEinheitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellteEinheiten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MindestbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMindestbestand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuslaufartikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuslaufartikel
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArtikelRow
            Get
                Return CType(Me.Rows(index),ArtikelRow)
            End Get
        End Property
        
        Public Event ArtikelRowChanging As ArtikelRowChangeEventHandler
        
        Public Event ArtikelRowChanged As ArtikelRowChangeEventHandler
        
    End Class
    
End Class
