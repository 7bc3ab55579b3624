' Records that a book goes out to a person, using a Windows form backed by SQL Server stored
' procedures. One button looks up the person from the person boxes, another looks up the book from
' the book boxes, and Save inserts both sets of values as one record. Every query goes through the
' single ObjConnection field, which each method opens just before its command and closes
' afterwards. ObjTable holds the latest lookup result. The expected order is person lookup, then
' book lookup, then Save, after which all boxes are cleared.
Imports System.Data.SqlClient

Public Class FormSendBookProfessor

    ''' <summary>
    ''' One connection is used by every query on the form. Each method opens it only around its own
    ''' command and closes it again, on error too. Opening a connection that is already open throws,
    ''' so later calls depend on it being left closed.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Both ShowProfessor and BtnShowBook_Click replace this with a new table before filling it, so
    ''' it only ever reflects the last lookup.
    ''' </summary>
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlCommand
    Dim Pid As String = ""
    ''' <summary>
    ''' The parameters are not read: every search value comes straight from the person text boxes,
    ''' and the first returned row overwrites them. Returns True even when nothing matched (after
    ''' the warning), and False only when a query step throws.
    ''' </summary>
    Private Function ShowProfessor(ByVal IDProfessor As String, ByVal ProfessorName As String, ByVal ProfessorFamily As String, ByVal ProfessorDataBirth As String, ByVal ProfessorGender As String, ByVal ProfessorIDCard As String, ByVal ProfessorPhone As String, ByVal ProfessorAddress As String) As Boolean
        Try
            Dim ObjAdapter As SqlDataAdapter
            Dim ObjCommand As New SqlCommand

            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchSendBookProfessor"
            ObjCommand.Connection = ObjConnection

            ObjCommand.Parameters.AddWithValue("@IDProfessor", Me.TxtPersonsID.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorName", Me.TxtPersonsName.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorFamily", Me.TxtPersonsFamily.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorDataBirth", Me.TxtPersonsBerth.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorGender", Me.TxtPersonsSex.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorIDCard", Me.TxtPersonsnalityID.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorPhone", Me.TxtPersonsPhone.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorAddress", Me.TxtPersonsAddress.Text)
            ObjAdapter = New SqlDataAdapter
            ObjAdapter.SelectCommand = ObjCommand
            ObjConnection.Open()
            ' The procedure runs here once and then again inside Fill below. Fill opens and closes
            ' the connection itself because it is closed at that point.
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            ObjAdapter.Fill(ObjTable)
            ' Only the first row is used; if three rows come back, the second and third are
            ' ignored.
            If ObjTable.Rows.Count <> 0 Then
                Me.TxtPersonsName.Text = ObjTable.Rows(0).Item("ProfessorName").ToString
                Me.TxtPersonsFamily.Text = ObjTable.Rows(0).Item("ProfessorFamily").ToString
                Me.TxtPersonsBerth.Text = ObjTable.Rows(0).Item("ProfessorDataBirth").ToString
                Me.TxtPersonsSex.Text = ObjTable.Rows(0).Item("ProfessorGender").ToString
                Me.TxtPersonsnalityID.Text = ObjTable.Rows(0).Item("ProfessorIDCard").ToString
                Me.TxtPersonsPhone.Text = ObjTable.Rows(0).Item("ProfessorPhone").ToString
                Me.TxtPersonsAddress.Text = ObjTable.Rows(0).Item("ProfessorAddress").ToString
            Else
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            Return True
        Catch ex As Exception
            ' Closing here lets the next lookup open the connection again; Close on an already
            ' closed connection does nothing.
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts one record that pairs the person values with the book values. Returns True on
    ''' success and False after showing a server error. The Finally block closes the connection on
    ''' every path; after a successful Close it has no effect.
    ''' </summary>
    Private Function InsertSendBookStudent(ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String, ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal BookDescription As String, ByVal BookISBN As String) As Boolean
        Try
            Dim objCommand As New SqlCommand
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "InsertSendBookStudent"
            objCommand.Parameters.AddWithValue("@IDStudent", IDStudent)
            objCommand.Parameters.AddWithValue("@StudentName", StudentName)
            objCommand.Parameters.AddWithValue("@StudentFamily", StudentFamily)
            objCommand.Parameters.AddWithValue("@StudentDataBirth", StudentDataBirth)
            objCommand.Parameters.AddWithValue("@StudentGender", StudentGender)
            objCommand.Parameters.AddWithValue("@StudentIDCard", StudentIDCard)
            objCommand.Parameters.AddWithValue("@StudentPhone", StudentPhone)
            objCommand.Parameters.AddWithValue("@StudentAddress", StudentAddress)
            objCommand.Parameters.AddWithValue("@BookID", BookID)
            objCommand.Parameters.AddWithValue("@BookName", BookName)
            objCommand.Parameters.AddWithValue("@BookWritenBy", BookWritenBy)
            objCommand.Parameters.AddWithValue("@BookData", BookData)
            objCommand.Parameters.AddWithValue("@BookDescription", BookDescription)
            objCommand.Parameters.AddWithValue("@BookISBN", BookISBN)
            objCommand.Connection = ObjConnection
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As SqlException
            ' A repeated key means the book is already out, and shows the unavailable-book warning;
            ' any other server error shows its own message. Exceptions of other types are not
            ' caught here.
            If ex.Number = 2627 OrElse ex.Number = 2601 Then
                MessageBox.Show("این کتاب در حال حاضر در کتابخانه موجود نمی باشد", "هشدار")
            Else
                MessageBox.Show(ex.Message)
            End If
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Runs SelectSendBookStudent and fills a table that is local to this method. Any error returns
    ''' False without a message, and the shared connection is left closed.
    ''' </summary>
    Private Function GridBind() As Boolean
        Try
            Dim ObjCommand As New SqlCommand
            Dim ObjAdapter As SqlDataAdapter
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SelectSendBookStudent"
            ObjCommand.Connection = ObjConnection
            ObjAdapter = New SqlDataAdapter
            ObjAdapter.SelectCommand = ObjCommand
            ObjConnection.Open()
            ' As in ShowProfessor, the procedure executes here and again during Fill.
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Dim resultTable As New DataTable
            ObjAdapter.Fill(resultTable)
            Return True
        Catch ex As Exception
            ObjConnection.Close()
            Return False
        End Try
    End Function

    Private Sub BtnShowstudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowstudent.Click
        ' ShowProfessor ignores these arguments and reads the same boxes itself. Focus moves to
        ' the book code box whether or not a person was found.
        Me.ShowProfessor(TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsSex.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text)
        Me.TxtBookID.Focus()
    End Sub

    ''' <summary>
    ''' A database error is shown and the handler returns with the shared connection closed.
    ''' </summary>
    Private Sub BtnShowBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowBook.Click
        Dim ObjAdapter As SqlDataAdapter
        Dim ObjCommand As New SqlCommand
        ObjCommand.CommandType = CommandType.StoredProcedure
        ObjCommand.CommandText = "SearchBookSendBookStudent"
        ObjCommand.Connection = ObjConnection

        ' All six book boxes are sent as search values, not only the code, so whatever text they
        ' hold reaches the procedure.
        ObjCommand.Parameters.AddWithValue("@BookID", Me.TxtBookID.Text)
        ObjCommand.Parameters.AddWithValue("@BookName", Me.TxtBookName.Text)
        ObjCommand.Parameters.AddWithValue("@BookWritenBy", Me.TxtBookWriteBy.Text)
        ObjCommand.Parameters.AddWithValue("@BookData", Me.TxtBookDate.Text)
        ObjCommand.Parameters.AddWithValue("@BookDescription", Me.TxtBookDescription.Text)
        ObjCommand.Parameters.AddWithValue("@BookISBN", Me.TxtISBN.Text)
        ObjAdapter = New SqlDataAdapter
        ObjAdapter.SelectCommand = ObjCommand
        Try
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            ObjAdapter.Fill(ObjTable)
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' This is reached only when Fill succeeded, because the Catch returns, so ObjTable is the
        ' table just filled here.
        If ObjTable.Rows.Count <> 0 Then
            Me.TxtBookName.Text = ObjTable.Rows(0).Item("BookName").ToString
            Me.TxtBookWriteBy.Text = ObjTable.Rows(0).Item("BookWritenBy").ToString
            Me.TxtBookDate.Text = ObjTable.Rows(0).Item("BookData").ToString
            Me.TxtBookDescription.Text = ObjTable.Rows(0).Item("BookDescription").ToString
            Me.TxtISBN.Text = ObjTable.Rows(0).Item("BookISBN").ToString
            ' Once the book fields are filled, focus moves to Save as the next step.
            Me.BtnSave.Focus()
        Else
            MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            ' Without a match, focus returns to the book code box.
            Me.TxtBookID.Focus()
        End If

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' The person boxes fill the Student parameters, in the same order as the function's
        ' parameter list. On False the handler returns and keeps every box, so the user can
        ' correct the values and save again. GridBind's own result is not checked.
        If (Me.InsertSendBookStudent(Me.TxtPersonsID.Text, Me.TxtPersonsName.Text, Me.TxtPersonsFamily.Text, Me.TxtPersonsBerth.Text, Me.TxtPersonsSex.Text, Me.TxtPersonsnalityID.Text, Me.TxtPersonsPhone.Text, Me.TxtPersonsAddress.Text, Me.TxtBookID.Text, Me.TxtBookName.Text, Me.TxtBookWriteBy.Text, Me.TxtBookDate.Text, Me.TxtBookDescription.Text, Me.TxtISBN.Text)) Then
            Me.GridBind()
        Else
            Return
        End If
        ' All boxes are cleared only after the insert succeeded.
        Me.TxtBookID.Text = ""
        Me.TxtBookName.Text = ""
        Me.TxtBookWriteBy.Text = ""
        Me.TxtBookDate.Text = ""
        Me.TxtBookDescription.Text = ""
        Me.TxtISBN.Text = ""
        Me.TxtPersonsID.Text = ""
        Me.TxtPersonsName.Text = ""
        Me.TxtPersonsFamily.Text = ""
        Me.TxtPersonsBerth.Text = ""
        Me.TxtPersonsSex.Text = ""
        Me.TxtPersonsnalityID.Text = ""
        Me.TxtPersonsPhone.Text = ""
        Me.TxtPersonsAddress.Text = ""

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' No connection is held open between operations, so closing the form needs no database
        ' cleanup here.
        Me.Close()
    End Sub
End Class
