Imports System.IO
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the window as the example does, on a fresh copy of the sample store.</summary>
Public MustInherit Class Prueba
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own temporary copy of the store. The same path goes to the service client
    ''' through Url and to the window as its first argument, so both read and write one store.
    ''' </summary>
    Protected ReadOnly almacen As String = Path.GetTempFileName()
    Protected ReadOnly servicio As New WSEDIV2ControlEJBService With {.Url = almacen}
    ''' <summary>How many message boxes the last opening or click showed.</summary>
    Protected mensajes As Integer

    ''' <summary>
    ''' The file from GetTempFileName already exists and is empty, so the copy must overwrite it.
    ''' </summary>
    Protected Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "almacen.xml"), almacen, True)
    End Sub

    ''' <summary>Runs an action, closing each message box it shows; returns how many it showed.</summary>
    Protected Shared Function CerrandoMensajes(ByVal accion As Action) As Integer
        ' Counts every modal form closed while the action runs. If no dialog appears, the count is
        ' 0.
        Dim cerrados As Integer = 0
        ' A Windows Forms timer ticks only while a message loop runs on this thread. The action
        ' itself runs synchronously, so each tick comes from inside a dialog's modal loop, and a
        ' dialog stays open for about one 100 ms interval.
        Using reloj As New Timer With {.Interval = 100}
            AddHandler reloj.Tick, Sub()
                                       ' The modal forms are copied to a list first, because Close
                                       ' removes forms from Application.OpenForms during the loop.
                                       For Each modal As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                           modal.Close()
                                           cerrados += 1
                                       Next
                                   End Sub
            reloj.Start()
            accion()
        End Using
        Return cerrados
    End Function

    ''' <summary>
    ''' The store path is put in front of the caller's arguments. An optional fourth argument names
    ''' an action to run on opening.
    ''' </summary>
    Protected Function Abrir(ByVal ParamArray args() As String) As documentoSolInfraestructura
        Dim ventana As documentoSolInfraestructura = Nothing
        mensajes = CerrandoMensajes(Sub() ventana = Ejemplo.Programa.Abrir({almacen}.Concat(args).ToArray()))
        Return ventana
    End Function

    Protected Sub Pulsar(ByVal boton As ToolStripItem)
        ' This overwrites the count, so after each call mensajes reflects only this click.
        mensajes = CerrandoMensajes(AddressOf boton.PerformClick)
    End Sub

    ''' <summary>Creates and saves the request of a voyage as a user would.</summary>
    Protected Sub Crear(ByVal usuario As String, ByVal viaje As String)
        ' The window is disposed after saving, so a later opening of the document starts from what
        ' was stored.
        Using ventana As documentoSolInfraestructura = Abrir(usuario, "viaje", viaje)
            Pulsar(ventana.BarraSuperior1.tlbarBtnGrabar)
        End Using
    End Sub

    Protected Function Documento(ByVal nid As Integer) As ClsDocumento
        Return servicio.DocumentoConsulta(nid, Nothing, Nothing)
    End Function

    Protected Shared Function Ventana(Of T As Form)() As T
        ' Returns Nothing when no window of that type is open and throws if there are two, so
        ' tests dispose a print window before opening another.
        Return Application.OpenForms.OfType(Of T).SingleOrDefault()
    End Function

    Protected Shared Function Control(ByVal ventana As Form, ByVal nombre As String) As Control
        ' The search goes into nested containers and takes the first match. It throws when nothing
        ' matches.
        Return ventana.Controls.Find(nombre, True)(0)
    End Function

    Protected Shared Function Texto(ByVal ventana As Form, ByVal nombre As String) As String
        Return Control(ventana, nombre).Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' All tests share Application.OpenForms, which is why parallel runs are off for the
        ' assembly. The forms are copied before disposing because disposing removes them from the
        ' collection.
        For Each ventana As Form In Application.OpenForms.Cast(Of Form).ToList()
            ventana.Dispose()
        Next
        File.Delete(almacen)
    End Sub
End Class
