Partial Class Form1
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

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem53 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem52 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem51 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem50 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem49 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem52 = New System.Windows.Forms.MenuItem
        Me.MenuItem53 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuItem28 = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.MenuItem33 = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.MenuItem37 = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.MenuItem40 = New System.Windows.Forms.MenuItem
        Me.MenuItem41 = New System.Windows.Forms.MenuItem
        Me.MenuItem42 = New System.Windows.Forms.MenuItem
        Me.MenuItem43 = New System.Windows.Forms.MenuItem
        Me.MenuItem44 = New System.Windows.Forms.MenuItem
        Me.MenuItem45 = New System.Windows.Forms.MenuItem
        Me.MenuItem46 = New System.Windows.Forms.MenuItem
        Me.MenuItem47 = New System.Windows.Forms.MenuItem
        Me.MenuItem48 = New System.Windows.Forms.MenuItem
        Me.MenuItem49 = New System.Windows.Forms.MenuItem
        Me.MenuItem50 = New System.Windows.Forms.MenuItem
        Me.MenuItem51 = New System.Windows.Forms.MenuItem
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3, Me.MenuItem4, Me.MenuItem28, Me.MenuItem29})
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Text = "Arkiv"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Avsluta"
        '
        'MenuItem3
        '
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem6, Me.MenuItem7, Me.MenuItem8, Me.MenuItem9, Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17, Me.MenuItem18, Me.MenuItem19, Me.MenuItem20, Me.MenuItem21, Me.MenuItem22, Me.MenuItem23, Me.MenuItem24, Me.MenuItem52, Me.MenuItem53})
        Me.MenuItem3.Text = "Inläggning"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "Form2"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "Inläggning parkeringsplats"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "Form4"
        '
        'MenuItem8
        '
        Me.MenuItem8.Text = "Inläggning kassa"
        '
        'MenuItem9
        '
        Me.MenuItem9.Text = "Inläggning pedagogisk lunch - kuponger"
        '
        'MenuItem10
        '
        Me.MenuItem10.Text = "Inläggning almanacka skolan"
        '
        'MenuItem11
        '
        Me.MenuItem11.Text = "Inläggning påminnelser AV-Media"
        '
        'MenuItem12
        '
        Me.MenuItem12.Text = "Inläggning vikarier - adresser & tjänstgöring"
        '
        'MenuItem13
        '
        Me.MenuItem13.Text = "Inläggnning vikarier - tjänstgöring"
        '
        'MenuItem14
        '
        Me.MenuItem14.Text = "Form11"
        '
        'MenuItem15
        '
        Me.MenuItem15.Text = "Inläggning - inpasseringskort"
        '
        'MenuItem16
        '
        Me.MenuItem16.Text = "Inläggning - utlånat"
        '
        'MenuItem17
        '
        Me.MenuItem17.Text = "Inläggning hemadresser"
        '
        'MenuItem18
        '
        Me.MenuItem18.Text = "Inläggning telefonnummer målsmän"
        '
        'MenuItem19
        '
        Me.MenuItem19.Text = "Inläggning prov ÅK 7 - resultat"
        '
        'MenuItem20
        '
        Me.MenuItem20.Text = "Inläggning prov ÅK 8 - resultat"
        '
        'MenuItem21
        '
        Me.MenuItem21.Text = "Inläggning prov ÅK 9 - resultat"
        '
        'MenuItem22
        '
        Me.MenuItem22.Text = "Utvecklingssamtal ÅK 7 - att diskutera"
        '
        'MenuItem23
        '
        Me.MenuItem23.Text = "Inläggning utvecklingssamtal ÅK 8 - att diskutera"
        '
        'MenuItem24
        '
        Me.MenuItem24.Text = "Inläggning utvecklingssamtal ÅK 9 - att diskutera"
        '
        'MenuItem52
        '
        Me.MenuItem52.Text = "Ämesval "
        '
        'MenuItem53
        '
        Me.MenuItem53.Text = "Inläggning hemadresser"
        '
        'MenuItem4
        '
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem26})
        Me.MenuItem4.Text = "Administration"
        '
        'MenuItem26
        '
        Me.MenuItem26.Text = "Systemadministration"
        '
        'MenuItem28
        '
        Me.MenuItem28.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem30, Me.MenuItem31, Me.MenuItem32, Me.MenuItem33, Me.MenuItem34, Me.MenuItem35})
        Me.MenuItem28.Text = "Uppföljning"
        '
        'MenuItem30
        '
        Me.MenuItem30.Text = "Uppföljning matkuponger"
        '
        'MenuItem31
        '
        Me.MenuItem31.Text = "Uppföljning parkeringsplatser"
        '
        'MenuItem32
        '
        Me.MenuItem32.Text = "Uppföljning kaffebröd"
        '
        'MenuItem33
        '
        Me.MenuItem33.Text = "Uppföljning kassa"
        '
        'MenuItem34
        '
        Me.MenuItem34.Text = "Uppföljning pedagogisk lunch - lunchkuponger"
        '
        'MenuItem35
        '
        Me.MenuItem35.Text = "Uppföljning almanacka - skolan"
        '
        'MenuItem29
        '
        Me.MenuItem29.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem36, Me.MenuItem37, Me.MenuItem38, Me.MenuItem39, Me.MenuItem40, Me.MenuItem41, Me.MenuItem42, Me.MenuItem43, Me.MenuItem44, Me.MenuItem45, Me.MenuItem46, Me.MenuItem47, Me.MenuItem48, Me.MenuItem49, Me.MenuItem50, Me.MenuItem51})
        Me.MenuItem29.Text = "Övrigt"
        '
        'MenuItem36
        '
        Me.MenuItem36.Text = "Form31"
        '
        'MenuItem37
        '
        Me.MenuItem37.Text = "Form32"
        '
        'MenuItem38
        '
        Me.MenuItem38.Text = "Form33"
        '
        'MenuItem39
        '
        Me.MenuItem39.Text = "Form34"
        '
        'MenuItem40
        '
        Me.MenuItem40.Text = "Form35"
        '
        'MenuItem41
        '
        Me.MenuItem41.Text = "Form36"
        '
        'MenuItem42
        '
        Me.MenuItem42.Text = "Form37"
        '
        'MenuItem43
        '
        Me.MenuItem43.Text = "Form38"
        '
        'MenuItem44
        '
        Me.MenuItem44.Text = "Form39"
        '
        'MenuItem45
        '
        Me.MenuItem45.Text = "Form40"
        '
        'MenuItem46
        '
        Me.MenuItem46.Text = "Form41"
        '
        'MenuItem47
        '
        Me.MenuItem47.Text = "Form42"
        '
        'MenuItem48
        '
        Me.MenuItem48.Text = "Form43"
        '
        'MenuItem49
        '
        Me.MenuItem49.Text = "Form44"
        '
        'MenuItem50
        '
        Me.MenuItem50.Text = "Form45"
        '
        'MenuItem51
        '
        Me.MenuItem51.Text = "Form46"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(760, 466)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Neptunus"

    End Sub
End Class
