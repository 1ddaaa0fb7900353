Imports Xunit

Public Class GrabarTests
    Inherits Prueba

    <Fact>
    Public Sub GrabarCreaElDocumentoConSuSolicitud()
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "viaje", "1001")
        ' Saving a new request shows one message. It fills the header with the generated code, the
        ' full name and the state Creado.
        Pulsar(ventana.BarraSuperior1.tlbarBtnGrabar)
        Assert.Equal(1, mensajes)
        Dim codigo As String = "TMP-" & Today.ToString("yyMMdd") & "-0001"
        Assert.Equal(codigo, Texto(ventana, "txtCodigo"))
        Assert.Equal("Juan Pérez López", Texto(ventana, "txtEmisor"))
        Assert.Equal("Creado", Texto(ventana, "txtEstado"))
        Dim guardado As MdlGeneralesEX.WSEDIV2ControlEJB.ClsDocumento = Documento(1)
        Assert.Equal(codigo, guardado.codigo_de_documento)
        ' In the store, Creado is state 2. The document is assigned to user 10 and company 2, and
        ' it carries voyage 1001 with both of its products.
        Assert.Equal(2, guardado.estado_documento)
        Assert.Equal("10", guardado.nidusuario_asignado)
        Assert.Equal("2", guardado.nidempresa)
        Assert.Equal(1001, guardado.documentoSolicitudInfraestructura.vid)
        Assert.Equal(2, guardado.documentoSolicitudInfraestructura.productos.Length)
    End Sub

    <Fact>
    Public Sub DosViajesDeUnaNavieraTienenCodigosConsecutivos()
        ' Two different users saving two voyages get consecutive counters, -0001 and -0002.
        Crear("jperez", "1001")
        Crear("mgarcia", "1002")
        Assert.EndsWith("-0001", Documento(1).codigo_de_documento)
        Assert.EndsWith("-0002", Documento(2).codigo_de_documento)
    End Sub

    <Fact>
    Public Sub GrabarUnDocumentoCreadoLoActualiza()
        Crear("jperez", "1001")
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "documento", "1")
        ' Saving an existing document updates it in place. It gives one message, keeps Creado and
        ' save stays enabled, and no document 2 appears.
        Pulsar(ventana.BarraSuperior1.tlbarBtnGrabar)
        Assert.Equal(1, mensajes)
        Assert.Equal("Creado", Texto(ventana, "txtEstado"))
        Assert.True(ventana.BarraSuperior1.tlbarBtnGrabar.Enabled)
        Assert.Throws(Of ArgumentException)(Function() Documento(2))
    End Sub

    <Fact>
    Public Sub GrabarUnViajeDesconocidoNoCreaDocumento()
        ' With an unknown voyage, saving leaves the placeholder code and turns save off. Nothing
        ' is stored, so looking up document 1 throws.
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "viaje", "9999")
        Pulsar(ventana.BarraSuperior1.tlbarBtnGrabar)
        Assert.Equal("En Elaboración", Texto(ventana, "txtCodigo"))
        Assert.False(ventana.BarraSuperior1.tlbarBtnGrabar.Enabled)
        Assert.Throws(Of ArgumentException)(Function() Documento(1))
    End Sub
End Class
