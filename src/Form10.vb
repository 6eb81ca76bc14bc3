Public Class Form10

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter2.SelectCommand.Parameters("vikarie").Value = TextBox1.Text
        ' Clearing discards unsaved grid edits and keeps earlier search results out of the grid.
        DataSet111.Clear()
        OleDbDataAdapter2.Fill(DataSet111)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A row changed elsewhere since loading matches nothing and throws DBConcurrencyException.
        OleDbDataAdapter2.Update(DataSet111.Vikariertj)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
