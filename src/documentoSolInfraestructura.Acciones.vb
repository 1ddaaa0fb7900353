Imports System.Math
Imports System.Data.SqlClient
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix
Imports Infragistics.Win.UltraWinGrid
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win

Partial Public Class documentoSolInfraestructura
    Inherits DefaultForm
    Implements MFB

#Region "Declaraciones de Variables"
    '/*declaracion de las variables de inicializacion*/
    '/*se declara la variable que indica el tipo de rol del documento*/

#End Region


#Region "Declaraciones de Metodos"
    ''' <summary>
    ''' Opens the form for a new document when pObjDocumento is 0, or loads an existing one by id.
    ''' Any exception in the sequence is caught and only shown as a message.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal ppTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As enumAccionesDeDocumento = enumAccionesDeDocumento.sinAccion)
        ' The button methods read pTipoRolDocumento to decide which actions are enabled.
        pTipoRolDocumento = ppTipoRolDocumento
        PAR_ControlMensajes = New clControlMensajes
        ' This replaces the new instance with the refreshed one. Its CifradoDocumento is used
        ' later to encrypt the document id.
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes()
        Me.Text = "Solicitud de Infraestructura"

        Try
            '/*Se limpian controles*/
            limpiarControles(Me)
            ''/*se captura el Estado que indica el tipo de documento, esto para servicioPortuario_signa*/
            gEstadoDocumentoActual = penumEstadoDoc
            '/*se captura el tipo de documento a utilizar*/
            gTipoDocumento = pTipoDocumento
            '/*se captura el parent de donde fue invocado*/
            Me.objParent = pParent
            '/*se captura el numero de viaje*/
            If gEstadoDocumentoActual = CType(100, enumEstadoDeDocumento) Then
                ' This is a late-bound call. The parent must expose UltraGrid1 with an active row
                ' and a VIAJE cell, or the catch below shows the load error.
                pViaje = CType(objParent.UltraGrid1.ActiveRow.Cells("VIAJE").Value, Integer)
            End If
            '/*Se obtiene el formulario padre*/
            gobjParent = pParent

            '/*No contiene Objeto de Documento, se trata de un Documento Nuevo*/
            If pObjDocumento = 0 Then
                '/*se instancia un nuevo objeto de EDI*/
                gobjEJBDocumento = New ClsDocumento

                '/*se asigna el estado del documento*/
                gEstadoDocumentoActual = CType(100, enumEstadoDeDocumento)
                '/*Se habilita/Deshabilita la captura*/
                Me.habilitarDeshabilitarCaptura()
                '/*Se habilitan o dehabilitan los botones de Acciones*/
                Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, CDec(Me.pTipoRolDocumento), gTipoDocumento, gobjEJBDocumento)
            Else
                '/*se obtiene el detalle del documento a partir del idDocumento*/
                Me.obtenerDocumento(pObjDocumento)
                '/*se Habilita/Deshabilita la captura*/
                Me.habilitarDeshabilitarCaptura()
                '/*Se habilitan o dehabilitan los botones de Acciones*/
                Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, CDec(Me.pTipoRolDocumento), gTipoDocumento, gobjEJBDocumento)
            End If

            ' The initial action runs only after the document and its data are loaded and the
            ' buttons are set. That way it sees the same state the user would see.
            llena_datos(pViaje, pObjDocumento)
            Select Case penumAccionInicialDeDocumento
                Case enumAccionesDeDocumento.AprobarDocumento
                    Aprobar() 'Esta firmando el documento
                Case enumAccionesDeDocumento.AutoasignarDocumento
                    Autoasignar("", "")
                Case enumAccionesDeDocumento.CopiarDocumento
                    Copiar()
                Case enumAccionesDeDocumento.GuardarDocumento
                    Guardar()
                Case enumAccionesDeDocumento.ImpresionDocumento
                    imprimirDocumento()
                Case enumAccionesDeDocumento.IncidenciasDocumento
                    mostrarIncidencias(gobjEJBDocumento)
                Case enumAccionesDeDocumento.NuevoDocumento
                    Nuevo()
                Case enumAccionesDeDocumento.RechazarDocumento
                    Rechazar()
                Case enumAccionesDeDocumento.sinAccion
                    '/NINGUN EVENTO
                Case enumAccionesDeDocumento.validarFirma
                    '/NINGUN EVENTO
            End Select
            ' For a document that is still in state 100, Nuevo then resets the header fields on
            ' top of the loaded data.
            If gEstadoDocumentoActual = CType(100, enumEstadoDeDocumento) Then
                Nuevo()
            End If
        Catch ex As Exception
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try

    End Sub

    ''' <summary>
    ''' Each step runs only if the one before it succeeded: autoassignment check, update, digital
    ''' signature, then flow control. The state becomes Aprobado only when all of them pass.
    ''' </summary>
    Private Sub Aprobar() Handles BarraSuperior1.ApiAprobar_Click

        Dim pMensaje As String = ""
        Cursor = Cursors.WaitCursor
        '****VALIDAR DATOS
        If validaDatos() Then
            '/*Validamos que no Hubieran Cambiando Las Condiciones Iniciales del Documento*/
            If validaAutoAsignacion(False) Then
                '/*Validando Que no tenga otra Accion en Curso*/
                If actualizacionDeDocumento() Then
                    If firmarDocumentoDigitalmente() Then
                        'GENERACION DEL DOCUMENTO CONTROL DE FLUJOS 
                        If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) = True Then
                            ' The document object and the form variable are both updated, so the
                            ' button refresh below sees the approved state.
                            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.Aprobado
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                            ' Once approved, every control on the form is made read-only.
                            habilitaDeshabilitaControles(Me, False)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")

                        End If

                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Problemas de Actualización")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & pMensaje)
        End If
        ' The cursor and the capture and button state are restored on every path, whether approval
        ' worked or failed.
        Cursor = Cursors.Default
        habilitarDeshabilitarCaptura()
        '/*Se habilitan o dehabilitan los botones de Acciones*/
        habilitaBotonesPorEstado(gEstadoDocumentoActual, CDec(Me.pTipoRolDocumento), gTipoDocumento, gobjEJBDocumento)

    End Sub

    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click


    End Sub

    Private Sub Copiar() Handles BarraSuperior1.ApiCopiarDocumento_Click

    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

    Private Sub imprimirDocumento() Handles BarraSuperior1.ApiImpresion_Click
        '/*Variable de Tipo FormayLugardeImpresion para imprimir desde el concesionario*/
        Dim ofrmLugardeImpresion As New FormaDeImpresion
        Dim cr_InformeSolInfra As New CrSolInfra

        Cursor = Cursors.WaitCursor
        ' Printing is allowed only for an Aprobado document, or for company "1" in any state.
        Try
            '/*si el documento está aprobado ya, o si es la empresa 1, permito imprimir, sino no*/
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado Or PAR_DatosUsuario.nidempresa = "1" Then
                '---ESTO ES POR QUE EL DS TIENE UNA RESTRICCION DE MAS DE 300 CARACTERES, POR ELLO SE DIJO QUE POR FAVOR LA OTRA PARTE DE LA INFO DE CARGA LA PUSIERAN EN NADA PARA NO ESTAR LLENANDO ESE CAMPO
                If resp(0).expo = "nada" Then
                    resp(0).expo = ""
                End If
                If resp(0).impo = "nada" Then
                    resp(0).impo = ""
                End If

                ' eta and etf must have at least 10 characters, or Substring throws and the catch
                ' below shows the printing message. The form-level table is cleared first, so a
                ' second print shows the document once.
                Me.DS_Auxiliar.SOL_INFRAESTRUCTURA.Clear()
                Me.DS_Auxiliar.SOL_INFRAESTRUCTURA.AddSOL_INFRAESTRUCTURARow(0, resp(0).nidsolinfra, resp(0).vid, resp(0).pdia, resp(0).pmes, resp(0).panio, resp(0).nomnaviera, resp(0).domicilionaviera, resp(0).responsablenaviera, resp(0).representante, resp(0).personalidad, resp(0).buque, resp(0).bandera, resp(0).eslora, resp(0).trb, resp(0).impo, resp(0).expo, resp(0).impocarga, resp(0).expocarga, resp(0).tonimpo, resp(0).tonexpo, resp(0).unidimpo, resp(0).unidexpo, resp(0).eta.Substring(0, 10), resp(0).heta, resp(0).pasajeros, resp(0).muelle, resp(0).productividad, resp(0).estadia, resp(0).etf.Substring(0, 10), resp(0).hetf, resp(0).turistico, resp(0).puertofijo, resp(0).puertovariable, resp(0).cuotadiaria, resp(0).atraqnoesp, resp(0).atraqesp, resp(0).muellaje, resp(0).embarque, resp(0).moneda, firmaReportes(), 0)

                ' AcceptChanges marks the rows as unchanged before the dataset is bound to the
                ' report.
                Me.DS_Auxiliar.SOL_INFRAESTRUCTURA.AcceptChanges()

                cr_InformeSolInfra.SetDataSource(DS_Auxiliar)

                ofrmLugardeImpresion.CrystalReportViewer1.ReportSource = cr_InformeSolInfra

                '/*esto es para que el PDF que me Genera Carta Porte salga con la Impresora Adobe Demo PDF *
                cr_InformeSolInfra.PrintOptions.PaperSize = PaperSize.PaperLetter
                ' Paper size and orientation are set before the viewer is shown, so they apply to
                ' anything printed from it.
                cr_InformeSolInfra.PrintOptions.PaperOrientation = PaperOrientation.Portrait
                ' The viewer is opened modeless, so this method returns while the report stays
                ' open.
                ofrmLugardeImpresion.Show()
                '/*Manda el Reporte a la Impresora *

            Else
                MsgBox("Verifique que el documento no se encuentra Aprobado aun por la Administración Portuaria")
            End If
        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A document in state Nuevo is created. One in Creado or Rechazado is updated and goes back to
    ''' Creado. In any other state nothing is sent, but the document is still reloaded.
    ''' </summary>
    Private Sub Guardar() Handles BarraSuperior1.ApiGrabar_Click
        Dim pMensaje As String = ""
        Cursor = Cursors.WaitCursor
        If validaDatos() Then
            '/*revisamos el estado del documento para generar su instancia*/
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Then
                '/*Primer Creacion del Documento*/
                If generacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Creado
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' A failed creation leaves the form in desconocido. The buttons are then
                    ' recalculated for that state.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.desconocido
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Creado Or gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Then
                If actualizacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Creado
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")
                End If
            End If

            ' The document is reloaded from the server after every save attempt, so the form shows
            ' the stored state.
            obtenerDocumento(gobjEJBDocumento.nid)

            Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, CDec(Me.pTipoRolDocumento), gTipoDocumento, gobjEJBDocumento)
            Me.habilitarDeshabilitarCaptura()

        Else
            MsgBox("Debe llenar todos los campos " & pMensaje)
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub Nuevo() Handles BarraSuperior1.ApiNuevo_Click
        gobjEJBDocumento = New ClsDocumento
        '/*Se verifica si se tienen privilegios para crear el documento, de acuerdo al rol del usuario*/

        If validaPermisoDeCreacion(26) Then

            gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo

            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.tipodocumento = CType(enumTipoDocumento.SolInfraestructura, String)

            '/*se asigna el estado del documento*/
            gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
            '/*Se habilitan o dehabilitan los botones de Acciones*/

            habilitaBotonesPorEstado(gEstadoDocumentoActual, CDec(Me.pTipoRolDocumento), gTipoDocumento, gobjEJBDocumento)

            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            ' The left and right navigation buttons are hidden while a new document is being
            ' written.
            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False
            dtpFechaDeCreacion.DateTime = DateTime.Today
            Me.habilitarDeshabilitarCaptura()
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
        End If

        ' Controls are bound whether or not creation permission was granted.
        Me.EnlazarControles()

    End Sub

    Private Sub Rechazar() Handles BarraSuperior1.ApiRechazar_Click

    End Sub

    ''' <summary>
    ''' The code comes from resp(0).ediv2naviera before Autoasignar creates the record. An
    ''' exception, an empty nid (the document state is then set to desconocido) or an answer of
    ''' the service other than RespuestaCorrecta returns False.
    ''' </summary>
    Private Function generacionDeDocumento() As Boolean
        Dim lErrores As Boolean = False
        Try
            '/*se obtiene el código de acuerdo a un consecutivo*/
            obtenerCodigoDeDocumento(resp(0).ediv2naviera)

            '/*Primero de Genera el Registro del Documento, se obtienen el Número de Documento*/
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)
            '/*Si se obtuvo el idDocumento es por que la creacion del documento fue posible, de */
            '/*de lo contrario el documento no se habia generado y no se obtuvo el iddocumento */

            If gobjEJBDocumento.nid <> "" Then
                ' The response is linked to the new document id before it is sent, so the service
                ' stores it under that document.
                resp(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoSolicitudInfraestructura = resp(0)
                txtEstado.Text = gobjEJBDocumento.estado_documento
                txtCodigo.Text = gobjEJBDocumento.nid
                Dim lCifrado As New WSEDIV2ControlEJB.ClsCifrado
                Dim pRetorno As String = ""
                Dim pCifrado As String = ""
                '***********ESTO DEBE IR EN TODAS LAS OPERACIONES******************
                '/*Se encriptan los Valores*/
                ' Only the document id is encrypted, using the key from PAR_ControlMensajes. The
                ' service receives it together with resp(0) and the user credentials.
                pCifrado = gobjEJBDocumento.nid.ToString
                '/*Se encripta a partir de la cadena anterior a cambiar por el estado del equipo*/
                lCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, pCifrado)


                '/* LLAMADO AL METODO comunicacion respuesta,*/
                '/*se le pasa el cifrado del EstadoDePaquete, el Validausr, el numero de Documento*/
                pRetorno = WS_WSEDIV2ControlEJB.SolInfraestructuraDocumento(resp(0), PAR_ClsValidaUsuario, lCifrado.PCifrado)
                lErrores = Not pRetorno.Equals(PAR_ControlMensajes.RespuestaCorrecta)
            Else
                gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.desconocido
                lErrores = True
            End If
            Return Not lErrores
        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Function validaDatos() As Boolean
        Return True
    End Function

#End Region

End Class
