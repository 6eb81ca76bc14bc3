Partial Public Class Form24

    ''' <summary>
    ''' The form gets just its size and title here; no controls are added.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
