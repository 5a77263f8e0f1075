' Maps a School database to LINQ to SQL. The TestDataContext subclass exposes the Student and
' Teacher tables, three database functions, and two delete paths: raw SQL and a teacher-delete
' hook. Teacher is a change-tracked entity whose setters run checks, then raise PropertyChanging
' before and PropertyChanged after each field write, so the context sees old values. Its Student
' collection stays linked to each student's Teacher reference. Checks throw plain exceptions,
' which stop the assignment or the SubmitChanges call in progress.
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.ComponentModel
Imports System.Reflection

<Database(Name:="School")>
Public Class TestDataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Bypasses change tracking and runs SQL straight away. Students go first so that no student
    ''' row is left pointing at a removed teacher. ExecuteCommand sends Id as a parameter, not as
    ''' spliced text. Entities already loaded for this teacher stay in memory unchanged.
    ''' </summary>
    Sub KillTeacherById(Id As Integer)
        Me.ExecuteCommand("DELETE FROM student WHERE teacherid = {0}", Id)
        Me.ExecuteCommand("DELETE FROM teacher WHERE id = {0}", Id)
    End Sub

    ''' <summary>
    ''' LINQ to SQL finds this method by its name and signature and calls it during SubmitChanges
    ''' for each Teacher marked for deletion, in place of its default delete. The cutoff text is
    ''' parsed with the current culture, and the comparison includes time of day.
    ''' </summary>
    Private Sub DeleteTeacher(instance As Teacher)
        If instance.Geburtstag < Convert.ToDateTime("31.12.1980") Then
            ' Only this branch issues the SQL DELETE. The exception branch aborts the whole
            ' SubmitChanges.
            Me.ExecuteDynamicDelete(instance)
        Else
            Throw New Exception("Zu alt für eine Kündigung")
        End If
    End Sub

    ''' <summary>
    ''' Shared by every instance, so attribute mappings are read once per type and not once per
    ''' context.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()

    Public Sub New()
        ' Needs the SchoolConnectionString application setting.
        MyBase.New(My.MySettings.Default.SchoolConnectionString, mappingSource)
    End Sub

    Public Sub New(connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(connection As String, mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(connection As System.Data.IDbConnection, mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public ReadOnly Property Student() As Table(Of Student)
        Get
            Return Me.GetTable(Of Student)()
        End Get
    End Property

    Public ReadOnly Property Teacher() As Table(Of Teacher)
        Get
            Return Me.GetTable(Of Teacher)()
        End Get
    End Property

    <[Function](Name:="dbo.TeacherCount")>
    Public Function TeacherCount() As Integer
        ' GetCurrentMethod passes this method's Function attribute to LINQ to SQL, which names the
        ' database routine to call. The same pattern repeats in the next two functions.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo))
        Return CType(result.ReturnValue, Integer)
    End Function

    <[Function](Name:="dbo.StudentsbyTeacher")>
    Public Function StudentsbyTeacher(<Parameter(DbType:="Int")> id As Nullable(Of Integer)) As ISingleResult(Of Student)
        ' A null id is sent as SQL NULL. The result can be enumerated only once.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), id)
        Return CType(result.ReturnValue, ISingleResult(Of Student))
    End Function

    <[Function](Name:="dbo.NewTeacher")>
    Public Function NewTeacher(<Parameter(DbType:="NVarChar(200)")> vorname As String, <Parameter(DbType:="NVarChar(200)")> nachname As String, <Parameter(DbType:="DateTime")> geburtstag As Nullable(Of DateTime)) As Integer
        ' ReturnValue is the routine's integer return code, not the new row or its key.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(), MethodInfo), vorname, nachname, geburtstag)
        Return CType(result.ReturnValue, Integer)
    End Function

End Class

<Table(Name:="dbo.Teacher")>
Public Class Teacher
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _Id As Integer
    Private _Vorname As String
    Private _Nachname As String
    Private _Geburtstag As DateTime
    Private _Bemerkungen As String
    Private _Student As EntitySet(Of Student)

    ''' <summary>
    ''' Called by the Geburtstag setter before any event or write. A value equal to or later than
    ''' the current moment throws, leaving the field unchanged.
    ''' </summary>
    Private Sub OnGeburtstagChanging(value As System.DateTime)
        If value >= DateTime.Now Then
            Throw New Exception("das Geburtsdatum kann ja wohl nicht stimmen ...")
        End If
    End Sub
    Private Sub OnNachnameChanging(value As String)
        If value Is Nothing Then Throw New Exception("Geben Sie einen Nachnamen ein!")
    End Sub
    ''' <summary>
    ''' LINQ to SQL calls OnValidate by name on each changed entity during SubmitChanges. Equal
    ''' first and last names, including both Nothing, abort the submit.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If Nachname = Vorname Then Throw New Exception("Vorname = Nachname ????")
    End Sub

    ''' <summary>
    ''' A single shared args object with an empty property name, meaning "some property". It saves
    ''' an allocation on every change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
        MyBase.New()
        ' The callbacks make adding or removing a Student in this set also set or clear that
        ' student's Teacher reference.
        Me._Student = New EntitySet(Of Student)(AddressOf Me.attach_Student, AddressOf Me.detach_Student)
    End Sub

    ''' <summary>
    ''' IsDbGenerated together with AutoSync.OnInsert copies the identity value into Id after the
    ''' insert.
    ''' </summary>
    <Column(Storage:="_Id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set(value As Integer)
            ' Writes of the current value are skipped, so no events fire and the entity is not
            ' marked dirty.
            If ((Me._Id = value) = False) Then
                Me.SendPropertyChanging()
                Me._Id = value
                Me.SendPropertyChanged("Id")
            End If
        End Set
    End Property

    <Column(Storage:="_Vorname", DbType:="NVarChar(4000)")>
    Public Property Vorname() As String
        Get
            Return Me._Vorname
        End Get
        Set(value As String)
            If (String.Equals(Me._Vorname, value) = False) Then
                Me.SendPropertyChanging()
                Me._Vorname = value
                Me.SendPropertyChanged("Vorname")
            End If
        End Set
    End Property

    <Column(Storage:="_Nachname", DbType:="NVarChar(4000) NOT NULL", CanBeNull:=False)>
    Public Property Nachname() As String
        Get
            Return Me._Nachname
        End Get
        Set(value As String)
            If (String.Equals(Me._Nachname, value) = False) Then
                ' Runs before SendPropertyChanging, so a rejected Nothing leaves both the field
                ' and change tracking untouched.
                Me.OnNachnameChanging(value)
                Me.SendPropertyChanging()
                Me._Nachname = value
                Me.SendPropertyChanged("Nachname")
            End If
        End Set
    End Property

    <Column(Storage:="_Geburtstag", DbType:="DateTime NOT NULL")>
    Public Property Geburtstag() As DateTime
        Get
            Return Me._Geburtstag
        End Get
        Set(value As DateTime)
            If ((Me._Geburtstag = value) = False) Then
                Me.OnGeburtstagChanging(value)
                Me.SendPropertyChanging()
                Me._Geburtstag = value
                Me.SendPropertyChanged("Geburtstag")
            End If
        End Set
    End Property

    <Column(Storage:="_Bemerkungen", DbType:="NVarChar(MAX)")>
    Public Property Bemerkungen() As String
        Get
            Return Me._Bemerkungen
        End Get
        Set(value As String)
            If (String.Equals(Me._Bemerkungen, value) = False) Then
                Me.SendPropertyChanging()
                Me._Bemerkungen = value
                Me.SendPropertyChanged("Bemerkungen")
            End If
        End Set
    End Property

    <Association(Name:="Teacher_Student", Storage:="_Student", ThisKey:="Id", OtherKey:="TeacherId")>
    Public Property Student() As EntitySet(Of Student)
        Get
            Return Me._Student
        End Get
        Set(value As EntitySet(Of Student))
            ' Assign replaces the set's contents, firing detach for removed students and attach
            ' for added ones.
            Me._Student.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate VB generates for the event. When it is
        ' Nothing, no one is listening.
        If ((Me.PropertyChangingEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If ((Me.PropertyChangedEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_Student(entity As Student)
        ' The notice lets the context snapshot this teacher before its association changes.
        Me.SendPropertyChanging()
        entity.Teacher = Me
    End Sub

    Private Sub detach_Student(entity As Student)
        Me.SendPropertyChanging()
        entity.Teacher = Nothing
    End Sub
End Class
