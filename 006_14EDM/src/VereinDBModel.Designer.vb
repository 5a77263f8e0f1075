Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute()>
<Assembly: EdmRelationshipAttribute("VereinDBModel", "FK_Vereine_Mitglieder", "Mitglieder", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Mitglieder), "Vereine", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Vereine))>
<Assembly: EdmRelationshipAttribute("VereinDBModel", "Mitgliedsliste", "Mitglieder", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Mitglieder), "Vereine", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Vereine))>

#Region "Contexts"

'''<summary>
'''No Metadata Documentation available.
'''</summary>
Public Partial Class VereinDBEntities
    Inherits ObjectContext
    
    '''<summary>
    '''Initializes a new VereinDBEntities object using the connection string found in the 'VereinDBEntities' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=VereinDBEntities", "VereinDBEntities")
    End Sub
    
    '''<summary>
    '''Initialize a new VereinDBEntities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "VereinDBEntities")
    End Sub
    
    '''<summary>
    '''Initialize a new VereinDBEntities object.
    '''</summary>
    Public Sub New(ByVal connection As System.Data.EntityClient.EntityConnection)
        MyBase.New(connection, "VereinDBEntities")
    End Sub
    
    #Region "Partial Methods"
    
    Partial Private Sub OnContextCreated()
    End Sub
    
    #End Region
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public ReadOnly Property Mitglieder() As ObjectQuery(Of Mitglieder)
        Get
            If (Me._Mitglieder Is Nothing) Then
                Me._Mitglieder = Me.CreateQuery(Of Mitglieder)("[Mitglieder]", New ObjectParameter(-1) {})
            End If
            Return Me._Mitglieder
        End Get
    End Property
    Private _Mitglieder As ObjectQuery(Of Mitglieder)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public ReadOnly Property Vereine() As ObjectQuery(Of Vereine)
        Get
            If (Me._Vereine Is Nothing) Then
                Me._Vereine = Me.CreateQuery(Of Vereine)("[Vereine]", New ObjectParameter(-1) {})
            End If
            Return Me._Vereine
        End Get
    End Property
    Private _Vereine As ObjectQuery(Of Vereine)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public ReadOnly Property TestTabelle() As ObjectQuery(Of TestTabelle)
        Get
            If (Me._TestTabelle Is Nothing) Then
                Me._TestTabelle = Me.CreateQuery(Of TestTabelle)("[TestTabelle]", New ObjectParameter(-1) {})
            End If
            Return Me._TestTabelle
        End Get
    End Property
    Private _TestTabelle As ObjectQuery(Of TestTabelle)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public ReadOnly Property Fahrzeuge() As ObjectQuery(Of Fahrzeuge)
        Get
            If (Me._Fahrzeuge Is Nothing) Then
                Me._Fahrzeuge = Me.CreateQuery(Of Fahrzeuge)("[Fahrzeuge]", New ObjectParameter(-1) {})
            End If
            Return Me._Fahrzeuge
        End Get
    End Property
    Private _Fahrzeuge As ObjectQuery(Of Fahrzeuge)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public Sub AddToMitglieder(ByVal mitglieder As Mitglieder)
        MyBase.AddObject("Mitglieder", mitglieder)
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public Sub AddToVereine(ByVal vereine As Vereine)
        MyBase.AddObject("Vereine", vereine)
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public Sub AddToTestTabelle(ByVal testTabelle As TestTabelle)
        MyBase.AddObject("TestTabelle", testTabelle)
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public Sub AddToFahrzeuge(ByVal fahrzeuge As Fahrzeuge)
        MyBase.AddObject("Fahrzeuge", fahrzeuge)
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    Public Function AlleMitgliederAbrufen() As ObjectResult(Of Mitglieder)
        Return MyBase.ExecuteFunction(Of Mitglieder)("AlleMitgliederAbrufen")
    End Function
End Class
#End Region

