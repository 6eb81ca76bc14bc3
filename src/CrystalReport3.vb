''' <summary>
''' The program's report class for CrystalReport3.rpt, whose report definition is missing.
''' </summary>
Public Class CrystalReport3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
