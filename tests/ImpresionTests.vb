Imports MdlGeneralesEX
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports Xunit

Public Class ImpresionTests
    Inherits Prueba

    <Fact>
    Public Sub ImpresionInicialMuestraLaSolicitudAprobadaConSuFirma()
        Crear("jperez", "1001")
        ' The document is approved first. Opening it with the "ImpresionDocumento" action then
        ' shows the print window with no message.
        Pulsar(Abrir("jperez", "documento", "1").BarraSuperior1.tlbarBtnAprobar)
        Dim documento As documentoSolInfraestructura = Abrir("jperez", "documento", "1", "ImpresionDocumento")
        Assert.Equal(0, mensajes)
        ' The report text holds one "FIELD: value" line per field, which the Contains checks
        ' search.
        Dim informe As String = Ventana(Of FormaDeImpresion)().CrystalReportViewer1.Text
        Assert.Contains("BUQUE: Estrella del Mar", informe)
        Assert.Contains("NOMNAVIERA: Transportes Marítimos del Pacífico", informe)
        Assert.Contains("ETA: 2026-12-20", informe)
        Assert.Contains("IMPOCARGA: Contenedores de 40 pies con carga general", informe)
        ' The LEGALES line carries the signer's name taken from the stored signature.
        Assert.Contains("LEGALES: Firmado digitalmente por Juan Pérez López", informe)

        ' The first print window is disposed so that the lookup finds only the new one. Printing
        ' from the toolbar must produce the same text.
        Ventana(Of FormaDeImpresion)().Dispose()
        Pulsar(documento.BarraSuperior1.tlbarBtnImpresion)
        Assert.Equal(informe, Ventana(Of FormaDeImpresion)().CrystalReportViewer1.Text)
    End Sub

    <Fact>
    Public Sub SinAprobarSoloImprimeLaApiYConDatosValidos()
        Crear("jperez", "1001")
        ' Before approval, the creator's print request is refused with one message and no print
        ' window.
        Pulsar(Abrir("jperez", "documento", "1").BarraSuperior1.tlbarBtnImpresion)
        Assert.Equal(1, mensajes)
        Assert.Null(Ventana(Of FormaDeImpresion)())

        ' A member of the API can print an unapproved request without any message.
        Pulsar(Abrir("atorres", "documento", "1").BarraSuperior1.tlbarBtnImpresion)
        Assert.Equal(0, mensajes)
        Assert.Contains("BUQUE: Estrella del Mar", Ventana(Of FormaDeImpresion)().CrystalReportViewer1.Text)
        Ventana(Of FormaDeImpresion)().Dispose()

        Dim solicitud As ClsSolInfraRespuesta = servicio.SolInfraConsultaEdiV2(1, Nothing, Nothing)
        ' After a three-digit day value is stored, the API member's print is refused with one
        ' message and no report is shown.
        solicitud.pdia = "123"
        servicio.SolInfraestructuraDocumento(solicitud, New ClsValidaUsuario With {.nidusuario = "1"}, "")
        Pulsar(Abrir("atorres", "documento", "1").BarraSuperior1.tlbarBtnImpresion)
        Assert.Equal(1, mensajes)
        Assert.Null(Ventana(Of FormaDeImpresion)())
    End Sub

    <Fact>
    Public Sub IncidenciasMuestranLaHistoriaDelDocumento()
        ' The creator saves the document, then another user assigns it to themselves.
        Crear("jperez", "1001")
        Abrir("mgarcia", "documento", "1", "AutoasignarDocumento").Dispose()
        Abrir("jperez", "documento", "1", "IncidenciasDocumento")
        ' The history window is found by its title, which contains the document's code.
        Dim historia As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Incidencias del documento TMP-" & Today.ToString("yyMMdd") & "-0001")
        ' The history window's first control is the list of entries.
        Dim lineas As String() = CType(historia.Controls(0), ListBox).Items.Cast(Of String).ToArray()
        ' The entries come in order: registration and saving by the creator, then the assignment.
        ' Each line ends with the user, two spaces and the operation.
        Assert.Equal(3, lineas.Length)
        Assert.EndsWith("jperez  Registro", lineas(0))
        Assert.EndsWith("jperez  Grabado", lineas(1))
        Assert.EndsWith("mgarcia  Asignación a mgarcia", lineas(2))
    End Sub

    <Fact>
    Public Sub NuevoVaciaElEncabezadoYCerrarCierraLaVentana()
        Crear("jperez", "1001")
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "documento", "1")
        ' "Nuevo" resets the header to the placeholders of an unsaved request. "Cerrar" disposes
        ' the window.
        Pulsar(ventana.BarraSuperior1.tlbarBtnNuevo)
        Assert.Equal("Nuevo", Texto(ventana, "txtEstado"))
        Assert.Equal("En Elaboración", Texto(ventana, "txtCodigo"))
        Pulsar(ventana.BarraSuperior1.tlbarBtnCerrar)
        Assert.True(ventana.IsDisposed)
    End Sub
End Class
