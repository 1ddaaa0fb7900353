Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report of the request for the use of port infrastructure, printed from the rows of
''' DS_Auxiliar.
''' </summary>
Public Class CrSolInfra
    Inherits ReportClass
End Class
