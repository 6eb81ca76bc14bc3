''' <summary>
''' The typed data set that Form13 fills and saves: the table "Utlånat" with the columns of its SELECT.
''' </summary>
Public Class DataSet14
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Utlånat").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Elev/lärare", GetType(String))
            .Add("Utlånat", GetType(String))
            .Add("Datum", GetType(Date))
            .Add("Återställt", GetType(Date))
            .Add("Emmotagetav", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Utlånat() As DataTable
        Get
            Return Tables("Utlånat")
        End Get
    End Property

End Class
