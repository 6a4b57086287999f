' A popup control that unrolls by growing its height on each tick of Timer and hides itself when
' the Elapset timer fires. The title and message are the Text of the Titulo and Fondo controls,
' and the two timers' Enabled and Interval values are set through its properties. The
' WinPopupGosth setter resets altura before switching Timer, so each time it is enabled the growth
' starts again from 22 pixels. WinPopupAutoHide turns Elapset on and off, and Elapset's tick hides
' the control and disables that timer again.
Imports System.ComponentModel

<ToolboxBitmap(GetType(WinPopup), "Icono.bmp")> _
Partial Public Class WinPopup

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "variables"

    ''' <summary>
    ''' Height in pixels applied on each Timer tick; it is reset to 22 only by the WinPopupGosth
    ''' setter.
    ''' </summary>
    Dim altura As Integer = 22

    'visibilidad del cuadro
    Private ver As Boolean = True
    ''' <summary>
    ''' Only backs the WinPopupAutoShow getter; the Load handler reads ver instead.
    ''' </summary>
    Private AutoVer As Boolean = True

#End Region

#Region "Eventos"
    Private Sub WinPopup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = ver
    End Sub

    Private Sub Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cerrar.Click
        Me.Visible = False
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        'se va agrandando el cuadro de mensajes
        altura += 2
        ' The current location is kept and the width is fixed at 230, so only the height changes.
        SetBounds(Location.X, Location.Y, 230, altura)


        'una vez que llega a 100 pxls de altura se detiene el proceso
        If altura >= 100 Then
            ' Going from 22 in steps of 2, altura reaches exactly 100 after 39 ticks, which is
            ' about 975 ms at a 25 ms Interval.
            Me.Timer.Enabled = False
        End If
    End Sub

#End Region

#Region "propiedades"

    Public Enum Estilo As Integer
        Grabar
        Modificar
        Eliminar
    End Enum


    'para el usuario
    Public Property WinPopupGosth() As Boolean
        Get
            Return Me.Timer.Enabled
        End Get
        Set(ByVal value As Boolean)
            ' The reset happens even when value is False, so the next enable always starts from
            ' the small height.
            altura = 22
            'damos valor a la propiedad
            Me.Timer.Enabled = value

        End Set
    End Property

    <Localizable(True), DefaultValueAttribute(25), Browsable(True), _
    Description("Velocidad con la cual aparece el mensaje, en milisegundos"), _
    Category("Appearance")> Public Property WinPopupGosthSpeed() As Integer
        Get
            'retorna el interval de la propiedad
            Return Me.Timer.Interval
        End Get
        Set(ByVal value As Integer)
            'damos valor a la propiedad
            Me.Timer.Interval = value

        End Set
    End Property

    <Localizable(True), Browsable(True), Category("Appearance"), _
    Description("Titulo que se va a desplegar en en cuadro de mensajes"), _
DefaultValueAttribute("usuario@correo.example")> Public Property WinPopupTitulo() As String
        Get
            Return Me.Titulo.Text
        End Get
        Set(ByVal value As String)
            Me.Titulo.Text = value
        End Set
    End Property

    <Localizable(True), Browsable(True), Category("Appearance"), _
    Description("Mensaje que se va a desplegar en el cuadro de mensajes"), _
    DefaultValueAttribute("Mensaje a desplegar")> Public Property WinPopupMensaje() As String
        Get
            Return Me.Fondo.Text
        End Get
        Set(ByVal value As String)
            Me.Fondo.Text = value
        End Set

    End Property

    <Localizable(True), Browsable(True), Category("Appearance"), _
    Description("Determina si el cuadro de mensajes se oculta automáticamente"), _
    DefaultValueAttribute(False)> Public Property WinPopupAutoHide() As Boolean
        Get
            Return Me.Elapset.Enabled
        End Get
        Set(ByVal value As Boolean)
            ' Only Elapset.Enabled is changed, so the getter reads back the timer's own state.
            Esconder(value)

        End Set
    End Property

    <Localizable(True), Browsable(True), Category("Appearance"), _
    Description("Muestra el cuadro de mensajes al cargarse, por ejemplo cuando se carga una Windows Forms"), _
    DefaultValueAttribute(True)> Public Property WinPopupAutoShow() As Boolean
        Get
            Return AutoVer
        End Get
        Set(ByVal value As Boolean)
            AutoVer = value
            ' Besides storing the flag, the control is shown or hidden at once.
            Me.Visible = value
        End Set
    End Property

    <Localizable(True), Browsable(True), Category("Appearance"), _
    Description("Velocidad con que desaparece el cuadro de mensaje, en milisegundos"), _
    DefaultValueAttribute(5000)> Public Property WinPopupAutoHideSpeed() As Integer
        Get
            Return Me.Elapset.Interval
        End Get
        Set(ByVal value As Integer)
            Me.Elapset.Interval = value
        End Set
    End Property

#End Region

#Region "métodos"
    'Para cuando el tiempo se termine
    Private Sub Elapset_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Elapset.Tick
        Me.Visible = False
        ' Disabling the timer here means the popup is hidden once per enable, not on every
        ' interval.
        Me.Elapset.Enabled = False
    End Sub

    Public Sub Esconder(ByVal a As Boolean)
        'le damos el valor de la propiedad a la variable del timer
        Me.Elapset.Enabled = a
    End Sub

    Private Sub WinPopup_HandleDestroyed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleDestroyed
        Me.Visible = True
    End Sub

    Private Sub WinPopup_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        ' Creating or destroying the handle makes the control visible again, even if it was hidden
        ' before.
        Me.Visible = True
    End Sub

#End Region

End Class
