''' <summary>
''' Opens other windows on button clicks: one button shows a new Form49 and the other a new Form52,
''' each modeless, so this form stays usable.
''' </summary>
Public Class Form51

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mittaktuellaformulär As Form49
        mittaktuellaformulär = New Form49
        mittaktuellaformulär.Show()
        ' Clearing the local reference does not close the form just shown; it stays open after
        ' this handler returns.
        mittaktuellaformulär = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim mittaktuellaformulär As Form52
        mittaktuellaformulär = New Form52
        mittaktuellaformulär.Show()
        mittaktuellaformulär = Nothing
    End Sub
End Class
