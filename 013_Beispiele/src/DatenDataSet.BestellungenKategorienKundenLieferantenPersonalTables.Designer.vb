Option Strict Off
Option Explicit On

Partial Public Class DatenDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Public Class BestellungenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBestellNr As Global.System.Data.DataColumn
        
        Private columnKundenCode As Global.System.Data.DataColumn
        
        Private columnPersonalNr As Global.System.Data.DataColumn
        
        Private columnBestelldatum As Global.System.Data.DataColumn
        
        Private columnLieferdatum As Global.System.Data.DataColumn
        
        Private columnVersanddatum As Global.System.Data.DataColumn
        
        Private columnVersandUeber As Global.System.Data.DataColumn
        
        Private columnFrachtkosten As Global.System.Data.DataColumn
        
        Private columnEmpfaenger As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnBestimmungsland As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Bestellungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property BestellNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellNr
            End Get
        End Property
        
        Public ReadOnly Property KundenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundenCode
            End Get
        End Property
        
        Public ReadOnly Property PersonalNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonalNr
            End Get
        End Property
        
        Public ReadOnly Property BestelldatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestelldatum
            End Get
        End Property
        
        Public ReadOnly Property LieferdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLieferdatum
            End Get
        End Property
        
        Public ReadOnly Property VersanddatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersanddatum
            End Get
        End Property
        
        Public ReadOnly Property VersandUeberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersandUeber
            End Get
        End Property
        
        Public ReadOnly Property FrachtkostenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrachtkosten
            End Get
        End Property
        
        Public ReadOnly Property EmpfaengerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpfaenger
            End Get
        End Property
        
        Public ReadOnly Property StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasse
            End Get
        End Property
        
        Public ReadOnly Property OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrt
            End Get
        End Property
        
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        Public ReadOnly Property PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ
            End Get
        End Property
        
        Public ReadOnly Property BestimmungslandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestimmungsland
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As BestellungenRow
            Get
                Return CType(Me.Rows(index),BestellungenRow)
            End Get
        End Property
        
        Public Event BestellungenRowChanging As BestellungenRowChangeEventHandler
        
        Public Event BestellungenRowChanged As BestellungenRowChangeEventHandler
        
        Public Event BestellungenRowDeleting As BestellungenRowChangeEventHandler
        
        Public Event BestellungenRowDeleted As BestellungenRowChangeEventHandler
        
        Public Overloads Sub AddBestellungenRow(ByVal row As BestellungenRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddBestellungenRow(ByVal _parentKundenRowBy_F279BF59_7C73_470C_9979_2354BEF5534D_ As KundenRow, ByVal _parentPersonalRowBy_C645D78E_194E_4316_9F71_4597AFF176C9_ As PersonalRow, ByVal Bestelldatum As Date, ByVal Lieferdatum As Date, ByVal Versanddatum As Date, ByVal _parentVersandfirmenRowBy_629FCE18_DDD8_4F48_A57A_AB5AD983DA97_ As VersandfirmenRow, ByVal Frachtkosten As Decimal, ByVal Empfaenger As String, ByVal Strasse As String, ByVal Ort As String, ByVal _Region As String, ByVal PLZ As String, ByVal Bestimmungsland As String) As BestellungenRow
            Dim rowBestellungenRow As BestellungenRow = CType(Me.NewRow,BestellungenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Bestelldatum, Lieferdatum, Versanddatum, Nothing, Frachtkosten, Empfaenger, Strasse, Ort, _Region, PLZ, Bestimmungsland}
            If (Not (_parentKundenRowBy_F279BF59_7C73_470C_9979_2354BEF5534D_) Is Nothing) Then
                columnValuesArray(1) = _parentKundenRowBy_F279BF59_7C73_470C_9979_2354BEF5534D_(0)
            End If
            If (Not (_parentPersonalRowBy_C645D78E_194E_4316_9F71_4597AFF176C9_) Is Nothing) Then
                columnValuesArray(2) = _parentPersonalRowBy_C645D78E_194E_4316_9F71_4597AFF176C9_(0)
            End If
            If (Not (_parentVersandfirmenRowBy_629FCE18_DDD8_4F48_A57A_AB5AD983DA97_) Is Nothing) Then
                columnValuesArray(6) = _parentVersandfirmenRowBy_629FCE18_DDD8_4F48_A57A_AB5AD983DA97_(0)
            End If
            rowBestellungenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBestellungenRow)
            Return rowBestellungenRow
        End Function
        
        Public Function FindByBestellNr(ByVal BestellNr As Integer) As BestellungenRow
            Return CType(Me.Rows.Find(New Object() {BestellNr}),BestellungenRow)
        End Function
        
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BestellungenDataTable = CType(MyBase.Clone,BestellungenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BestellungenDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnBestellNr = MyBase.Columns("BestellNr")
            Me.columnKundenCode = MyBase.Columns("KundenCode")
            Me.columnPersonalNr = MyBase.Columns("PersonalNr")
            Me.columnBestelldatum = MyBase.Columns("Bestelldatum")
            Me.columnLieferdatum = MyBase.Columns("Lieferdatum")
            Me.columnVersanddatum = MyBase.Columns("Versanddatum")
            Me.columnVersandUeber = MyBase.Columns("VersandUeber")
            Me.columnFrachtkosten = MyBase.Columns("Frachtkosten")
            Me.columnEmpfaenger = MyBase.Columns("Empfaenger")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnBestimmungsland = MyBase.Columns("Bestimmungsland")
        End Sub
        
        Private Sub InitClass()
            Me.columnBestellNr = New Global.System.Data.DataColumn("BestellNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellNr)
            Me.columnKundenCode = New Global.System.Data.DataColumn("KundenCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundenCode)
            Me.columnPersonalNr = New Global.System.Data.DataColumn("PersonalNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonalNr)
            Me.columnBestelldatum = New Global.System.Data.DataColumn("Bestelldatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestelldatum)
            Me.columnLieferdatum = New Global.System.Data.DataColumn("Lieferdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieferdatum)
            Me.columnVersanddatum = New Global.System.Data.DataColumn("Versanddatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersanddatum)
            Me.columnVersandUeber = New Global.System.Data.DataColumn("VersandUeber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersandUeber)
            Me.columnFrachtkosten = New Global.System.Data.DataColumn("Frachtkosten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrachtkosten)
            Me.columnEmpfaenger = New Global.System.Data.DataColumn("Empfaenger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpfaenger)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnBestimmungsland = New Global.System.Data.DataColumn("Bestimmungsland", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestimmungsland)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBestellNr}, true))
            Me.columnBestellNr.AutoIncrement = true
            Me.columnBestellNr.AllowDBNull = false
            Me.columnBestellNr.Unique = true
        End Sub
        
        Public Function NewBestellungenRow() As BestellungenRow
            Return CType(Me.NewRow,BestellungenRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BestellungenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BestellungenRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BestellungenRowChangedEvent) Is Nothing) Then
                RaiseEvent BestellungenRowChanged(Me, New BestellungenRowChangeEvent(CType(e.Row,BestellungenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BestellungenRowChangingEvent) Is Nothing) Then
                RaiseEvent BestellungenRowChanging(Me, New BestellungenRowChangeEvent(CType(e.Row,BestellungenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BestellungenRowDeletedEvent) Is Nothing) Then
                RaiseEvent BestellungenRowDeleted(Me, New BestellungenRowChangeEvent(CType(e.Row,BestellungenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BestellungenRowDeletingEvent) Is Nothing) Then
                RaiseEvent BestellungenRowDeleting(Me, New BestellungenRowChangeEvent(CType(e.Row,BestellungenRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveBestellungenRow(ByVal row As BestellungenRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Public Class KategorienDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKategorieNr As Global.System.Data.DataColumn
        
        Private columnKategoriename As Global.System.Data.DataColumn
        
        Private columnBeschreibung As Global.System.Data.DataColumn
        
        Private columnAbbildung As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Kategorien"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property KategorieNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorieNr
            End Get
        End Property
        
        Public ReadOnly Property KategorienameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategoriename
            End Get
        End Property
        
        Public ReadOnly Property BeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeschreibung
            End Get
        End Property
        
        Public ReadOnly Property AbbildungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbbildung
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As KategorienRow
            Get
                Return CType(Me.Rows(index),KategorienRow)
            End Get
        End Property
        
        Public Event KategorienRowChanging As KategorienRowChangeEventHandler
        
        Public Event KategorienRowChanged As KategorienRowChangeEventHandler
        
        Public Event KategorienRowDeleting As KategorienRowChangeEventHandler
        
        Public Event KategorienRowDeleted As KategorienRowChangeEventHandler
        
        Public Overloads Sub AddKategorienRow(ByVal row As KategorienRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddKategorienRow(ByVal Kategoriename As String, ByVal Beschreibung As String, ByVal Abbildung As Byte()) As KategorienRow
            Dim rowKategorienRow As KategorienRow = CType(Me.NewRow,KategorienRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Kategoriename, Beschreibung, Abbildung}
            rowKategorienRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKategorienRow)
            Return rowKategorienRow
        End Function
        
        Public Function FindByKategorieNr(ByVal KategorieNr As Integer) As KategorienRow
            Return CType(Me.Rows.Find(New Object() {KategorieNr}),KategorienRow)
        End Function
        
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KategorienDataTable = CType(MyBase.Clone,KategorienDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KategorienDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnKategorieNr = MyBase.Columns("KategorieNr")
            Me.columnKategoriename = MyBase.Columns("Kategoriename")
            Me.columnBeschreibung = MyBase.Columns("Beschreibung")
            Me.columnAbbildung = MyBase.Columns("Abbildung")
        End Sub
        
        Private Sub InitClass()
            Me.columnKategorieNr = New Global.System.Data.DataColumn("KategorieNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorieNr)
            Me.columnKategoriename = New Global.System.Data.DataColumn("Kategoriename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategoriename)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            Me.columnAbbildung = New Global.System.Data.DataColumn("Abbildung", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbbildung)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKategorieNr}, true))
            Me.columnKategorieNr.AutoIncrement = true
            Me.columnKategorieNr.AllowDBNull = false
            Me.columnKategorieNr.Unique = true
        End Sub
        
        Public Function NewKategorienRow() As KategorienRow
            Return CType(Me.NewRow,KategorienRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KategorienRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KategorienRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KategorienRowChangedEvent) Is Nothing) Then
                RaiseEvent KategorienRowChanged(Me, New KategorienRowChangeEvent(CType(e.Row,KategorienRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KategorienRowChangingEvent) Is Nothing) Then
                RaiseEvent KategorienRowChanging(Me, New KategorienRowChangeEvent(CType(e.Row,KategorienRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KategorienRowDeletedEvent) Is Nothing) Then
                RaiseEvent KategorienRowDeleted(Me, New KategorienRowChangeEvent(CType(e.Row,KategorienRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KategorienRowDeletingEvent) Is Nothing) Then
                RaiseEvent KategorienRowDeleting(Me, New KategorienRowChangeEvent(CType(e.Row,KategorienRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveKategorienRow(ByVal row As KategorienRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Public Class KundenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKundenCode As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnKontaktperson As Global.System.Data.DataColumn
        
        Private columnFunktion As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnLand As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnTelefax As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Kunden"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property KundenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundenCode
            End Get
        End Property
        
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property
        
        Public ReadOnly Property KontaktpersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontaktperson
            End Get
        End Property
        
        Public ReadOnly Property FunktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunktion
            End Get
        End Property
        
        Public ReadOnly Property StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasse
            End Get
        End Property
        
        Public ReadOnly Property OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrt
            End Get
        End Property
        
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        Public ReadOnly Property PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ
            End Get
        End Property
        
        Public ReadOnly Property LandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand
            End Get
        End Property
        
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        Public ReadOnly Property TelefaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefax
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As KundenRow
            Get
                Return CType(Me.Rows(index),KundenRow)
            End Get
        End Property
        
        Public Event KundenRowChanging As KundenRowChangeEventHandler
        
        Public Event KundenRowChanged As KundenRowChangeEventHandler
        
        Public Event KundenRowDeleting As KundenRowChangeEventHandler
        
        Public Event KundenRowDeleted As KundenRowChangeEventHandler
        
        Public Overloads Sub AddKundenRow(ByVal row As KundenRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddKundenRow(ByVal KundenCode As String, ByVal Firma As String, ByVal Kontaktperson As String, ByVal Funktion As String, ByVal Strasse As String, ByVal Ort As String, ByVal _Region As String, ByVal PLZ As String, ByVal Land As String, ByVal Telefon As String, ByVal Telefax As String) As KundenRow
            Dim rowKundenRow As KundenRow = CType(Me.NewRow,KundenRow)
            Dim columnValuesArray() As Object = New Object() {KundenCode, Firma, Kontaktperson, Funktion, Strasse, Ort, _Region, PLZ, Land, Telefon, Telefax}
            rowKundenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKundenRow)
            Return rowKundenRow
        End Function
        
        Public Function FindByKundenCode(ByVal KundenCode As String) As KundenRow
            Return CType(Me.Rows.Find(New Object() {KundenCode}),KundenRow)
        End Function
        
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KundenDataTable = CType(MyBase.Clone,KundenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KundenDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnKundenCode = MyBase.Columns("KundenCode")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnKontaktperson = MyBase.Columns("Kontaktperson")
            Me.columnFunktion = MyBase.Columns("Funktion")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnLand = MyBase.Columns("Land")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnTelefax = MyBase.Columns("Telefax")
        End Sub
        
        Private Sub InitClass()
            Me.columnKundenCode = New Global.System.Data.DataColumn("KundenCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundenCode)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnKontaktperson = New Global.System.Data.DataColumn("Kontaktperson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontaktperson)
            Me.columnFunktion = New Global.System.Data.DataColumn("Funktion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunktion)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnTelefax = New Global.System.Data.DataColumn("Telefax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKundenCode}, true))
            Me.columnKundenCode.AllowDBNull = false
            Me.columnKundenCode.Unique = true
        End Sub
        
        Public Function NewKundenRow() As KundenRow
            Return CType(Me.NewRow,KundenRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KundenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KundenRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KundenRowChangedEvent) Is Nothing) Then
                RaiseEvent KundenRowChanged(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KundenRowChangingEvent) Is Nothing) Then
                RaiseEvent KundenRowChanging(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KundenRowDeletedEvent) Is Nothing) Then
                RaiseEvent KundenRowDeleted(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KundenRowDeletingEvent) Is Nothing) Then
                RaiseEvent KundenRowDeleting(Me, New KundenRowChangeEvent(CType(e.Row,KundenRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveKundenRow(ByVal row As KundenRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Public Class LieferantenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLieferantenNr As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnKontaktperson As Global.System.Data.DataColumn
        
        Private columnFunktion As Global.System.Data.DataColumn
        
        Private columnStraße As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnLand As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnTelefax As Global.System.Data.DataColumn
        
        Private columnHomepage As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Lieferanten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property LieferantenNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLieferantenNr
            End Get
        End Property
        
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property
        
        Public ReadOnly Property KontaktpersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontaktperson
            End Get
        End Property
        
        Public ReadOnly Property FunktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunktion
            End Get
        End Property
        
        Public ReadOnly Property StraßeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStraße
            End Get
        End Property
        
        Public ReadOnly Property OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrt
            End Get
        End Property
        
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        Public ReadOnly Property PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ
            End Get
        End Property
        
        Public ReadOnly Property LandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand
            End Get
        End Property
        
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        Public ReadOnly Property TelefaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefax
            End Get
        End Property
        
        Public ReadOnly Property HomepageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomepage
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As LieferantenRow
            Get
                Return CType(Me.Rows(index),LieferantenRow)
            End Get
        End Property
        
        Public Event LieferantenRowChanging As LieferantenRowChangeEventHandler
        
        Public Event LieferantenRowChanged As LieferantenRowChangeEventHandler
        
        Public Event LieferantenRowDeleting As LieferantenRowChangeEventHandler
        
        Public Event LieferantenRowDeleted As LieferantenRowChangeEventHandler
        
        Public Overloads Sub AddLieferantenRow(ByVal row As LieferantenRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddLieferantenRow(ByVal Firma As String, ByVal Kontaktperson As String, ByVal Funktion As String, ByVal Straße As String, ByVal Ort As String, ByVal _Region As String, ByVal PLZ As String, ByVal Land As String, ByVal Telefon As String, ByVal Telefax As String, ByVal Homepage As String) As LieferantenRow
            Dim rowLieferantenRow As LieferantenRow = CType(Me.NewRow,LieferantenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Firma, Kontaktperson, Funktion, Straße, Ort, _Region, PLZ, Land, Telefon, Telefax, Homepage}
            rowLieferantenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLieferantenRow)
            Return rowLieferantenRow
        End Function
        
        Public Function FindByLieferantenNr(ByVal LieferantenNr As Integer) As LieferantenRow
            Return CType(Me.Rows.Find(New Object() {LieferantenNr}),LieferantenRow)
        End Function
        
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LieferantenDataTable = CType(MyBase.Clone,LieferantenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LieferantenDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnLieferantenNr = MyBase.Columns("LieferantenNr")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnKontaktperson = MyBase.Columns("Kontaktperson")
            Me.columnFunktion = MyBase.Columns("Funktion")
            Me.columnStraße = MyBase.Columns("Straße")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnLand = MyBase.Columns("Land")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnTelefax = MyBase.Columns("Telefax")
            Me.columnHomepage = MyBase.Columns("Homepage")
        End Sub
        
        Private Sub InitClass()
            Me.columnLieferantenNr = New Global.System.Data.DataColumn("LieferantenNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieferantenNr)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnKontaktperson = New Global.System.Data.DataColumn("Kontaktperson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontaktperson)
            Me.columnFunktion = New Global.System.Data.DataColumn("Funktion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunktion)
            Me.columnStraße = New Global.System.Data.DataColumn("Straße", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStraße)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnTelefax = New Global.System.Data.DataColumn("Telefax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefax)
            Me.columnHomepage = New Global.System.Data.DataColumn("Homepage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomepage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLieferantenNr}, true))
            Me.columnLieferantenNr.AutoIncrement = true
            Me.columnLieferantenNr.AllowDBNull = false
            Me.columnLieferantenNr.Unique = true
        End Sub
        
        Public Function NewLieferantenRow() As LieferantenRow
            Return CType(Me.NewRow,LieferantenRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LieferantenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LieferantenRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LieferantenRowChangedEvent) Is Nothing) Then
                RaiseEvent LieferantenRowChanged(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LieferantenRowChangingEvent) Is Nothing) Then
                RaiseEvent LieferantenRowChanging(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LieferantenRowDeletedEvent) Is Nothing) Then
                RaiseEvent LieferantenRowDeleted(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LieferantenRowDeletingEvent) Is Nothing) Then
                RaiseEvent LieferantenRowDeleting(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveLieferantenRow(ByVal row As LieferantenRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PersonalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPersonalNr As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnFunktion As Global.System.Data.DataColumn
        
        Private columnAnrede As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnEinstellung As Global.System.Data.DataColumn
        
        Private columnStraße As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnLand As Global.System.Data.DataColumn
        
        Private columnTelefon_privat As Global.System.Data.DataColumn
        
        Private columnDurchwahl_Büro As Global.System.Data.DataColumn
        
        Private columnFoto As Global.System.Data.DataColumn
        
        Private columnBemerkungen As Global.System.Data.DataColumn
        
        Private columnVorgesetzter As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Personal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property PersonalNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonalNr
            End Get
        End Property
        
        Public ReadOnly Property NachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachname
            End Get
        End Property
        
        Public ReadOnly Property VornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorname
            End Get
        End Property
        
        Public ReadOnly Property FunktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunktion
            End Get
        End Property
        
        Public ReadOnly Property AnredeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnrede
            End Get
        End Property
        
        Public ReadOnly Property GeburtsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeburtsdatum
            End Get
        End Property
        
        Public ReadOnly Property EinstellungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinstellung
            End Get
        End Property
        
        Public ReadOnly Property StraßeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStraße
            End Get
        End Property
        
        Public ReadOnly Property OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrt
            End Get
        End Property
        
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        Public ReadOnly Property PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ
            End Get
        End Property
        
        Public ReadOnly Property LandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand
            End Get
        End Property
        
        Public ReadOnly Property Telefon_privatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon_privat
            End Get
        End Property
        
        Public ReadOnly Property Durchwahl_BüroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurchwahl_Büro
            End Get
        End Property
        
        Public ReadOnly Property FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoto
            End Get
        End Property
        
        Public ReadOnly Property BemerkungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkungen
            End Get
        End Property
        
        Public ReadOnly Property VorgesetzterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorgesetzter
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PersonalRow
            Get
                Return CType(Me.Rows(index),PersonalRow)
            End Get
        End Property
        
        Public Event PersonalRowChanging As PersonalRowChangeEventHandler
        
        Public Event PersonalRowChanged As PersonalRowChangeEventHandler
        
        Public Event PersonalRowDeleting As PersonalRowChangeEventHandler
        
        Public Event PersonalRowDeleted As PersonalRowChangeEventHandler
        
        Public Overloads Sub AddPersonalRow(ByVal row As PersonalRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddPersonalRow(ByVal Nachname As String, ByVal Vorname As String, ByVal Funktion As String, ByVal Anrede As String, ByVal Geburtsdatum As Date, ByVal Einstellung As Date, ByVal Straße As String, ByVal Ort As String, ByVal _Region As String, ByVal PLZ As String, ByVal Land As String, ByVal Telefon_privat As String, ByVal Durchwahl_Büro As String, ByVal Foto As String, ByVal Bemerkungen As String, ByVal Vorgesetzter As Integer) As PersonalRow
            Dim rowPersonalRow As PersonalRow = CType(Me.NewRow,PersonalRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nachname, Vorname, Funktion, Anrede, Geburtsdatum, Einstellung, Straße, Ort, _Region, PLZ, Land, Telefon_privat, Durchwahl_Büro, Foto, Bemerkungen, Vorgesetzter}
            rowPersonalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPersonalRow)
            Return rowPersonalRow
        End Function
        
        Public Function FindByPersonalNr(ByVal PersonalNr As Integer) As PersonalRow
            Return CType(Me.Rows.Find(New Object() {PersonalNr}),PersonalRow)
        End Function
        
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PersonalDataTable = CType(MyBase.Clone,PersonalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PersonalDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPersonalNr = MyBase.Columns("PersonalNr")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnFunktion = MyBase.Columns("Funktion")
            Me.columnAnrede = MyBase.Columns("Anrede")
            Me.columnGeburtsdatum = MyBase.Columns("Geburtsdatum")
            Me.columnEinstellung = MyBase.Columns("Einstellung")
            Me.columnStraße = MyBase.Columns("Straße")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnLand = MyBase.Columns("Land")
            Me.columnTelefon_privat = MyBase.Columns("Telefon_privat")
            Me.columnDurchwahl_Büro = MyBase.Columns("Durchwahl_Büro")
            Me.columnFoto = MyBase.Columns("Foto")
            Me.columnBemerkungen = MyBase.Columns("Bemerkungen")
            Me.columnVorgesetzter = MyBase.Columns("Vorgesetzter")
        End Sub
        
        Private Sub InitClass()
            Me.columnPersonalNr = New Global.System.Data.DataColumn("PersonalNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonalNr)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnFunktion = New Global.System.Data.DataColumn("Funktion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunktion)
            Me.columnAnrede = New Global.System.Data.DataColumn("Anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnEinstellung = New Global.System.Data.DataColumn("Einstellung", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinstellung)
            Me.columnStraße = New Global.System.Data.DataColumn("Straße", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStraße)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.columnTelefon_privat = New Global.System.Data.DataColumn("Telefon_privat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon_privat)
            Me.columnDurchwahl_Büro = New Global.System.Data.DataColumn("Durchwahl_Büro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurchwahl_Büro)
            Me.columnFoto = New Global.System.Data.DataColumn("Foto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoto)
            Me.columnBemerkungen = New Global.System.Data.DataColumn("Bemerkungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkungen)
            Me.columnVorgesetzter = New Global.System.Data.DataColumn("Vorgesetzter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgesetzter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPersonalNr}, true))
            Me.columnPersonalNr.AutoIncrement = true
            Me.columnPersonalNr.AllowDBNull = false
            Me.columnPersonalNr.Unique = true
        End Sub
        
        Public Function NewPersonalRow() As PersonalRow
            Return CType(Me.NewRow,PersonalRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PersonalRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PersonalRow)
        End Function
    End Class
    
End Class
