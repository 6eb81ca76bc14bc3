''' <summary>
''' Runs the program as a child process of a test: starts its entry point, prints each window that
''' opens, with its controls, and each message box, which it closes. Once the login window is open,
''' it clicks the button that the test names, or with none, ends the program.
''' </summary>
Public Module ChildProcess

    <STAThread()> Public Sub Main(ByVal args() As String)
        Dim seen As New HashSet(Of Form)
        Dim clicked As Boolean = False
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
                    ElseIf window.Name = "Form48" AndAlso Not clicked Then
                        clicked = True
                        If args.Length > 0 Then
                            ' Clicked after this tick, so that the timer goes on ticking while a message box is open.
                            window.BeginInvoke(New Action(AddressOf Ui.Find(Of Button)(window, args(0)).PerformClick))
                        Else
                            Application.Exit()
                        End If
                    End If
                Next
            End Sub
        timer.Start()
        GetType(WindowsApplication17.Form48).Assembly.EntryPoint.Invoke(Nothing, Nothing)
    End Sub

End Module
