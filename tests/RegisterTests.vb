Imports System.Drawing

''' <summary>
''' The registers of students, professors, book groups and books, each opened from
''' the main window. Each leaves its first row stored for the desk and the lists: student and
''' professor 1 (named علی and مریم), group G1 and book B1.
''' </summary>
Module RegisterTests

    ''' <summary>
    ''' This small blank image is shared by every person and book filled in here, so any save that
    ''' needs a photo has one.
    ''' </summary>
    Private ReadOnly Photo As New Bitmap(8, 8)

    ''' <summary>
    ''' The order matters: Books needs group G1 in its group list, and the rows left behind are what
    ''' DeskTests and ListTests read.
    ''' </summary>
    Public Async Function Run() As Task
        Await People(Keys.F1, "RegisterStudent", "StudentName", "علی")
        Await People(Keys.F2, "RegisterProfessor", "ProfessorName", "مریم")
        Await Groups()
        Await Books()
    End Function

    ''' <summary>Types a person into the register's boxes, with a photo as the picture button gives.</summary>
    Public Sub FillPerson(ByVal f As Form, ByVal code As String, ByVal name As String)
        ' Only the code and the first name vary between calls; every other field is the same for
        ' each person.
        Type(f, "TxtPersonsID", code)
        Type(f, "TxtPersonsName", name)
        Type(f, "TxtPersonsFamily", "احمدی")
        Type(f, "TxtPersonsBerth", "1360/01/01")
        Type(f, "TxtPersonsGender", "مرد")
        Type(f, "TxtPersonsnalityID", "123")
        Type(f, "TxtPersonsPhone", "0211234")
        Type(f, "TxtPersonsAddress", "تهران")
        ' The image is set directly on the picture box rather than through the picture button's
        ' file dialog.
        CType(Box(f, "pictureBox1"), PictureBox).Image = Photo
    End Sub

    ''' <summary>
    ''' The book's group title is not typed here; it comes from a row picked in the group list
    ''' before this is called.
    ''' </summary>
    Public Sub FillBook(ByVal f As Form, ByVal code As String, ByVal name As String)
        Type(f, "TxtBookID", code)
        Type(f, "TxtBookName", name)
        Type(f, "TxtWriteByBook", "فردوسی")
        Type(f, "TxtBookDate", "1380")
        Type(f, "TxtBookDescription", "حماسه")
        Type(f, "TxtBookISBN", "978-1")
        CType(Box(f, "pictureBox1"), PictureBox).Image = Photo
    End Sub

    ''' <summary>
    ''' The nameColumn parameter is the grid column holding the first name. The steps save codes 1
    ''' and 2, try a repeated code and a missing photo, update code 2 and then delete it, leaving
    ''' only code 1.
    ''' </summary>
    Private Async Function People(ByVal key As Keys, ByVal screenName As String, ByVal nameColumn As String, ByVal firstName As String) As Task
        Dim f As Form = Await Open(key, screenName)
        FillPerson(f, "1", firstName)
        Press(f, "BtnSave")
        ' Until waits for code 1 first, so Cell runs only once the row exists, because Row throws
        ' when no row matches. An Image FormattedValue shows that the photo column draws the
        ' stored photo.
        Check(screenName & " saves a person with a photo and lists it", Await Until(Function() Codes(f, "dataGridView1").Contains("1")) AndAlso TypeOf Cell(f, "dataGridView1", "1", "Column1").FormattedValue Is Image)
        FillPerson(f, "2", "رضا")
        Press(f, "BtnSave")
        ' Person 2 is only there to be shown, updated and deleted below, so that person 1 stays
        ' stored.
        Await Until(Function() Codes(f, "dataGridView1").Contains("2"))

        ' Code 1 is entered again under another name: the check needs two rows still, row 1 still
        ' holding firstName, and the typed name left in its box.
        FillPerson(f, "1", "حسن")
        Press(f, "BtnSave")
        Dim warning As String = Await Message()
        Check(screenName & " warns of a repeated code, stores nothing and keeps what was typed", warning = "این کد تکراری است." AndAlso Codes(f, "dataGridView1").Length = 2 AndAlso CStr(Cell(f, "dataGridView1", "1", nameColumn).Value) = firstName AndAlso Box(f, "TxtPersonsName").Text = "حسن", warning)
        FillPerson(f, "3", "حسن")
        ' The image is cleared after FillPerson, so the photo is the only thing missing.
        CType(Box(f, "pictureBox1"), PictureBox).Image = Nothing
        Press(f, "BtnSave")
        ' Any message counts here, whatever its text, as long as the grid still has two rows.
        Check(screenName & " refuses a person without a photo with a message", Await Message() IsNot Nothing AndAlso Codes(f, "dataGridView1").Length = 2)

        ' DoubleClickRow makes the row's first cell current and raises the grid's double-click on
        ' a later loop turn, so the Until below waits for the boxes to fill.
        DoubleClickRow(f, "dataGridView1", "2")
        Check(screenName & " shows a double-clicked person", Await Until(Function() Box(f, "TxtPersonsName").Text = "رضا" AndAlso Box(f, "TxtPersonsAddress").Text = "تهران"))
        Type(f, "TxtPersonsName", "حسین")
        Press(f, "BtnUpdate")
        Check(screenName & " updates the person", Await Until(Function() CStr(Cell(f, "dataGridView1", "2", nameColumn).Value) = "حسین"))

        ' Person 2 is loaded into the boxes again so that Delete acts while that person is shown.
        DoubleClickRow(f, "dataGridView1", "2")
        Await Until(Function() Box(f, "TxtPersonsName").Text = "حسین")
        Press(f, "BtnDelete")
        ' Only the professor register is expected to ask before deleting; for students the first
        ' press is expected to delete with no message.
        If screenName = "RegisterProfessor" Then
            ' Message answers No and waits for the click's handler to return.
            Dim question As String = Await Message(DialogResult.No)
            ' A short pause gives a delete made despite No time to show in the grid before the
            ' rows are counted.
            Await Task.Delay(300)
            Check("RegisterProfessor asks before deleting and keeps the person on No", question = "آیا مطمئن هستید" AndAlso Codes(f, "dataGridView1").Contains("2"), question)
            Press(f, "BtnDelete")
            Await Message(DialogResult.Yes)
        End If
        ' SequenceEqual with {"1"} needs exactly one row to remain, and it must be code 1.
        Check(screenName & " deletes the person", Await Until(Function() Codes(f, "dataGridView1").SequenceEqual({"1"})))
        ' CloseScreen presses BtnExit and waits until the form is hidden, so the next Open finds
        ' the main window back.
        Await CloseScreen(f)
    End Function

    ''' <summary>
    ''' Groups follow the same pattern without a photo or a question: G1 stays, while G2 is added,
    ''' renamed and deleted.
    ''' </summary>
    Private Async Function Groups() As Task
        Dim f As Form = Await Open(Keys.F4, "GroupBook")
        Type(f, "TxtIDGroupBook", "G1")
        Type(f, "TxtGroupBookName", "رمان")
        Press(f, "BtnSave")
        Check("GroupBook saves a group and lists it", Await Until(Function() Codes(f, "dataGridView1").Contains("G1")))
        Type(f, "TxtIDGroupBook", "G2")
        Type(f, "TxtGroupBookName", "شعر")
        Press(f, "BtnSave")
        Await Until(Function() Codes(f, "dataGridView1").Contains("G2"))

        Type(f, "TxtIDGroupBook", "G1")
        Type(f, "TxtGroupBookName", "تاریخ")
        Press(f, "BtnSave")
        Dim warning As String = Await Message()
        ' Only the row count is checked after the warning, not the typed text.
        Check("GroupBook warns of a repeated code and stores nothing", warning = "این کد تکراری است." AndAlso Codes(f, "dataGridView1").Length = 2, warning)

        DoubleClickRow(f, "dataGridView1", "G2")
        Check("GroupBook shows a double-clicked group", Await Until(Function() Box(f, "TxtGroupBookName").Text = "شعر"))
        Type(f, "TxtGroupBookName", "اشعار")
        Press(f, "BtnUpdate")
        ' The BookGroupName column holds the group's name.
        Check("GroupBook renames the group", Await Until(Function() CStr(Cell(f, "dataGridView1", "G2", "BookGroupName").Value) = "اشعار"))

        DoubleClickRow(f, "dataGridView1", "G2")
        Await Until(Function() Box(f, "TxtGroupBookName").Text = "اشعار")
        Press(f, "BtnDelete")
        Check("GroupBook deletes the group", Await Until(Function() Codes(f, "dataGridView1").SequenceEqual({"G1"})))
        Await CloseScreen(f)
    End Function

    ''' <summary>
    ''' Group G1 must already be stored, because the title is picked from the group list
    ''' dataGridView2; the saved book must then show that name in its BookTitle column.
    ''' </summary>
    Private Async Function Books() As Task
        Dim f As Form = Await Open(Keys.F3, "RegisterBook")
        Dim groups As Control = Box(f, "dataGridView2")
        ' Only focus is given to the title box, with no text typed, and the list is expected to
        ' appear from that alone.
        Box(f, "title").Focus()
        Check("RegisterBook shows the group list on entering the title box", Await Until(Function() groups.Visible))
        DoubleClickRow(f, "dataGridView2", "G1")
        ' Picking the group both fills the title and hides the list again.
        Check("RegisterBook takes a double-clicked group's name as the title", Await Until(Function() Box(f, "title").Text = "رمان" AndAlso Not groups.Visible))

        FillBook(f, "B1", "شاهنامه")
        Press(f, "BtnSave")
        Check("RegisterBook saves a book with a photo and lists it", Await Until(Function() Codes(f, "dataGridView1").Contains("B1")) AndAlso TypeOf Cell(f, "dataGridView1", "B1", "Column1").FormattedValue Is Image AndAlso CStr(Cell(f, "dataGridView1", "B1", "BookTitle").Value) = "رمان")
        FillBook(f, "B2", "گلستان")
        Press(f, "BtnSave")
        Await Until(Function() Codes(f, "dataGridView1").Contains("B2"))

        FillBook(f, "B1", "بوستان")
        Press(f, "BtnSave")
        Dim failure As String = Await Message()
        ' A repeated book code gets no warning of its own; the check only needs a message naming
        ' BookID and no row added.
        Check("RegisterBook shows the server's message for a failed save", failure IsNot Nothing AndAlso failure.Contains("BookID") AndAlso Codes(f, "dataGridView1").Length = 2, failure)

        DoubleClickRow(f, "dataGridView1", "B2")
        Check("RegisterBook shows a double-clicked book", Await Until(Function() Box(f, "TxtBookName").Text = "گلستان" AndAlso Box(f, "TxtBookID").Text = "B2"))
        Type(f, "TxtBookName", "بوستان")
        Press(f, "BtnUpdate")
        Check("RegisterBook updates the book", Await Until(Function() CStr(Cell(f, "dataGridView1", "B2", "BookName").Value) = "بوستان"))

        DoubleClickRow(f, "dataGridView1", "B2")
        Await Until(Function() Box(f, "TxtBookName").Text = "بوستان")
        ' A group is picked after B2 is loaded, so the title box changes, and the check below
        ' still needs B2 gone and B1 kept.
        DoubleClickRow(f, "dataGridView2", "G1")
        Await Until(Function() Box(f, "title").Text = "رمان")
        Press(f, "BtnDelete")
        Check("RegisterBook deletes the double-clicked book after a group was picked", Await Until(Function() Codes(f, "dataGridView1").SequenceEqual({"B1"})))
        Await CloseScreen(f)
    End Function

End Module
