Partial Public Class Form17

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Text goes into LIKE as typed; no wildcards are added.
        OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = TextBox1.Text
        ' Without clearing, Fill would append these rows to the previous search's.
        Me.DataSet181.Clear()
        OleDbDataAdapter1.Fill(Me.DataSet181)

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.Update(DataSet181._ÅK_8___prov)
        MessageBox.Show("Databasen är uppdaterad")

    End Sub
End Class
