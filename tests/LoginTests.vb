''' <summary>The login screen, against the user that a new database holds.</summary>
Module LoginTests

    ''' <summary>
    ''' The login screen is taken as already shown, since StartupTests waited for it; Press queues
    ''' each click so that Message can answer the warning that the click brings up.
    ''' </summary>
    Public Async Function Run() As Task
        Dim login As Form = Shown("login")
        Type(login, "TxtID", "admin")
        Type(login, "TxtPass", "wrong")
        Press(login, "button1")
        ' Message clicks OK and waits for the click's handler to return, so the checks below see
        ' the screen after the refusal.
        Dim warning As String = Await Message()
        Check("a wrong password warns and keeps the login screen", warning = "رمز عبور یا نام کاربری شما اشتباه است" AndAlso Shown("login") IsNot Nothing AndAlso Shown("Form1") Is Nothing, warning)

        Type(login, "TxtID", "admin")
        Type(login, "TxtPass", "admin")
        Press(login, "button1")
        Dim main As Form = Await WaitForm("Form1")
        ' Until returns only once the login screen is hidden, within ten seconds.
        Check("the seeded user opens the main window", main IsNot Nothing AndAlso Await Until(Function() Shown("login") Is Nothing))
    End Function

End Module
