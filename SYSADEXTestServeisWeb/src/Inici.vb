''' <summary>
''' Inici del programa: obre Form1. Sense el context de sincronització de Windows Forms, les crides
''' síncrones als serveis des dels botons no es queden penjades sota Mono.
''' </summary>
Module Inici
    <STAThread()> _
    Sub Main()
        WindowsFormsSynchronizationContext.AutoInstall = False
        Application.EnableVisualStyles()
        Application.Run(New Form1)
    End Sub
End Module
