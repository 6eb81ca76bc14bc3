''' <summary>
''' The typed data set that Form16 fills and saves: the table "ÅK 7 - prov" with the columns of its SELECT.
''' </summary>
Public Class DataSet17
    Inherits DataSet

    Public Sub New()
        With Tables.Add("ÅK 7 - prov").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Ämne", GetType(String))
            .Add("Lärare", GetType(String))
            .Add("Elev", GetType(String))
            .Add("Resultat prov 1", GetType(String))
            .Add("Resultat prov 2", GetType(String))
            .Add("Resultat prov 3", GetType(String))
            .Add("Resultat prov 4", GetType(String))
            .Add("Resultat prov 5", GetType(String))
        End With
    End Sub

    Public ReadOnly Property _ÅK_7___prov() As DataTable
        Get
            Return Tables("ÅK 7 - prov")
        End Get
    End Property

End Class
