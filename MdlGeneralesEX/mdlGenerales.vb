Imports System.Security.Cryptography
Imports System.Text
Imports MdlGeneralesEX.WSEDIV2ControlEJB

''' <summary>
''' The enums, the session globals and the helpers that the document windows share.
''' </summary>
Public Module mdlGenerales

    Public Enum enumEstadoDeDocumento
        desconocido = 0
        Nuevo = 1
        Creado = 2
        Rechazado = 3
        Aprobado = 4
        Grabada
        Revertido
        Elaborada
        Registrada
        enviada
        cancelada
        enviadaEDI
    End Enum

    Public Enum enumTipoDocumento
        SolInfraestructura = 1
    End Enum

    Public Enum enumRolesUsuario
        AgenteNaviero = 1
    End Enum

    Public Enum enumAccionesDeDocumento
        sinAccion
        AprobarDocumento
        AutoasignarDocumento
        CopiarDocumento
        GuardarDocumento
        ImpresionDocumento
        IncidenciasDocumento
        NuevoDocumento
        RechazarDocumento
        validarFirma
    End Enum

    Public gEstadoDocumentoActual As enumEstadoDeDocumento
    Public gTipoDocumento As enumTipoDocumento
    Public gobjParent As Object
    Public gobjEJBDocumento As ClsDocumento
    Public gblnHuboCambios As Boolean
    Public PAR_ControlMensajes As clControlMensajes

    ''' <summary>The signed-in user; the host signs the user in and sets these three.</summary>
    Public PAR_ValidaUsuario As ClsUsuario
    Public PAR_DatosUsuario As ClsUsuario
    Public PAR_ClsValidaUsuario As ClsValidaUsuario

    Public WS_WSEDIV2ControlEJB As New WSEDIV2ControlEJBService

    ''' <summary>RespuestaCorrecta when the signed-in user holds the role, else a message.</summary>
    Public Function tieneElRolUsuario(ByVal rol As enumRolesUsuario) As String
        If PAR_DatosUsuario.roles.Contains(rol) Then Return PAR_ControlMensajes.RespuestaCorrecta
        Return "El usuario no tiene el rol " & rol.ToString()
    End Function

    ''' <summary>Empties the text editors inside a control.</summary>
    Public Sub limpiarControles(ByVal control As Control)
        For Each hijo As Control In control.Controls
            If TypeOf hijo Is Infragistics.Win.UltraWinEditors.UltraTextEditor Then hijo.Text = ""
            limpiarControles(hijo)
        Next
    End Sub

    ''' <summary>Ciphers a value with a key (AES), in Base64.</summary>
    Public Function Encriptado(ByVal clave As String, ByVal valor As String) As String
        Using aes As Aes = Aes.Create()
            aes.Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(clave))
            aes.IV = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(clave))
            Dim datos() As Byte = Encoding.UTF8.GetBytes(If(valor, ""))
            Return Convert.ToBase64String(aes.CreateEncryptor().TransformFinalBlock(datos, 0, datos.Length))
        End Using
    End Function

End Module
