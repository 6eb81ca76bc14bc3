''' <summary>
''' Main window of the application. Every menu handler creates a new form and shows it modelessly,
''' so clicking the same item twice opens two independent copies, and this window stays usable while
''' they are open.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Handles clauses on the menu handlers take effect when InitializeComponent assigns the
    ''' WithEvents menu fields, so no click handler is hooked up until that call has run.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor runs first, so the window object exists before
        ' InitializeComponent adds the menu and its items to it.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if code attaches it to a toolbar event,
    ''' and its body does nothing when it does run.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub

    ''' <summary>
    ''' Show returns at once rather than waiting for the new window to close. Clearing the local
    ''' only drops this reference; the window stays open until the user closes it. The same pattern
    ''' is repeated in every handler below.
    ''' </summary>
    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        ' Creating the form runs its constructor and designer setup here, before Show is called.
        ' If that throws, the exception leaves this handler and no window appears.
        Dim frm As New Form25
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' End stops the whole process at once. Every window opened from this menu goes down with it,
    ''' and no FormClosing or FormClosed events run on them, so any save-on-close logic in those
    ''' windows is skipped.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        End
    End Sub

    ''' <summary>
    ''' MenuItem36 opens Form31, which falls in the range where the form number is the item number
    ''' minus five, from MenuItem30 (Form25) to MenuItem52 (Form47).
    ''' </summary>
    Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
        Dim frm As New Form31
        ' The new form's Load handler runs inside this Show call, before control returns to the
        ' menu. An error raised there surfaces in this click handler.
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' This handler is bound to Load but its body is empty, so all of this window's setup comes
    ''' from the constructor and InitializeComponent.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' From MenuItem5 (Form2) through MenuItem24 (Form21), each handler opens the form whose number
    ''' is three less than the item's number. Here 6 minus 3 gives Form3.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frm As New Form3
        ' No owner is passed to Show, so the new window is not tied to this one and does not
        ' minimize or stay on top along with it.
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim frm As New Form4
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim frm As New Form5
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Dim frm As New Form6
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim frm As New Form8
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim frm As New Form9
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        ' Each click builds a fresh instance, so anything entered into an earlier copy of Form10
        ' is not carried into this one.
        Dim frm As New Form10
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim frm As New Form11
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Dim frm As New Form12
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Dim frm As New Form13
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        Dim frm As New Form14
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim frm As New Form15
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim frm As New Form16
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim frm As New Form17
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        Dim frm As New Form18
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
        Dim frm As New Form19
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim frm As New Form20
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim frm As New Form21
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' With no Handles clause, this method runs only if it is attached to an event in code. When it
    ''' runs it opens Form22, which keeps the minus-three pattern (25 minus 3).
    ''' </summary>
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New Form22
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New Form23
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Like MenuItem25_Click and MenuItem26_Click, this method has no Handles clause, so Form24
    ''' opens from here only when the method is attached to an event in code.
    ''' </summary>
    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New Form24
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' MenuItem52 opens Form47, the top of the minus-five range. Its place out of numeric order has
    ''' no effect, because each Handles clause binds by name, not by position in the class.
    ''' </summary>
    Private Sub MenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem52.Click
        Dim frm As New Form47
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim frm As New Form26
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim frm As New Form27
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Dim frm As New Form28
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim frm As New Form29
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim frm As New Form30
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' MenuItem36 (Form31) is handled near the top of the class, so the handlers in this stretch
    ''' jump from MenuItem35 straight to MenuItem37.
    ''' </summary>
    Private Sub MenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem37.Click
        Dim frm As New Form32
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim frm As New Form33
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem39.Click
        Dim frm As New Form34
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Click handlers run one at a time on the UI thread, so two quick clicks build and show two
    ''' windows, in the order they were clicked.
    ''' </summary>
    Private Sub MenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem40.Click
        Dim frm As New Form35
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem41.Click
        Dim frm As New Form36
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Dim frm As New Form37
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem43.Click
        Dim frm As New Form38
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem44.Click
        Dim frm As New Form39
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem45.Click
        Dim frm As New Form40
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem46.Click
        Dim frm As New Form41
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem47.Click
        Dim frm As New Form42
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem48.Click
        Dim frm As New Form43
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem49.Click
        Dim frm As New Form44
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem50.Click
        Dim frm As New Form45
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem51.Click
        Dim frm As New Form46
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' This handler is bound to MenuItem3's click but runs no code, so choosing that item opens no
    ''' window.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

    End Sub

    ''' <summary>
    ''' Opens the same form type as MenuItem17, as a separate instance from any copy that item has
    ''' already opened.
    ''' </summary>
    Private Sub MenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem53.Click
        Dim frm As New Form14
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' This method is empty and has no Handles clause. The _1 suffix only keeps its name distinct
    ''' from MenuItem25_Click; nothing links the two methods.
    ''' </summary>
    Private Sub MenuItem25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' MenuItem10 opens Form7 (10 minus 3), keeping the minus-three pattern. The _1 suffix on the
    ''' handler name has no bearing on which event it handles.
    ''' </summary>
    Private Sub MenuItem10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click

        Dim frm As New Form7
        frm.Show()
        frm = Nothing

    End Sub

    ''' <summary>
    ''' MenuItem5 opens Form2, the lowest form number reached from any handler in this class.
    ''' </summary>
    Private Sub MenuItem5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim frm As New Form2
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' The Handles clause here ties MenuItem26 to Form50. The method named MenuItem26_Click above
    ''' has no Handles clause.
    ''' </summary>
    Private Sub MenuItem26_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        ' Form50 fits neither numbering pattern. Under the minus-three rule MenuItem26 would give
        ' Form23, which only the unbound MenuItem26_Click creates.
        Dim frm As New Form50
        frm.Show()
        frm = Nothing
    End Sub
End Class
