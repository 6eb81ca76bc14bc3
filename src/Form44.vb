Partial Public Class Form44

    ''' <summary>
    ''' An empty window: the first commit holds nothing of it but the menu item that opens it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
