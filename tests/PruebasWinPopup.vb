''' <summary>
''' Tests a WinPopup control placed on a shown form, building a fresh form and control for each test
''' in the constructor and freeing the form in Dispose. Timed behaviour is checked by pumping the
''' message loop through Esperar until the expected state appears or ten seconds pass, and the
''' assertions that follow report any timeout. Non-public members are reached through reflection.
''' </summary>
Public Class PruebasWinPopup
    Implements IDisposable

#Region "variables"

    Private Forma As New Form
    Private Popup As New WinPopup

#End Region

    'cada prueba usa el control sobre un formulario desplegado
    Public Sub New()
        Forma.Controls.Add(Popup)
        ' The form must be shown because a child's Visible reads False while its parent is hidden,
        ' and several assertions depend on Visible.
        Forma.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forma.Dispose()
    End Sub

    'procesa los mensajes hasta que se cumpla la condicion o pase el limite
    Private Sub Esperar(ByVal condicion As Func(Of Boolean))
        Dim limite As Date = Date.Now.AddSeconds(10)
        ' The condition is checked before each DoEvents, so a state that is already reached
        ' returns at once; after the limit the loop just exits.
        Do Until condicion() OrElse Date.Now > limite
            Application.DoEvents()
        Loop
    End Sub

    <Fact()> Public Sub Nuevo_MuestraTituloYMensajeDeSusRecursos()
        Assert.Equal("usuario@correo.example", Popup.WinPopupTitulo)
        Assert.Equal("Mensaje a desplegar", Popup.WinPopupMensaje)
        Assert.Equal(230, Popup.Width)
    End Sub

    <Fact()> Public Sub TituloYMensaje_SeMuestranTalCual()
        Popup.WinPopupTitulo = "a""b\c"
        Popup.WinPopupMensaje = "a""b\c"
        Assert.Equal("a""b\c", Popup.WinPopupTitulo)
        Assert.Equal("a""b\c", Popup.WinPopupMensaje)
    End Sub

    'el diseñador no escribe el valor que es igual al de por defecto, asi que debe ser el del control nuevo
    <Fact()> Public Sub Nuevo_TieneLosValoresPorDefectoQueDeclara()
        For Each propiedad As ComponentModel.PropertyDescriptor In ComponentModel.TypeDescriptor.GetProperties(Popup)
            ' Only properties declared by WinPopup that carry a DefaultValue are checked, and
            ' ShouldSerializeValue is True when the current value differs from that default.
            If propiedad.ComponentType Is GetType(WinPopup) AndAlso propiedad.Attributes(GetType(ComponentModel.DefaultValueAttribute)) IsNot Nothing Then
                Assert.False(propiedad.ShouldSerializeValue(Popup), propiedad.Name)
            End If
        Next
    End Sub

    <Fact()> Public Sub Gosth_AgrandaDe22A100()
        Dim alturas As New List(Of Integer)
        ' Every height the control passes through is recorded, so First is the first step of
        ' growth, not its final size.
        AddHandler Popup.SizeChanged, Sub() alturas.Add(Popup.Height)
        Popup.WinPopupGosth = True
        Esperar(Function() Not Popup.WinPopupGosth)
        Assert.False(Popup.WinPopupGosth)
        Assert.Equal(24, alturas.First())
        Assert.Equal(New Size(230, 100), Popup.Size)
    End Sub

    <Fact()> Public Sub AutoHide_OcultaUnaVez()
        Popup.WinPopupAutoHideSpeed = 100
        Popup.WinPopupAutoHide = True
        Esperar(Function() Not Popup.Visible)
        Assert.False(Popup.Visible)
        Assert.False(Popup.WinPopupAutoHide)
    End Sub

    <Fact()> Public Sub Cerrar_OcultaElControl()
        'Cerrar es Friend y el PictureBox no tiene PerformClick
        Dim cerrar As Object = GetType(WinPopup).GetProperty("Cerrar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Popup)
        ' OnClick is Protected on Control, so invoking it by reflection raises the picture box's
        ' Click handlers as a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cerrar, {EventArgs.Empty})
        Assert.False(Popup.Visible)
    End Sub

    <Fact()> Public Sub AutoShow_DevuelveLoQueSeLeDio()
        ' No wait follows either setter, so visibility is expected to change immediately.
        Popup.WinPopupAutoShow = False
        Assert.False(Popup.WinPopupAutoShow)
        Assert.False(Popup.Visible)
        Popup.WinPopupAutoShow = True
        Assert.True(Popup.WinPopupAutoShow)
        Assert.True(Popup.Visible)
    End Sub

    <Fact()> Public Sub ToolboxBitmap_DaUnaImagenDe16()
        Dim atributo As ToolboxBitmapAttribute = Attribute.GetCustomAttribute(GetType(WinPopup), GetType(ToolboxBitmapAttribute))
        Assert.Equal(New Size(16, 16), atributo.GetImage(GetType(WinPopup)).Size)
    End Sub

End Class
