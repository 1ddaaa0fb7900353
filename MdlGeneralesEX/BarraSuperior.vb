''' <summary>
''' The toolbar of a document window: one button for each action, raised as an event.
''' </summary>
Public Class BarraSuperior
    Inherits ToolStrip

    Public Event ApiNuevo_Click()
    Public Event ApiGrabar_Click()
    Public Event ApiAprobar_Click()
    Public Event ApiRechazar_Click()
    Public Event ApiAutoasignar_Click()
    Public Event ApiCopiarDocumento_Click()
    Public Event ApiImpresion_Click()
    Public Event ApiCerrar_Click()

    ''' <summary>
    ''' The arrow buttons are not declared WithEvents and are left out of Boton_Click, so clicking
    ''' them raises nothing here; the request window's Nuevo hides both.
    ''' </summary>
    Public tlbarBtnIzq As New ToolStripButton("<")
    Public tlbarBtnDer As New ToolStripButton(">")
    Public WithEvents tlbarBtnNuevo As New ToolStripButton("Nuevo")
    Public WithEvents tlbarBtnGrabar As New ToolStripButton("Grabar")
    Public WithEvents tlbarBtnAprobar As New ToolStripButton("Aprobar")
    Public WithEvents tlbarBtnRechazar As New ToolStripButton("Rechazar")
    Public WithEvents tlbarBtnAutoasignar As New ToolStripButton("Autoasignar")
    Public WithEvents tlbarBtnCopiar As New ToolStripButton("Copiar")
    Public WithEvents tlbarBtnImpresion As New ToolStripButton("Impresión")
    Public WithEvents tlbarBtnCerrar As New ToolStripButton("Cerrar")

    Public Sub New()
        MyBase.New()
        ' The order of this array is the order the buttons show on the bar, arrows first and
        ' Cerrar last.
        Items.AddRange(New ToolStripItem() {tlbarBtnIzq, tlbarBtnDer, tlbarBtnNuevo, tlbarBtnGrabar, tlbarBtnAprobar, tlbarBtnRechazar, tlbarBtnAutoasignar, tlbarBtnCopiar, tlbarBtnImpresion, tlbarBtnCerrar})
    End Sub

    ''' <summary>
    ''' One handler serves all eight action buttons. It compares sender by reference against each
    ''' field, so a click raises only the event of the button clicked. Each event carries no
    ''' arguments, so subscribers such as documentoSolInfraestructura tell actions apart only by
    ''' which event fired.
    ''' </summary>
    Private Sub Boton_Click(sender As Object, e As EventArgs) Handles tlbarBtnNuevo.Click, tlbarBtnGrabar.Click, tlbarBtnAprobar.Click, tlbarBtnRechazar.Click, tlbarBtnAutoasignar.Click, tlbarBtnCopiar.Click, tlbarBtnImpresion.Click, tlbarBtnCerrar.Click
        If sender Is tlbarBtnNuevo Then RaiseEvent ApiNuevo_Click()
        If sender Is tlbarBtnGrabar Then RaiseEvent ApiGrabar_Click()
        If sender Is tlbarBtnAprobar Then RaiseEvent ApiAprobar_Click()
        If sender Is tlbarBtnRechazar Then RaiseEvent ApiRechazar_Click()
        If sender Is tlbarBtnAutoasignar Then RaiseEvent ApiAutoasignar_Click()
        If sender Is tlbarBtnCopiar Then RaiseEvent ApiCopiarDocumento_Click()
        If sender Is tlbarBtnImpresion Then RaiseEvent ApiImpresion_Click()
        If sender Is tlbarBtnCerrar Then RaiseEvent ApiCerrar_Click()
    End Sub
End Class
