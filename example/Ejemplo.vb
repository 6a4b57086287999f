Module Ejemplo

    Private WithEvents Forma As New Form
    Private Popup As New WinPopup.WinPopup

    'abre un formulario con el cuadro de mensajes, el titulo y el mensaje vienen de la linea de comandos
    Sub Main(ByVal args() As String)
        If args.Length > 0 Then Popup.WinPopupTitulo = args(0)
        If args.Length > 1 Then Popup.WinPopupMensaje = args(1)
        Forma.Controls.Add(Popup)
        Application.Run(Forma)
    End Sub

    Private Sub Forma_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Forma.Shown
        'se despliega el cuadro y se oculta solo despues de su tiempo
        Popup.WinPopupGosth = True
        Popup.WinPopupAutoHide = True
    End Sub

End Module
