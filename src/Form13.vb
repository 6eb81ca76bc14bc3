Public Class Form13

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'fyller tabellen med skivor
        OleDbDataAdapter1.SelectCommand.Parameters("elev/lärare").Value = TextBox1.Text
        ' Clear first, or Fill adds these rows to the previous search's rows.
        DataSet141.Clear()
        OleDbDataAdapter1.Fill(DataSet141)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rows changed elsewhere since Fill match no original values, so Update throws.
        OleDbDataAdapter1.Update(DataSet141.Utlånat)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
