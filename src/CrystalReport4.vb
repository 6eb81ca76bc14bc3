''' <summary>
''' The program's report class for CrystalReport4.rpt, whose report definition the first commit lacks.
''' </summary>
Public Class CrystalReport4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
