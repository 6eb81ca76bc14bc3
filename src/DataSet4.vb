''' <summary>
''' The typed data set that Form5 fills and saves: the table "Kassa" with the columns of its SELECT.
''' </summary>
Public Class DataSet4
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Kassa").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Lärare", GetType(String))
            .Add("Kontanter", GetType(Integer))
            .Add("Dokument", GetType(String))
            .Add("Ärende", GetType(String))
            .Add("Övrigt", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Kassa() As DataTable
        Get
            Return Tables("Kassa")
        End Get
    End Property

End Class
