Namespace CrossReference
Module Program
    ''' <summary>
    ''' STAThread gives the single-threaded apartment that Windows Forms and COM calls need.
    ''' </summary>
    <STAThread()> _
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New MainForm)
    End Sub
End Module
End Namespace
