' Searches records by the text box value and saves edits back to the database through one data
' adapter.
Option Strict Off
Option Explicit On

Public Class Form12

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.SelectCommand.Parameters("lärare").Value = TextBox1.Text
        ' Clearing first keeps rows from an earlier search out of the results.
        DataSet131.Clear()
        OleDbDataAdapter1.Fill(DataSet131)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends only the changed rows of this table back.
        OleDbDataAdapter1.Update(DataSet131.Inpasseringskort)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub
End Class
