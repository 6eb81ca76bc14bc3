Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The program's start, and its main window opening every window of its menu.
''' </summary>
Public Class StartTests
    Inherits WindowTest

    <Fact>
    Public Sub TheLoginWindowOpensFirstWithItsFieldsAndButtons()
        ' With no button named, the child process ends the program as soon as the login window is
        ' open.
        Dim output() As String = RunProgram()

        Assert.StartsWith("window Form48: ", output(0))
        For Each control As String In {"TextBox1", "TextBox2", "Button1", "Button2"}
            ' Splitting on ": " and ", " gives the window label and each control name, so each
            ' name is matched whole.
            Assert.Contains(control, output(0).Split({": ", ", "}, StringSplitOptions.None))
        Next
    End Sub

    ''' <summary>
    ''' A throwaway Form1 is built only to read its menu. Each item except Avsluta yields its menu's
    ''' text, its index and its own text.
    ''' </summary>
    Public Shared Iterator Function MenuItems() As IEnumerable(Of Object())
        Dim main As New WindowsApplication17.Form1
        For Each menu As MenuItem In main.Menu.MenuItems
            For Each item As MenuItem In menu.MenuItems
                If item.Text <> "Avsluta" Then Yield New Object() {menu.Text, item.Index, item.Text}
            Next
        Next
        main.Dispose()
    End Function

    <Theory>
    <MemberData(NameOf(MenuItems))>
    Public Sub EachMenuItemOpensItsWindow(ByVal menu As String, ByVal index As Integer, ByVal title As String)
        Dim main As Form = Open("Form1")
        Dim before As List(Of Form) = OpenWindows()

        Click(main.Menu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = menu).MenuItems(index))

        ' Exactly one window must be new after the click.
        Dim opened As Form = OpenWindows().Except(before).Single()
        Assert.True(opened.Visible)
        Assert.Equal(title, opened.Text)
        Dim viewer = opened.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)().SingleOrDefault()
        If opened.Text.StartsWith("Uppföljning") Then
            Dim report As ReportClass = CType(viewer.ReportSource, ReportClass)
            ' A window titled Uppföljning shows the report numbered 24 below its form. For
            ' example, Form30 gives Substring(4) = 30, and 30 - 24 names CrystalReport6.
            Assert.Equal("CrystalReport" & (CInt(opened.Name.Substring(4)) - 24), report.GetType().Name)
            Assert.Contains(report.GetType().Name, viewer.Controls(0).Text)
        Else
            Assert.Null(viewer)
        End If
    End Sub

End Class
