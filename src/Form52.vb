Public Class Form52

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A password typed in the grid is saved as its hash; one left as it was is kept as it is.
        For Each rad As DataRow In Me.DataSet291.Användare.Rows
            If (rad.RowState = DataRowState.Added OrElse rad.RowState = DataRowState.Modified AndAlso Not rad("Lösen").Equals(rad("Lösen", DataRowVersion.Original))) AndAlso Not rad.IsNull("Lösen") Then
                rad("Lösen") = Form50.Lösenhash(rad("Lösen"))
            End If
        Next
        OleDbDataAdapter1.Update(Me.DataSet291.Användare)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text
        DataSet291.Clear()
        OleDbDataAdapter1.Fill(DataSet291)

    End Sub
End Class
