''' <summary>
''' The typed data set that Form7 fills and saves: the table "Almanacka" with the columns of its SELECT.
''' </summary>
Public Class DataSet6
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Almanacka").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Lärare/rektor", GetType(String))
            .Add("Datum", GetType(Date))
            .Add("Klockan", GetType(Integer))
            .Add("Plats", GetType(String))
            .Add("ärende", GetType(String))
            .Add("Sal", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Almanacka() As DataTable
        Get
            Return Tables("Almanacka")
        End Get
    End Property

End Class
