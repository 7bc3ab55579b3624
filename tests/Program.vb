''' <summary>
''' Starts the program as its users do and runs every test inside it, against the database of the
''' SQL Server stand-in; the last test chooses Exit, which ends the program's run. Ends with the
''' line "N passed, N failed".
''' </summary>
Module Program

    ''' <summary>
    ''' This Windows Forms timer ticks on the program's UI thread, so its first tick starts the
    ''' tests inside the program's own message loop, 200 ms after that loop runs.
    ''' </summary>
    Private ReadOnly Starter As New Timer With {.Interval = 200}
    ''' <summary>
    ''' This is set just before Exit is clicked, and Main reads it after the entry point returns, so
    ''' it is True only if the tests reached the Exit step.
    ''' </summary>
    Private ExitChosen As Boolean

    <STAThread>
    Function Main() As Integer
        ' This thread-pool timer fires once after 240000 ms, because an Infinite period means it
        ' does not repeat; it counts itself as one more failure and ends the process with code 1.
        Dim watchdog As New Threading.Timer(Sub()
                                                Console.WriteLine("FAIL the tests did not finish in time")
                                                Console.WriteLine(Passed & " passed, " & (Failed + 1) & " failed")
                                                Environment.Exit(1)
                                            End Sub, Nothing, 240000, Threading.Timeout.Infinite)
        ' The tick handler is attached before the entry point is invoked, because that call blocks
        ' in the program's message loop until the program ends.
        AddHandler Starter.Tick, AddressOf RunTests
        Starter.Start()
        ' An exception on the UI thread is kept for RunTests to report, instead of stopping the
        ' run.
        AddHandler Application.ThreadException, Sub(sender, e) Unhandled = e.Exception
        ' The program's Main is invoked with an empty argument array, and it returns only when the
        ' program's run ends.
        GetType(library_VB.login).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Check("Exit closes the main window and ends the program", ExitChosen)
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        Return If(Failed = 0, 0, 1)
    End Function

    ''' <summary>
    ''' This is an Async Sub because it is an event handler; each Await hands the UI thread back to
    ''' the message loop, so the screens keep running between steps.
    ''' </summary>
    Private Async Sub RunTests(ByVal sender As Object, ByVal e As EventArgs)
        ' The timer is stopped at once so that a later tick cannot start a second run.
        Starter.Stop()
        ' The order matters: later tests read rows stored by earlier ones, and ListTests.Empty
        ' must run before RegisterTests stores anything.
        Try
            Await StartupTests.Run()
            Await LoginTests.Run()
            Await MainWindowTests.Run()
            Await ListTests.Empty()
            Await RegisterTests.Run()
            Await DeskTests.Run()
            Await ListTests.Run()
        Catch ex As Exception
            Check("the tests ran to their end", False, ex.ToString())
        End Try
        If Unhandled IsNot Nothing Then Check("no screen raised an unhandled exception", False, Unhandled.ToString())
        Dim main As Form = Shown("Form1")
        ' ToList copies the forms first, because closing a form removes it from OpenForms.
        For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot main).ToList()
            other.Close()
        Next
        ' Without the main window, Exit cannot be clicked, so the run ends here with one more
        ' failure counted.
        If main Is Nothing Then
            Console.WriteLine(Passed & " passed, " & (Failed + 1) & " failed")
            Environment.Exit(1)
        End If
        ExitChosen = True
        ' The Exit item is found by its name among the drop-down items of the menu bar's top-level
        ' items.
        Dim exitItem As ToolStripItem = CType(Box(main, "menuStrip1"), MenuStrip).Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)()).First(Function(i) i.Name = "toolStripMenuItem7")
        exitItem.PerformClick()
    End Sub

End Module