#Region "Entities"

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="VereinDBModel", Name:="Mitglieder"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class Mitglieder
    Inherits EntityObject
    
    '''<summary>
    '''Create a new Mitglieder object.
    '''</summary>
    '''<param name="id">Initial value of Id.</param>
    '''<param name="vorname">Initial value of Vorname.</param>
    '''<param name="nachname">Initial value of Nachname.</param>
    Public Shared Function CreateMitglieder(ByVal id As Integer, ByVal vorname As String, ByVal nachname As String) As Mitglieder
        Dim neuesMitglied As New Mitglieder
        neuesMitglied.Id = id
        neuesMitglied.Vorname = vorname
        neuesMitglied.Nachname = nachname
        Return neuesMitglied
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            Me.OnIdChanging(value)
            Me.ReportPropertyChanging("Id")
            Me._Id = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Id")
            Me.OnIdChanged
        End Set
    End Property
    Private _Id As Integer
    Partial Private Sub OnIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIdChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Vorname() As String
        Get
            Return Me._Vorname
        End Get
        Set
            Me.OnVornameChanging(value)
            Me.ReportPropertyChanging("Vorname")
            Me._Vorname = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Vorname")
            Me.OnVornameChanged
        End Set
    End Property
    Private _Vorname As String
    Partial Private Sub OnVornameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnVornameChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Nachname() As String
        Get
            Return Me._Nachname
        End Get
        Set
            Me.OnNachnameChanging(value)
            Me.ReportPropertyChanging("Nachname")
            Me._Nachname = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Nachname")
            Me.OnNachnameChanged
        End Set
    End Property
    Private _Nachname As String
    Partial Private Sub OnNachnameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnNachnameChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("VereinDBModel", "FK_Vereine_Mitglieder", "Vereine"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VereinsVorsitze() As EntityCollection(Of Vereine)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Vereine)("VereinDBModel.FK_Vereine_Mitglieder", "Vereine")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Vereine)("VereinDBModel.FK_Vereine_Mitglieder", "Vereine", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("VereinDBModel", "Mitgliedsliste", "Vereine"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VereinsMitgliedschaften() As EntityCollection(Of Vereine)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Vereine)("VereinDBModel.Mitgliedsliste", "Vereine")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Vereine)("VereinDBModel.Mitgliedsliste", "Vereine", value)
            End If
        End Set
    End Property
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="VereinDBModel", Name:="Vereine"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class Vereine
    Inherits EntityObject
    
    '''<summary>
    '''Create a new Vereine object.
    '''</summary>
    '''<param name="id">Initial value of Id.</param>
    Public Shared Function CreateVereine(ByVal id As Integer) As Vereine
        Dim neuerVerein As New Vereine
        neuerVerein.Id = id
        Return neuerVerein
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            Me.OnIdChanging(value)
            Me.ReportPropertyChanging("Id")
            Me._Id = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Id")
            Me.OnIdChanged
        End Set
    End Property
    Private _Id As Integer
    Partial Private Sub OnIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIdChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.OnNameChanging(value)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
            Me.OnNameChanged
        End Set
    End Property
    Private _Name As String
    Partial Private Sub OnNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnNameChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Strasse() As String
        Get
            Return Me._Strasse
        End Get
        Set
            Me.OnStrasseChanging(value)
            Me.ReportPropertyChanging("Strasse")
            Me._Strasse = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Strasse")
            Me.OnStrasseChanged
        End Set
    End Property
    Private _Strasse As String
    Partial Private Sub OnStrasseChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnStrasseChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property PLZ() As String
        Get
            Return Me._PLZ
        End Get
        Set
            Me.OnPLZChanging(value)
            Me.ReportPropertyChanging("PLZ")
            Me._PLZ = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PLZ")
            Me.OnPLZChanged
        End Set
    End Property
    Private _PLZ As String
    Partial Private Sub OnPLZChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnPLZChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Ort() As String
        Get
            Return Me._Ort
        End Get
        Set
            Me.OnOrtChanging(value)
            Me.ReportPropertyChanging("Ort")
            Me._Ort = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Ort")
            Me.OnOrtChanged
        End Set
    End Property
    Private _Ort As String
    Partial Private Sub OnOrtChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOrtChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("VereinDBModel", "FK_Vereine_Mitglieder", "Mitglieder")>  _
    Public Property Vorsitzender() As Mitglieder
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Mitglieder)("VereinDBModel.FK_Vereine_Mitglieder", "Mitglieder").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Mitglieder)("VereinDBModel.FK_Vereine_Mitglieder", "Mitglieder").Value = value
        End Set
    End Property
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property VorsitzenderReference() As EntityReference(Of Mitglieder)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Mitglieder)("VereinDBModel.FK_Vereine_Mitglieder", "Mitglieder")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Mitglieder)("VereinDBModel.FK_Vereine_Mitglieder", "Mitglieder", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("VereinDBModel", "Mitgliedsliste", "Mitglieder"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Mitgliedsliste() As EntityCollection(Of Mitglieder)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Mitglieder)("VereinDBModel.Mitgliedsliste", "Mitglieder")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Mitglieder)("VereinDBModel.Mitgliedsliste", "Mitglieder", value)
            End If
        End Set
    End Property
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="VereinDBModel", Name:="TestTabelle"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class TestTabelle
    Inherits EntityObject
    
    '''<summary>
    '''Create a new TestTabelle object.
    '''</summary>
    '''<param name="id">Initial value of Id.</param>
    Public Shared Function CreateTestTabelle(ByVal id As Integer) As TestTabelle
        Dim neueTestTabelle As New TestTabelle
        neueTestTabelle.Id = id
        Return neueTestTabelle
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            Me.OnIdChanging(value)
            Me.ReportPropertyChanging("Id")
            Me._Id = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Id")
            Me.OnIdChanged
        End Set
    End Property
    Private _Id As Integer
    Partial Private Sub OnIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIdChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Testspalte() As String
        Get
            Return Me._Testspalte
        End Get
        Set
            Me.OnTestspalteChanging(value)
            Me.ReportPropertyChanging("Testspalte")
            Me._Testspalte = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Testspalte")
            Me.OnTestspalteChanged
        End Set
    End Property
    Private _Testspalte As String
    Partial Private Sub OnTestspalteChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTestspalteChanged()
    End Sub
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="VereinDBModel", Name:="Fahrzeuge"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=True),  _
 KnownTypeAttribute(GetType(Van)),  _
 KnownTypeAttribute(GetType(Mittelklasse)),  _
 KnownTypeAttribute(GetType(Kleinwagen))>  _
