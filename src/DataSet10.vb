''' <summary>
''' The typed data set that Form9 fills and saves: the table "Vikarier" with the columns of its SELECT.
''' </summary>
Public Class DataSet10
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Vikarier").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Vikarie", GetType(String))
            .Add("Adress", GetType(String))
            .Add("Postnummer", GetType(String))
            .Add("Ort", GetType(String))
            .Add("Telefon", GetType(String))
            .Add("Datumfrån", GetType(Date))
            .Add("Datumtill", GetType(Date))
            .Add("Undervisningstimmar", GetType(Integer))
            .Add("Förberedelse", GetType(Integer))
            .Add("Övrigt", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Vikarier() As DataTable
        Get
            Return Tables("Vikarier")
        End Get
    End Property

End Class
