''' <summary>
''' The program's report class for CrystalReport2.rpt, whose report definition is missing.
''' </summary>
Public Class CrystalReport2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
