''' <summary>
''' Loads rows matching the text box value into a typed dataset through an OLE DB adapter and saves
''' the table's changes back; Button1 must fill the dataset before Button2 has rows to update.
''' </summary>
Public Class Form18

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = Me.TextBox1.Text
        ' Without clearing, Fill would merge the new rows into the earlier search's results.
        Me.DataSet191.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet191)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.OleDbDataAdapter1.Update(Me.DataSet191._ÅK_9___prov)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
