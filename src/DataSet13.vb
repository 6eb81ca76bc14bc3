''' <summary>
''' The typed data set that Form12 fills and saves: the table "Inpasseringskort" with the columns of its SELECT.
''' </summary>
Public Class DataSet13
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Inpasseringskort").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Lärare", GetType(String))
            .Add("Kortnummer", GetType(Integer))
            .Add("Lokal/sal", GetType(String))
            .Add("Skola/enhet", GetType(String))
            .Add("Återlämnad", GetType(Boolean))
        End With
    End Sub

    Public ReadOnly Property Inpasseringskort() As DataTable
        Get
            Return Tables("Inpasseringskort")
        End Get
    End Property

End Class
