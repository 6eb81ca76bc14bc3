''' <summary>
''' The typed data set that Form52 fills and saves: the table "Användare" with the columns of its SELECT.
''' </summary>
Public Class DataSet29
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Användare").Columns
            .Add("Användare", GetType(String))
            .Add("Lösen", GetType(String))
            .Add("Nivå", GetType(String))
            .Add("Löpnummer", GetType(Integer))
        End With
    End Sub

    Public ReadOnly Property Användare() As DataTable
        Get
            Return Tables("Användare")
        End Get
    End Property

End Class
