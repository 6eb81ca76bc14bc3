''' <summary>
''' Runs the program as a child process of a test: starts its entry point, prints each window that
''' opens and each message box, which it closes, and clicks the login window's button that the
''' test names.
''' </summary>
Public Module ChildProcess

    <STAThread()> Public Sub Main(ByVal args() As String)
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If seen.Add(window) Then
                        Console.WriteLine("window " & window.Name & ": " & String.Join(", ", window.Controls.Cast(Of Control)().Select(Function(c) c.Name)))
                    End If
                    If Ui.IsMessageBox(window) Then
                        Console.WriteLine("message " & Ui.MessageText(window))
                        window.Close()
                    ElseIf window.Name = "Form48" AndAlso args.Length > 0 Then
                        Ui.Find(Of Button)(window, args(0)).PerformClick()
                    ElseIf window.Name = "Form48" Then
                        Application.Exit()
                    End If
                Next
            End Sub
        timer.Start()
        GetType(WindowsApplication17.Form48).Assembly.EntryPoint.Invoke(Nothing, Nothing)
    End Sub

End Module
