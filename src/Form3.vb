''' <summary>
''' Button2 loads rows into DataSet21 through OleDbDataAdapter1, filtered by the text in TextBox1,
''' and Button1 writes edits to the Parkering table back through that same adapter, so a search
''' should come before saving.
''' </summary>
Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The select command's "innehavare" parameter must be set before Fill, because it chooses
        ' which rows load.
        OleDbDataAdapter1.SelectCommand.Parameters.Item("innehavare").Value = TextBox1.Text

        ' Fill adds to existing rows, so clearing first drops the previous search's results.
        DataSet21.Clear()
        OleDbDataAdapter1.Fill(DataSet21)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Update sends only the rows changed since loading.
        OleDbDataAdapter1.Update(DataSet21.Parkering)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

End Class
