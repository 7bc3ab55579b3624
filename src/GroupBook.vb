' Maintains a table of book groups (an ID and a name) by calling stored procedures over one shared
' connection. Loading the form, and each successful save, update or delete, rebinds the grid
' through SelectGroupBook. Double-clicking a row stores the key from its first cell in Pid, shows
' that group's name in the name box, and enables Delete and Update. Those two buttons then act on
' Pid, not on the ID box. Each data method opens the connection, runs its procedure and closes it
' in Finally, and returns False after showing a caught error, so the caller skips its refresh.
Imports System.Data.SqlClient

Public Class GroupBook
#Region "Variables"
    ''' <summary>
    ''' This one connection is shared by every data method. Each method opens it and closes it
    ''' again, so two calls must never overlap: Open on a connection that is already open throws.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Filled by ShowDataGroupBook and read by the double-click handler right after that call
    ''' succeeds.
    ''' </summary>
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlCommand
    ''' <summary>
    ''' Holds the key of the row last double-clicked, and stays empty until a row is picked. Delete
    ''' and Update both send this value.
    ''' </summary>
    Dim Pid As String = ""
#End Region

#Region "Functions"
    ''' <summary>
    ''' Returns True only when the procedure ran without error. On False, BtnSave leaves the typed
    ''' values in place so they can be corrected.
    ''' </summary>
    Private Function InsertGroupBook(ByVal BookIDGroup As String, ByVal BookGroupName As String) As Boolean
        Try
            Dim cmdInsert As New SqlCommand
            cmdInsert.CommandType = CommandType.StoredProcedure
            cmdInsert.CommandText = "InsertGroupBook"
            cmdInsert.Parameters.AddWithValue("@BookIDGroup", BookIDGroup)
            cmdInsert.Parameters.AddWithValue("@BookGroupName", BookGroupName)
            cmdInsert.Connection = ObjConnection
            ObjConnection.Open()
            cmdInsert.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As SqlException
            ' Only a repeated key gets the duplicate-code message; any other SQL error shows its own
            ' message.
            If ex.Number = 2627 OrElse ex.Number = 2601 Then
                MessageBox.Show("این کد تکراری است.")
            Else
                MessageBox.Show(ex.Message)
            End If
            Return False
        Finally
            ' Closing again in Finally covers the path where an exception skips the earlier Close.
            ' Closing a connection that is already closed does nothing.
            ObjConnection.Close()
        End Try
    End Function
    Private Function DeleteGroupBook(ByVal BookIDGroup As String) As Boolean
        Try
            Dim cmd As New SqlCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "DeleteGroupBook"
            cmd.Parameters.AddWithValue("@BookIDGroup", BookIDGroup)
            cmd.Connection = ObjConnection
            ObjConnection.Open()
            cmd.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function
    Private Function UpdateGroupBook(ByVal BookIDGroup As String, ByVal BookGroupName As String) As Boolean
        Try
            Dim cmd As New SqlCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "UpdateGroupBook"
            cmd.Parameters.AddWithValue("@BookIDGroup", BookIDGroup)
            cmd.Parameters.AddWithValue("@BookGroupName", BookGroupName)
            cmd.Connection = ObjConnection
            ObjConnection.Open()
            cmd.ExecuteNonQuery()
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
    ''' Loads the rows that ShowDataGroupBook returns for one key into ObjTable. The caller reads
    ''' only the first row.
    ''' </summary>
    Private Function ShowDataGroupBook(ByVal BookIDGroup As String) As Boolean
        Try
            Dim CM As New SqlCommand
            CM.CommandType = CommandType.StoredProcedure
            CM.CommandText = "ShowDataGroupBook"
            CM.Connection = ObjConnection
            CM.Parameters.AddWithValue("@BookIDGroup", BookIDGroup)
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = CM
            ObjConnection.Open()
            CM.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            ' Fill opens and closes the connection by itself when the connection is closed, as it
            ' is at this point.
            DA.Fill(ObjTable)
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
            Dim cm As New SqlCommand
            cm.CommandType = CommandType.StoredProcedure
            cm.CommandText = "SelectGroupBook"
            cm.Connection = ObjConnection
            Dim da As New SqlDataAdapter
            da.SelectCommand = cm
            ObjConnection.Open()
            cm.ExecuteNonQuery()
            ObjConnection.Close()
            Dim dt As New DataTable
            da.Fill(dt)
            ' With automatic columns off, the grid shows only the columns already defined on it.
            dataGridView1.AutoGenerateColumns = False
            dataGridView1.DataSource = dt
            dataGridView1.AutoGenerateColumns = False
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function
#End Region

#Region "Events"
    Private Sub GroupBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridBind()
        TxtIDGroupBook.Focus()
    End Sub
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If InsertGroupBook(TxtIDGroupBook.Text, TxtGroupBookName.Text) Then
            GridBind()
            ' The boxes are cleared only when the insert succeeded.
            TxtIDGroupBook.Text = ""
            TxtGroupBookName.Text = ""
        End If
    End Sub
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If DeleteGroupBook(Pid) Then
            GridBind()
        End If
        ' These boxes are cleared and both buttons disabled whether or not the delete worked.
        ' Another double-click is needed before Delete or Update can be used again.
        TxtIDGroupBook.Text = ""
        TxtGroupBookName.Text = ""
        BtnDelete.Enabled = False
        BtnUpdate.Enabled = False
    End Sub
    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ' The key comes from Pid, so editing the ID box does not change which group is updated.
        If UpdateGroupBook(Pid, TxtGroupBookName.Text) Then
            GridBind()
            TxtIDGroupBook.Text = ""
            TxtGroupBookName.Text = ""
        End If
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub dataGridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataGridView1.DoubleClick
        ' Skips the handler when the grid has no rows.
        If dataGridView1.Rows.Count <> 0 Then
            ' The first cell holds the key. Trimming turns a value such as " 12 " into "12" before
            ' it is stored and sent.
            Pid = dataGridView1.CurrentRow.Cells(0).Value.ToString.Trim
            If ShowDataGroupBook(dataGridView1.CurrentRow.Cells(0).Value.ToString.Trim) Then
                TxtGroupBookName.Text = ObjTable.Rows(0)("BookGroupName").ToString
            End If
            ' Both buttons are enabled even when the lookup failed, since Pid has already been
            ' set.
            BtnDelete.Enabled = True
            BtnUpdate.Enabled = True
        End If
    End Sub
#End Region


End Class
