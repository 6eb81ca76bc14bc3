' Button2 fills DataSet101 through OleDbDataAdapter1, using TextBox1 as the vikarie parameter, and
' Button1 writes edits in its Vikarier table back through the same adapter.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.SelectCommand.Parameters("vikarie").Value = TextBox1.Text
        ' Without clearing, Fill would add the new query's rows to those left from an earlier
        ' search.
        DataSet101.Clear()
        OleDbDataAdapter1.Fill(DataSet101)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter1.Update(DataSet101.Vikarier)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs)
    End Sub
End Class
