''' <summary>
''' The typed data set that Form19 fills and saves: the table "Utvecklingssamtal ÅK 7" with the columns of its SELECT.
''' </summary>
Public Class DataSet20
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Utvecklingssamtal ÅK 7").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Elev", GetType(String))
            .Add("Lärare", GetType(String))
            .Add("Förälder 1", GetType(String))
            .Add("Förälder 2", GetType(String))
            .Add("Överenskommet 1", GetType(String))
            .Add("Överenskommet 2", GetType(String))
            .Add("Överenskommet 3", GetType(String))
            .Add("Överenskommet 4", GetType(String))
            .Add("Överenskommet 5", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Utvecklingssamtal_ÅK_7() As DataTable
        Get
            Return Tables("Utvecklingssamtal ÅK 7")
        End Get
    End Property

End Class
