Partial Public Class Form48

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Entry point; STAThread gives the Windows Forms message loop the apartment it needs, and
    ''' Application.Run returns when this form closes.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form48)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The connection is opened once here, and every branch below closes it again.
        OleDbConnection2.Open()
        ' Equal scalar results take the direct login path; otherwise the same login runs only if
        ' the picked date is not later than OleDbCommand3's value.
        If OleDbCommand1.ExecuteScalar() = OleDbCommand2.ExecuteScalar() Then
            OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text
            ' The query matches against the hash, not the typed text.
            OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = Form50.Lösenhash(TextBox2.Text)
            ' Clearing drops rows left from an earlier attempt.
            DataSet271.Clear()
            'Om det finns data bekräftas inloggning, annars Error.
            If OleDbDataAdapter1.Fill(DataSet271) Then
                ' Fill returned a nonzero row count, which counts as a match and opens Form1.
                Dim NewMDIChild As New Form1
                NewMDIChild.Show()
                NewMDIChild = Nothing
                OleDbConnection2.Close()
            Else
                MessageBox.Show("Felaktig användare eller lösen")
                OleDbConnection2.Close()
            End If

        Else 'IF DET ÄR TESTKOPIA

            'IF Rätt datum jämfört med utgånagskod
            If DateTimePicker1.Value <= OleDbCommand3.ExecuteScalar Then
                OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text
                OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = Form50.Lösenhash(TextBox2.Text)
                DataSet271.Clear()
                If OleDbDataAdapter1.Fill(DataSet271) Then
                    Dim NewMDIChild As New Form1
                    NewMDIChild.Show()
                    NewMDIChild = Nothing
                    OleDbConnection2.Close()
                Else
                    MessageBox.Show("Felaktig användare eller lösen")
                    OleDbConnection2.Close()
                End If
            Else
                MessageBox.Show("Your evaluation time has expired")
                OleDbConnection2.Close()
                End
            End If
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once instead of closing the form normally.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

End Class
