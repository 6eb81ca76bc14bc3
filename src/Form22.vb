Partial Public Class Form22

    ''' <summary>
    ''' InitializeComponent adds no controls, so this window shows only its title.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
