''' <summary>
''' The typed data set that Form14 fills and saves: the table "Hemadresser" with the columns of its SELECT.
''' </summary>
Public Class DataSet15
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Hemadresser").Columns
            .Add("Löpnumer", GetType(Integer))
            .Add("Lärare", GetType(String))
            .Add("Gatuadress", GetType(String))
            .Add("Postnummer", GetType(String))
            .Add("Ort", GetType(String))
            .Add("Hemtelefon", GetType(String))
            .Add("Mobil", GetType(String))
            .Add("Telefon arb", GetType(String))
            .Add("Skola", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Hemadresser() As DataTable
        Get
            Return Tables("Hemadresser")
        End Get
    End Property

End Class
