' Two separate adapter and dataset pairs each load rows for a student value typed into their own
' text box and save edits back: Button2 and Button3 load, Button1 and Button4 save.
Imports System.Data.OleDb
Partial Public Class Form19

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Sends inserts, edits and deletions in this table to the database through the adapter's
        ' commands; unlike Button1 it shows no confirmation.
        Me.OleDbDataAdapter2.Update(Me.DataSet201.Utvecklingssamtal_ÅK_7)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.OleDbDataAdapter1.Update(Me.DataSet211.Utvecklingssamtal_ÅK_7)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The parameter named elev filters the select query to the typed value.
        Me.OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = Me.TextBox1.Text
        ' Fill adds to rows already present, so clearing first keeps the previous student's rows
        ' out of the new result.
        Me.DataSet211.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet211)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.OleDbDataAdapter2.SelectCommand.Parameters("elev").Value = Me.TextBox2.Text
        Me.DataSet201.Clear()
        Me.OleDbDataAdapter2.Fill(Me.DataSet201)
    End Sub
End Class
