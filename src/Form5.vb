Imports System.Data.OleDb

Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Writes each added, changed or deleted row of the Kassa table back through the adapter;
        ' if this throws, the message below is never shown.
        OleDbDataAdapter1.Update(DataSet41.Kassa)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The select query's "lärare" filter is taken from TextBox1's text before refilling.
        OleDbDataAdapter1.SelectCommand.Parameters("lärare").Value = TextBox1.Text
        ' Cleared first so Fill replaces the previous query's rows instead of merging into them.
        DataSet41.Clear()
        OleDbDataAdapter1.Fill(DataSet41)
    End Sub
End Class
