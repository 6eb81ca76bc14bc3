''' <summary>
''' The program's report class for CrystalReport6.rpt, whose report definition is missing.
''' </summary>
Public Class CrystalReport6
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
