''' <summary>
''' Runs a book reservation form against SQL Server stored procedures, with one tab for students and
''' one for professors. Button handlers look up a student, professor or book by the codes typed into
''' text boxes, and copy the first matching row back into those boxes. Other handlers save or cancel
''' a reservation built from the boxes' contents. Every database call goes through one form-level
''' connection that each method opens and closes itself, so each call expects that connection to be
''' closed when it starts. Each search leaves its rows in the shared ObjTable, which the next search
''' replaces. After a successful save or delete, GridBind reruns the listing procedure.
''' </summary>
Public Class ReservationBook
    ''' <summary>
    ''' Built once from the connection string in the application settings and shared by every
    ''' method. Opening a SqlConnection that is already open throws, so each method has to leave it
    ''' closed before the next call opens it again.
    ''' </summary>
    Dim ObjConnection As New SqlClient.SqlConnection _
        (My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Holds the rows from the latest search. Each search assigns a fresh table before filling it,
    ''' so rows from an earlier search are never mixed into the new result.
    ''' </summary>
    Dim ObjTable As DataTable
    ''' <summary>
    ''' Every method here declares its own local ObjCommand, which hides this field inside that
    ''' method.
    ''' </summary>
    Dim ObjCommand As New SqlClient.SqlCommand

    ''' <summary>
    ''' Looks up a student through SearchStudenetReservation, reading the values straight from
    ''' TxtID, TxtName and TxtFamily. On a match it overwrites the two name boxes. It returns True
    ''' whenever no exception occurs, including when nothing matched and only the warning was shown.
    ''' False means the error message was shown and the connection was closed.
    ''' </summary>
    Private Function ShowStudent _
       (ByVal IDStudent As String, _
        ByVal StudentName As String, _
        ByVal StudentFamily As String) As Boolean
        Try
            Dim ObjCommand As New SqlClient.SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchStudenetReservation"
            ObjCommand.Connection = ObjConnection
            ' Each value is a String, so AddWithValue sends it as text. An empty box sends an
            ' empty string, not NULL.
            ObjCommand.Parameters.AddWithValue("@IDStudent", TxtID.Text)
            ObjCommand.Parameters.AddWithValue("@StudentName", TxtName.Text)
            ObjCommand.Parameters.AddWithValue("@StudentFamily", TxtFamily.Text)
            Dim objDA As New SqlClient.SqlDataAdapter
            objDA.SelectCommand = ObjCommand
            ObjConnection.Open()
            ' ExecuteNonQuery runs the procedure once on the connection opened here. Fill below
            ' runs it again as its SelectCommand. Because the connection is closed by then, Fill
            ' opens and closes it on its own.
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            objDA.Fill(ObjTable)
            ' Only the first row is used. If the search returns three rows, the boxes take row 0's
            ' StudentName and StudentFamily and the other two rows are ignored. With zero rows,
            ' the boxes keep what was typed.
            If ObjTable.Rows.Count <> 0 Then
                ' A NULL column comes back as DBNull, whose ToString is an empty string, so the
                ' box is blanked instead of an exception being thrown.
                TxtName.Text = ObjTable.Rows.Item(0).Item("StudentName").ToString
                TxtFamily.Text = ObjTable.Rows.Item(0).Item("StudentFamily").ToString
            Else
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Closing an already-closed connection does nothing, so this works whether the
            ' exception came before Open or after it.
            ObjConnection.Close()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Follows the same flow as ShowStudent, but against SearchProfessorReservation. It takes its
    ''' values from TxtPID, TxtPName and TxtPFamily and writes ProfessorName and ProfessorFamily
    ''' from the first row back into them.
    ''' </summary>
    Private Function ShowProfessor _
      (ByVal IDProfessor As String, _
       ByVal ProfessorName As String, _
       ByVal ProfessorFamily As String) As Boolean
        Try
            Dim ObjCommand As New SqlClient.SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchProfessorReservation"
            ObjCommand.Connection = ObjConnection
            ObjCommand.Parameters.AddWithValue("@IDProfessor", TxtPID.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorName", TxtPName.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorFamily", TxtPFamily.Text)
            Dim objDA As New SqlClient.SqlDataAdapter
            objDA.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            objDA.Fill(ObjTable)
            If ObjTable.Rows.Count <> 0 Then
                TxtPName.Text = ObjTable.Rows.Item(0).Item("ProfessorName").ToString
                TxtPFamily.Text = ObjTable.Rows.Item(0).Item("ProfessorFamily").ToString
            Else
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ObjConnection.Close()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Runs SearchBookReservation with the four book boxes on the student tab. On a match it fills
    ''' the name, author and date boxes from row 0, while TxtBookID keeps the code as typed. The
    ''' BookData column is what fills the date box.
    ''' </summary>
    Private Function ShowBook _
       (ByVal BookID As String, _
        ByVal BookName As String, _
        ByVal BookWritenBy As String, _
        ByVal BookData As String) As Boolean
        Try
            Dim ObjCommand As New SqlClient.SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchBookReservation"
            ObjCommand.Connection = ObjConnection
            ObjCommand.Parameters.AddWithValue("@BookID", TxtBookID.Text)
            ObjCommand.Parameters.AddWithValue("@BookName", TxtBookName.Text)
            ObjCommand.Parameters.AddWithValue("@BookWritenBy", TxtBookWriteBy.Text)
            ObjCommand.Parameters.AddWithValue("@BookData", TxtBookDate.Text)
            Dim objDA As New SqlClient.SqlDataAdapter
            objDA.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            objDA.Fill(ObjTable)
            If ObjTable.Rows.Count <> 0 Then
                TxtBookName.Text = ObjTable.Rows.Item(0).Item("BookName").ToString
                TxtBookWriteBy.Text = ObjTable.Rows.Item(0).Item("BookWritenBy").ToString
                TxtBookDate.Text = ObjTable.Rows.Item(0).Item("BookData").ToString
            Else
                MessageBox.Show("این کتاب قبلا رزرو شده است", "هشدار")
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the same search as ShowBook, but reads and fills the professor tab's book boxes, the
    ''' ones whose names end in P.
    ''' </summary>
    Private Function ShowBookP _
      (ByVal BookIDP As String, _
       ByVal BookNameP As String, _
       ByVal BookWritenByP As String, _
       ByVal BookDataP As String) As Boolean
        Try
            Dim ObjCommand As New SqlClient.SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchBookReservation"
            ObjCommand.Connection = ObjConnection
            ObjCommand.Parameters.AddWithValue("@BookID", TxtBookIDP.Text)
            ObjCommand.Parameters.AddWithValue("@BookName", TxtBookNameP.Text)
            ObjCommand.Parameters.AddWithValue("@BookWritenBy", TxtBookWriteByP.Text)
            ObjCommand.Parameters.AddWithValue("@BookData", TxtBookDateP.Text)
            Dim objDA As New SqlClient.SqlDataAdapter
            objDA.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            objDA.Fill(ObjTable)
            If ObjTable.Rows.Count <> 0 Then
                TxtBookNameP.Text = ObjTable.Rows.Item(0).Item("BookName").ToString
                TxtBookWriteByP.Text = ObjTable.Rows.Item(0).Item("BookWritenBy").ToString
                TxtBookDateP.Text = ObjTable.Rows.Item(0).Item("BookData").ToString
            Else
                MessageBox.Show("این کتاب قبلا رزرو شده است", "هشدار")
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' The Boolean result is discarded. A failure has already been reported by ShowStudent's own
    ''' message box.
    ''' </summary>
    Private Sub button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button4.Click
        ShowStudent(TxtID.Text, TxtName.Text, TxtFamily.Text)
    End Sub

    ''' <summary>
    ''' A database error is shown as a message and the shared connection is closed before the
    ''' handler returns.
    ''' </summary>
    Private Sub button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button5.Click
        Try
        Dim ObjCommand As New SqlClient.SqlCommand
        ObjCommand.CommandType = CommandType.StoredProcedure
        ObjCommand.CommandText = "SearchBookReservation"
        ObjCommand.Connection = ObjConnection
        ObjCommand.Parameters.AddWithValue("@BookID", TxtBookID.Text)
        ObjCommand.Parameters.AddWithValue("@BookName", TxtBookName.Text)
        ObjCommand.Parameters.AddWithValue("@BookWritenBy", TxtBookWriteBy.Text)
        ObjCommand.Parameters.AddWithValue("@BookData", TxtBookDate.Text)
        Dim objDA As New SqlClient.SqlDataAdapter
        objDA.SelectCommand = ObjCommand
        ObjConnection.Open()
        ObjCommand.ExecuteNonQuery()
        ObjConnection.Close()
        ObjTable = New DataTable
        objDA.Fill(ObjTable)
        ' TxtBookID is left as typed, so a later BtnSave sends exactly that code along with the
        ' name, author and date filled in here.
        If ObjTable.Rows.Count <> 0 Then
            TxtBookName.Text = ObjTable.Rows.Item(0).Item("BookName").ToString
            TxtBookWriteBy.Text = ObjTable.Rows.Item(0).Item("BookWritenBy").ToString
            TxtBookDate.Text = ObjTable.Rows.Item(0).Item("BookData").ToString
        Else
            MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
        End If
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves one reservation through InsertBookReservation using only the values passed in, so the
    ''' caller decides which tab supplies them. BtnSave passes the student tab and button3 passes
    ''' the professor tab. It returns True only when ExecuteNonQuery finished without an exception.
    ''' </summary>
    Private Function InsertReservation _
    (ByVal BookID As String, _
     ByVal BookName As String, _
     ByVal BookWritenBy As String, _
     ByVal BookData As String, _
     ByVal IDStudent As String, _
     ByVal StudentName As String, _
     ByVal StudentFamily As String) As Boolean
        Try
            Dim ObjCommand As New SqlClient.SqlCommand

            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "InsertBookReservation"

            ObjCommand.Parameters.AddWithValue("@BookID", BookID)
            ObjCommand.Parameters.AddWithValue("@BookName", BookName)
            ObjCommand.Parameters.AddWithValue("@BookWritenBy", BookWritenBy)
            ObjCommand.Parameters.AddWithValue("@BookData", BookData)
            ObjCommand.Parameters.AddWithValue("@IDStudent", IDStudent)
            ObjCommand.Parameters.AddWithValue("@StudentName", StudentName)
            ObjCommand.Parameters.AddWithValue("@StudentFamily", StudentFamily)

            ' The connection is attached after the parameters. Either order works, as long as it
            ' is set before Open and ExecuteNonQuery.
            ObjCommand.Connection = ObjConnection
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As SqlClient.SqlException
            ' A repeated key means the book is already reserved. Any other SQL error shows its own
            ' message.
            If ex.Number = 2627 OrElse ex.Number = 2601 Then
                MessageBox.Show("این کتاب قبلا رزرو شده است", "هشدار")
            Else
                MessageBox.Show(ex.Message)
            End If
            Return False
        Finally
            ' Runs on every exit, including a success that already closed the connection.
            ' Exceptions other than SqlException are not caught here; they reach the caller after
            ' this Close has run.
            ObjConnection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Runs SelectBookReservation and loads its rows into a table local to this method. Errors show
    ''' no message and are reported only through the False result.
    ''' </summary>
    Private Function GridBind() As Boolean
        Try
            Dim ObjCommand As New SqlClient.SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SelectBookReservation"
            ObjCommand.Connection = ObjConnection
            Dim objDA As New SqlClient.SqlDataAdapter
            objDA.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Dim objdt As New DataTable
            objDA.Fill(objdt)
            Return True
        Catch
            ObjConnection.Close()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Any failure shows its message and returns False.
    ''' </summary>
    Private Function DeleteReservation(ByVal BookID As String) As Boolean
        ' Returns True even when no reservation has that code, because the affected-row count from
        ' ExecuteNonQuery is not checked. Deleting a code that was never reserved still clears the
        ' boxes and refreshes the listing.
        Try
            Dim ObjCommand As New SqlClient.SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "DeleteBookReservation"
            ObjCommand.Parameters.AddWithValue("@BookID", BookID)
            ObjCommand.Connection = ObjConnection
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function
    Private Pid As String = ""
    ''' <summary>
    ''' The boxes are read by InsertReservation before they are cleared below. They are cleared
    ''' only when the insert succeeded.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If InsertReservation(TxtBookID.Text, TxtBookName.Text, _
                            TxtBookWriteBy.Text, TxtBookDate.Text, TxtID.Text, TxtName.Text, TxtFamily.Text) Then
            ' GridBind runs before the boxes are cleared, and its result is ignored. The boxes are
            ' cleared even if the refresh fails.
            GridBind()
            TxtBookID.Text = ""
            TxtBookName.Text = ""
            TxtBookWriteBy.Text = ""
            TxtBookDate.Text = ""
            TxtID.Text = ""
            TxtName.Text = ""
            TxtFamily.Text = ""
        End If
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Like button4 for students, this ignores the result. ShowProfessor reads the three professor
    ''' boxes itself and shows its own messages.
    ''' </summary>
    Private Sub button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button6.Click
        ShowProfessor(TxtPID.Text, TxtPName.Text, TxtPFamily.Text)
    End Sub

    ''' <summary>
    ''' Cancels the reservation of the book whose code is on the student tab, then clears the
    ''' student tab's boxes whether or not the delete succeeded.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The listing is refreshed only after a successful delete. A failed delete has already
        ' shown its error message.
        If DeleteReservation(TxtBookID.Text) Then
            GridBind()
        End If
        TxtBookID.Text = ""
        TxtBookName.Text = ""
        TxtBookWriteBy.Text = ""
        TxtBookDate.Text = ""
        TxtID.Text = ""
        TxtName.Text = ""
        TxtFamily.Text = ""
    End Sub

    ''' <summary>
    ''' Professor-tab counterpart of button5. It searches with the P book boxes and fills the
    ''' professor tab's book name, author and date from the first row, leaving TxtBookIDP as typed
    ''' for button3's save.
    ''' </summary>
    Private Sub button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button7.Click
        Try
        Dim ObjCommand As New SqlClient.SqlCommand
        ObjCommand.CommandType = CommandType.StoredProcedure
        ObjCommand.CommandText = "SearchBookReservation"
        ObjCommand.Connection = ObjConnection
        ObjCommand.Parameters.AddWithValue("@BookID", TxtBookIDP.Text)
        ObjCommand.Parameters.AddWithValue("@BookName", TxtBookNameP.Text)
        ObjCommand.Parameters.AddWithValue("@BookWritenBy", TxtBookWriteByP.Text)
        ObjCommand.Parameters.AddWithValue("@BookData", TxtBookDateP.Text)
        Dim objDA As New SqlClient.SqlDataAdapter
        objDA.SelectCommand = ObjCommand
        ObjConnection.Open()
        ObjCommand.ExecuteNonQuery()
        ObjConnection.Close()
        ObjTable = New DataTable
        objDA.Fill(ObjTable)
        ' As on the student tab, only row 0 is copied. Zero rows shows the warning and leaves the
        ' typed values in place.
        If ObjTable.Rows.Count <> 0 Then
            TxtBookNameP.Text = ObjTable.Rows.Item(0).Item("BookName").ToString
            TxtBookWriteByP.Text = ObjTable.Rows.Item(0).Item("BookWritenBy").ToString
            TxtBookDateP.Text = ObjTable.Rows.Item(0).Item("BookData").ToString
        Else
            MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
        End If
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The professor's ID and names go into the same student parameters of InsertReservation. The
    ''' professor tab is cleared afterwards when the insert succeeded.
    ''' </summary>
    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        If InsertReservation(TxtBookIDP.Text, TxtBookNameP.Text, _
                    TxtBookWriteByP.Text, TxtBookDateP.Text, TxtPID.Text, TxtPName.Text, TxtPFamily.Text) Then
            GridBind()
            TxtBookIDP.Text = ""
            TxtBookNameP.Text = ""
            TxtBookWriteByP.Text = ""
            TxtBookDateP.Text = ""
            TxtPID.Text = ""
            TxtPName.Text = ""
            TxtPFamily.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Closes the form, the same as BtnExit.
    ''' </summary>
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Me.Close()

    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

    End Sub
End Class
