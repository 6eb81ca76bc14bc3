''' <summary>
''' Drives the program's windows as a user does: finds their controls by name, clicks, and reads
''' and closes the message boxes that a click shows.
''' </summary>
Public Module Ui

    Public Function Find(Of T As Control)(ByVal window As Control, ByVal name As String) As T
        Return CType(window.Controls.Find(name, True).Single(), T)
    End Function

    Public Function IsMessageBox(ByVal window As Form) As Boolean
        Return window.GetType().Name = "MessageBoxForm"
    End Function

    Public Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>
    ''' The texts of the message boxes that the last click showed, each closed as OK.
    ''' </summary>
    Public ReadOnly Shown As New List(Of String)

    ''' <summary>
    ''' Clicks and returns the texts of the message boxes that the click showed.
    ''' </summary>
    Public Function Click(ByVal item As Object) As List(Of String)
        Shown.Clear()
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In OpenWindows().Where(AddressOf IsMessageBox)
                        Shown.Add(MessageText(box))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            CallByName(item, "PerformClick", CallType.Method)
        End Using
        Return Shown
    End Function

    ''' <summary>
    ''' The windows that are open now.
    ''' </summary>
    Public Function OpenWindows() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().ToList()
    End Function

End Module
