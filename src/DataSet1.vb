''' <summary>
''' The data set that Form3 creates; no window binds a grid to it or saves it.
''' </summary>
Public Class DataSet1
    Inherits DataSet
End Class
