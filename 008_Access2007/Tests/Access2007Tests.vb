Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop.Access.Dao
Imports Mono.Data.Sqlite

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class Access2007Tests
    Implements IDisposable

    ''' <summary>
    ''' The GUID gives each test instance its own folder.
    ''' </summary>
    Private ReadOnly ordner As String = Path.Combine(Path.GetTempPath(), "acc2007-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly f As New Access2007.Form1()

    ' A fresh working folder with the folder c: that c:\Acc2007Test.accdb maps to.
    Public Sub New()
        ' Verlauf opens "c:/Acc2007Test.accdb" as a path relative to the working directory set
        ' next, so it lands in this folder.
        Directory.CreateDirectory(Path.Combine(ordner, "c:"))
        Environment.CurrentDirectory = ordner
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    ' The form's controls are Private: found by name.
    Private Sub Klick(ByVal knopf As String)
        DirectCast(f.Controls(knopf), Button).PerformClick()
    End Sub

    Private Function Liste() As ListBox.ObjectCollection
        Return DirectCast(f.Controls("ListBox1"), ListBox).Items
    End Function

    ' Button4 with the file chosen in its dialog.
    Private Sub AnlageHinzufuegen(ByVal name As String, ByVal inhalt As String)
        Dim datei As String = Path.Combine(ordner, name)
        File.WriteAllText(datei, inhalt)
        ' FileName is set on the form's private dialog field before the click. The timer then
        ' presses the dialog's Open button, compared without the "&" mnemonic marker.
        DirectCast(f.GetType().GetField("OpenFileDialog1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), OpenFileDialog).FileName = datei
        Dim t As New Timer() With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each dlg As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
                                   dlg.Controls.Cast(Of Control)().OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                               Next
                           End Sub
        t.Start()
        Klick("Button4")
        t.Stop()
    End Sub

    Private Function Verlauf() As List(Of String)
        Dim l As New List(Of String)
        Using cn As New SqliteConnection("Data Source=c:/Acc2007Test.accdb")
            cn.Open()
            ' Ordering by rowid returns history entries in insertion order, each written as
            ' "Owner:Value".
            Using rd As SqliteDataReader = New SqliteCommand("SELECT Owner, Value FROM MSysColumnHistory WHERE ObjectName='tblNurAnfuegen' ORDER BY rowid", cn).ExecuteReader()
                While rd.Read()
                    l.Add(rd.GetInt64(0) & ":" & rd.GetString(1))
                End While
            End Using
        End Using
        Return l
    End Function

    <Fact>
    Public Sub Knoepfe_InDerReihenfolge()
        Klick("Button1")
        Klick("Button2")
        Klick("Button3")
        Klick("Button5")
        ' Before any attachment is added, Button5 leaves the list empty.
        Assert.Equal(0, Liste().Count)
        AnlageHinzufuegen("Notiz.txt", "Hallo Anlage")
        AnlageHinzufuegen("Zweite.csv", "a;b")
        Klick("Button5")
        Klick("Button6")
        Klick("Button7")

        ' The list holds the first attachment's name, its extension and its bytes, then the second
        ' attachment's name.
        Assert.Equal("Notiz.txt", Liste()(0))
        Assert.Equal("txt", Liste()(1))
        Assert.Equal(Text.Encoding.UTF8.GetBytes("Hallo Anlage"), DirectCast(Liste()(2), Byte()))
        Assert.Equal("Zweite.csv", Liste()(3))
        Dim db As Database = New DBEngine().OpenDatabase("c:\Acc2007Test.accdb")
        Assert.Equal("Mein dritter Text", db.OpenRecordset("tblNurAnfuegen").Fields("Bemerkung").Value)
        ' Each text appended to the append-only field leaves a history entry, while the field
        ' itself shows only the last text.
        Assert.Equal({"1:Mein erster Text", "1:Mein zweiter Text", "1:Mein dritter Text"}, Verlauf())
        Dim rtf As Field = db.OpenRecordset("tblRTF").Fields("Bemerkung")
        Assert.Equal(1, CInt(rtf.Properties("TextFormat").Value))
        Assert.False(CBool(rtf.Properties("AppendOnly").Value))
        ' A second Button1 fails with a COM error whose German message says the object already
        ' exists.
        Dim ex As COMException = Assert.Throws(Of COMException)(Sub() Klick("Button1"))
        Assert.Contains("existiert bereits", ex.Message)
    End Sub
End Class
