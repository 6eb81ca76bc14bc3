''' <summary>
''' The program's report class for CrystalReport4.rpt, whose report definition is missing.
''' </summary>
Public Class CrystalReport4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
