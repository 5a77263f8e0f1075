Imports System.Reflection
Imports DesignTimeDataBinding
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' Das Hauptformular, wie der Programmstart es anlegt.
    Private Shared Function Hauptformular() As Form1
        Dim app As New Global.DesignTimeDataBinding.My.MyApplication
        Const flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Invokes the protected OnCreateMainForm and reads the protected MainForm by reflection.
        ' This creates the form as at start-up without running the message loop.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app, Nothing), Form1)
    End Function

    ' Ein Mausklick auf den Navigator meldet erst ItemClicked, dann Click.
    Private Shared Sub Klick(ByVal f As Form1, ByVal item As ToolStripItem)
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.CVerkaufBindingNavigator, {New ToolStripItemClickedEventArgs(item)})
        item.PerformClick()
    End Sub

    ' Eingabe im Feld, dann Klick auf den Navigator (ohne Verlassen des Feldes).
    Private Shared Sub Eingabe(ByVal f As Form1, ByVal feld As TextBox, ByVal text As String, ByVal item As ToolStripItem)
        ' The field keeps focus, so the navigator click alone must commit the typed text to the
        ' bound object.
        f.ActiveControl = feld
        feld.Text = text
        Klick(f, item)
    End Sub

    ' Blättern, Hinzufügen, Bearbeiten und Löschen über den Navigator des Formulars.
    <Fact>
    Public Sub VerkaeufeUeberNavigator()
        Using f = Hauptformular()
            f.Show()
            Application.DoEvents()
            ' The list is used as IList(Of CVerkauf), so the asserts check the bound objects
            ' directly.
            Dim liste = CType(f.CVerkaufBindingSource.List, IList(Of CVerkauf))
            Assert.Equal(13, liste.Count)
            Assert.Equal("Tobalt", f.VerkäuferTextBox.Text)
            Klick(f, f.BindingNavigatorMoveNextItem)
            Assert.Equal("Maxhelm", f.VerkäuferTextBox.Text)
            Assert.Equal("Mercedes", f.ProduktTextBox.Text)
            Klick(f, f.BindingNavigatorMoveLastItem)
            ' The position box counts from 1, so the last of 13 items shows "13".
            Assert.Equal("13", f.BindingNavigatorPositionItem.Text)

            Klick(f, f.BindingNavigatorAddNewItem)
            Assert.Equal(14, liste.Count)
            ' The new item is appended at index 13 and becomes current.
            Assert.Same(liste(13), f.CVerkaufBindingSource.Current)
            Eingabe(f, f.PreisTextBox, "7500", f.BindingNavigatorMoveFirstItem)
            Assert.Equal(7500.0F, liste(13).Preis)
            Eingabe(f, f.VerkäuferTextBox, "Siegbast", f.BindingNavigatorMoveNextItem)
            Assert.Equal("Siegbast", liste(0).Verkäufer)
            ' Ein Preis, der keine Zahl ist, wird verworfen.
            Eingabe(f, f.PreisTextBox, "zehn", f.BindingNavigatorMovePreviousItem)
            ' Entering "zehn" is discarded, so the second item keeps its price of 12000.
            Assert.Equal(12000.0F, liste(1).Preis)
            Klick(f, f.BindingNavigatorMoveNextItem)

            ' The current item is the second one (index 1). Deleting it moves the next item up to
            ' index 1.
            Klick(f, f.BindingNavigatorDeleteItem)
            Assert.Equal(13, liste.Count)
            Assert.Equal("Maxhelm", liste(1).Verkäufer)
            Assert.Equal("Opel", liste(1).Produkt)
            Assert.Equal("Opel", f.ProduktTextBox.Text)
        End Using
    End Sub
End Class
