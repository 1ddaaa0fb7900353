Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports Xunit

Public Class FirmaTests
    Inherits Prueba

    <Fact>
    Public Sub AprobarFirmaYApruebaElDocumento()
        Crear("jperez", "1001")
        ' The document's creator approves it without any message. The stored state becomes 4, and
        ' the signature records the full name.
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "documento", "1")
        Pulsar(ventana.BarraSuperior1.tlbarBtnAprobar)
        Assert.Equal(0, mensajes)
        Assert.Equal("Aprobado", Texto(ventana, "txtEstado"))
        Assert.Equal(4, Documento(1).estado_documento)
        Assert.Equal("Juan Pérez López", servicio.FirmaConsulta(1, Nothing, Nothing).firmante)
        ' After approval the data fields are disabled, but the tab control stays enabled so every
        ' page can still be browsed.
        Assert.False(Control(ventana, "lblcargaimpo").Enabled)
        Assert.True(Control(ventana, "UltraTabControl1").Enabled)
        Assert.True(ventana.BarraSuperior1.tlbarBtnImpresion.Enabled)
        Assert.False(ventana.BarraSuperior1.tlbarBtnAprobar.Enabled)
    End Sub

    <Fact>
    Public Sub OtroUsuarioNoApruebaHastaQueSeLoAsigna()
        Crear("jperez", "1001")
        ' A user who is not assigned to the document gets one message on approving. The state
        ' stays at 2 (Creado), and no signature is written.
        Dim ventana As documentoSolInfraestructura = Abrir("mgarcia", "documento", "1")
        Pulsar(ventana.BarraSuperior1.tlbarBtnAprobar)
        Assert.Equal(1, mensajes)
        Assert.Equal("Creado", Texto(ventana, "txtEstado"))
        Assert.Equal(2, Documento(1).estado_documento)
        Assert.Null(servicio.FirmaConsulta(1, Nothing, Nothing))
        ventana.Dispose()

        ' The "AutoasignarDocumento" action assigns the document to the opening user, id 11, and
        ' after that approval succeeds.
        ventana = Abrir("mgarcia", "documento", "1", "AutoasignarDocumento")
        Assert.Equal("11", Documento(1).nidusuario_asignado)
        Pulsar(ventana.BarraSuperior1.tlbarBtnAprobar)
        Assert.Equal(4, Documento(1).estado_documento)
    End Sub

    <Fact>
    Public Sub ElFlujoApruebaSoloDesdeCreadoORechazado()
        Crear("jperez", "1001")
        ' The document is moved straight to state 3 (Rechazado) through the service, and approval
        ' from that state still reaches 4.
        servicio.CambioDeEstado(1, 3, "Rechazado", New ClsValidaUsuario With {.nidusuario = "1"}, "")
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "documento", "1")
        Pulsar(ventana.BarraSuperior1.tlbarBtnAprobar)
        Assert.Equal(4, Documento(1).estado_documento)
        ventana.Dispose()

        ' Asking to approve an already approved document gives one message. The history keeps a
        ' single approval entry.
        ventana = Abrir("jperez", "documento", "1", "AprobarDocumento")
        Assert.Equal(1, mensajes)
        Assert.Equal(1, servicio.IncidenciasConsulta(1, Nothing, Nothing).Count(Function(i) i.operacion = "Cambio de estado a Aprobado"))
    End Sub

    <Fact>
    Public Sub LosBotonesSiguenElEstadoYElRol()
        Crear("jperez", "1001")
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "documento", "1")
        Dim barra As MdlGeneralesEX.BarraSuperior = ventana.BarraSuperior1
        ' For the creator of a document in state Creado, the expected switches are, in order: new,
        ' save, approve and print on; reject, self-assign and copy off; close on.
        Assert.Equal({True, True, True, True, False, False, False, True}, {barra.tlbarBtnNuevo, barra.tlbarBtnGrabar, barra.tlbarBtnAprobar, barra.tlbarBtnImpresion, barra.tlbarBtnRechazar, barra.tlbarBtnAutoasignar, barra.tlbarBtnCopiar, barra.tlbarBtnCerrar}.Select(Function(b) b.Enabled))
        ventana.Dispose()

        ' For this user, save and approve are off while printing stays on.
        barra = Abrir("lsanchez", "documento", "1").BarraSuperior1
        Assert.False(barra.tlbarBtnGrabar.Enabled)
        Assert.False(barra.tlbarBtnAprobar.Enabled)
        Assert.True(barra.tlbarBtnImpresion.Enabled)
    End Sub
End Class
