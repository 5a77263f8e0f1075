' Starts the Windows Forms application on an STA thread, with Form1 as its main window.
Namespace Access2007
Friend NotInheritable Class Program
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Der Haupteinstiegspunkt der Anwendung.
    ''' </summary>
    <STAThread()> _
    Shared Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        ' Run blocks until Form1 closes.
        Application.Run(New Form1)
    End Sub
End Class
End Namespace
