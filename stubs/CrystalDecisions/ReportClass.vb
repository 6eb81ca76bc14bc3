' Stand-in for Crystal Reports' CrystalDecisions.CrystalReports.Engine.ReportClass and its PrintOptions.
' Crystal Reports is a report engine that cannot be had here: a report holds its print options and
' nothing else.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Public ReadOnly Property PrintOptions() As New PrintOptions
    End Class

    Public Class PrintOptions
        Public Property PaperOrientation() As [Shared].PaperOrientation
        Public Property PaperSize() As [Shared].PaperSize
        Public Property PaperSource() As [Shared].PaperSource
        Public Property PrinterDuplex() As [Shared].PrinterDuplex
    End Class

End Namespace
