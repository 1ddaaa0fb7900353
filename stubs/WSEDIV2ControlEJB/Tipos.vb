' Stand-in for the client types of the web service WSEDIV2ControlEJB, which is not available
' here: the messages the port system exchanges with it, with the fields its callers use.

''' <summary>The credentials that go with every call.</summary>
Public Class ClsValidaUsuario
    Public nidusuario As String
    Public nidempresa As String
End Class

Public Class ClsCifrado
    Public PCifrado As String
End Class

Public Class ClsUsuario
    Public nidusuario As String
    Public nidempresa As String
    ''' <summary>The user's sign-in name.</summary>
    Public NUsuario As String
    Public nombre As String
    Public apellido_Paterno As String
    Public apellido_Materno As String
    Public roles As Integer()
End Class

Public Class ClsProducto
    Public producto As String
    Public embalaje As String
    Public toneladas As String
    Public area As String
End Class

''' <summary>The request for the use of port infrastructure by one voyage.</summary>
Public Class ClsSolInfraRespuesta
    Public nidsolinfra As Integer
    Public vid As Integer
    Public niddocumento As Integer
    Public ediv2naviera As String
    Public pdia As String
    Public pmes As String
    Public panio As String
    Public nomnaviera As String
    Public domicilionaviera As String
    Public responsablenaviera As String
    Public representante As String
    Public personalidad As String
    Public buque As String
    Public bandera As String
    Public eslora As String
    Public trb As String
    Public impo As String
    Public expo As String
    Public impocarga As String
    Public expocarga As String
    Public tonimpo As String
    Public tonexpo As String
    Public unidimpo As String
    Public unidexpo As String
    Public eta As String
    Public heta As String
    Public pasajeros As Integer
    Public muelle As String
    Public productividad As String
    Public estadia As String
    Public etf As String
    Public hetf As String
    Public turistico As String
    Public puertofijo As String
    Public puertovariable As String
    Public cuotadiaria As String
    Public atraqnoesp As String
    Public atraqesp As String
    Public muellaje As String
    Public embarque As String
    Public moneda As String
    Public productos As ClsProducto()
End Class

Public Class ClsDocumento
    Public nid As String
    Public nidempresa As String
    Public tipodocumento As String
    Public codigo_de_documento As String
    Public fechacreacion As Date
    Public estado_documento As Integer
    Public nidestado_documento As Integer
    Public descripcion_estado_documento As String
    Public usuario_Solicitante As ClsUsuario
    Public nidusuario_asignado As String
    Public documentoSolicitudInfraestructura As ClsSolInfraRespuesta
End Class

''' <summary>The digital signature of a document.</summary>
Public Class ClsFirma
    Public nid As String
    Public firmante As String
    Public fecha As Date
    Public firma As String
End Class

''' <summary>One operation of the service on a document.</summary>
Public Class ClsIncidencia
    Public nid As String
    Public operacion As String
    Public usuario As String
    Public fecha As Date
End Class
