''' <summary>
''' The typed data set that Form15 fills and saves: the table "Telefonnummer" with the columns of its SELECT.
''' </summary>
Public Class DataSet16
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Telefonnummer").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Lärare/elev/rektor", GetType(String))
            .Add("Hemtelefon", GetType(String))
            .Add("Mobil", GetType(String))
            .Add("Arbete", GetType(String))
            .Add("Skoltelefon", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Telefonnummer() As DataTable
        Get
            Return Tables("Telefonnummer")
        End Get
    End Property

End Class
