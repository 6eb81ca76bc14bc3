''' <summary>
''' Fills the dataset with rows matching the text box value, then writes the user's edits back
''' through the same adapter, so a search must come before a save.
''' </summary>
Public Class Form7

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.SelectCommand.Parameters("lärare/rektor").Value = TextBox1.Text
        ' Clearing first keeps rows from an earlier search from mixing with the new results.
        Me.DataSet61.Clear()
        OleDbDataAdapter1.Fill(DataSet61)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends only the Almanacka rows changed since they were loaded.
        OleDbDataAdapter1.Update(DataSet61.Almanacka)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
