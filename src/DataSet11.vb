''' <summary>
''' The typed data set that Form10 fills and saves: the table "Vikariertj" with the columns of its SELECT.
''' </summary>
Public Class DataSet11
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Vikariertj").Columns
            .Add("Löpnummer", GetType(Integer))
            .Add("Vikarie", GetType(String))
            .Add("Ämne", GetType(String))
            .Add("Undervisninstid", GetType(Integer))
            .Add("Förberedelsetid", GetType(Integer))
            .Add("Datumfrån1", GetType(Date))
            .Add("Datumtill1", GetType(Date))
            .Add("Datumfrån2", GetType(Date))
            .Add("Datumtill2", GetType(Date))
            .Add("Arbetsgivare", GetType(String))
            .Add("Övrigt", GetType(String))
        End With
    End Sub

    Public ReadOnly Property Vikariertj() As DataTable
        Get
            Return Tables("Vikariertj")
        End Get
    End Property

End Class
