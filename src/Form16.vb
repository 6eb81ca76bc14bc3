''' <summary>
''' Loads rows from OleDbDataAdapter1 into DataSet171, filtered by the "elev" parameter taken from
''' TextBox1 (Button2), and writes edited rows back to the database (Button1).
''' </summary>
Public Class Form16

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = TextBox1.Text
        ' Clearing first keeps rows from an earlier search from remaining beside the new results.
        DataSet171.Clear()
        OleDbDataAdapter1.Fill(DataSet171)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends only the rows changed since the last Fill.
        OleDbDataAdapter1.Update(DataSet171._ÅK_7___prov)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated

    End Sub

End Class
