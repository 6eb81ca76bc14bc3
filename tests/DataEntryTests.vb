''' <summary>
''' The data-entry windows: a search fills the grid with the rows whose name matches the typed
''' pattern, and Spara writes the grid's edits, additions and deletions to the database.
''' </summary>
Public Class DataEntryTests
    Inherits WindowTest

    ''' <summary>
    ''' This is the message a save shows when the window reports one. The second grids of Form19 to
    ''' Form21 save without it.
    ''' </summary>
    Private Const Saved As String = "Databasen är uppdaterad"

    ''' <summary>
    ''' A value of the column's type that the database does not hold yet.
    ''' </summary>
    Private Shared Function Sample(ByVal column As DataColumn) As Object
        ' Each sample differs from what Search inserts, since Search sets the name alone, so a
        ' stored sample proves the window wrote it. For example, a text column Kö 1 gets "prov Kö
        ' 1".
        Select Case column.DataType
            Case GetType(Integer) : Return 42
            Case GetType(Date) : Return New Date(2024, 5, 6)
            Case GetType(Boolean) : Return True
            Case Else : Return "prov " & column.ColumnName
        End Select
    End Function

    ''' <summary>
    ''' The columns that the window writes: all but the running number, which the database gives,
    ''' and Almanacka's ärende, which the windows read and never write.
    ''' </summary>
    Private Shared Function IsWritten(ByVal column As DataColumn) As Boolean
        Return Not column.ColumnName.StartsWith("Löpnum") AndAlso column.ColumnName <> "ärende"
    End Function

    Private Shared Function Names(ByVal table As DataTable, ByVal nameColumn As String) As String()
        ' The names are sorted so that the assertions ignore the order in which the grid or the
        ' database returns rows.
        Return table.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row(nameColumn))).OrderBy(Function(name) name).ToArray()
    End Function

    ''' <summary>
    ''' The window, its table with three people in the database, two of whom the typed pattern finds.
    ''' </summary>
    Private Function Search(ByVal form As String, ByVal nameColumn As String, ByVal box As String, ByVal button As String, ByVal grid As String) As DataTable
        Dim window As Form = Open(form)
        ' The grid's DataTable is taken before the search, so the tests rely on the search
        ' refilling this same table object.
        Dim table As DataTable = CType(Find(Of DataGrid)(window, grid).DataSource, DataTable)
        For Each name As String In {"Anna Berg", "Anna Lind", "Bo Ek"}
            ' Names are bracketed because column names such as Lärare/rektor hold a slash.
            Execute("INSERT INTO [" & table.TableName & "] ([" & nameColumn & "]) VALUES (?)", name)
        Next
        ' Anna% is a SQL LIKE pattern. It finds Anna Berg and Anna Lind but not Bo Ek, and the
        ' search must show no message.
        Find(Of TextBox)(window, box).Text = "Anna%"
        Assert.Empty(Click(Find(Of Button)(window, button)))
        Return table
    End Function

    ''' <summary>
    ''' The last flag tells whether the save button shows the saved message.
    ''' </summary>
    <Theory>
    <InlineData("Form3", "Innehavare", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form5", "Lärare", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form6", "Lärare", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form7", "Lärare/rektor", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form8", "Lärare", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form9", "Vikarie", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form10", "Vikarie", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form12", "Lärare", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form13", "Elev/lärare", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form14", "Lärare", "TextBox1", "Button1", "Button2", "DataGrid1", True)>
    <InlineData("Form15", "Lärare/elev/rektor", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form16", "Elev", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form17", "Elev", "TextBox1", "Button1", "Button2", "DataGrid1", True)>
    <InlineData("Form18", "Elev", "TextBox1", "Button1", "Button2", "DataGrid1", True)>
    <InlineData("Form47", "Elev", "TextBox1", "Button1", "Button2", "DataGrid1", True)>
    <InlineData("Form19", "Elev", "TextBox1", "Button2", "Button1", "DataGrid1", True)>
    <InlineData("Form19", "Elev", "TextBox2", "Button3", "Button4", "DataGrid2", False)>
    <InlineData("Form20", "Elev", "TextBox1", "Button1", "Button2", "DataGrid1", True)>
    <InlineData("Form20", "Elev", "TextBox2", "Button3", "Button4", "DataGrid2", False)>
    <InlineData("Form21", "Elev", "TextBox1", "Button1", "Button2", "DataGrid1", True)>
    <InlineData("Form21", "Elev", "TextBox2", "Button3", "Button4", "DataGrid2", False)>
    <InlineData("Form52", "Användare", "TextBox1", "Button1", "Button2", "DataGrid1", True)>
    Public Sub TheWindowFindsAndSavesItsRows(ByVal form As String, ByVal nameColumn As String, ByVal box As String, ByVal searchButton As String, ByVal saveButton As String, ByVal grid As String, ByVal saysSaved As Boolean)
        Dim table As DataTable = Search(form, nameColumn, box, searchButton, grid)
        Assert.Equal({"Anna Berg", "Anna Lind"}, Names(table, nameColumn))

        ' The edited row and the new row get a sample in every written column, then their names
        ' are set apart. The save must therefore send one update, one insert and one delete.
        Dim edited As DataRow = table.Select("[" & nameColumn & "] = 'Anna Berg'")(0)
        Dim added As DataRow = table.NewRow()
        For Each column As DataColumn In table.Columns
            If IsWritten(column) Then
                edited(column) = Sample(column)
                added(column) = Sample(column)
            End If
        Next
        edited(nameColumn) = "Anna Borg"
        added(nameColumn) = "Anna Ny"
        table.Rows.Add(added)
        ' Delete only marks the row, and Spara must turn it into a delete in the database.
        table.Select("[" & nameColumn & "] = 'Anna Lind'")(0).Delete()
        ' The window is looked up again by name among the open windows, and the click must show
        ' exactly the messages expected for that grid.
        Assert.Equal(If(saysSaved, {Saved}, {}), Click(Find(Of Button)(OpenWindows().Single(Function(w) w.Name = form), saveButton)))

        Dim stored As DataTable = Query("SELECT * FROM [" & table.TableName & "]")
        ' Anna Lind is gone, Anna Berg is renamed, Anna Ny is added, and Bo Ek, which the search
        ' did not find, is untouched.
        Assert.Equal({"Anna Borg", "Anna Ny", "Bo Ek"}, Names(stored, nameColumn))
        ' DataTable.Select takes * as its wildcard, so this picks the edited row and the added
        ' row.
        For Each row As DataRow In stored.Select("[" & nameColumn & "] LIKE 'Anna*'")
            ' Lösen is stored as its hash, which the administration tests check.
            For Each column As DataColumn In table.Columns
                If IsWritten(column) AndAlso column.ColumnName <> nameColumn AndAlso column.ColumnName <> "Lösen" Then
                    ' The stored value is converted to the grid column's type, so the comparison
                    ' is by value and not by the type the reader returned.
                    Assert.Equal(Sample(column), Convert.ChangeType(row(column.ColumnName), column.DataType))
                End If
            Next
        Next
    End Sub

    <Fact>
    Public Sub AnEmptySearchFindsNothing()
        Dim table As DataTable = Search("Form3", "Innehavare", "TextBox1", "Button2", "DataGrid1")
        Dim window As Form = OpenWindows().Single()

        ' An empty pattern matches no name. The search refills the grid's table rather than adding
        ' to it, so the two earlier rows go too.
        Find(Of TextBox)(window, "TextBox1").Text = ""
        Click(Find(Of Button)(window, "Button2"))

        Assert.Empty(table.Rows)
    End Sub

    <Fact>
    Public Sub SparaOfARowChangedSinceTheSearchThrowsAndSaysNothing()
        Dim table As DataTable = Search("Form3", "Innehavare", "TextBox1", "Button2", "DataGrid1")
        ' This changes Kö 1 behind the window's back, after its search read the row, and then
        ' edits Betalt in the grid.
        Execute("UPDATE Parkering SET [Kö 1] = ? WHERE Innehavare = ?", "Cecilia", "Anna Berg")
        table.Select("Innehavare = 'Anna Berg'")(0)("Betalt") = 100

        ' The save's update finds no row with the values the search read, so the adapter's
        ' DBConcurrencyException leaves the click.
        Assert.Throws(Of DBConcurrencyException)(Sub() Click(Find(Of Button)(OpenWindows().Single(), "Button1")))

        ' Shown stays as the thrown click left it, so no saved message appeared.
        Assert.Empty(Shown)
        Dim stored As DataRow = Query("SELECT * FROM Parkering WHERE Innehavare = ?", "Anna Berg").Rows(0)
        Assert.Equal("Cecilia", stored("Kö 1"))
        ' The outside change survives and Betalt stays null, so nothing of the failed save was
        ' written.
        Assert.Equal(DBNull.Value, stored("Betalt"))
    End Sub

End Class
