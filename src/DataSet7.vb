''' <summary>
''' The typed data set that Form8 fills and saves: the table "AVmedia" with the columns of its SELECT.
''' </summary>
Public Class DataSet7
    Inherits DataSet

    Public Sub New()
        With Tables.Add("AVmedia").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Lärare", GetType(String))
            .Add("Mediatyp", GetType(String))
            .Add("Titel", GetType(String))
            .Add("Författare", GetType(String))
            .Add("Förfallodag", GetType(Date))
        End With
    End Sub

    Public ReadOnly Property AVmedia() As DataTable
        Get
            Return Tables("AVmedia")
        End Get
    End Property

End Class
