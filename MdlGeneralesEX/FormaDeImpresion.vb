''' <summary>
''' The window that shows a report before it is printed.
''' </summary>
Public Class FormaDeImpresion
    Inherits Form

    Public CrystalReportViewer1 As New CrystalDecisions.Windows.Forms.CrystalReportViewer With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Impresión"
        ClientSize = New Size(640, 600)
        Controls.Add(CrystalReportViewer1)
    End Sub
End Class
