Partial Public Class Form23

    ''' <summary>
    ''' InitializeComponent only sets size and title; no entry fields exist yet.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
