''' <summary>
''' Holds sales records and a fixed sample set of them for display. CVerkauf is a plain record of
''' seller, product, price and date, each kept in a private field behind a read-write property that
''' the constructor fills in one step. CVerkäufe builds thirteen such records in ascending date
''' order when it is created. GetVerkäufe returns its own list rather than a copy, so adding or
''' removing items through the result changes the set the object holds.
''' </summary>
Public Class CVerkauf

    Public Sub New(ByVal verk As String, ByVal prod As String, ByVal prs As Single, ByVal dat As Date)
        _verkäufer = verk
        _produkt = prod
        ' Preis is a Single, so prices are single-precision floats; the whole-number sample
        ' amounts here fit exactly.
        _preis = prs
        _datum = dat
    End Sub
    Private _verkäufer As String
    Property Verkäufer() As String
        Get
            Return _verkäufer
        End Get
        Set(ByVal value As String)
            _verkäufer = value
        End Set
    End Property

    Private _produkt As String
    Property Produkt() As String
        Get
            Return _produkt
        End Get
        Set(ByVal value As String)
            _produkt = value
        End Set
    End Property

    Private _preis As Single
    Property Preis() As Single
        Get
            Return _preis
        End Get
        Set(ByVal value As Single)
            _preis = value
        End Set
    End Property

    Private _datum As Date
    Property Datum() As Date
        Get
            Return _datum
        End Get
        Set(ByVal value As Date)
            _datum = value
        End Set
    End Property
End Class

Public Class CVerkäufe
    Public Sub New()
        ' Each of the three sellers sells each of the three products at least once, and some pairs
        ' repeat, such as two Opel sales by one seller at 6000 and 2000.
        _verkäufe.Add(New CVerkauf("Tobalt", "BMW", 10000, New Date(2005, 10, 6)))
        _verkäufe.Add(New CVerkauf("Maxhelm", "Mercedes", 12000, New Date(2005, 10, 8)))
        _verkäufe.Add(New CVerkauf("Maxhelm", "Opel", 4000, New Date(2005, 10, 10)))
        _verkäufe.Add(New CVerkauf("Siegbast", "Opel", 6000, New Date(2005, 10, 18)))
        _verkäufe.Add(New CVerkauf("Tobalt", "Mercedes", 16000, New Date(2005, 10, 20)))
        _verkäufe.Add(New CVerkauf("Siegbast", "Opel", 2000, New Date(2005, 10, 28)))
        _verkäufe.Add(New CVerkauf("Siegbast", "BMW", 9000, New Date(2005, 11, 1)))
        _verkäufe.Add(New CVerkauf("Maxhelm", "BMW", 11000, New Date(2005, 11, 2)))
        _verkäufe.Add(New CVerkauf("Tobalt", "BMW", 18000, New Date(2005, 11, 9)))
        _verkäufe.Add(New CVerkauf("Tobalt", "Opel", 5000, New Date(2005, 11, 12)))
        _verkäufe.Add(New CVerkauf("Siegbast", "Mercedes", 14000, New Date(2005, 11, 15)))
        _verkäufe.Add(New CVerkauf("Tobalt", "Mercedes", 20000, New Date(2005, 11, 21)))
        _verkäufe.Add(New CVerkauf("Maxhelm", "Mercedes", 26000, New Date(2005, 11, 28)))
    End Sub
    ''' <summary>
    ''' The field initializer runs before the constructor body, so the list already exists when the
    ''' constructor adds to it.
    ''' </summary>
    Private _verkäufe As New List(Of CVerkauf)
    Public Function GetVerkäufe() As List(Of CVerkauf)
        Return _verkäufe
    End Function
End Class
