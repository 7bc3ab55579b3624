''' <summary>
''' Reservations, loans, returns and searches, each opened from the main window, on
''' the student 1 (علی), the professor 1 (مریم) and the book B1 that the register tests stored.
''' </summary>
Module DeskTests

    ''' <summary>
    ''' This is the exact warning that the search and reservation screens show for a code that
    ''' matches nothing. Message results are compared with it for equality.
    ''' </summary>
    Private Const Unknown As String = "کد مورد نظر شما صحیح نمی باشد"

    ''' <summary>
    ''' The order matters because every step works on the state of book B1 that the previous step
    ''' leaves behind.
    ''' </summary>
    Public Async Function Run() As Task
        Await Reservations()
        Await Loans()
        Await Searches()
    End Function

    ''' <summary>
    ''' The reservation screen is checked in this order: code 9 warns, student 1 reserves B1, and a
    ''' second save of the same pair warns that the book is reserved. Then the reservation is
    ''' cancelled and professor 1 reserves B1 on the second tab.
    ''' </summary>
    Private Async Function Reservations() As Task
        Dim f As Form = Await Open(Keys.F5, "ReservationBook")
        Type(f, "TxtID", "9")
        Press(f, "button4")
        Check("ReservationBook warns of an unknown code", Await Message() = Unknown)

        Await ShowStudentAndBook(f)
        Check("ReservationBook shows the student and the book by code", Box(f, "TxtName").Text = "علی" AndAlso Box(f, "TxtBookName").Text = "شاهنامه")
        Press(f, "BtnSave")
        Check("ReservationBook reserves the book for the student", Await Quiet())
        ' The same student and book are shown again, so this save repeats the reservation that was
        ' just stored.
        Await ShowStudentAndBook(f)
        Press(f, "BtnSave")
        Check("ReservationBook warns that a reserved book is reserved", Await Message() = "این کتاب قبلا رزرو شده است")

        ' Only the book code is typed before BtnDelete, so the cancellation is chosen by the book
        ' on the screen.
        Type(f, "TxtBookID", "B1")
        Press(f, "BtnDelete")
        Await Quiet()
        ' Tab index 1 holds the professor fields: TxtPID, TxtBookIDP and the buttons button6,
        ' button7 and button3.
        CType(Box(f, "tabControl1"), TabControl).SelectedIndex = 1
        Type(f, "TxtPID", "1")
        Press(f, "button6")
        Await Until(Function() Box(f, "TxtPName").Text = "مریم")
        Type(f, "TxtBookIDP", "B1")
        Press(f, "button7")
        Await Until(Function() Box(f, "TxtBookNameP").Text = "شاهنامه")
        Press(f, "button3")
        Check("ReservationBook cancels the reservation of the book on the screen, and the professor reserves it", Await Quiet())
        Await CloseScreen(f, "button2")
    End Function

    ''' <summary>
    ''' The helper waits until each name box is filled before it moves on, so a following save sees
    ''' both the student and the book.
    ''' </summary>
    Private Async Function ShowStudentAndBook(ByVal f As Form) As Task
        Type(f, "TxtID", "1")
        Press(f, "button4")
        Await Until(Function() Box(f, "TxtName").Text = "علی")
        Type(f, "TxtBookID", "B1")
        Press(f, "button5")
        Await Until(Function() Box(f, "TxtBookName").Text = "شاهنامه")
    End Function

    ''' <summary>Shows the borrower and the book on a lending screen, then saves the loan.</summary>
    Private Async Function Lend(ByVal f As Form, ByVal name As String) As Task
        Type(f, "TxtPersonsID", "1")
        Press(f, "BtnShowstudent")
        ' The expected name lets the same helper serve both the student screen and the professor
        ' screen, since both type the code 1 into TxtPersonsID.
        Await Until(Function() Box(f, "TxtPersonsName").Text = name)
        Type(f, "TxtBookID", "B1")
        Press(f, "BtnShowBook")
        Await Until(Function() Box(f, "TxtBookName").Text = "شاهنامه")
        ' Lend does not wait after saving; each caller checks the outcome with Quiet or Message.
        Press(f, "BtnSave")
    End Function

    ''' <summary>Shows the loan of book B1 on a returning screen, then saves the return.</summary>
    Private Async Function TakeBack(ByVal f As Form, ByVal name As String) As Task(Of Boolean)
        ' The returning screens find the loan by book code alone. Pressing BtnShowstudent is
        ' expected to fill the borrower's code and name as well as the book's name.
        Type(f, "TxtBookID", "B1")
        Press(f, "BtnShowstudent")
        Dim shown As Boolean = Await Until(Function() Box(f, "TxtPersonsName").Text = name AndAlso Box(f, "TxtPersonsID").Text = "1" AndAlso Box(f, "TxtBookName").Text = "شاهنامه")
        Press(f, "BtnSave")
        ' BtnSave is pressed even when the loan never appeared. Because AndAlso is used, Quiet is
        ' awaited only when shown is True.
        Return shown AndAlso Await Quiet()
    End Function

    ''' <summary>
    ''' B1 goes through these steps in turn: lent to the student, refused while out, taken back,
    ''' lent to the professor, taken back, and lent to the student again. Each step relies on the
    ''' state the one before it left.
    ''' </summary>
    Private Async Function Loans() As Task
        Dim f As Form = Await Open(Keys.Control Or Keys.S, "FormSendBookStudent")
        Await Lend(f, "علی")
        Check("FormSendBookStudent lends the book to the student", Await Quiet())
        Await Lend(f, "علی")
        Check("FormSendBookStudent warns that a lent book is out", Await Message() = "این کتاب در حال حاضر در کتابخانه موجود نمی باشد")
        Await CloseScreen(f)

        f = Await Open(Keys.Control Or Keys.R, "FormReciveBookStudent")
        Check("FormReciveBookStudent shows the loan and takes the book back", Await TakeBack(f, "علی"))
        Await CloseScreen(f)

        f = Await Open(Keys.Control Or Keys.O, "FormSendBookProfessor")
        Await Lend(f, "مریم")
        Check("FormSendBookProfessor lends the returned book to the professor", Await Quiet())
        Await CloseScreen(f)

        f = Await Open(Keys.Control Or Keys.P, "FormReciveBookProfessor")
        Check("FormReciveBookProfessor shows the loan and takes the book back", Await TakeBack(f, "مریم"))
        Await CloseScreen(f)

        f = Await Open(Keys.Control Or Keys.S, "FormSendBookStudent")
        Await Lend(f, "علی")
        Check("a book taken back from the professor can be lent again", Await Quiet())
        Await CloseScreen(f)
    End Function

    ''' <summary>Looks a code up on a search screen; the name box it fills, or for no name the warning it shows.</summary>
    Private Async Function Search(ByVal f As Form, ByVal codeBox As String, ByVal button As String, ByVal code As String, ByVal nameBox As String, ByVal name As String) As Task(Of String)
        Type(f, codeBox, code)
        Press(f, button)
        ' With an empty name the wait is skipped and the warning is read. If a given name never
        ' appears, the warning text is returned instead, so the check that compares it with the
        ' name fails.
        If name <> "" AndAlso Await Until(Function() Box(f, nameBox).Text = name) Then Return name
        Return Await Message()
    End Function

    ''' <summary>
    ''' Each search screen first finds code 1 (B1 for books) and then tries code 9, which matches
    ''' nothing.
    ''' </summary>
    Private Async Function Searches() As Task
        Dim f As Form = Await Open(Keys.F6, "SearchStudent")
        ' The address is checked as well, which shows that fields other than the name come from
        ' the same row.
        Check("SearchStudent finds the student by code", Await Search(f, "TxtPersonsID", "BtnUpdate", "1", "TxtPersonsName", "علی") = "علی" AndAlso Box(f, "TxtPersonsAddress").Text = "تهران")
        ' The empty address after the unknown code shows that the previous student's details were
        ' cleared.
        Check("SearchStudent warns of an unknown code and clears the last student", Await Search(f, "TxtPersonsID", "BtnUpdate", "9", "TxtPersonsName", "") = Unknown AndAlso Box(f, "TxtPersonsAddress").Text = "")
        Await CloseScreen(f)

        f = Await Open(Keys.F7, "SearchProfessort")
        Check("SearchProfessort finds the professor by code", Await Search(f, "TxtPersonsID", "BtnUpdate", "1", "TxtPersonsName", "مریم") = "مریم")
        Check("SearchProfessort warns of an unknown code", Await Search(f, "TxtPersonsID", "BtnUpdate", "9", "TxtPersonsName", "") = Unknown)
        Await CloseScreen(f)

        f = Await Open(Keys.F8, "SearchBook")
        ' The ISBN value 978-1 shows that SearchBook fills more than the name from the row it
        ' found.
        Check("SearchBook finds the book by code", Await Search(f, "TxtBookID", "BtnShowBook", "B1", "TxtBookName", "شاهنامه") = "شاهنامه" AndAlso Box(f, "TxtISBN").Text = "978-1")
        Check("SearchBook warns of an unknown code", Await Search(f, "TxtBookID", "BtnShowBook", "9", "TxtBookName", "") = Unknown)
        Await CloseScreen(f)
    End Function

End Module
