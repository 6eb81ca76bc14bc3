''' <summary>
''' The data set that Form50 creates, clears and fills; no window binds a grid to it or saves it.
''' </summary>
Public Class DataSet28
    Inherits DataSet
End Class
