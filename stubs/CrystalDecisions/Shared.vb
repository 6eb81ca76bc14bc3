' Stand-in for Crystal Reports' CrystalDecisions.Shared enums: the members that the designers set.

Namespace Global.CrystalDecisions.Shared

    Public Enum PaperOrientation
        DefaultPaperOrientation
    End Enum

    Public Enum PaperSize
        DefaultPaperSize
    End Enum

    Public Enum PaperSource
        Upper
    End Enum

    Public Enum PrinterDuplex
        [Default]
    End Enum

End Namespace
