Option Strict Off
Option Explicit On

Public Class Form47

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = TextBox1.Text
        ' Without this, Fill adds the new rows to those from the previous search.
        DataSet261.Clear()
        OleDbDataAdapter1.Fill(DataSet261)


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Rows changed in the database since the search fail the original-value check and throw,
        ' so the message is skipped.
        OleDbDataAdapter1.Update(DataSet261.Ämnesval)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
