''' <summary>The program's start.</summary>
Module StartupTests

    Public Async Function Run() As Task
        ' WaitForm gives Nothing if login is not visible within ten seconds, which fails the
        ' check.
        Dim login As Form = Await WaitForm("login")
        Check("the program's start opens the login screen", login IsNot Nothing AndAlso Shown("Form1") Is Nothing)
    End Function

End Module
