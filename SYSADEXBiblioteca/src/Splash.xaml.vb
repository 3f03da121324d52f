Class Splash
    Private Shared InitCompleted As AsyncCallback
    Private Shared result As System.IAsyncResult

    Private Sub Splash_Loaded(sender As Object, e As RoutedEventArgs) Handles MyBase.Loaded
        lblCarregant.Content = My.Resources.erLanguage.spIni
        InitCompleted = AddressOf Me._initCompleted
        ' The load delegate runs on a thread-pool thread so this window keeps rendering, and its
        ' callback also runs there.
        result = My.Application.dLoadSplash.BeginInvoke(Me, Splash.InitCompleted, Nothing)
    End Sub

    Private Sub _initCompleted(ByVal ar As IAsyncResult)
        ' ar is this call's handle even when the load ends before BeginInvoke has returned it.
        My.Application.dLoadSplash.EndInvoke(ar)
        ' This callback runs off the UI thread, so closing must go through the dispatcher.
        Dispatcher.BeginInvoke(New Action(AddressOf _closeWindow),
                               System.Windows.Threading.DispatcherPriority.Normal, Nothing)
    End Sub

    Private Sub _closeWindow()
        Close()
    End Sub

    Public Sub LiteralBarraProgres(ByVal texte As String)
        Me.Dispatcher.BeginInvoke(New Action(Of String)(AddressOf Me._LiteralBarraProgres),
                                  System.Windows.Threading.DispatcherPriority.Normal, New Object(0) {texte})
    End Sub

    Private Sub _LiteralBarraProgres(ByVal texte As String)
        lblCarregant.Content = texte
    End Sub

    ''' <summary>
    ''' Safe to call from the loading thread. The bar spans 0 to 1, so pass a fraction.
    ''' </summary>
    Public Sub SetProgress(ByVal val As Double)
        Me.Dispatcher.BeginInvoke(New Action(Of Double)(AddressOf Me._SetProgress),
                                  System.Windows.Threading.DispatcherPriority.Normal, New Object(0) {val})
    End Sub

    Private Sub _SetProgress(ByVal val As Double)
        prog.Value = val
    End Sub
End Class
