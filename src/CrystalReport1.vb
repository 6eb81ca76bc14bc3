''' <summary>
''' The program's report class for CrystalReport1.rpt, whose report definition is missing.
''' </summary>
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
