' Stand-in for the Crystal Reports engine and viewer, which are not available here: a report
' keeps the data and the print options it is given, and the viewer shows that data as text,
' one line for each column of each row of the report's tables. No report layout is drawn.

Imports System.Data

Namespace [Shared]
    Public Enum PaperSize
        DefaultPaperSize
        PaperLetter
    End Enum

    Public Enum PaperOrientation
        DefaultPaperOrientation
        Portrait
        Landscape
    End Enum
End Namespace

Namespace CrystalReports.Engine
    Public Class PrintOptions
        Public Property PaperSize As [Shared].PaperSize
        Public Property PaperOrientation As [Shared].PaperOrientation
    End Class

    Public Class ReportDocument
        Friend Datos As DataSet

        Public ReadOnly Property PrintOptions As New PrintOptions

        Public Sub SetDataSource(dataSet As DataSet)
            Datos = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private informe As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
        End Sub

        Public Property ReportSource As Object
            Get
                Return informe
            End Get
            Set(value As Object)
                informe = value
                Dim texto As New System.Text.StringBuilder
                For Each tabla As DataTable In CType(value, CrystalReports.Engine.ReportDocument).Datos.Tables
                    For Each fila As DataRow In tabla.Rows
                        texto.AppendLine("[" & tabla.TableName & "]")
                        For Each columna As DataColumn In tabla.Columns
                            texto.AppendLine(columna.ColumnName & ": " & fila(columna).ToString())
                        Next
                    Next
                Next
                Text = texto.ToString()
            End Set
        End Property
    End Class
End Namespace
