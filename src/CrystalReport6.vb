''' <summary>
''' The program's report class for CrystalReport6.rpt, whose report definition the first commit lacks.
''' </summary>
Public Class CrystalReport6
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
