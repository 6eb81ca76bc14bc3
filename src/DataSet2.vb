''' <summary>
''' The typed data set that Form3 fills and saves: the table "Parkering" with the columns of its SELECT.
''' </summary>
Public Class DataSet2
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Parkering").Columns
            .Add("Innehavare", GetType(String))
            .Add("Betalt", GetType(Integer))
            .Add("P-plats nr", GetType(Integer))
            .Add("Kö 1", GetType(String))
            .Add("Kö 2", GetType(String))
            .Add("Kö 3", GetType(String))
            .Add("Löpnummer", GetType(Integer))
        End With
    End Sub

    Public ReadOnly Property Parkering() As DataTable
        Get
            Return Tables("Parkering")
        End Get
    End Property

End Class
