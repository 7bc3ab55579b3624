Imports System.Data.SqlClient

''' <summary>
''' A form that looks a book up by its code and fills its text boxes. BtnShowBook hands all the work
''' to ShowBook.
''' </summary>
Public Class SearchBook

    ''' <summary>
    ''' One connection is kept for the life of the form and is set on each search command. The
    ''' adapter opens it and closes it again on every Fill.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Each search replaces this with a new table, so it only ever holds the rows of the latest
    ''' look-up.
    ''' </summary>
    Dim ObjTable As DataTable

    ''' <summary>
    ''' Looks the book up through SearchBookSendBookStudent, the book look-up of the lending
    ''' screens, and fills the fields from the first row; an unknown code warns.
    ''' </summary>
    Private Function ShowBook(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal BookDescription As String, ByVal BookISBN As String) As Boolean
        Try
            Dim ObjCommand As New SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchBookSendBookStudent"
            ObjCommand.Connection = ObjConnection
            ' The text currently in every box is sent, not only the code, so details left over
            ' from the previous search go along with the new code.
            ObjCommand.Parameters.AddWithValue("@BookID", BookID)
            ObjCommand.Parameters.AddWithValue("@BookName", BookName)
            ObjCommand.Parameters.AddWithValue("@BookWritenBy", BookWritenBy)
            ObjCommand.Parameters.AddWithValue("@BookData", BookData)
            ObjCommand.Parameters.AddWithValue("@BookDescription", BookDescription)
            ObjCommand.Parameters.AddWithValue("@BookISBN", BookISBN)
            Dim ObjAdapter As New SqlDataAdapter
            ObjAdapter.SelectCommand = ObjCommand
            ObjTable = New DataTable
            ObjAdapter.Fill(ObjTable)
            ' Only the first row is shown, so a code that matches two rows shows the first one.
            ' When no row matches, the boxes are cleared before the warning, so no earlier book's
            ' details remain.
            If ObjTable.Rows.Count <> 0 Then
                TxtBookName.Text = ObjTable.Rows(0).Item("BookName").ToString
                TxtBookWriteBy.Text = ObjTable.Rows(0).Item("BookWritenBy").ToString
                TxtBookDate.Text = ObjTable.Rows(0).Item("BookData").ToString
                TxtBookDescription.Text = ObjTable.Rows(0).Item("BookDescription").ToString
                TxtISBN.Text = ObjTable.Rows(0).Item("BookISBN").ToString
            Else
                TxtBookName.Text = ""
                TxtBookWriteBy.Text = ""
                TxtBookDate.Text = ""
                TxtBookDescription.Text = ""
                TxtISBN.Text = ""
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            ' This is True even when no row matched. It is False only when the look-up threw, and
            ' by then the exception's message has been shown.
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    Private Sub BtnShowBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowBook.Click
        ' The Boolean result is ignored, because ShowBook has already shown any failure to the
        ' user.
        ShowBook(TxtBookID.Text, TxtBookName.Text, TxtBookWriteBy.Text, TxtBookDate.Text, TxtBookDescription.Text, TxtISBN.Text)
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
