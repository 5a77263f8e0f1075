Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' A LINQ to SQL entity mapped to table dbo.Student; its Teacher property links it to its teacher
''' through TeacherId.
''' </summary>
<Table(Name:="dbo.Student")>
Public Class Student
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _Id As Integer
    Private _TeacherId As Nullable(Of Integer)
    Private _Vorname As String
    Private _Nachname As String
    ''' <summary>
    ''' Holds the loaded or assigned teacher. It is created in the constructor so the Teacher getter
    ''' works on a student that was never loaded.
    ''' </summary>
    Private _Teacher As EntityRef(Of Teacher)

    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging, so
    ''' setters allocate no new args for that event.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        Me._Teacher = New EntityRef(Of Teacher)()
    End Sub

    ''' <summary>
    ''' Id is made by the database on insert, and AutoSync.OnInsert copies the generated value back
    ''' into _Id after the insert.
    ''' </summary>
    <Column(Storage:="_Id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set(value As Integer)
            ' Each setter raises events only when the value really differs: PropertyChanging
            ' before the field is written, PropertyChanged after it. Listeners see the old value
            ' first and the new one last.
            If ((Me._Id = value) = False) Then
                Me.SendPropertyChanging()
                Me._Id = value
                Me.SendPropertyChanged("Id")
            End If
        End Set
    End Property

    <Column(Storage:="_TeacherId", DbType:="Int")>
    Public Property TeacherId() As Nullable(Of Integer)
        Get
            Return Me._TeacherId
        End Get
        Set(value As Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal, so setting Nothing over Nothing
            ' raises no events.
            If (Me._TeacherId.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._TeacherId = value
                Me.SendPropertyChanged("TeacherId")
            End If
        End Set
    End Property

    <Column(Storage:="_Vorname", DbType:="NVarChar(200)")>
    Public Property Vorname() As String
        Get
            Return Me._Vorname
        End Get
        Set(value As String)
            ' The shared String.Equals copes with Nothing on either side; Nothing and "" count as
            ' different, so switching between them raises events.
            If (String.Equals(Me._Vorname, value) = False) Then
                Me.SendPropertyChanging()
                Me._Vorname = value
                Me.SendPropertyChanged("Vorname")
            End If
        End Set
    End Property

    <Column(Storage:="_Nachname", DbType:="NVarChar(200) NOT NULL", CanBeNull:=False)>
    Public Property Nachname() As String
        Get
            Return Me._Nachname
        End Get
        Set(value As String)
            If (String.Equals(Me._Nachname, value) = False) Then
                Me.SendPropertyChanging()
                Me._Nachname = value
                Me.SendPropertyChanged("Nachname")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The other side of Teacher.Student: setting it moves the student into the new teacher's set.
    ''' </summary>
    <Association(Name:="Teacher_Student", Storage:="_Teacher", ThisKey:="TeacherId", OtherKey:="Id", IsForeignKey:=True)>
    Public Property Teacher() As Teacher
        Get
            Return Me._Teacher.Entity
        End Get
        Set(value As Teacher)
            Dim previous As Teacher = Me._Teacher.Entity
            ' Also runs when the reference has never been loaded or assigned, so a first
            ' assignment goes through even when it equals the current Nothing.
            If (Object.Equals(previous, value) = False) OrElse (Me._Teacher.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                Me._Teacher.Entity = value
                ' Keeps both sides in step: the student leaves the old teacher's Student
                ' collection and joins the new one. _TeacherId is written directly from value.Id,
                ' or cleared, without going through the TeacherId setter.
                If previous IsNot Nothing Then previous.Student.Remove(Me)
                If value IsNot Nothing Then
                    value.Student.Add(Me)
                    Me._TeacherId = value.Id
                Else
                    Me._TeacherId = Nothing
                End If
                Me.SendPropertyChanged("Teacher")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises only when a handler is attached, checked through the event's hidden backing field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If ((Me.PropertyChangedEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
