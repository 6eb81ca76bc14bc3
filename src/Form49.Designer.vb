Partial Class Form49
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection3 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection4 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection5 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection6 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection7 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection29 = New System.Data.OleDb.OleDbConnection
        Me.OleDbConnection8 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection9 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection10 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection11 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection12 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection13 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection14 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection15 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection16 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection17 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection18 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection19 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection20 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection21 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection22 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection23 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection24 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection25 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection26 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection27 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection28 = New System.Data.OleDb.OleDbConnection
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(64, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "2004"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(64, 192)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "2005"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(64, 248)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "2006"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(64, 304)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "2007"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(64, 360)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "2008"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(472, 136)
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "2009"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(472, 192)
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "2010"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(472, 248)
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "2011"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(472, 304)
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "2012"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(472, 360)
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "2013"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(216, 136)
        Me.Button11.Name = "Button11"
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Återställ"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(216, 192)
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Återställ"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(216, 248)
        Me.Button13.Name = "Button13"
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Återställ"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(216, 304)
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "Återställ"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(216, 360)
        Me.Button15.Name = "Button15"
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "Återställ"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(608, 136)
        Me.Button16.Name = "Button16"
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Återställ"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(608, 192)
        Me.Button17.Name = "Button17"
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "Återställ"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(608, 248)
        Me.Button18.Name = "Button18"
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "Återställ"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(608, 304)
        Me.Button19.Name = "Button19"
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "Återställ"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(608, 360)
        Me.Button20.Name = "Button20"
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "Återställ"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(688, 64)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Klicka på Läsår""åååå"" för att nollställa och kopiera databasen. Ångrar Du Dig, k" & _
        "licka på ""Återställ"""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = "DELETE FROM Almanacka"
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "DELETE FROM AVmedia"
        Me.OleDbCommand2.Connection = Me.OleDbConnection2
        '
        'OleDbConnection2
        '
        Me.OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "DELETE FROM Betyg"
        Me.OleDbCommand3.Connection = Me.OleDbConnection3
        '
        'OleDbConnection3
        '
        Me.OleDbConnection3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand4
        '
        Me.OleDbCommand4.CommandText = "DELETE FROM Hemadresser"
        Me.OleDbCommand4.Connection = Me.OleDbConnection4
        '
        'OleDbConnection4
        '
        Me.OleDbConnection4.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand5
        '
        Me.OleDbCommand5.CommandText = "DELETE FROM Informationer"
        Me.OleDbCommand5.Connection = Me.OleDbConnection5
        '
        'OleDbConnection5
        '
        Me.OleDbConnection5.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand6
        '
        Me.OleDbCommand6.CommandText = "DELETE FROM Inpasseringskort"
        Me.OleDbCommand6.Connection = Me.OleDbConnection6
        '
        'OleDbConnection6
        '
        Me.OleDbConnection6.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand7
        '
        Me.OleDbCommand7.CommandText = "DELETE FROM Kaffebröd"
        Me.OleDbCommand7.Connection = Me.OleDbConnection7
        '
        'OleDbConnection7
        '
        Me.OleDbConnection7.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand8
        '
        Me.OleDbCommand8.CommandText = "DELETE FROM Kassa"
        Me.OleDbCommand8.Connection = Me.OleDbConnection29
        '
        'OleDbConnection29
        '
        Me.OleDbConnection29.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbConnection8
        '
        Me.OleDbConnection8.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand9
        '
        Me.OleDbCommand9.CommandText = "DELETE FROM Matkuponger"
        Me.OleDbCommand9.Connection = Me.OleDbConnection9
        '
        'OleDbConnection9
        '
        Me.OleDbConnection9.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand10
        '
        Me.OleDbCommand10.CommandText = "DELETE FROM Nycklar"
        Me.OleDbCommand10.Connection = Me.OleDbConnection10
        '
        'OleDbConnection10
        '
        Me.OleDbConnection10.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand11
        '
        Me.OleDbCommand11.CommandText = "DELETE FROM Parkering"
        Me.OleDbCommand11.Connection = Me.OleDbConnection11
        '
        'OleDbConnection11
        '
        Me.OleDbConnection11.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand12
        '
        Me.OleDbCommand12.CommandText = "DELETE FROM Pedagogisklunch"
        Me.OleDbCommand12.Connection = Me.OleDbConnection12
        '
        'OleDbConnection12
        '
        Me.OleDbConnection12.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand13
        '
        Me.OleDbCommand13.CommandText = "DELETE FROM Personuppgifter"
        Me.OleDbCommand13.Connection = Me.OleDbConnection13
        '
        'OleDbConnection13
        '
        Me.OleDbConnection13.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand14
        '
        Me.OleDbCommand14.CommandText = "DELETE FROM Telefonnummer"
        Me.OleDbCommand14.Connection = Me.OleDbConnection14
        '
        'OleDbConnection14
        '
        Me.OleDbConnection14.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand15
        '
        Me.OleDbCommand15.CommandText = "DELETE FROM Utlånat"
        Me.OleDbCommand15.Connection = Me.OleDbConnection15
        '
        'OleDbConnection15
        '
        Me.OleDbConnection15.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand16
        '
        Me.OleDbCommand16.CommandText = "DELETE FROM [Utvecklingssamtal ÅK 7]"
        Me.OleDbCommand16.Connection = Me.OleDbConnection16
        '
        'OleDbConnection16
        '
        Me.OleDbConnection16.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand17
        '
        Me.OleDbCommand17.CommandText = "DELETE FROM [Utvecklingssamtal ÅK 8]"
        Me.OleDbCommand17.Connection = Me.OleDbConnection17
        '
        'OleDbConnection17
        '
        Me.OleDbConnection17.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand18
        '
        Me.OleDbCommand18.CommandText = "DELETE FROM [Utvecklingssamtal ÅK 9]"
        Me.OleDbCommand18.Connection = Me.OleDbConnection18
        '
        'OleDbConnection18
        '
        Me.OleDbConnection18.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand19
        '
        Me.OleDbCommand19.CommandText = "DELETE FROM Vikarier"
        Me.OleDbCommand19.Connection = Me.OleDbConnection19
        '
        'OleDbConnection19
        '
        Me.OleDbConnection19.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand20
        '
        Me.OleDbCommand20.CommandText = "DELETE FROM Vikariertj"
        Me.OleDbCommand20.Connection = Me.OleDbConnection20
        '
        'OleDbConnection20
        '
        Me.OleDbConnection20.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand21
        '
        Me.OleDbCommand21.CommandText = "DELETE FROM [ÅK 7 - prov]"
        Me.OleDbCommand21.Connection = Me.OleDbConnection21
        '
        'OleDbConnection21
        '
        Me.OleDbConnection21.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand22
        '
        Me.OleDbCommand22.CommandText = "DELETE FROM [ÅK 8 - prov]"
        Me.OleDbCommand22.Connection = Me.OleDbConnection22
        '
        'OleDbConnection22
        '
        Me.OleDbConnection22.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand23
        '
        Me.OleDbCommand23.CommandText = "DELETE FROM [ÅK 9 - prov]"
        Me.OleDbCommand23.Connection = Me.OleDbConnection23
        '
        'OleDbConnection23
        '
        Me.OleDbConnection23.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand24
        '
        Me.OleDbCommand24.CommandText = "DELETE FROM Ämnesval"
        Me.OleDbCommand24.Connection = Me.OleDbConnection24
        '
        'OleDbConnection24
        '
        Me.OleDbConnection24.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand25
        '
        Me.OleDbCommand25.CommandText = "DELETE FROM [Ämnesval ÅK 6]"
        Me.OleDbCommand25.Connection = Me.OleDbConnection25
        '
        'OleDbConnection25
        '
        Me.OleDbConnection25.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand26
        '
        Me.OleDbCommand26.CommandText = "DELETE FROM [Ämnesval ÅK 7]"
        Me.OleDbCommand26.Connection = Me.OleDbConnection26
        '
        'OleDbConnection26
        '
        Me.OleDbConnection26.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand27
        '
        Me.OleDbCommand27.CommandText = "DELETE FROM [Ämnesval ÅK 8]"
        Me.OleDbCommand27.Connection = Me.OleDbConnection27
        '
        'OleDbConnection27
        '
        Me.OleDbConnection27.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'OleDbCommand28
        '
        Me.OleDbCommand28.CommandText = "DELETE FROM [Ämnesval ÅK 9]"
        Me.OleDbCommand28.Connection = Me.OleDbConnection28
        '
        'OleDbConnection28
        '
        Me.OleDbConnection28.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Neptunus\Nep" & _
        "tunus.mdb;Persist Security Info=False;"
        '
        'Form49
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(760, 486)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Button20, Me.Button19, Me.Button18, Me.Button17, Me.Button16, Me.Button15, Me.Button14, Me.Button13, Me.Button12, Me.Button11, Me.Button10, Me.Button9, Me.Button8, Me.Button7, Me.Button6, Me.Button5, Me.Button4, Me.Button3, Me.Button2, Me.Button1})
        Me.Name = "Form49"
        Me.Text = "Form49"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection3 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection4 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection5 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection6 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection7 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection29 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbConnection8 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection9 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection10 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection11 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection12 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection13 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection14 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection15 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection16 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection17 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection18 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection19 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection20 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection21 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection22 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection23 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection24 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection25 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection26 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand27 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection27 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand28 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection28 As System.Data.OleDb.OleDbConnection

End Class
