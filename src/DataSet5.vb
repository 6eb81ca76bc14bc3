''' <summary>
''' The typed data set that Form6 fills and saves: the table "Pedagogisklunch" with the columns of its SELECT.
''' </summary>
Public Class DataSet5
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Pedagogisklunch").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Lärare", GetType(String))
            .Add("Antal", GetType(Integer))
            .Add("Kupongtyp", GetType(String))
            .Add("Matsal/skola", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Pedagogisklunch() As DataTable
        Get
            Return Tables("Pedagogisklunch")
        End Get
    End Property

End Class
