' Stand-in for System.Data.OleDb.OleDbType: the members that the designers name.

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Boolean] = 11
        WChar = 130
        DBDate = 133
        DBTimeStamp = 135
        VarWChar = 202
    End Enum

End Namespace
