Imports System.Data.OleDb
Partial Public Class Form6

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Text reaches LIKE unchanged; without typed wildcards, only exact names match.
        OleDbDataAdapter1.SelectCommand.Parameters("lärare").Value = TextBox1.Text
        ' Fill adds to existing rows; clearing drops earlier search results.
        DataSet51.Clear()
        OleDbDataAdapter1.Fill(DataSet51)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter1.Update(DataSet51.Pedagogisklunch)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
