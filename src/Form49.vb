''' <summary>
''' Year-end form for the database at c:\program\sb lorbenor\neptunus\neptunus.mdb. Buttons 1 to 10
''' archive the live file as neptunusYYYY.mdb and then empty its tables. The year YYYY is the
''' button's text, from 2004 for Button1 up to 2013 for Button10. Buttons 11 to 20 copy a saved year
''' back over the live file.
''' </summary>
Public Class Form49

    ''' <summary>
    ''' Every handler in this form works through OleDbConnection and OleDbCommand fields that none
    ''' of the handlers assigns. Those fields have to exist once this constructor returns, because
    ''' the handlers below only open, execute and close them.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor runs first, before InitializeComponent sets up the controls
        ' and data fields that the click handlers rely on.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Saves the live database as the 2004 copy, then empties the 28 tables whose DELETE commands
    ''' are set up in the designer.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' MittDirectory is the source of the file copy and MittNyaDirectory is its destination.
        ' The restore handlers further down keep these two names but swap their roles: there the
        ' year file is the source and the live file is the destination.
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' This path differs from the connection strings only in letter case. Windows paths ignore
        ' case, so the file copied here is the same file the DELETE commands empty.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The year comes from this literal, not from any control's text. Renaming or relabelling
        ' the button still leaves the archive name as neptunus2004.mdb.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2004.mdb"
        ' The copy must come before any DELETE, because the year file is the only record of the
        ' data this handler erases. It never overwrites: a year archived before throws here and
        ' keeps its file.
        IO.File.Copy(MittDirectory, MittNyaDirectory)
        ' Each DELETE runs on its own connection, opened just before and closed just after. No
        ' connection from this form is left holding the file when a restore button later copies
        ' over it.
        Me.OleDbConnection1.Open()
        ' ExecuteNonQuery returns a count of affected rows, and this code discards it. A command
        ' that touches zero rows, for example on a table with nothing in it, finishes the same way
        ' as one that touches thousands.
        Me.OleDbCommand1.ExecuteNonQuery()
        ' Close is reached only when the command above returned. If ExecuteNonQuery throws,
        ' control leaves the handler at once and OleDbConnection1 stays open, because nothing here
        ' closes it on that path.
        Me.OleDbConnection1.Close()
        ' No transaction spans these connections, so each command's effect stands once it returns.
        ' If a later command throws, the ones before it are not undone, and only the year file
        ' copied above still holds the state from before the first command ran.
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        ' Nothing in the handler skips or reorders a step. Each click runs the commands in this
        ' fixed order, from 1 to 28, or stops at the first exception.
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        ' Command8 (Kassa) is bound to OleDbConnection29 in the designer, not OleDbConnection8.
        ' The connection opened here must be the one the command is bound to, or ExecuteNonQuery
        ' fails on a closed connection.
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        ' This Close must name the same field as the Open two lines up, OleDbConnection29. If 29
        ' stayed open, the next click's Open on it would throw InvalidOperationException, because
        ' OleDbConnection refuses to open twice.
        Me.OleDbConnection29.Close()
        ' OleDbConnection8 is never opened or closed anywhere in this form. After the eighth step
        ' the connection and command numbers match again, starting here with 9.
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        ' Each Open and Close pair brackets exactly one command. While the run succeeds, at most
        ' one of this form's connections is open at any moment.
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        ' Last of the 28 tables. Every table listed in the designer's DELETE commands is emptied,
        ' so only the year copy keeps last year's rows.
        Me.OleDbConnection28.Open()
        ' Example: if this twenty-eighth command throws, the first 27 have already run against the
        ' live file. neptunus2004.mdb holds the contents from before all of them, and
        ' OleDbConnection28 is left open.
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' This message is reached only if the copy and all 28 DELETE statements finished without
        ' an exception.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2005 copy.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each handler declares its own copies of these locals. Between clicks, the only things
        ' carried over are the form's connection and command fields and the files on disk.
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' The live path is repeated as a literal in all twenty handlers of this form. Moving the
        ' database means editing every one of them.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' Example: after one successful click neptunus2005.mdb exists. A second click then throws
        ' IOException at the copy below, because the two-argument IO.File.Copy will not replace a
        ' file, and the live tables keep whatever the first click's commands left.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2005.mdb"
        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        ' This block repeats Button1's 28 steps field for field. It is not shared code, so any
        ' change to the list of commands has to be made in all ten archive handlers to keep them
        ' alike.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        ' As in Button1, the eighth step opens OleDbConnection29 and not OleDbConnection8.
        ' OleDbCommand8 is paired with OleDbConnection29 in every archive handler of this form.
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        ' This is the last step. No result is checked anywhere above, so reaching the message
        ' below is the only sign that all 28 commands returned.
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' This line is reached only after every step returned. There is no Try block, so an
        ' exception anywhere above passes out of the click handler and this message never shows.
        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2006 copy.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' Example: on the first click neptunus2006.mdb does not exist yet. The copy below creates
        ' it with the whole live file, and only after that do the 28 commands run.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2006.mdb"
        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        ' Example: if an earlier click of any archive button stopped with an exception at step 5,
        ' OleDbConnection5 is still open. This click then runs steps 1 to 4 and throws at the
        ' fifth Open, leaving steps 5 to 28 not run.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' The success message is the same for all ten archive handlers and does not name the year.
        ' It does not show which file was written.
        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2007 copy.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The steps below are identical to Button3's except for the year in the destination name.
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The destination is neptunus2007.mdb, the same name that Button14 reads back when it
        ' restores.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2007.mdb"
        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        ' OleDbConnection29 opens here for the eighth command. If an earlier click failed between
        ' this Open and its Close, the connection is still open and this call throws.
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' This message shows only if the copy and all 28 steps completed without an exception. It
        ' says nothing about how many rows any command changed.
        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2008 copy.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String


        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The destination is neptunus2008.mdb, and Button15 is the handler that copies it back
        ' over the live file.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2008.mdb"
        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        ' The 28 executions that follow do not depend on one another's results. None of them reads
        ' a value produced by an earlier step, so their only link is the fixed order.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        ' Example: if this Open throws, 27 commands have already run and the twenty-eighth has
        ' not, so the live file is part-way through the sequence. neptunus2008.mdb still holds the
        ' full contents from before step 1.
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' Reached only on full success. If any step failed, the exception leaves the handler first
        ' and nothing is shown here.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2009 copy.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The destination is neptunus2009.mdb. It pairs with Button16, which reads this same name
        ' back.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2009.mdb"
        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)
        ' The first command runs right after the copy returns. If the copy threw, for example
        ' because the 2009 file already exists, this line is never reached.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        ' Command8 runs on OleDbConnection29, as in every year handler.
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        ' From step 9 to step 28, each command uses the connection with its own number again.
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' The message shows only after the last Close returned, so it confirms the copy and all 28
        ' command runs together.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2010 copy.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String


        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The destination is neptunus2010.mdb, which Button17 copies back. Running this handler a
        ' second time throws at the copy, because the first run created this file.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2010.mdb"
        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        ' The same connection fields are opened in every archive handler. Clicks on different
        ' years therefore reuse the same connection objects, one at a time.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' This message is identical in all ten archive handlers. No part of it depends on the year
        ' chosen.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2011 copy.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The destination is neptunus2011.mdb. It pairs with Button18 for restoring.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2011.mdb"
        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        ' The sequence below is a line-for-line copy of the one in Button1. OleDbConnection29 is
        ' again used for the eighth command.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' Shown after all 28 commands returned. If the copy or any command throws, the message
        ' does not appear.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2012 copy.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The destination is neptunus2012.mdb, which Button19 reads back. The year is fixed here,
        ' whatever the date is when the button is clicked.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2012.mdb"

        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        ' This is the first of the 28 Open, ExecuteNonQuery and Close steps. They run only after
        ' the copy above has finished writing the 2012 file.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        Me.OleDbConnection28.Close()

        ' Reached only when no step above threw an exception.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Same sequence as Button1, archiving as the 2013 copy.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String


        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"
        ' The destination is neptunus2013.mdb, the highest year any handler in this form writes.
        ' There is no handler for a later year.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus2013.mdb"

        ' Copy before emptying. A failed copy leaves the live tables untouched.
        IO.File.Copy(MittDirectory, MittNyaDirectory)

        ' This block runs in the same order as in the other nine archive handlers, with
        ' OleDbConnection29 in the eighth slot.
        Me.OleDbConnection1.Open()
        Me.OleDbCommand1.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
        Me.OleDbConnection2.Open()
        Me.OleDbCommand2.ExecuteNonQuery()
        Me.OleDbConnection2.Close()
        Me.OleDbConnection3.Open()
        Me.OleDbCommand3.ExecuteNonQuery()
        Me.OleDbConnection3.Close()
        Me.OleDbConnection4.Open()
        Me.OleDbCommand4.ExecuteNonQuery()
        Me.OleDbConnection4.Close()
        Me.OleDbConnection5.Open()
        Me.OleDbCommand5.ExecuteNonQuery()
        Me.OleDbConnection5.Close()
        Me.OleDbConnection6.Open()
        Me.OleDbCommand6.ExecuteNonQuery()
        Me.OleDbConnection6.Close()
        Me.OleDbConnection7.Open()
        Me.OleDbCommand7.ExecuteNonQuery()
        Me.OleDbConnection7.Close()
        Me.OleDbConnection29.Open()
        Me.OleDbCommand8.ExecuteNonQuery()
        Me.OleDbConnection29.Close()
        Me.OleDbConnection9.Open()
        Me.OleDbCommand9.ExecuteNonQuery()
        Me.OleDbConnection9.Close()
        Me.OleDbConnection10.Open()
        Me.OleDbCommand10.ExecuteNonQuery()
        Me.OleDbConnection10.Close()
        Me.OleDbConnection11.Open()
        Me.OleDbCommand11.ExecuteNonQuery()
        Me.OleDbConnection11.Close()
        Me.OleDbConnection12.Open()
        Me.OleDbCommand12.ExecuteNonQuery()
        Me.OleDbConnection12.Close()
        Me.OleDbConnection13.Open()
        Me.OleDbCommand13.ExecuteNonQuery()
        Me.OleDbConnection13.Close()
        Me.OleDbConnection14.Open()
        Me.OleDbCommand14.ExecuteNonQuery()
        Me.OleDbConnection14.Close()
        Me.OleDbConnection15.Open()
        Me.OleDbCommand15.ExecuteNonQuery()
        Me.OleDbConnection15.Close()
        Me.OleDbConnection16.Open()
        Me.OleDbCommand16.ExecuteNonQuery()
        Me.OleDbConnection16.Close()
        Me.OleDbConnection17.Open()
        Me.OleDbCommand17.ExecuteNonQuery()
        Me.OleDbConnection17.Close()
        Me.OleDbConnection18.Open()
        Me.OleDbCommand18.ExecuteNonQuery()
        Me.OleDbConnection18.Close()
        Me.OleDbConnection19.Open()
        Me.OleDbCommand19.ExecuteNonQuery()
        Me.OleDbConnection19.Close()
        Me.OleDbConnection20.Open()
        Me.OleDbCommand20.ExecuteNonQuery()
        Me.OleDbConnection20.Close()
        Me.OleDbConnection21.Open()
        Me.OleDbCommand21.ExecuteNonQuery()
        Me.OleDbConnection21.Close()
        Me.OleDbConnection22.Open()
        Me.OleDbCommand22.ExecuteNonQuery()
        Me.OleDbConnection22.Close()
        Me.OleDbConnection23.Open()
        Me.OleDbCommand23.ExecuteNonQuery()
        Me.OleDbConnection23.Close()
        Me.OleDbConnection24.Open()
        Me.OleDbCommand24.ExecuteNonQuery()
        Me.OleDbConnection24.Close()
        Me.OleDbConnection25.Open()
        Me.OleDbCommand25.ExecuteNonQuery()
        Me.OleDbConnection25.Close()
        Me.OleDbConnection26.Open()
        Me.OleDbCommand26.ExecuteNonQuery()
        Me.OleDbConnection26.Close()
        Me.OleDbConnection27.Open()
        Me.OleDbCommand27.ExecuteNonQuery()
        Me.OleDbConnection27.Close()
        Me.OleDbConnection28.Open()
        Me.OleDbCommand28.ExecuteNonQuery()
        ' After this Close, none of this form's connections is open, provided every step
        ' succeeded.
        Me.OleDbConnection28.Close()

        ' Shown only if the copy and every command returned normally.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores the 2004 copy over the live database. It pairs with Button1 and uses the same file
    ''' name that Button1 writes.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The restore handlers keep the archive handlers' local names. Here MittDirectory names
        ' the year file being read, and MittNyaDirectory names the live file being replaced.
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' The source and target here are the reverse of Button1's copy.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2004.mdb"
        ' FileCopy from Microsoft.VisualBasic replaces an existing destination, unlike the
        ' two-argument IO.File.Copy used by the archive handlers. That difference is what lets
        ' each restore overwrite neptunus.mdb.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' The whole live file is replaced, so anything entered since the 2004 copy was taken is
        ' gone. No connection is opened, because the file is copied rather than edited.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' Shown only after the copy succeeded.
        MessageBox.Show("Databasen är återställd")

    End Sub

    ''' <summary>
    ''' Restores the 2005 copy over the live database. It pairs with Button2, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Only the two path literals differ among the ten restore handlers. Each one runs one
        ' FileCopy and shows one message, with no database commands.
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' Example: after Button2 copied the live file into neptunus2005.mdb and then ran its 28
        ' commands, this copy brings the live file back to its contents at the moment Button2
        ' copied it.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2005.mdb"
        ' The year file is only read and never removed, so the same year can be restored more than
        ' once. A later Button2 click still throws at its own copy, because neptunus2005.mdb is
        ' still there.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2005 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' This message appears only after FileCopy returned. A failed copy raises an exception out
        ' of the handler before this line.
        MessageBox.Show("Databasen är återställd")

    End Sub

    ''' <summary>
    ''' Restores the 2006 copy over the live database. It pairs with Button3, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' The source is the file that Button3 writes. If Button3 has never completed its copy,
        ' this file does not exist and the restore fails.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2006.mdb"
        ' The destination is the live file that every archive handler copies from. After this
        ' restore, the next archive click copies the restored 2006 contents, not the contents the
        ' live file had just before.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2006 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' Shown only when the copy succeeded. It does not say which year was restored.
        MessageBox.Show("Databasen är återställd")

    End Sub

    ''' <summary>
    ''' Restores the 2007 copy over the live database. It pairs with Button4, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String


        ' The source is neptunus2007.mdb, written by Button4. Nothing in the restore checks the
        ' file's contents; the bytes are copied as they are.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2007.mdb"
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2007 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' This message is reached only after FileCopy finished replacing the live file.
        MessageBox.Show("Databasen är återställd")

    End Sub

    ''' <summary>
    ''' Restores the 2008 copy over the live database. It pairs with Button5, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' The source is neptunus2008.mdb from Button5. Restoring an older year after a newer one
        ' has been archived overwrites the live file with the older contents, while the newer year
        ' file stays on disk.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2008.mdb"
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2008 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' This is the same confirmation text used by all ten restore handlers.
        MessageBox.Show("Databasen är återställd")

    End Sub

    ''' <summary>
    ''' Restores the 2009 copy over the live database. It pairs with Button6, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' The source is neptunus2009.mdb, written by Button6. The restore copies in one direction
        ' only, from the year file to the live file.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2009.mdb"
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2009 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' Shown only if the copy above returned without an exception.
        MessageBox.Show("Databasen är återställd")

    End Sub

    ''' <summary>
    ''' Restores the 2010 copy over the live database. It pairs with Button7, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String


        ' The source is neptunus2010.mdb from Button7. No connection of this form is opened or
        ' closed in this handler.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2010.mdb"
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2010 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' Reached only after the live file has been replaced.
        MessageBox.Show("Databasen är återställd")

    End Sub

    ''' <summary>
    ''' Restores the 2011 copy over the live database. It pairs with Button8, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String


        ' The source is neptunus2011.mdb from Button8. The live file's previous contents are not
        ' saved anywhere before they are overwritten.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2011.mdb"
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2011 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' Shown only after a successful copy; any exception skips this line.
        MessageBox.Show("Databasen är återställd")


    End Sub

    ''' <summary>
    ''' Restores the 2012 copy over the live database. It pairs with Button9, and everything entered
    ''' since that copy is lost.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' The source is neptunus2012.mdb, written by Button9.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2012.mdb"
        ' The target is the same live path that the archive handlers copy from, so the year and
        ' the live file swap roles compared with Button9.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2012 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' This confirmation shows only after FileCopy returned.
        MessageBox.Show("Databasen är återställd")


    End Sub

    ''' <summary>
    ''' Restores the 2013 copy over the live database. It pairs with Button10, and everything
    ''' entered since that copy is lost.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim MittDirectory As String
        Dim MittNyaDirectory As String

        ' The source is neptunus2013.mdb from Button10, the last year this form handles.
        MittDirectory = "c:\program\sb lorbenor\neptunus\neptunus2013.mdb"
        ' The live file is overwritten as a whole, so its contents before this click are lost
        ' unless an archive button copied them first.
        MittNyaDirectory = "c:\program\sb lorbenor\neptunus\neptunus.mdb"

        ' A missing 2013 file throws here and leaves the live database unchanged.
        FileCopy(MittDirectory, MittNyaDirectory)

        ' Shown only when the copy above completed without an exception.
        MessageBox.Show("Databasen är återställd")


    End Sub

End Class
