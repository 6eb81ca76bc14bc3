''' <summary>
''' The program's report class for CrystalReport5.rpt, whose report definition the first commit lacks.
''' </summary>
Public Class CrystalReport5
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
