''' <summary>
''' The program's report class for CrystalReport3.rpt, whose report definition the first commit lacks.
''' </summary>
Public Class CrystalReport3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
