' Handles the return of a lent book. The user types a book ID, and the show button runs the
' SearchReciveBookStudent stored procedure with the current text of every box, then fills the
' boxes from the first row it returns. The save button runs DeleteSendBookStudent for the ID in
' TxtBookID, reruns SelectSendBookStudent if that succeeds, and clears all the boxes. Every method
' shares the one form-level connection and opens and closes it itself, so the methods must not
' overlap. Errors go to a message box and make the method return False.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class FormReciveBookProfessor
    ''' <summary>
    ''' One connection is shared by every method in the form. Each call opens it and closes it
    ''' again, so it is closed between clicks.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Holds the rows from the most recent lookup in ShowStudent. GridBind fills a local table of
    ''' its own and leaves this field unchanged.
    ''' </summary>
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlCommand
    Dim Pid As String = ""

#Region "Function"

    ''' <summary>
    ''' Sends all fourteen values as parameters and fills the boxes from the result. It returns True
    ''' whenever no exception occurs, even when nothing matched, because a miss only shows a
    ''' warning. It returns False only when an error is caught.
    ''' </summary>
    Private Function ShowStudent(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, _
                            ByVal BookData As String, ByVal BookDescription As String, ByVal BookISBN As String, ByVal IDStudent As String, _
                             ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String) As Boolean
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
            Dim objAdapter As New SqlDataAdapter
            objAdapter.SelectCommand = ObjCommand

            ' The stored procedure runs once here on the open connection. Fill runs it again
            ' below, and because the connection is closed by then, Fill opens and closes it on its
            ' own.
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            objAdapter.Fill(ObjTable)
            ' Only the first row is read. If the procedure returns two rows, the second is
            ' ignored.
            If ObjTable.Rows.Count <> 0 Then
                TxtBookName.Text = ObjTable.Rows(0).Item("BookName").ToString()
                TxtBookWriteBy.Text = ObjTable.Rows(0).Item("BookWritenBy").ToString()
                TxtBookDate.Text = ObjTable.Rows(0).Item("BookData").ToString()
                TxtBookDescription.Text = ObjTable.Rows(0).Item("BookDescription").ToString()
                TxtISBN.Text = ObjTable.Rows(0).Item("BookISBN").ToString()
                TxtPersonsID.Text = ObjTable.Rows(0).Item("IDStudent").ToString()
                TxtPersonsName.Text = ObjTable.Rows(0).Item("StudentName").ToString()
                TxtPersonsFamily.Text = ObjTable.Rows(0).Item("StudentFamily").ToString()
                TxtPersonsBerth.Text = ObjTable.Rows(0).Item("StudentDataBirth").ToString()
                TxtPersonsSex.Text = ObjTable.Rows(0).Item("StudentGender").ToString()
                TxtPersonsnalityID.Text = ObjTable.Rows(0).Item("StudentIDCard").ToString()
                TxtPersonsPhone.Text = ObjTable.Rows(0).Item("StudentPhone").ToString()
                TxtPersonsAddress.Text = ObjTable.Rows(0).Item("StudentAddress").ToString()
            Else
                ' An empty result leaves the boxes as they were typed and shows a warning.
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            Return True
        Catch ex As Exception
            ' Closing the connection here means the next click can call Open again without failing
            ' on a connection that is already open.
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    Private Function DeleteBook(ByVal BookID As String) As Boolean
        Try
            Dim Cmd As New SqlCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "DeleteSendBookStudent"
            Cmd.Parameters.AddWithValue("@BookID", TxtBookID.Text)
            Cmd.Connection = ObjConnection
            ObjConnection.Open()
            Cmd.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs SelectSendBookStudent into a table that exists only inside this method. True means only
    ''' that the query finished without an error.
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
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

#End Region

    Private Sub BtnShowstudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowstudent.Click
        ShowStudent(TxtBookID.Text, TxtBookName.Text, TxtBookWriteBy.Text, TxtBookDate.Text, TxtBookDescription.Text, TxtISBN.Text, TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsSex.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text)
        ' After a lookup, focus moves to save so the user can confirm the return straight away.
        BtnSave.Focus()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' GridBind runs only after a successful delete. A failed delete has already shown its
        ' error from inside DeleteBook.
        If DeleteBook(Pid) = True Then
            GridBind()
        End If
        ' The boxes are cleared after every save attempt, whether the delete succeeded or not, so
        ' a failed ID must be typed again.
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

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub FormReciveBookProfessor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starting in the book ID box lets the user type the ID and then press show.
        TxtBookID.Focus()
    End Sub
End Class
