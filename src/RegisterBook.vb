' A Windows Forms screen that keeps book records in a SQL Server database through stored
' procedures. On load it fills a book grid and a group grid, and the group grid stays hidden until
' the title box gets focus. Double-clicking a book row loads that record into the text boxes and
' enables Update and Delete. Double-clicking a group row copies the group name into the title box.
' Saving goes through the Book class, while update and delete call stored procedures here, and
' each success rebinds the book grid and clears the fields. All database helpers share one
' connection, opening it per call and closing it in Finally, and the two lookup helpers leave
' their rows in the ObjTable field for the caller to read straight after a True return.
Public Partial Class RegisterBook
    Public Sub New()
        '
        ' The InitializeComponent() call is required for Windows Forms designer support.
        '
        InitializeComponent()
    End Sub

    Dim src As String = ""
    Dim img As Image

    ''' <summary>
    ''' Shared by every helper; each call opens it and closes it again, because opening a
    ''' SqlConnection that is already open throws InvalidOperationException.
    ''' </summary>
    Dim ObjConnection As New SqlClient.SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Written only by ShowDataBook and ShowDataGroupBook. GridBind and GridBind2 declare locals
    ''' with the same name, so binding a grid never replaces the table a double-click handler is
    ''' about to read.
    ''' </summary>
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlClient.SqlCommand

#Region "متغیر"
    ''' <summary>
    ''' Holds the id from the row last double-clicked in the book grid. BtnDelete passes it to
    ''' DeleteBook.
    ''' </summary>
    Dim Pid As String = ""
#End Region

#Region "توابع"

    ''' <summary>
    ''' Returns False on any failure after showing the error. The caller then leaves the fields as they are.
    ''' </summary>
    Private Function DeleteBook(ByVal BookID As String) As Boolean
        Try
            Dim objCommand As New System.Data.SqlClient.SqlCommand
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "DeleteBook"
            ' AddWithValue infers the parameter type from the .NET String, so the id reaches the
            ' procedure as text and any conversion happens on the server.
            objCommand.Parameters.AddWithValue("@BookID", BookID)
            objCommand.Connection = ObjConnection
            ' If ExecuteNonQuery throws, the Finally block still closes the shared connection for
            ' the next call.
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ' Closing again in Finally is harmless, since Close on an already closed SqlConnection
            ' does nothing.
            ObjConnection.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' The arguments arrive in the same order as the text boxes in BtnUpdate_Click_1. No image
    ''' parameter is sent, so the picture box plays no part in an update.
    ''' </summary>
    Private Function UpdateBook(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal BookDescription As String, ByVal BookTitle As String, ByVal BookISBN As String) As Boolean
        Try

            Dim objCommand As New System.Data.SqlClient.SqlCommand
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "UpdateBook"
            objCommand.Parameters.AddWithValue("@BookID", BookID)
            objCommand.Parameters.AddWithValue("@BookName", BookName)
            objCommand.Parameters.AddWithValue("@BookWritenBy", BookWritenBy)
            ' @BookData receives the date text box, matching the BookData column that the
            ' double-click handler reads back into that box.
            objCommand.Parameters.AddWithValue("@BookData", BookData)
            objCommand.Parameters.AddWithValue("@BookDescription", BookDescription)
            objCommand.Parameters.AddWithValue("@BookTitle", BookTitle)
            objCommand.Parameters.AddWithValue("@BookISBN", BookISBN)
            objCommand.Connection = ObjConnection
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

    Private Function ShowDataBook(ByVal BookID As String) As Boolean

        Try
            Dim objCommand As New System.Data.SqlClient.SqlCommand

            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "ShowDataBook"
            objCommand.Connection = ObjConnection
            objCommand.Parameters.AddWithValue("@BookID", BookID)
            Dim oDataAdapter As New System.Data.SqlClient.SqlDataAdapter
            oDataAdapter.SelectCommand = objCommand
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ' Fill appends to an existing table, so a fresh table makes Rows(0) belong to this
            ' lookup and not to an earlier one.
            ObjTable = New DataTable
            ' Fill opens the connection itself when it is closed and closes it again afterwards,
            ' so the connection is left as it was found.
            oDataAdapter.Fill(ObjTable)
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try

    End Function

    Private Function GridBind() As Boolean
        Try
            Dim objCommand As New System.Data.SqlClient.SqlCommand
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "SelectBook"
            objCommand.Connection = ObjConnection
            Dim oDataAdapter As New System.Data.SqlClient.SqlDataAdapter
            oDataAdapter.SelectCommand = objCommand
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ' This local shadows the ObjTable field, so the grid keeps its own table as its data
            ' source.
            Dim ObjTable As New DataTable
            oDataAdapter.Fill(ObjTable)
            ' With AutoGenerateColumns off, the grid shows only its designer-defined columns, each
            ' filled through its DataPropertyName. It is set before DataSource so that no extra
            ' columns are created during binding.
            dataGridView1.AutoGenerateColumns = False
            dataGridView1.DataSource = ObjTable
            dataGridView1.AutoGenerateColumns = False
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

    Private Sub title_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        dataGridView2.Show()
    End Sub

    ''' <summary>
    ''' Looks up one group by id. The double-click handler reads only BookGroupName from the first
    ''' returned row.
    ''' </summary>
    Private Function ShowDataGroupBook(ByVal BookIDGroup As String) As Boolean

        Try
            Dim objCommand As New System.Data.SqlClient.SqlCommand

            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "ShowDataGroupBook"
            objCommand.Connection = ObjConnection
            objCommand.Parameters.AddWithValue("@BookIDGroup", BookIDGroup)
            Dim oDataAdapter As New System.Data.SqlClient.SqlDataAdapter
            oDataAdapter.SelectCommand = objCommand
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            oDataAdapter.Fill(ObjTable)
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Uses the same local-table pattern as GridBind, but for the group grid that supplies values
    ''' for the title box.
    ''' </summary>
    Private Function GridBind2() As Boolean
        Try
            Dim objCommand As New System.Data.SqlClient.SqlCommand
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.CommandText = "SelectGroupBook"
            objCommand.Connection = ObjConnection
            Dim oDataAdapter As New System.Data.SqlClient.SqlDataAdapter
            oDataAdapter.SelectCommand = objCommand
            ObjConnection.Open()
            objCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Dim ObjTable As New DataTable
            oDataAdapter.Fill(ObjTable)
            dataGridView2.AutoGenerateColumns = False
            dataGridView2.DataSource = ObjTable
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

