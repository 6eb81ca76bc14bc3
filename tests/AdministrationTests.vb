''' <summary>
''' The login and its licence check, the system administration behind its own login, and the
''' year-end archive.
''' </summary>
Public Class AdministrationTests
    Inherits WindowTest

    ''' <summary>
    ''' Both paths are relative, so they land in the test's data folder, the working directory,
    ''' where c: is an ordinary folder.
    ''' </summary>
    Private Const LicenceFile As String = "c:/program/sb handaslöjd/neptunus/30days_neptunus.mdb"
    Private Const Archive2004 As String = "c:/program/sb lorbenor/neptunus/neptunus2004.mdb"

    <Fact>
    Public Sub LoginWithTheShippedLicenceFileSaysTheTrialHasExpiredAndEnds()
        ' SQLite creates a missing database file but not its folders, so the licence file's folder
        ' is made first.
        Directory.CreateDirectory(Path.Combine(Folder, Path.GetDirectoryName(LicenceFile)))
        ExecuteOn(LicenceFile, Script("30days_Neptunus.sql"))
        ' The user and password that the login window holds are right: only the licence stops them.
        Execute("INSERT INTO Användare (Användare, Lösen, Nivå) VALUES (?, ?, ?)", "Neptunus", WindowsApplication17.Form50.Lösenhash("TextBox2"), "1")

        ' The child process clicks Button1 once the login window is open, and prints every window
        ' and message box until the program ends.
        Dim output() As String = RunProgram("Button1")

        Assert.Contains("message Your evaluation time has expired", output)
        ' No printed line for Form1 means the main window never opened.
        Assert.DoesNotContain(output, Function(line) line.StartsWith("window Form1:"))
    End Sub

    <Fact>
    Public Sub SystemAdministrationLetsInAUserSavedInTheUserListAndNoWrongPassword()
        Dim users As Form = Open("Form52")
        ' The pattern % matches every user, so the search binds the grid to the table that the new
        ' row goes into.
        Find(Of TextBox)(users, "TextBox1").Text = "%"
        Click(Find(Of Button)(users, "Button1"))
        CType(Find(Of DataGrid)(users, "DataGrid1").DataSource, DataTable).Rows.Add("rektor", "hemligt", "1")
        Click(Find(Of Button)(users, "Button2"))
        ' Row 0 is read as the new user's row, and its stored Lösen must not be the typed text.
        Assert.DoesNotContain("hemligt", Query("SELECT Lösen FROM Användare").Rows(0).ItemArray)
        ' A later save of the user, the password untouched, keeps it.
        Click(Find(Of Button)(users, "Button1"))
        CType(Find(Of DataGrid)(users, "DataGrid1").DataSource, DataTable).Rows(0)("Nivå") = "2"
        Click(Find(Of Button)(users, "Button2"))
        Dim login As Form = Open("Form50")
        Find(Of TextBox)(login, "TextBox1").Text = "rektor"
        ' TextBox3 carries the level 2 that the second save wrote.
        Find(Of TextBox)(login, "TextBox3").Text = "2"

        Find(Of TextBox)(login, "TextBox2").Text = "fel"
        ' A wrong password shows exactly this one message, and the administration window Form51
        ' does not open.
        Assert.Equal({"felaktig användare eller lösen"}, Click(Find(Of Button)(login, "Button2")))
        Assert.DoesNotContain(OpenWindows(), Function(window) window.Name = "Form51")

        Find(Of TextBox)(login, "TextBox2").Text = "hemligt"
        ' The right password shows no message and makes Form51 visible, so the hash kept by the
        ' second save still matches.
        Assert.Empty(Click(Find(Of Button)(login, "Button2")))
        Assert.Contains(OpenWindows(), Function(window) window.Name = "Form51" AndAlso window.Visible)

        Click(Find(Of Button)(login, "Button1"))
        ' Button1 closes the login window, and closing a shown window disposes it.
        Assert.True(login.IsDisposed)
    End Sub

    <Theory>
    <InlineData("Button1", "Form49")>
    <InlineData("Button2", "Form52")>
    Public Sub TheAdministrationChoiceOpensItsWindow(ByVal button As String, ByVal window As String)
        Dim choice As Form = Open("Form51")

        Click(Find(Of Button)(choice, button))

        Assert.Contains(OpenWindows(), Function(opened) opened.Name = window AndAlso opened.Visible)
    End Sub

    ''' <summary>
    ''' The tables that the year end empties: all but the users.
    ''' </summary>
    Private Function ArchivedTables(ByVal file As String) As IEnumerable(Of String)
        ' sqlite_sequence is SQLite's own counter table for AUTOINCREMENT keys, so it is left out
        ' along with the users.
        Return QueryOn(file, "SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT IN ('Användare', 'sqlite_sequence')").Rows.Cast(Of DataRow)().Select(Function(table) CStr(table(0)))
    End Function

    Private Function RowsIn(ByVal file As String) As Long()
        ' Names go in brackets because table names may hold spaces. There is one count per table,
        ' in sqlite_master's order.
        Return ArchivedTables(file).Select(Function(table) CLng(QueryOn(file, "SELECT COUNT(*) FROM [" & table & "]").Rows(0)(0))).ToArray()
    End Function

    <Fact>
    Public Sub ArchivingAYearCopiesTheDatabaseAndEmptiesItsTablesAndRestoringBringsThemBack()
        For Each table As String In ArchivedTables(LiveDatabase)
            ' DEFAULT VALUES gives each archived table exactly one row, so every count is 1 before
            ' the year end.
            Execute("INSERT INTO [" & table & "] DEFAULT VALUES")
        Next
        Execute("INSERT INTO Användare (Användare) VALUES (?)", "rektor")
        Dim window As Form = Open("Form49")

        Assert.Equal({"Databasen är kopierad"}, Click(Find(Of Button)(window, "Button1")))
        ' The archive holds the one row of each of the 28 tables, the live tables are empty, and
        ' the user row stays.
        Assert.Equal(Enumerable.Repeat(1L, 28), RowsIn(Archive2004))
        Assert.Equal(Enumerable.Repeat(0L, 28), RowsIn(LiveDatabase))
        Assert.Equal(1, Query("SELECT * FROM Användare").Rows.Count)

        ' Button11 restores the archive, which brings every table back to one row.
        Assert.Equal({"Databasen är återställd"}, Click(Find(Of Button)(window, "Button11")))
        Assert.Equal(Enumerable.Repeat(1L, 28), RowsIn(LiveDatabase))
    End Sub

    <Fact>
    Public Sub ArchivingTheSameYearAgainThrowsAndKeepsTheArchive()
        Execute("INSERT INTO Parkering (Innehavare) VALUES (?)", "Anna Berg")
        Dim window As Form = Open("Form49")
        Click(Find(Of Button)(window, "Button1"))

        ' Archiving again to the same year's file throws IOException, and the first archive still
        ' holds its Parkering row afterwards.
        Assert.Throws(Of IOException)(Sub() Click(Find(Of Button)(window, "Button1")))

        Assert.Equal(1, QueryOn(Archive2004, "SELECT * FROM Parkering").Rows.Count)
    End Sub

    <Fact>
    Public Sub RestoringAYearThatWasNeverArchivedThrows()
        ' With no archive file in the data folder, Button12 throws FileNotFoundException.
        Assert.Throws(Of FileNotFoundException)(Sub() Click(Find(Of Button)(Open("Form49"), "Button12")))
    End Sub

End Class
