' Lends a book to a student through a Windows form backed by SQL Server stored procedures. The
' student lookup fills the student text boxes from SearchSendBookStudent, and the book lookup
' fills the book boxes from SearchBookSendBookStudent. Save then sends all fourteen box values to
' InsertSendBookStudent. Every method works through the one shared connection field, opening it
' and closing it around its call. Both lookups write into the one shared table field, each
' replacing it. The flow runs student lookup, book lookup, then Save, but Save only reads whatever
' the boxes currently hold.
Imports System.Data.SqlClient
Public Class FormSendBookStudent
#Region "class Variables FormSendBookStudent"
    ''' <summary>
    ''' Shared by every method here; each one opens it just before executing and closes it
    ''' afterwards, including on error, so it should be closed between calls.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Holds the rows of the most recent student or book lookup; each lookup assigns a new table,
    ''' so only row 0 of the latest search is ever read.
    ''' </summary>
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlCommand
#End Region


#Region "FunctionShowStudent"
    Private Function ShowStudent(ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, _
                                   ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String) As Boolean
        ' Returns True whether or not a student matched; False only when an exception was caught
        ' and shown.
        Try
            Dim ObjCommand As New SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchSendBookStudent"
            ObjCommand.Connection = ObjConnection
            ' Each parameter takes its value straight from the matching text box, so the search
            ' uses whatever the boxes hold when the button is pressed.
            ObjCommand.Parameters.AddWithValue("@IDStudent", TxtPersonsID.Text)
            ObjCommand.Parameters.AddWithValue("@StudentName", TxtPersonsName.Text)
            ObjCommand.Parameters.AddWithValue("@StudentFamily", TxtPersonsFamily.Text)
            ObjCommand.Parameters.AddWithValue("@StudentDataBirth", TxtPersonsBerth.Text)
            ObjCommand.Parameters.AddWithValue("@StudentGender", TxtPersonsSex.Text)
            ObjCommand.Parameters.AddWithValue("@StudentIDCard", TxtPersonsnalityID.Text)
            ObjCommand.Parameters.AddWithValue("@StudentPhone", TxtPersonsPhone.Text)
            ObjCommand.Parameters.AddWithValue("@StudentAddress", TxtPersonsAddress.Text)
            Dim ObjAdapter As New SqlDataAdapter
            ObjAdapter.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            ' Fill opens the already closed connection on its own and closes it again, and the
            ' rows it returns are the ones shown.
            ObjAdapter.Fill(ObjTable)
            ' With several matching rows only the first fills the boxes, overwriting what the user
            ' typed; with none the boxes keep their contents.
            If ObjTable.Rows.Count <> 0 Then
                TxtPersonsName.Text = ObjTable.Rows(0).Item("StudentName").ToString
                TxtPersonsFamily.Text = ObjTable.Rows(0).Item("StudentFamily").ToString
                TxtPersonsBerth.Text = ObjTable.Rows(0).Item("StudentDataBirth").ToString
                TxtPersonsSex.Text = ObjTable.Rows(0).Item("StudentGender").ToString
                TxtPersonsnalityID.Text = ObjTable.Rows(0).Item("StudentIDCard").ToString
                TxtPersonsPhone.Text = ObjTable.Rows(0).Item("StudentPhone").ToString
                TxtPersonsAddress.Text = ObjTable.Rows(0).Item("StudentAddress").ToString
            Else
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            Return True
        Catch ex As Exception
            ' Close is harmless if the failure happened before Open, so the connection always ends
            ' closed.
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "functionInsertSendBookStudent"
    Private Function InsertSendBookStudent(ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, _
                                           ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String,
                                           ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, _
                                           ByVal BookDescription As String, ByVal BookISBN As String) As Boolean
        ' Returns True only when the procedure ran without a SqlException. Other exception types
        ' are not caught here and reach the caller, but Finally still closes the connection.
        Try
            Dim ObjCommand As New SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "InsertSendBookStudent"
            ' Unlike the lookups, these parameters come from the arguments, which BtnSave_Click
            ' fills from the text boxes in the same order.
            ObjCommand.Parameters.AddWithValue("@IDStudent", IDStudent)
            ObjCommand.Parameters.AddWithValue("@StudentName", StudentName)
            ObjCommand.Parameters.AddWithValue("@StudentFamily", StudentFamily)
            ObjCommand.Parameters.AddWithValue("@StudentDataBirth", StudentDataBirth)
            ObjCommand.Parameters.AddWithValue("@StudentGender", StudentGender)
            ObjCommand.Parameters.AddWithValue("@StudentIDCard", StudentIDCard)
            ObjCommand.Parameters.AddWithValue("@StudentPhone", StudentPhone)
            ObjCommand.Parameters.AddWithValue("@StudentAddress", StudentAddress)
            ObjCommand.Parameters.AddWithValue("@BookID", BookID)
            ObjCommand.Parameters.AddWithValue("@BookName", BookName)
            ObjCommand.Parameters.AddWithValue("@BookWritenBy", BookWritenBy)
            ObjCommand.Parameters.AddWithValue("@BookData", BookData)
            ObjCommand.Parameters.AddWithValue("@BookDescription", BookDescription)
            ObjCommand.Parameters.AddWithValue("@BookISBN", BookISBN)
            ObjCommand.Connection = ObjConnection
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As SqlException
            ' A repeated key means the book is already out, and shows the not-available warning.
            ' Any other SqlException shows its own message.
            If ex.Number = 2627 OrElse ex.Number = 2601 Then
                MessageBox.Show("این کتاب در حال حاضر در کتابخانه موجود نمی باشد", "هشدار")
            Else
                MessageBox.Show(ex.Message)

            End If
            Return False
        Finally
            ' Runs on every path, so the connection is closed even when an exception other than
            ' SqlException leaves the method.
            ObjConnection.Close()
        End Try
    End Function

#End Region

#Region "functiongridBind"
    ''' <summary>
    ''' Runs SelectSendBookStudent into a local table and reports success. Any exception is
    ''' swallowed and yields False with no message.
    ''' </summary>
    Private Function GridBind() As Boolean
        Try
            Dim ObjCommand As New SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SelectSendBookStudent"
            ObjCommand.Connection = ObjConnection
            Dim ObjAdapter As New SqlDataAdapter
            ObjAdapter.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Dim ObjTable As New DataTable
            ObjAdapter.Fill(ObjTable)
            Return True
        Catch
            ObjConnection.Close()
            Return False
        End Try
    End Function

#End Region

    Private Sub BtnShowstudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowstudent.Click
        ' The return value is ignored, so focus moves to the book code box even when no student
        ' was found or an error was shown.
        ShowStudent(TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsSex.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text)
        TxtBookID.Focus()
    End Sub
    ''' <summary>
    ''' A database error is shown and the handler returns with the shared connection closed.
    ''' </summary>
    Private Sub BtnShowBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowBook.Click
        Dim cmd As New SqlCommand
        cmd.CommandType = CommandType.StoredProcedure
        cmd.CommandText = "SearchBookSendBookStudent"
        cmd.Connection = ObjConnection
        cmd.Parameters.AddWithValue("@BookID", TxtBookID.Text)
        cmd.Parameters.AddWithValue("@BookName", TxtBookName.Text)
        cmd.Parameters.AddWithValue("@BookWritenBy", TxtBookWriteBy.Text)
        cmd.Parameters.AddWithValue("@BookData", TxtBookDate.Text)
        cmd.Parameters.AddWithValue("@BookDescription", TxtBookDescription.Text)
        cmd.Parameters.AddWithValue("@BookISBN", TxtISBN.Text)
        Dim adapter As New SqlDataAdapter
        adapter.SelectCommand = cmd
        ' Only opening and filling are guarded; the parameter setup above runs outside the Try.
        Try
            ObjConnection.Open()
            cmd.ExecuteNonQuery()
            ObjConnection.Close()
            ' A new table replaces any student rows, so the check below sees only book results.
            ObjTable = New DataTable
            adapter.Fill(ObjTable)
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' Reached only when the Try completed, so the table here always comes from this search.
        If ObjTable.Rows.Count <> 0 Then
            TxtBookName.Text = ObjTable.Rows(0).Item("BookName").ToString
            TxtBookWriteBy.Text = ObjTable.Rows(0).Item("BookWritenBy").ToString
            TxtBookDate.Text = ObjTable.Rows(0).Item("BookData").ToString
            TxtBookDescription.Text = ObjTable.Rows(0).Item("BookDescription").ToString
            TxtISBN.Text = ObjTable.Rows(0).Item("BookISBN").ToString
            ' A match moves focus to Save, the next step in the flow.
            BtnSave.Focus()

        Else
            MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            ' Without a match, focus returns to the book code box.
            TxtBookID.Focus()
        End If
    End Sub
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Arguments follow the procedure's parameter order: eight student values, then six book
        ' values.
        If InsertSendBookStudent(TxtPersonsID.Text, _
                                 TxtPersonsName.Text, _
                                 TxtPersonsFamily.Text, _
                                 TxtPersonsBerth.Text, _
                                 TxtPersonsSex.Text, _
                                 TxtPersonsnalityID.Text, _
                                 TxtPersonsPhone.Text, _
                                 TxtPersonsAddress.Text, _
                                 TxtBookID.Text, _
                                 TxtBookName.Text, _
                                 TxtBookWriteBy.Text, _
                                 TxtBookDate.Text, _
                                 TxtBookDescription.Text, _
                                 TxtISBN.Text) Then
            ' Its Boolean result is not checked, so a failure here still lets the boxes be cleared
            ' below.
            GridBind()
        Else
            ' On a failed insert every box keeps its value, so the user can correct a field and
            ' press Save again.
            Return
        End If
        ' Both groups are cleared only after the insert succeeded.
        TxtBookID.Text = ""
        TxtBookName.Text = ""
        TxtBookWriteBy.Text = ""
        TxtBookDate.Text = ""
        TxtBookDescription.Text = ""
        TxtISBN.Text = ""
        ' Clearing the student group as well means the next loan starts with a fresh student
        ' lookup.
        TxtPersonsID.Text = ""
        TxtPersonsName.Text = ""
        TxtPersonsFamily.Text = ""
        TxtPersonsBerth.Text = ""
        TxtPersonsSex.Text = ""
        TxtPersonsnalityID.Text = ""
        TxtPersonsPhone.Text = ""
        TxtPersonsAddress.Text = ""
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' Closes the form without saving, so any boxes filled but not yet saved are discarded.
        Me.Close()
    End Sub
End Class
