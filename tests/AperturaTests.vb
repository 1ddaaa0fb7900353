Imports Xunit

Public Class AperturaTests
    Inherits Prueba

    <Fact>
    Public Sub NuevaSolicitudMuestraElViajeEnCadaPestana()
        ' Arguments after the store path are the user, the kind of key ("viaje" for a voyage,
        ' "documento" for a stored document) and its id. A voyage opens a request that is not yet
        ' saved, so the header shows the placeholders "Nuevo" and "En Elaboración" and today as
        ' its creation date.
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "viaje", "1001")
        Assert.Equal("Nuevo", Texto(ventana, "txtEstado"))
        Assert.Equal("En Elaboración", Texto(ventana, "txtCodigo"))
        Assert.Equal("jperez", Texto(ventana, "txtEmisor"))
        Assert.Equal(Today, CType(Control(ventana, "dtpFechaDeCreacion"), DateTimePicker).Value)
        Assert.Equal("Transportes Marítimos del Pacífico", Texto(ventana, "lblNombre"))
        Assert.Equal("Estrella del Mar", Texto(ventana, "lblBuque"))
        Assert.Equal("Contenedores", Texto(ventana, "lblimpo"))
        ' A field with no value, such as this voyage's export cargo, shows a single space on its
        ' label, not an empty string.
        Assert.Equal(" ", Texto(ventana, "lblcargaexpo"))
        Assert.Equal("2026-12-20", Texto(ventana, "lblEta"))
        Assert.Equal("USD", Texto(ventana, "lblmon3"))
        Dim rejilla As DataGridView = Control(ventana, "UltraGrid1")
        ' The product grid's blank new-row placeholder is skipped, and the products are expected
        ' in their stored order.
        Assert.Equal({"Maquinaria", "Refacciones"}, From fila As DataGridViewRow In rejilla.Rows Where Not fila.IsNewRow Select fila.Cells("PRODUCTO").Value)
        Assert.False(rejilla.Columns("NID").Visible)
        Assert.Equal({"Datos Grales.", "Caracteristicas", "Tiempos", "Servicios", "Almacenamiento", "Terminos"}, From pagina As TabPage In CType(Control(ventana, "UltraTabControl1"), TabControl).TabPages Select pagina.Text)
        ' Printing stays off for a request that has not been saved.
        Assert.False(ventana.BarraSuperior1.tlbarBtnImpresion.Enabled)
    End Sub

    <Fact>
    Public Sub MiembroDeLaApiNoCreaLaSolicitud()
        ' A member of the API gets one message on opening. No request is loaded, so the state
        ' stays empty and saving is off.
        Dim ventana As documentoSolInfraestructura = Abrir("atorres", "viaje", "1001")
        Assert.Equal(1, mensajes)
        Assert.Equal("", Texto(ventana, "txtEstado"))
        Assert.False(ventana.BarraSuperior1.tlbarBtnGrabar.Enabled)
    End Sub

    <Fact>
    Public Sub DocumentoPorIdMuestraSuEncabezadoYSuSolicitud()
        Crear("jperez", "1002")
        Dim ventana As documentoSolInfraestructura = Abrir("jperez", "documento", "1")
        ' The code is "TMP-", today's date as yyMMdd and a four-digit counter, so the first saved
        ' document ends in -0001. The emitter now shows the full name instead of the sign-in name.
        Assert.Equal("TMP-" & Today.ToString("yyMMdd") & "-0001", Texto(ventana, "txtCodigo"))
        Assert.Equal("Juan Pérez López", Texto(ventana, "txtEmisor"))
        Assert.Equal("Creado", Texto(ventana, "txtEstado"))
        ' Only the date part is compared, because the stored creation date may carry a time of
        ' day.
        Assert.Equal(Today, CType(Control(ventana, "dtpFechaDeCreacion"), DateTimePicker).Value.Date)
        Assert.Equal("Sol de Manzanillo", Texto(ventana, "lblBuque"))
        Assert.Equal("Rollos de acero laminado", Texto(ventana, "lblcargaexpo"))
        Assert.Equal(2, CType(Control(ventana, "UltraGrid1"), DataGridView).Rows.Count)
    End Sub
End Class
