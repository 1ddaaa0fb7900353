Imports BuquesSolInfraestructura
Imports Infragistics.Win.UltraWinGrid
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' The start: does the port system's part for the request window and no more. It signs a user in
''' from the service's store (a plain stand-in for the sign-in: the name, no password), then opens
''' a new request for a voyage, or an existing document by id, with the request's role.
''' Ejemplo.exe store.xml user viaje vid
''' Ejemplo.exe store.xml user documento nid [initial action]
''' </summary>
Public Module Programa

    Public Sub Main(ByVal args() As String)
        Application.Run(Abrir(args))
    End Sub

    Public Function Abrir(ByVal args() As String) As documentoSolInfraestructura
        WS_WSEDIV2ControlEJB.Url = args(0)
        PAR_ValidaUsuario = WS_WSEDIV2ControlEJB.UsuarioConsulta(args(1))
        If PAR_ValidaUsuario Is Nothing Then Throw New ArgumentException("Usuario desconocido: " & args(1))
        PAR_DatosUsuario = PAR_ValidaUsuario
        PAR_ClsValidaUsuario = New ClsValidaUsuario With {.nidusuario = PAR_ValidaUsuario.nidusuario, .nidempresa = PAR_ValidaUsuario.nidempresa}
        PAR_ControlMensajes = New clControlMensajes().ActualizaControlMensajes()

        Dim ventana As New documentoSolInfraestructura
        If args(2) = "viaje" Then
            Dim padre As New VentanaViajes(CInt(args(3)))
            padre.Show()
            ventana.Init(CType(100, enumEstadoDeDocumento), enumTipoDocumento.SolInfraestructura, enumRolesUsuario.AgenteNaviero, 0, padre)
        Else
            Dim nid As Integer = CInt(args(3))
            Dim documento As ClsDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, New ClsCifrado With {.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)})
            Dim accion As enumAccionesDeDocumento = enumAccionesDeDocumento.sinAccion
            If args.Length > 4 Then accion = [Enum].Parse(GetType(enumAccionesDeDocumento), args(4))
            ventana.Init(documento.estado_documento, enumTipoDocumento.SolInfraestructura, enumRolesUsuario.AgenteNaviero, nid, Nothing, accion)
        End If
        ventana.Show()
        Return ventana
    End Function

End Module

''' <summary>The port system's list of voyages, on the voyage whose request is opened.</summary>
Public Class VentanaViajes
    Inherits Form

    Public UltraGrid1 As New UltraGrid With {.Dock = DockStyle.Fill}
    Private ReadOnly datos As New DS_Auxiliar

    Public Sub New(ByVal vid As Integer)
        Text = "Viajes"
        datos.SOL_INFRA_VIAJES.AddSOL_INFRA_VIAJESRow(vid, "", "")
        UltraGrid1.DataSource = datos.SOL_INFRA_VIAJES
        Controls.Add(UltraGrid1)
    End Sub
End Class
