Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' The base of every document window: its toolbar, and the steps of a document's life on the
''' service (code, registration and assignment, signature, flow, history) that the windows share.
''' They work on the document in gobjEJBDocumento.
''' </summary>
Public Class DefaultForm
    Inherits Form

    Public WithEvents BarraSuperior1 As BarraSuperior
    Protected errorProviderForm As ErrorProvider
    ''' <summary>The role with which the document is worked.</summary>
    Protected pTipoRolDocumento As enumRolesUsuario

    Public Sub New()
        BarraSuperior1 = New BarraSuperior With {.Dock = DockStyle.Top}
        errorProviderForm = New ErrorProvider
        Controls.Add(BarraSuperior1)
    End Sub

    ''' <summary>The document's nid ciphered with the document key, as every operation sends it.</summary>
    Private Function Cifrado() As String
        Return Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid)
    End Function

    ''' <summary>
    ''' Nuevo and Cerrar are always on. Grabar (in Nuevo, Creado and Rechazado) and Aprobar (in
    ''' Creado and Rechazado) only for a user who holds the document's role; Impresion in every
    ''' state but Nuevo; the rest off.
    ''' </summary>
    Protected Sub habilitaBotonesPorEstado(ByVal estado As enumEstadoDeDocumento, ByVal rol As Decimal, ByVal tipoDocumento As enumTipoDocumento, ByVal documento As ClsDocumento)
        Dim conRol As Boolean = tieneElRolUsuario(rol).Equals(PAR_ControlMensajes.RespuestaCorrecta)
        Dim enCaptura As Boolean = estado = enumEstadoDeDocumento.Creado Or estado = enumEstadoDeDocumento.Rechazado
        BarraSuperior1.tlbarBtnNuevo.Enabled = True
        BarraSuperior1.tlbarBtnCerrar.Enabled = True
        BarraSuperior1.tlbarBtnGrabar.Enabled = conRol And (enCaptura Or estado = enumEstadoDeDocumento.Nuevo)
        BarraSuperior1.tlbarBtnAprobar.Enabled = conRol And enCaptura
        BarraSuperior1.tlbarBtnImpresion.Enabled = estado <> enumEstadoDeDocumento.Nuevo
        BarraSuperior1.tlbarBtnRechazar.Enabled = False
        BarraSuperior1.tlbarBtnAutoasignar.Enabled = False
        BarraSuperior1.tlbarBtnCopiar.Enabled = False
    End Sub

    ''' <summary>API members (company "1") may not create documents.</summary>
    Protected Function validaPermisoDeCreacion(ByVal rolDeCreacion As Integer) As Boolean
        Return PAR_DatosUsuario.nidempresa <> "1"
    End Function

    ''' <summary>The document's code: naviera, yyMMdd and the naviera's consecutive on the service.</summary>
    Protected Sub obtenerCodigoDeDocumento(ByVal naviera As String)
        Dim consecutivo As Integer = WS_WSEDIV2ControlEJB.ConsecutivoDocumento(naviera, PAR_ClsValidaUsuario, Encriptado(PAR_ControlMensajes.CifradoDocumento, naviera))
        gobjEJBDocumento.codigo_de_documento = naviera & "-" & Today.ToString("yyMMdd") & "-" & consecutivo.ToString("0000")
    End Sub

    ''' <summary>
    ''' A document with no nid is registered on the service, Creado and assigned to the user, and
    ''' gets its nid; one that has a nid is assigned to the user. Empty arguments stand for the
    ''' signed-in user.
    ''' </summary>
    Public Sub Autoasignar(ByVal empresa As String, ByVal usuario As String)
        If empresa = "" Then empresa = PAR_ValidaUsuario.nidempresa
        If usuario = "" Then usuario = PAR_ValidaUsuario.nidusuario
        If gobjEJBDocumento.nid = "" Then
            gobjEJBDocumento.nidempresa = empresa
            gobjEJBDocumento.usuario_Solicitante = New ClsUsuario With {.nidusuario = usuario}
            gobjEJBDocumento.nidusuario_asignado = usuario
            gobjEJBDocumento.estado_documento = enumEstadoDeDocumento.Creado
            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.Creado
            gobjEJBDocumento.descripcion_estado_documento = enumEstadoDeDocumento.Creado.ToString()
            gobjEJBDocumento.nid = WS_WSEDIV2ControlEJB.DocumentoRegistro(gobjEJBDocumento, PAR_ClsValidaUsuario, Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.codigo_de_documento))
        Else
            WS_WSEDIV2ControlEJB.DocumentoAsignacion(gobjEJBDocumento.nid, usuario, PAR_ClsValidaUsuario, Cifrado())
        End If
    End Sub

    ''' <summary>
    ''' True while the service's copy of the document is in the state the window holds and is
    ''' assigned to the signed-in user.
    ''' </summary>
    Protected Function validaAutoAsignacion(ByVal mostrarMensaje As Boolean) As Boolean
        Dim valida As Boolean
        Try
            Dim documento As ClsDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(gobjEJBDocumento.nid, PAR_ClsValidaUsuario, New ClsCifrado With {.PCifrado = Cifrado()})
            valida = documento.estado_documento = gEstadoDocumentoActual And documento.nidusuario_asignado = PAR_ValidaUsuario.nidusuario
        Catch ex As Exception
            valida = False
        End Try
        If Not valida And mostrarMensaje Then MsgBox("El documento esta siendo operado por otro usuario")
        Return valida
    End Function

    ''' <summary>Signs the document's data and has the service keep the signature.</summary>
    Protected Function firmarDocumentoDigitalmente() As Boolean
        Try
            Dim datos As String = String.Join("|", gobjEJBDocumento.nid, gobjEJBDocumento.codigo_de_documento, PAR_ValidaUsuario.nidusuario, Now.ToString("s"))
            Return WS_WSEDIV2ControlEJB.FirmaDocumento(gobjEJBDocumento.nid, Encriptado(PAR_ControlMensajes.CifradoDocumento, datos), PAR_ClsValidaUsuario, Cifrado())
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Moves the document on the service from Creado or Rechazado to Aprobado.</summary>
    Protected Function ControlDeFlujos(ByVal empresa As String, ByVal usuario As String) As Boolean
        Dim valida As New ClsValidaUsuario With {.nidempresa = empresa, .nidusuario = usuario}
        Try
            Dim estado As enumEstadoDeDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(gobjEJBDocumento.nid, valida, New ClsCifrado With {.PCifrado = Cifrado()}).estado_documento
            If estado <> enumEstadoDeDocumento.Creado And estado <> enumEstadoDeDocumento.Rechazado Then Return False
            Return WS_WSEDIV2ControlEJB.CambioDeEstado(gobjEJBDocumento.nid, enumEstadoDeDocumento.Aprobado, enumEstadoDeDocumento.Aprobado.ToString(), valida, Cifrado())
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Makes the editors inside a control editable or not; tabs and toolbar stay usable.</summary>
    Protected Sub habilitaDeshabilitaControles(ByVal control As Control, ByVal habilitar As Boolean)
        For Each hijo As Control In control.Controls
            If TypeOf hijo Is TextBoxBase Or TypeOf hijo Is DateTimePicker Then hijo.Enabled = habilitar
            habilitaDeshabilitaControles(hijo, habilitar)
        Next
    End Sub

    ''' <summary>The legal text of the reports: who signed the document, when, and the signature.</summary>
    Protected Function firmaReportes() As String
        Dim firma As ClsFirma = WS_WSEDIV2ControlEJB.FirmaConsulta(gobjEJBDocumento.nid, PAR_ClsValidaUsuario, Cifrado())
        If firma Is Nothing Then Return ""
        Return "Firmado digitalmente por " & firma.firmante & " el " & firma.fecha.ToString("g") & vbCrLf & firma.firma
    End Function

    ''' <summary>Shows the document's history that the service keeps.</summary>
    Protected Sub mostrarIncidencias(ByVal documento As ClsDocumento)
        Dim lista As New ListBox With {.Dock = DockStyle.Fill}
        For Each incidencia As ClsIncidencia In WS_WSEDIV2ControlEJB.IncidenciasConsulta(documento.nid, PAR_ClsValidaUsuario, Cifrado())
            lista.Items.Add(incidencia.fecha.ToString("g") & "  " & incidencia.usuario & "  " & incidencia.operacion)
        Next
        Dim ventana As New Form With {.Text = "Incidencias del documento " & documento.codigo_de_documento, .ClientSize = New Size(480, 240)}
        ventana.Controls.Add(lista)
        ventana.Show(Me)
    End Sub

    Protected Sub Salir()
        Close()
    End Sub

End Class
