' Looks up a lent book and the student holding it by sending every text box's current value to the
' SearchReciveBookStudent stored procedure, then fills the boxes from the first row returned.
' Saving runs DeleteSendBookStudent for the id in TxtBookID, reruns SelectSendBookStudent on
' success, and then empties every box. All three queries use the one SqlConnection field, which
' each method opens and closes itself and closes again in its Catch. Failures appear in a message
' box and are reported as False.
Imports System.Data.SqlClient
Public Class FormReciveBookStudent
    ''' <summary>
    ''' Shared by every method below. It must be closed between calls, because each method calls
    ''' Open and SqlConnection.Open throws on a connection that is already open.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlCommand
    Dim Pid As String = ""
    ''' <summary>
    ''' Returns True whenever the query ran without an exception, even when no row matched. All
    ''' fourteen box values go in as parameters, so whatever is already typed reaches the procedure
    ''' along with the book id.
    ''' </summary>
    Private Function ShowStudent(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal BookDescription As String, ByVal BookISBN As String, ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String) As Boolean
        Try
            Dim ObjCommand As New SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchReciveBookStudent"
            ObjCommand.Connection = ObjConnection
            ObjCommand.Parameters.AddWithValue("@BookID", BookID)
            ObjCommand.Parameters.AddWithValue("@BookName", BookName)
            ObjCommand.Parameters.AddWithValue("@BookWritenBy", BookWritenBy)
            ObjCommand.Parameters.AddWithValue("@BookData", BookData)
            ObjCommand.Parameters.AddWithValue("@BookDescription", BookDescription)
            ObjCommand.Parameters.AddWithValue("@BookISBN", BookISBN)
            ObjCommand.Parameters.AddWithValue("@IDStudent", IDStudent)
            ObjCommand.Parameters.AddWithValue("@StudentName", StudentName)
            ObjCommand.Parameters.AddWithValue("@StudentFamily", StudentFamily)
            ObjCommand.Parameters.AddWithValue("@StudentDataBirth", StudentDataBirth)
            ObjCommand.Parameters.AddWithValue("@StudentGender", StudentGender)
            ObjCommand.Parameters.AddWithValue("@StudentIDCard", StudentIDCard)
            ObjCommand.Parameters.AddWithValue("@StudentPhone", StudentPhone)
            ObjCommand.Parameters.AddWithValue("@StudentAddress", StudentAddress)
            Dim ObjAdapter As New SqlDataAdapter
            ObjAdapter.SelectCommand = ObjCommand
            ' ExecuteNonQuery needs an open connection. It is closed again straight away because
            ' the adapter's Fill opens a closed connection and closes it again itself.
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            ObjAdapter.Fill(ObjTable)
            ' If zero rows come back, the boxes keep what the user typed and only a warning is
            ' shown. If several rows come back, only the first is used.
            If ObjTable.Rows.Count <> 0 Then
                ' Calling ToString on a DBNull column value gives an empty string, so NULL columns
                ' appear as blank boxes.
                TxtBookName.Text = ObjTable.Rows(0)("BookName").ToString
                TxtBookWriteBy.Text = ObjTable.Rows(0)("BookWritenBy").ToString
                TxtBookDate.Text = ObjTable.Rows(0)("BookData").ToString
                TxtBookDescription.Text = ObjTable.Rows(0)("BookDescription").ToString
                TxtISBN.Text = ObjTable.Rows(0)("BookISBN").ToString
                TxtPersonsID.Text = ObjTable.Rows(0)("IDStudent").ToString
                TxtPersonsName.Text = ObjTable.Rows(0)("StudentName").ToString
                TxtPersonsFamily.Text = ObjTable.Rows(0)("StudentFamily").ToString
                TxtPersonsBerth.Text = ObjTable.Rows(0)("StudentDataBirth").ToString
                TxtPersonsSex.Text = ObjTable.Rows(0)("StudentGender").ToString
                TxtPersonsnalityID.Text = ObjTable.Rows(0)("StudentIDCard").ToString
                TxtPersonsPhone.Text = ObjTable.Rows(0)("StudentPhone").ToString
                TxtPersonsAddress.Text = ObjTable.Rows(0)("StudentAddress").ToString
            Else
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            Return True
        Catch ex As Exception
            ' Closing an already closed SqlConnection does not throw, so this works whether the
            ' failure happened before Open or after Close.
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function
    Private Function DeleteBook(ByVal BookID As String) As Boolean
        Try
            Dim objCommand As New SqlCommand
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "DeleteSendBookStudent"
            objCommand.Parameters.AddWithValue("@BookID", TxtBookID.Text)
            objCommand.Connection = ObjConnection
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Shows any exception's message and returns False.
    ''' </summary>
    Private Function GridBind() As Boolean
        ' Runs SelectSendBookStudent and fills a DataTable that is local to this method. It
        ' returns True when no exception occurs.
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
            Dim objtable As New DataTable
            ObjAdapter.Fill(objtable)
            Return True
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function
    Private Sub BtnShowstudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowstudent.Click
        ' The Boolean result is not checked, so focus moves to the save button whether or not the
        ' lookup found a row.
        ShowStudent(TxtBookID.Text, TxtBookName.Text, TxtBookWriteBy.Text, TxtBookDate.Text, TxtBookDescription.Text, TxtISBN.Text, TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsSex.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text)
        BtnSave.Focus()

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' The listing query reruns only after a successful delete.
        If DeleteBook(Pid) = True Then
            GridBind()
        End If
        ' The boxes are cleared whether or not the delete succeeded, so after a failure the book
        ' has to be looked up again.
        TxtBookID.Text = ""
        TxtBookName.Text = ""
        TxtBookWriteBy.Text = ""
        TxtBookDate.Text = ""
        TxtBookDescription.Text = ""
        TxtISBN.Text = ""
        TxtPersonsID.Text = ""
        TxtPersonsName.Text = ""
        TxtPersonsFamily.Text = ""
        TxtPersonsBerth.Text = ""
        TxtPersonsSex.Text = ""
        TxtPersonsnalityID.Text = ""
        TxtPersonsPhone.Text = ""
        TxtPersonsAddress.Text = ""
    End Sub

    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
