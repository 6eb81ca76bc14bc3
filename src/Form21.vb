''' <summary>
''' Two independent button pairs each fill a dataset with rows matching the "elev" value typed in a
''' text box, then write that table's edits back through the same adapter.
''' </summary>
Public Class Form21

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = TextBox1.Text
        ' Clearing first keeps Fill from merging rows from an earlier query into the new results.
        DataSet241.Clear()
        OleDbDataAdapter1.Fill(DataSet241)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Update sends only changed rows, using the adapter's insert, update and delete commands.
        OleDbDataAdapter1.Update(DataSet241.Utvecklingssamtal_ÅK_9)
        MessageBox.Show("Databasen är uppdaterad")

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Unlike Button2, this write-back shows no confirmation message.
        OleDbDataAdapter2.Update(DataSet251.Utvecklingssamtal_ÅK_9)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OleDbDataAdapter2.SelectCommand.Parameters("elev").Value = TextBox2.Text
        DataSet251.Clear()
        OleDbDataAdapter2.Fill(DataSet251)

    End Sub
End Class
