''' <summary>
''' Looks up and saves records through two separate adapter and dataset pairs: Button1 and Button3
''' fill a dataset using TextBox1 or TextBox2 as the elev parameter, and Button2 and Button4 write
''' the Utvecklingssamtal_ÅK_8 table changes back through the same adapter.
''' </summary>
Public Class Form20

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = TextBox1.Text
        ' Clearing first stops rows from an earlier lookup mixing with the new ones, because Fill
        ' adds to tables already in the dataset.
        DataSet221.Clear()
        OleDbDataAdapter1.Fill(DataSet221)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        OleDbDataAdapter2.SelectCommand.Parameters("elev").Value = TextBox2.Text
        DataSet231.Clear()
        OleDbDataAdapter2.Fill(DataSet231)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Only rows changed since the last fill are written back.
        OleDbDataAdapter2.Update(DataSet231.Utvecklingssamtal_ÅK_8)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        OleDbDataAdapter1.Update(DataSet221.Utvecklingssamtal_ÅK_8)
        MessageBox.Show("Databasen är uppdaterad")

    End Sub
End Class
