Public Class Form52

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.Update(Me.DataSet291.Användare)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text
        DataSet291.Clear()
        OleDbDataAdapter1.Fill(DataSet291)

    End Sub
End Class
