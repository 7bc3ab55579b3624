''' <summary>
''' Starts the program as its users do and runs every test inside it, against the database of the
''' SQL Server stand-in; ends with the line "N passed, N failed".
''' </summary>
Module Program

    Private ReadOnly Starter As New Timer With {.Interval = 200}

    <STAThread>
    Function Main() As Integer
        Dim watchdog As New Threading.Timer(Sub()
                                                Console.WriteLine("FAIL the tests did not finish in time")
                                                Console.WriteLine(Passed & " passed, " & (Failed + 1) & " failed")
                                                Environment.Exit(1)
                                            End Sub, Nothing, 600000, Threading.Timeout.Infinite)
        AddHandler Starter.Tick, AddressOf RunTests
        Starter.Start()
        AddHandler Application.ThreadException, Sub(sender, e) Unhandled = e.Exception
        GetType(library_VB.login).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Return 1
    End Function

    Private Async Sub RunTests(ByVal sender As Object, ByVal e As EventArgs)
        Starter.Stop()
        Try
            Await StartupTests.Run()
            Await LoginTests.Run()
        Catch ex As Exception
            Check("the tests ran to their end", False, ex.ToString())
        End Try
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        Environment.Exit(If(Failed = 0, 0, 1))
    End Sub

End Module
