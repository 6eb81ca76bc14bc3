Imports System.Data.OleDb

Public Class Form50

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text
        OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = Lösenhash(TextBox2.Text)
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

    ''' <summary>
    ''' The form in which Användare.Lösen keeps a password and the logins compare it: PBKDF2 of the
    ''' password in Base64, so that neither the table nor the user grid holds it in plain text.
    ''' </summary>
    Public Shared Function Lösenhash(ByVal lösen As String) As String
        Dim härledning As New System.Security.Cryptography.Rfc2898DeriveBytes(lösen, System.Text.Encoding.UTF8.GetBytes("Neptunus Användare"), 10000)
        Return Convert.ToBase64String(härledning.GetBytes(20))
    End Function

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub
End Class
