''' <summary>
''' The typed data set that Form20 fills and saves: the table "Utvecklingssamtal ÅK 8" with the columns of its SELECT.
''' </summary>
Public Class DataSet22
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Utvecklingssamtal ÅK 8").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Elev", GetType(String))
            .Add("Lärare", GetType(String))
            .Add("Förälder 1", GetType(String))
            .Add("Förälder 2", GetType(String))
            .Add("Att diskutera 1", GetType(String))
            .Add("Att diskutera 2", GetType(String))
            .Add("Att diskutera 3", GetType(String))
            .Add("Att diskutera 4", GetType(String))
            .Add("Att diskutera 5", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Utvecklingssamtal_ÅK_8() As DataTable
        Get
            Return Tables("Utvecklingssamtal ÅK 8")
        End Get
    End Property

End Class
