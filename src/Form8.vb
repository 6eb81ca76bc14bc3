Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The text feeds a LIKE filter, so wildcards widen the match.
        Me.OleDbDataAdapter1.SelectCommand.Parameters("lärare").Value = Me.TextBox1.Text
        ' Clear first so rows from an earlier search are not kept and saved with this one.
        Me.DataSet71.Clear()
        Me.OleDbDataAdapter1.Fill(DataSet71)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A row edited elsewhere since the search matches no row here and makes Update throw.
        Me.OleDbDataAdapter1.Update(Me.DataSet71.AVmedia)
        MessageBox.Show("Databasen är uppdaterad")

    End Sub
End Class
