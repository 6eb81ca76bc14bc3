Partial Public Class Form31

    ''' <summary>
    ''' An empty window, opened from its menu item.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