#End Region

    Private Sub BtnSave_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim objBook As New Book
        ' Captures whatever the picture box holds at click time. That may be Nothing when no
        ' picture was chosen, and it is passed on as is.
        img = pictureBox1.Image
        ' A False result is reported using the Book object's ErrorMessage text, and the fields are
        ' left as they are so the user can correct them.
        If objBook.InsertBook(TxtBookID.Text, TxtBookName.Text, TxtWriteByBook.Text, TxtBookDate.Text, TxtBookDescription.Text, title.Text, TxtBookISBN.Text, img) Then
            GridBind()
            ' Only the text boxes are cleared; pictureBox1 keeps its image for the next entry.
            TxtBookID.Text = ""
            TxtBookName.Text = ""
            TxtWriteByBook.Text = ""
            TxtBookDate.Text = ""
            TxtBookDescription.Text = ""
            title.Text = ""
            TxtBookISBN.Text = ""

        Else
            MessageBox.Show(objBook.ErrorMessage)
        End If
    End Sub

    Private Sub BtnDelete_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The record is chosen by Pid and not by TxtBookID.Text, so editing the ID box after a
        ' double-click does not change which book is deleted.
        If DeleteBook(Pid) Then
            GridBind()
            TxtBookID.Text = ""
            TxtBookName.Text = ""
            TxtWriteByBook.Text = ""
            TxtBookDate.Text = ""
            TxtBookDescription.Text = ""
            title.Text = ""
            TxtBookISBN.Text = ""
            ' Both buttons stay disabled until another double-click on a book row sets Pid again.
            BtnDelete.Enabled = False
            BtnUpdate.Enabled = False
        End If
    End Sub

    Private Sub BtnUpdate_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ' Unlike delete, update takes its key from TxtBookID.Text, so whatever is typed in the ID
        ' box decides which record the procedure updates.
        If UpdateBook(TxtBookID.Text, TxtBookName.Text, TxtWriteByBook.Text, TxtBookDate.Text, TxtBookDescription.Text, title.Text, TxtBookISBN.Text) Then
            GridBind()

            TxtBookID.Text = ""
            TxtBookName.Text = ""
            TxtWriteByBook.Text = ""
            TxtBookDate.Text = ""
            TxtBookDescription.Text = ""
            title.Text = ""
            TxtBookISBN.Text = ""
        End If
    End Sub

    Private Sub BtnExit_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPicture.Click
        Try
            Dim openfile As New OpenFileDialog
            ' The filter uses the "description|patterns" form, so the dialog offers only BMP, JPG
            ' and GIF files.
            openfile.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF"

            openfile.Title = "انتخاب تصوير"

            If openfile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The old image is disposed only after the new one is assigned, so the box never
                ' displays a disposed image. If FromFile throws, the old image stays shown and
                ' undisposed.
                Dim oldImage As Image = pictureBox1.Image
                pictureBox1.Image = Image.FromFile(openfile.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If
        Catch ex As SystemException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dataGridView1_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataGridView1.DoubleClick
        If dataGridView1.Rows.Count <> 0 Then
            ' Trim removes padding from the key. For example, a cell holding " 12 " yields Pid
            ' "12", and the same value is sent to ShowDataBook.
            Pid = dataGridView1.CurrentRow.Cells(0).Value.ToString().Trim()

            If ShowDataBook(dataGridView1.CurrentRow.Cells(0).Value.ToString().Trim()) Then
                TxtBookID.Text = ObjTable.Rows(0)("BookID").ToString()
                TxtBookName.Text = ObjTable.Rows(0)("BookName").ToString()
                TxtWriteByBook.Text = ObjTable.Rows(0)("BookWritenBy").ToString()
                TxtBookDate.Text = ObjTable.Rows(0)("BookData").ToString()
                TxtBookDescription.Text = ObjTable.Rows(0)("BookDescription").ToString()
                title.Text = ObjTable.Rows(0)("BookTitle").ToString()
                TxtBookISBN.Text = ObjTable.Rows(0)("BookISBN").ToString()

            End If
            ' These buttons are enabled outside the lookup's If, so they become active even when
            ' ShowDataBook returns False.
            BtnDelete.Enabled = True
            BtnUpdate.Enabled = True
        End If
    End Sub

    Private Sub RegisterBook_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The group grid is bound and then hidden, so it is ready the first time the title box
        ' gets focus. The book grid is bound second, and focus starts in the ID box.
        GridBind2()
        GridBind()
        TxtBookID.Focus()
        dataGridView2.Hide()
    End Sub

    Private Sub dataGridView2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataGridView2.DoubleClick


        If dataGridView2.Rows.Count <> 0 Then

            ' For example, a group row whose first cell is " 3 " sends "3" to the lookup, and that
            ' group's BookGroupName replaces the title text.
            If ShowDataGroupBook(dataGridView2.CurrentRow.Cells(0).Value.ToString().Trim()) Then
                title.Text = ObjTable.Rows(0)("BookGroupName").ToString()
                ' Hiding the grid closes the picker until the title box is entered again.
                dataGridView2.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reopens the group picker every time the title box gets focus, including after a group was
    ''' already chosen.
    ''' </summary>
    Private Sub title_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles title.Enter
        dataGridView2.Show()
    End Sub
End Class
