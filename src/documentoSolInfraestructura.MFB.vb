' Partial form class that implements the MFB interface to show an infrastructure request document.
' obtenerDocumento fetches the document header from the WSEDIV2ControlEJB service, stores it in
' the shared gobjEJBDocumento field and copies it into the header controls.
' habilitarDeshabilitarCaptura reads the shared gEstadoDocumentoActual state and the user's role
' to set the save button, and locks the header fields. llena_datos picks one of two service
' queries, keeps the result in the shared resp array, and copies its first element into labels and
' the SOL_INFRAESTRUCTURA_CARGA table.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_mediport
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports MdlGeneralesEX.WSEDIV2ControlEJB


Partial Public Class documentoSolInfraestructura
    Inherits DefaultForm
    Implements MFB

    ''' <summary>
    ''' Always reports success, so callers never see an update as failed.
    ''' </summary>
    Public Function actualizacionDeDocumento() As Boolean Implements MFB.actualizacionDeDocumento
        Return True
    End Function

    Sub EnlazarControles() Implements MFB.EnlazarControles

    End Sub


    ''' <summary>
    ''' Subrutina que habilita o deshabilita los controles de la ventana
    ''' en esta subrutina se define que campos no seran editables aunque 
    ''' tenga el rol correcto o estado del documento valido
    ''' </summary>
    ''' <remarks></remarks> 
    Sub habilitarDeshabilitarCaptura() Implements MFB.habilitarDeshabilitarCaptura

        ' Save is enabled only when the state is Grabada and the user holds the document role; a
        ' Revertido document keeps save disabled even with the role.
        If (gEstadoDocumentoActual = enumEstadoDeDocumento.Grabada Or gEstadoDocumentoActual = enumEstadoDeDocumento.Revertido) And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Revertido Then
                Me.BarraSuperior1.tlbarBtnGrabar.Enabled = False
            Else
                Me.BarraSuperior1.tlbarBtnGrabar.Enabled = True
            End If
        Else
            ' Reached without the role, or in other states; the listed states disable save, while
            ' any state not listed (such as Grabada without the role) leaves the button as it was.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Elaborada Or gEstadoDocumentoActual = enumEstadoDeDocumento.Registrada Or gEstadoDocumentoActual = enumEstadoDeDocumento.enviada Or gEstadoDocumentoActual = enumEstadoDeDocumento.cancelada Or gEstadoDocumentoActual = enumEstadoDeDocumento.Revertido Or gEstadoDocumentoActual = enumEstadoDeDocumento.enviadaEDI Then
                Me.BarraSuperior1.tlbarBtnGrabar.Enabled = False

            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.enviadaEDI And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                Me.BarraSuperior1.tlbarBtnGrabar.Enabled = False
            End If
        End If

        ' These header fields are filled from the server in obtenerDocumento, so they stay
        ' read-only whatever the role or state.
        Me.txtCodigo.Enabled = False
        Me.txtEmisor.Enabled = False
        Me.txtEstado.Enabled = False

        Me.dtpFechaDeCreacion.Enabled = False


    End Sub

    ''' <summary>
    ''' Subrutina que obtiene el documento desde entidades en el servidor
    ''' con base en el numero de identificador del documento
    ''' </summary>
    ''' <param name="nid">numero de identificador a obtener</param>
    ''' <remarks></remarks> 
    Public Sub obtenerDocumento(ByVal nid As Integer) Implements MFB.obtenerDocumento
        Dim pcifrado As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsCifrado
        Try

            ' The cipher is built from the document id under the planning-document key and travels
            ' with the user validation object, so the service receives both the id and its
            ' encrypted form.
            pcifrado.PCifrado = MdlGeneralesEX.mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)

            ' The result goes into the shared gobjEJBDocumento field rather than a local, so other
            ' members of the form can read the loaded document.
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, pcifrado)


            ' The requester's name is joined with single spaces as given name, paternal surname,
            ' then maternal surname.
            Me.txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Paterno + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            Me.dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            Me.txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento

        Catch ex As Exception

            ' Any failure in the call or in the mapping is only shown in a message box and not
            ' rethrown, so controls set before the error keep their new values.
            MsgBox(ex.Message)
        End Try

    End Sub

    Public Function ValidaCampos() As Integer Implements MFB.ValidaCampos

    End Function


    Private Sub documentoSolInfraestructura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub


    Private Sub llena_datos(ByVal vid As Integer, ByVal vid2 As Integer)
        ' An id of 0 selects the EDI V2 query keyed by vid2, whose single record is wrapped in a
        ' one-element array; any other id uses the plain query, which returns an array, and in
        ' both cases only element 0 is displayed.
        Select Case vid
            Case 0
                ReDim resp(0)
                resp(0) = WS_WSEDIV2ControlEJB.SolInfraConsultaEdiV2(vid2, PAR_ClsValidaUsuario, "0")
            Case Else
                resp = WS_WSEDIV2ControlEJB.SolInfraConsulta(vid, PAR_ClsValidaUsuario, "0")
        End Select
        If Not resp Is Nothing Then
            Me.lblNombre.Text = resp(0).nomnaviera
            Me.lblDomicilio.Text = resp(0).domicilionaviera
            Me.lblPersonalidad.Text = resp(0).responsablenaviera
            Me.lblRepLegal.Text = resp(0).representante
            Me.lblRepresent.Text = resp(0).personalidad
            Me.lblNaviera.Text = resp(0).nomnaviera
            Me.lblDomNaviera.Text = resp(0).domicilionaviera
            Me.lblBuque.Text = resp(0).buque
            Me.lblBandera.Text = resp(0).bandera
            Me.lblEslora.Text = resp(0).eslora
            Me.lblTrb.Text = resp(0).trb
            ' The text "nada" marks no import; those labels are cleared to an empty string, while
            ' the export branch below uses a single space.
            If resp(0).impo = "nada" Then
                Me.lblimpo.Text = ""
                Me.lblcargaimpo.Text = ""
                Me.lbltonimpo.Text = ""
            Else
                Me.lblimpo.Text = resp(0).impo
                Me.lblcargaimpo.Text = resp(0).impocarga
                Me.lbltonimpo.Text = resp(0).tonimpo
            End If
            If resp(0).expo = "nada" Then
                Me.lblexpo.Text = " "
                Me.lblcargaexpo.Text = " "
                Me.lbltonexpo.Text = " "
            Else
                Me.lblexpo.Text = resp(0).expo
                Me.lblcargaexpo.Text = resp(0).expocarga
                Me.lbltonexpo.Text = resp(0).tonexpo
            End If
            ' Only the first ten characters of the eta text are shown, and the hour comes
            ' separately from heta; the same applies to etf below.
            Me.lblEta.Text = resp(0).eta.Substring(0, 10)
            Me.lblHEta.Text = resp(0).heta

            ' A passenger count of zero or less is shown as a blank.
            If resp(0).pasajeros > 0 Then
                Me.lblpasajeros.Text = resp(0).pasajeros
            Else
                Me.lblpasajeros.Text = " "
            End If

            Me.lblestadia.Text = resp(0).estadia
            Me.lblMuelle.Text = resp(0).muelle
            Me.lblproductividad.Text = resp(0).productividad
            Me.lbletf.Text = resp(0).etf.Substring(0, 10)
            Me.lblHEtf.Text = resp(0).hetf

            ' The same turistico value fills all three labels.
            Me.lblpf.Text = resp(0).turistico
            Me.lblpv.Text = resp(0).turistico
            Me.lblct.Text = resp(0).turistico

            Me.lblpuertofijo.Text = resp(0).puertofijo
            Me.lblpuertovariable.Text = resp(0).puertovariable
            Me.lblcuotadiaria.Text = resp(0).cuotadiaria
            Me.lblatraqnoesp.Text = resp(0).atraqnoesp
            Me.lblatraqesp.Text = resp(0).atraqesp
            Me.lblmuellaje.Text = resp(0).muellaje
            Me.lblembarque.Text = resp(0).embarque

            ' The one currency value is repeated in the three currency labels.
            Me.lblmon1.Text = resp(0).moneda
            Me.lblmon2.Text = resp(0).moneda
            Me.lblmon3.Text = resp(0).moneda
            If Not resp(0).productos Is Nothing Then
                ' Each product becomes a row whose first key is 0 and second is its index, so the
                ' third product gets index 2; AcceptChanges after each add marks the row
                ' unchanged, so the loaded rows are not reported as pending changes.
                For i As Integer = 0 To resp(0).productos.Length - 1
                    Me.DS_Auxiliar.SOL_INFRAESTRUCTURA_CARGA.AddSOL_INFRAESTRUCTURA_CARGARow(0, i, _
                                                                                             resp(0).productos(i).producto, _
                                                                                             resp(0).productos(i).embalaje, _
                                                                                             resp(0).productos(i).toneladas, _
                                                                                            resp(0).productos(i).area)
                    Me.DS_Auxiliar.SOL_INFRAESTRUCTURA_CARGA.AcceptChanges()
                Next
            End If
        End If
    End Sub

End Class
