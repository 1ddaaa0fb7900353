' Stand-in for the web service WSEDIV2ControlEJB of the port system, which is not available here:
' an in-process replacement of its server that keeps users, the voyages' requests, documents,
' signatures and the history of each document in one XML file, whose path the caller sets in Url.

Imports System.IO
Imports System.Xml.Serialization

Public Class ClsConsecutivo
    Public naviera As String
    Public ultimo As Integer
End Class

''' <summary>All that the service keeps.</summary>
Public Class Almacen
    Public Usuarios As New List(Of ClsUsuario)
    Public Solicitudes As New List(Of ClsSolInfraRespuesta)
    Public Documentos As New List(Of ClsDocumento)
    Public Firmas As New List(Of ClsFirma)
    Public Incidencias As New List(Of ClsIncidencia)
    Public Consecutivos As New List(Of ClsConsecutivo)
End Class

Public Class WSEDIV2ControlEJBService
    Private Shared ReadOnly serializador As New XmlSerializer(GetType(Almacen))

    ''' <summary>The path of the XML file that keeps the service's data.</summary>
    Public Property Url As String

    Private Function Abrir() As Almacen
        Using lector As New StreamReader(Url)
            Return CType(serializador.Deserialize(lector), Almacen)
        End Using
    End Function

    Private Sub Guardar(almacen As Almacen)
        Using escritor As New StreamWriter(Url)
            serializador.Serialize(escritor, almacen)
        End Using
    End Sub

    Private Shared Function Documento(almacen As Almacen, nid As Integer) As ClsDocumento
        Dim doc As ClsDocumento = almacen.Documentos.Find(Function(d) d.nid = CStr(nid))
        If doc Is Nothing Then Throw New ArgumentException("El documento " & nid & " no existe")
        Return doc
    End Function

    Private Shared Function Usuario(almacen As Almacen, nidusuario As String) As ClsUsuario
        Return almacen.Usuarios.Find(Function(u) u.nidusuario = nidusuario)
    End Function

    Private Shared Sub Registrar(almacen As Almacen, nid As String, operacion As String, valida As ClsValidaUsuario)
        almacen.Incidencias.Add(New ClsIncidencia With {.nid = nid, .operacion = operacion, .usuario = Usuario(almacen, valida.nidusuario).NUsuario, .fecha = Now})
    End Sub

    ''' <summary>The user with this sign-in name, or Nothing.</summary>
    Public Function UsuarioConsulta(NUsuario As String) As ClsUsuario
        Return Abrir().Usuarios.Find(Function(u) u.NUsuario = NUsuario)
    End Function

    ''' <summary>The requests of a voyage, or Nothing for a voyage with none.</summary>
    Public Function SolInfraConsulta(vid As Integer, valida As ClsValidaUsuario, cifrado As String) As ClsSolInfraRespuesta()
        Dim solicitudes As List(Of ClsSolInfraRespuesta) = Abrir().Solicitudes.FindAll(Function(s) s.vid = vid)
        If solicitudes.Count = 0 Then Return Nothing
        Return solicitudes.ToArray()
    End Function

    ''' <summary>The request stored under a document.</summary>
    Public Function SolInfraConsultaEdiV2(nid As Integer, valida As ClsValidaUsuario, cifrado As String) As ClsSolInfraRespuesta
        Return Documento(Abrir(), nid).documentoSolicitudInfraestructura
    End Function

    Public Function DocumentoConsulta(nid As Integer, valida As ClsValidaUsuario, cifrado As ClsCifrado) As ClsDocumento
        Return Documento(Abrir(), nid)
    End Function

    ''' <summary>
    ''' Stores the request under its document (niddocumento) and answers "OK", the session's
    ''' RespuestaCorrecta. An unknown document is a fault.
    ''' </summary>
    Public Function SolInfraestructuraDocumento(solicitud As ClsSolInfraRespuesta, valida As ClsValidaUsuario, cifrado As String) As String
        Dim almacen As Almacen = Abrir()
        Documento(almacen, solicitud.niddocumento).documentoSolicitudInfraestructura = solicitud
        Registrar(almacen, solicitud.niddocumento, "Grabado", valida)
        Guardar(almacen)
        Return "OK"
    End Function

    ''' <summary>The next number of the consecutive of a naviera.</summary>
    Public Function ConsecutivoDocumento(naviera As String, valida As ClsValidaUsuario, cifrado As String) As Integer
        Dim almacen As Almacen = Abrir()
        Dim consecutivo As ClsConsecutivo = almacen.Consecutivos.Find(Function(c) c.naviera = naviera)
        If consecutivo Is Nothing Then
            consecutivo = New ClsConsecutivo With {.naviera = naviera}
            almacen.Consecutivos.Add(consecutivo)
        End If
        consecutivo.ultimo += 1
        Guardar(almacen)
        Return consecutivo.ultimo
    End Function

    ''' <summary>Registers a new document, created now by its requesting user, and returns its nid.</summary>
    Public Function DocumentoRegistro(documento As ClsDocumento, valida As ClsValidaUsuario, cifrado As String) As String
        Dim almacen As Almacen = Abrir()
        documento.nid = CStr(almacen.Documentos.Count + 1)
        documento.fechacreacion = Now
        documento.usuario_Solicitante = Usuario(almacen, documento.usuario_Solicitante.nidusuario)
        almacen.Documentos.Add(documento)
        Registrar(almacen, documento.nid, "Registro", valida)
        Guardar(almacen)
        Return documento.nid
    End Function

    Public Function DocumentoAsignacion(nid As Integer, nidusuario As String, valida As ClsValidaUsuario, cifrado As String) As Boolean
        Dim almacen As Almacen = Abrir()
        Documento(almacen, nid).nidusuario_asignado = nidusuario
        Registrar(almacen, nid, "Asignación a " & Usuario(almacen, nidusuario).NUsuario, valida)
        Guardar(almacen)
        Return True
    End Function

    Public Function CambioDeEstado(nid As Integer, estado As Integer, descripcion As String, valida As ClsValidaUsuario, cifrado As String) As Boolean
        Dim almacen As Almacen = Abrir()
        Dim doc As ClsDocumento = Documento(almacen, nid)
        doc.estado_documento = estado
        doc.nidestado_documento = estado
        doc.descripcion_estado_documento = descripcion
        Registrar(almacen, nid, "Cambio de estado a " & descripcion, valida)
        Guardar(almacen)
        Return True
    End Function

    ''' <summary>Keeps the signature of a document with its signer and the date.</summary>
    Public Function FirmaDocumento(nid As Integer, firma As String, valida As ClsValidaUsuario, cifrado As String) As Boolean
        Dim almacen As Almacen = Abrir()
        Documento(almacen, nid)
        Dim firmante As ClsUsuario = Usuario(almacen, valida.nidusuario)
        almacen.Firmas.Add(New ClsFirma With {.nid = CStr(nid), .firmante = firmante.nombre & " " & firmante.apellido_Paterno & " " & firmante.apellido_Materno, .fecha = Now, .firma = firma})
        Registrar(almacen, nid, "Firma", valida)
        Guardar(almacen)
        Return True
    End Function

    ''' <summary>The last signature of a document, or Nothing.</summary>
    Public Function FirmaConsulta(nid As Integer, valida As ClsValidaUsuario, cifrado As String) As ClsFirma
        Return Abrir().Firmas.FindLast(Function(f) f.nid = CStr(nid))
    End Function

    ''' <summary>The history of a document, oldest first.</summary>
    Public Function IncidenciasConsulta(nid As Integer, valida As ClsValidaUsuario, cifrado As String) As ClsIncidencia()
        Return Abrir().Incidencias.FindAll(Function(i) i.nid = CStr(nid)).ToArray()
    End Function
End Class
