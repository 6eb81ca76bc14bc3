Imports Mono.Data.Sqlite

''' <summary>
''' A test on its own data folder, the working directory, where drive C: is the folder "c:" and the
''' live database is built from the program's own script. The windows that the test opened, and
''' the folder, are gone after it.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Public Const LiveDatabase As String = "c:/program/sb lorbenor/neptunus/neptunus.mdb"
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "neptunus-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, Path.GetDirectoryName(LiveDatabase)))
        Environment.CurrentDirectory = Folder
        Execute(Script("Neptunus.sql"))
    End Sub

    Protected Shared Function Script(ByVal name As String) As String
        Return File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name))
    End Function

    ''' <summary>
    ''' Runs SQL on the live database, or on another database file of the data folder, the values
    ''' bound in order.
    ''' </summary>
    Protected Function Execute(ByVal sql As String, ParamArray values() As Object) As Integer
        Return ExecuteOn(LiveDatabase, sql, values)
    End Function

    Protected Function ExecuteOn(ByVal file As String, ByVal sql As String, ParamArray values() As Object) As Integer
        Return Run(file, sql, values, Function(command) command.ExecuteNonQuery())
    End Function

    Protected Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Return QueryOn(LiveDatabase, sql, values)
    End Function

    Protected Function QueryOn(ByVal file As String, ByVal sql As String, ParamArray values() As Object) As DataTable
        Return Run(file, sql, values,
            Function(command)
                Dim table As New DataTable
                Using reader As SqliteDataReader = command.ExecuteReader()
                    table.Load(reader)
                End Using
                Return table
            End Function)
    End Function

    Private Function Run(Of T)(ByVal file As String, ByVal sql As String, ByVal values() As Object, ByVal use As Func(Of SqliteCommand, T)) As T
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, file)), command As New SqliteCommand(sql, connection)
            connection.Open()
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return use(command)
        End Using
    End Function

    ''' <summary>
    ''' Creates the program's window of that name and shows it.
    ''' </summary>
    Protected Shared Function Open(ByVal name As String) As Form
        Dim window As Form = CType(Activator.CreateInstance(GetType(WindowsApplication17.Form1).Assembly.GetType("WindowsApplication17." & name)), Form)
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' Runs the program in a child process on the data folder, as ChildProcess drives it, and
    ''' returns what it printed once it has ended by itself. Its exit code is not asked: Mono may
    ''' fail to finalize a window while the process ends.
    ''' </summary>
    Protected Function RunProgram(ByVal ParamArray args() As String) As String()
        Dim start As New ProcessStartInfo("mono", """" & New Uri(Assembly.GetExecutingAssembly().CodeBase).LocalPath & """ " & String.Join(" ", args)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Folder}
        Using child As Process = Process.Start(start)
            Dim output As Threading.Tasks.Task(Of String) = child.StandardOutput.ReadToEndAsync()
            Dim ended As Boolean = child.WaitForExit(60000)
            If Not ended Then child.Kill()
            Assert.True(ended, output.Result)
            Return output.Result.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window As Form In OpenWindows()
            window.Dispose()
        Next
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub

End Class
