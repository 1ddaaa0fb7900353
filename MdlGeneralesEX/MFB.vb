''' <summary>
''' What the port system calls on every document window.
''' </summary>
Public Interface MFB
    Function actualizacionDeDocumento() As Boolean
    Sub EnlazarControles()
    Sub habilitarDeshabilitarCaptura()
    Sub obtenerDocumento(ByVal nid As Integer)
    Function ValidaCampos() As Integer
End Interface
