''' <summary>
''' Searches a database by the text in TextBox1 and saves edits to the Telefonnummer table back to
''' it.
''' </summary>
Public Class Form15

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Set the parameter before Fill, because the select query reads it when it runs.
        OleDbDataAdapter1.SelectCommand.Parameters("lärare/elev/rektor").Value = TextBox1.Text
        ' Clearing first stops rows from an earlier search staying next to the new results.
        DataSet161.Clear()
        OleDbDataAdapter1.Fill(DataSet161)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Update sends only the rows that were added, changed or deleted since the last load or
        ' save.
        OleDbDataAdapter1.Update(DataSet161.Telefonnummer)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
