''' <summary>
''' The control answers and the keys with which the session ciphers what it sends to the
''' services of the port system.
''' </summary>
Public Class clControlMensajes
    Public RespuestaCorrecta As String
    Public CifradoDocumento As String
    Public CifradoDocumentoPlaneacion As String

    ''' <summary>Returns the control answers and keys now in force.</summary>
    Public Function ActualizaControlMensajes() As clControlMensajes
        Return New clControlMensajes With {.RespuestaCorrecta = "OK", .CifradoDocumento = "EDIV2.Documento", .CifradoDocumentoPlaneacion = "EDIV2.Planeacion"}
    End Function
End Class
