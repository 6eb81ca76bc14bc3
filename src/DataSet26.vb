''' <summary>
''' The typed data set that Form47 fills and saves: the table "Ämnesval" with the columns of its SELECT.
''' </summary>
Public Class DataSet26
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Ämnesval").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Elev", GetType(String))
            .Add("Klass", GetType(String))
            .Add("Ämnesval1", GetType(String))
            .Add("Ämnesval2", GetType(String))
            .Add("Ämnesval3", GetType(String))
            .Add("Ämnesval4", GetType(String))
            .Add("Ämnesval5", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Ämnesval() As DataTable
        Get
            Return Tables("Ämnesval")
        End Get
    End Property

End Class
