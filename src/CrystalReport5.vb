''' <summary>
''' The program's report class for CrystalReport5.rpt, whose report definition is missing.
''' </summary>
Public Class CrystalReport5
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
