''' <summary>
''' The data set that Form48 creates, clears and fills; no window binds a grid to it or saves it.
''' </summary>
Public Class DataSet27
    Inherits DataSet
End Class
