' Dialog window that hosts the usrEditPersona control. Callers pass in the person and the list
' through EstablirPersona and read the result from PersonaEditada.
Imports System.Windows.Media.Animation
Imports System.Windows.Controls
Imports SYSADEX.Model

Partial Class frmEditPersona

    Public ReadOnly Property PersonaEditada() As SYSADEX.Model.PERSONA
        Get
            Return usrEditPersona.PersonaEditada
        End Get

    End Property


    ''' <summary>
    ''' Forwards to the control, which takes the list first and the person second.
    ''' </summary>
    Public Sub EstablirPersona(ByRef fila As PERSONA, ByVal lsPersones As List(Of PERSONA))
        usrEditPersona.EstablirPersona(lsPersones, fila)
    End Sub


    ''' <summary>
    ''' Closes with DialogResult True only when the control reports that the save worked; otherwise
    ''' the dialog stays open for corrections.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles btnAceptar.Click
        If (usrEditPersona.GuardarCanvisPersona()) Then
            Me.DialogResult = True
            Me.Close()
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles btnCancelar.Click
        Me.DialogResult = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button captions are set from the language resources when the window loads.
    ''' </summary>
    Private Sub frmEditPersona_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        lblAcceptar.Content = My.Resources.erLanguage.lblAceptar
        lblCancelar.Content = My.Resources.erLanguage.lblCancelar
    End Sub


End Class
