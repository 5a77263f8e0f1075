Option Strict Off
Option Explicit On

Partial Public Class DatenDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ArtikelRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinzelpreisNull() 
            Me(Me.tableArtikel.EinzelpreisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLagerbestandNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.LagerbestandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLagerbestandNull() 
            Me(Me.tableArtikel.LagerbestandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellteEinheitenNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.BestellteEinheitenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellteEinheitenNull() 
            Me(Me.tableArtikel.BestellteEinheitenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMindestbestandNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.MindestbestandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMindestbestandNull() 
            Me(Me.tableArtikel.MindestbestandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuslaufartikelNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.AuslaufartikelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuslaufartikelNull() 
            Me(Me.tableArtikel.AuslaufartikelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBestelldetailsRows() As BestelldetailsRow()
            If (Me.Table.ChildRelations("{3720071D-C967-4F32-9964-023F6B596B0D}") Is Nothing) Then
                Return New BestelldetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{3720071D-C967-4F32-9964-023F6B596B0D}")),BestelldetailsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BestelldetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBestelldetails As BestelldetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBestelldetails = CType(Me.Table,BestelldetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BestellNr() As Integer
            Get
                Return CType(Me(Me.tableBestelldetails.BestellNrColumn),Integer)
            End Get
            Set
                Me(Me.tableBestelldetails.BestellNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArtikelNr() As Integer
            Get
                Return CType(Me(Me.tableBestelldetails.ArtikelNrColumn),Integer)
            End Get
            Set
                Me(Me.tableBestelldetails.ArtikelNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Einzelpreis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBestelldetails.EinzelpreisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Einzelpreis in Tabelle Bestelldetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestelldetails.EinzelpreisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anzahl() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBestelldetails.AnzahlColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl in Tabelle Bestelldetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestelldetails.AnzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rabatt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBestelldetails.RabattColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rabatt in Tabelle Bestelldetails ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestelldetails.RabattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArtikelRow() As ArtikelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{3720071D-C967-4F32-9964-023F6B596B0D}")),ArtikelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{3720071D-C967-4F32-9964-023F6B596B0D}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BestellungenRow() As BestellungenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{C298EAD7-0485-4538-B258-A6729218C4AE}")),BestellungenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{C298EAD7-0485-4538-B258-A6729218C4AE}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEinzelpreisNull() As Boolean
            Return Me.IsNull(Me.tableBestelldetails.EinzelpreisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEinzelpreisNull() 
            Me(Me.tableBestelldetails.EinzelpreisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnzahlNull() As Boolean
            Return Me.IsNull(Me.tableBestelldetails.AnzahlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnzahlNull() 
            Me(Me.tableBestelldetails.AnzahlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRabattNull() As Boolean
            Return Me.IsNull(Me.tableBestelldetails.RabattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRabattNull() 
            Me(Me.tableBestelldetails.RabattColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BestellungenRow
        Inherits Global.System.Data.DataRow
        
        Private tableBestellungen As BestellungenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBestellungen = CType(Me.Table,BestellungenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BestellNr() As Integer
            Get
                Return CType(Me(Me.tableBestellungen.BestellNrColumn),Integer)
            End Get
            Set
                Me(Me.tableBestellungen.BestellNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KundenCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.KundenCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KundenCode in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.KundenCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersonalNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.PersonalNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PersonalNr in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.PersonalNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestelldatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.BestelldatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestelldatum in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.BestelldatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lieferdatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.LieferdatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Lieferdatum in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.LieferdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Versanddatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.VersanddatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Versanddatum in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.VersanddatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersandUeber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.VersandUeberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersandUeber in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.VersandUeberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Frachtkosten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.FrachtkostenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Frachtkosten in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.FrachtkostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Empfaenger() As String
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.EmpfaengerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Empfaenger in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.EmpfaengerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.StrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Strasse in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Region() As String
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.RegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Region in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.RegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.PLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PLZ in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestimmungsland() As String
            Get
                Try 
                    Return CType(Me(Me.tableBestellungen.BestimmungslandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestimmungsland in Tabelle Bestellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBestellungen.BestimmungslandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersandfirmenRow() As VersandfirmenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{629FCE18-DDD8-4F48-A57A-AB5AD983DA97}")),VersandfirmenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{629FCE18-DDD8-4F48-A57A-AB5AD983DA97}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersonalRow() As PersonalRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{C645D78E-194E-4316-9F71-4597AFF176C9}")),PersonalRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{C645D78E-194E-4316-9F71-4597AFF176C9}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KundenRow() As KundenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{F279BF59-7C73-470C-9979-2354BEF5534D}")),KundenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{F279BF59-7C73-470C-9979-2354BEF5534D}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKundenCodeNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.KundenCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKundenCodeNull() 
            Me(Me.tableBestellungen.KundenCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonalNrNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.PersonalNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonalNrNull() 
            Me(Me.tableBestellungen.PersonalNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestelldatumNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.BestelldatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestelldatumNull() 
            Me(Me.tableBestellungen.BestelldatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLieferdatumNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.LieferdatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLieferdatumNull() 
            Me(Me.tableBestellungen.LieferdatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersanddatumNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.VersanddatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersanddatumNull() 
            Me(Me.tableBestellungen.VersanddatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersandUeberNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.VersandUeberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersandUeberNull() 
            Me(Me.tableBestellungen.VersandUeberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrachtkostenNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.FrachtkostenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrachtkostenNull() 
            Me(Me.tableBestellungen.FrachtkostenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpfaengerNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.EmpfaengerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpfaengerNull() 
            Me(Me.tableBestellungen.EmpfaengerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrasseNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.StrasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrasseNull() 
            Me(Me.tableBestellungen.StrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrtNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.OrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrtNull() 
            Me(Me.tableBestellungen.OrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_RegionNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.RegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_RegionNull() 
            Me(Me.tableBestellungen.RegionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLZNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.PLZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLZNull() 
            Me(Me.tableBestellungen.PLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestimmungslandNull() As Boolean
            Return Me.IsNull(Me.tableBestellungen.BestimmungslandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestimmungslandNull() 
            Me(Me.tableBestellungen.BestimmungslandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBestelldetailsRows() As BestelldetailsRow()
            If (Me.Table.ChildRelations("{C298EAD7-0485-4538-B258-A6729218C4AE}") Is Nothing) Then
                Return New BestelldetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{C298EAD7-0485-4538-B258-A6729218C4AE}")),BestelldetailsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KategorienRow
        Inherits Global.System.Data.DataRow
        
        Private tableKategorien As KategorienDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKategorien = CType(Me.Table,KategorienDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KategorieNr() As Integer
            Get
                Return CType(Me(Me.tableKategorien.KategorieNrColumn),Integer)
            End Get
            Set
                Me(Me.tableKategorien.KategorieNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategoriename() As String
            Get
                Try 
                    Return CType(Me(Me.tableKategorien.KategorienameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kategoriename in Tabelle Kategorien ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKategorien.KategorienameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beschreibung() As String
            Get
                Try 
                    Return CType(Me(Me.tableKategorien.BeschreibungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beschreibung in Tabelle Kategorien ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKategorien.BeschreibungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abbildung() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableKategorien.AbbildungColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Abbildung in Tabelle Kategorien ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKategorien.AbbildungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorienameNull() As Boolean
            Return Me.IsNull(Me.tableKategorien.KategorienameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorienameNull() 
            Me(Me.tableKategorien.KategorienameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeschreibungNull() As Boolean
            Return Me.IsNull(Me.tableKategorien.BeschreibungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeschreibungNull() 
            Me(Me.tableKategorien.BeschreibungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbbildungNull() As Boolean
            Return Me.IsNull(Me.tableKategorien.AbbildungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbbildungNull() 
            Me(Me.tableKategorien.AbbildungColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
