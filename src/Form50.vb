Imports System.Data.OleDb

Public Class Form50

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text
        OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = TextBox2.Text
        OleDbDataAdapter1.SelectCommand.Parameters("nivå").Value = TextBox3.Text
        DataSet281.Clear()
        If OleDbDataAdapter1.Fill(DataSet281) Then
            Dim mittaktuellaformulär As Form51
            mittaktuellaformulär = New Form51
            mittaktuellaformulär.Show()
            mittaktuellaformulär = Nothing
        Else
            MessageBox.Show("felaktig användare eller lösen")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub
End Class