Partial Public MustInherit Class Fahrzeuge
    Inherits EntityObject
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            Me.OnIdChanging(value)
            Me.ReportPropertyChanging("Id")
            Me._Id = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Id")
            Me.OnIdChanged
        End Set
    End Property
    Private _Id As Integer
    Partial Private Sub OnIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIdChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Bezeichnung() As String
        Get
            Return Me._Bezeichnung
        End Get
        Set
            Me.OnBezeichnungChanging(value)
            Me.ReportPropertyChanging("Bezeichnung")
            Me._Bezeichnung = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Bezeichnung")
            Me.OnBezeichnungChanged
        End Set
    End Property
    Private _Bezeichnung As String
    Partial Private Sub OnBezeichnungChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnBezeichnungChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Maximalgewicht() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Maximalgewicht
        End Get
        Set
            Me.OnMaximalgewichtChanging(value)
            Me.ReportPropertyChanging("Maximalgewicht")
            Me._Maximalgewicht = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Maximalgewicht")
            Me.OnMaximalgewichtChanged
        End Set
    End Property
    Private _Maximalgewicht As Global.System.Nullable(Of Integer)
    Partial Private Sub OnMaximalgewichtChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnMaximalgewichtChanged()
    End Sub
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="VereinDBModel", Name:="Kleinwagen"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class Kleinwagen
    Inherits Global._14_EDM.Fahrzeuge
    
    '''<summary>
    '''Create a new Kleinwagen object.
    '''</summary>
    '''<param name="id">Initial value of Id.</param>
    '''<param name="bezeichnung">Initial value of Bezeichnung.</param>
    Public Shared Function CreateKleinwagen(ByVal id As Integer, ByVal bezeichnung As String) As Kleinwagen
        Dim neuerKleinwagen As New Kleinwagen
        neuerKleinwagen.Id = id
        neuerKleinwagen.Bezeichnung = bezeichnung
        Return neuerKleinwagen
    End Function
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="VereinDBModel", Name:="Mittelklasse"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class Mittelklasse
    Inherits Global._14_EDM.Fahrzeuge
    
    '''<summary>
    '''Create a new Mittelklasse object.
    '''</summary>
    '''<param name="id">Initial value of Id.</param>
    '''<param name="bezeichnung">Initial value of Bezeichnung.</param>
    Public Shared Function CreateMittelklasse(ByVal id As Integer, ByVal bezeichnung As String) As Mittelklasse
        Dim neueMittelklasse As New Mittelklasse
        neueMittelklasse.Id = id
        neueMittelklasse.Bezeichnung = bezeichnung
        Return neueMittelklasse
    End Function
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="VereinDBModel", Name:="Van"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class Van
    Inherits Global._14_EDM.Fahrzeuge
    
    '''<summary>
    '''Create a new Van object.
    '''</summary>
    '''<param name="id">Initial value of Id.</param>
    '''<param name="bezeichnung">Initial value of Bezeichnung.</param>
    Public Shared Function CreateVan(ByVal id As Integer, ByVal bezeichnung As String) As Van
        Dim neuerVan As New Van
        neuerVan.Id = id
        neuerVan.Bezeichnung = bezeichnung
        Return neuerVan
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Zuglast() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Zuglast
        End Get
        Set
            Me.OnZuglastChanging(value)
            Me.ReportPropertyChanging("Zuglast")
            Me._Zuglast = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Zuglast")
            Me.OnZuglastChanged
        End Set
    End Property
    Private _Zuglast As Global.System.Nullable(Of Integer)
    Partial Private Sub OnZuglastChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnZuglastChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(),  _
     DataMemberAttribute()>  _
    Public Property Sitzplätze() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Sitzplätze
        End Get
        Set
            Me.OnSitzplätzeChanging(value)
            Me.ReportPropertyChanging("Sitzplätze")
            Me._Sitzplätze = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Sitzplätze")
            Me.OnSitzplätzeChanged
        End Set
    End Property
    Private _Sitzplätze As Global.System.Nullable(Of Integer)
    Partial Private Sub OnSitzplätzeChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnSitzplätzeChanged()
    End Sub
    
End Class

#End Region
