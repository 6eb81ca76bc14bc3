Imports System.Data.OleDb
Public Class Form14

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Used as a LIKE pattern; without wildcards only exact names match.
        OleDbDataAdapter1.SelectCommand.Parameters("lärare").Value = TextBox1.Text
        ' Clear first, or Fill adds to the previous results.
        DataSet151.Clear()
        OleDbDataAdapter1.Fill(DataSet151)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Fails if a row changed in the database since the search.
        OleDbDataAdapter1.Update(DataSet151.Hemadresser)
        MessageBox.Show("Databasen är uppdaterad")


    End Sub
End Class
