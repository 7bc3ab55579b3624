' A Windows form that adds, reads, updates and deletes professor records through stored
' procedures, and lists them in dataGridView1. Every database method opens the shared
' ObjConnection, runs one procedure and closes it again in Finally, so these calls must never
' overlap. Double-clicking a grid row stores its key in Pid and fills the text boxes, and Pid is
' what the update and delete buttons later act on. After each successful change, GridBind reloads
' the grid from the database. Any failure shows a message box and returns False instead of
' throwing.
Imports System.Data.SqlClient

Public Partial Class RegisterProfessor
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One connection serves all the methods. Each method opens it just before its command and
    ''' closes it in Finally, because opening a connection that is already open throws.
    ''' </summary>
    Private ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' Written only by ShowDataProfessor, and read right after that by the double-click handler.
    ''' GridBind declares its own local table and leaves this one alone.
    ''' </summary>
    Private ObjTable As DataTable
    Private ObjCommand As New SqlCommand
    ''' <summary>
    ''' The key of the row last double-clicked, trimmed. Update and delete use it, so editing
    ''' TxtPersonsID does not change which record they touch.
    ''' </summary>
    Private Pid As [String] = ""

    ''' <summary>
    ''' Sends every field and the JPEG bytes of the picture to the InsertProfessor procedure.
    ''' Returns True only when the procedure ran without an exception.
    ''' </summary>
    Private Function InsertProfessor(ByVal IDProfessor As String, ByVal ProfessorName As String, ByVal ProfessorFamily As String, ByVal ProfessorDataBirth As String, ByVal ProfessorGender As String, ByVal ProfessorIDCard As String _
     , ByVal ProfessorPhone As String, ByVal ProfessorAddress As String, ByVal ProfessorTimeOut As String, ByVal Professorimg As Image) As Boolean
        Try
            Dim ObjComm As New SqlCommand
            ObjComm.CommandType = CommandType.StoredProcedure
            ObjComm.CommandText = "InsertProfessor"
            ObjComm.Parameters.AddWithValue("@IDProfessor", IDProfessor)
            ObjComm.Parameters.AddWithValue("@ProfessorName", ProfessorName)
            ObjComm.Parameters.AddWithValue("@ProfessorFamily", ProfessorFamily)
            ObjComm.Parameters.AddWithValue("@ProfessorDataBirth", ProfessorDataBirth)
            ObjComm.Parameters.AddWithValue("@ProfessorGender", ProfessorGender)
            ObjComm.Parameters.AddWithValue("@ProfessorIDCard", ProfessorIDCard)
            ObjComm.Parameters.AddWithValue("@ProfessorPhone", ProfessorPhone)
            ObjComm.Parameters.AddWithValue("@ProfessorAddress", ProfessorAddress)
            ObjComm.Parameters.AddWithValue("@ProfessorTimeOut", ProfessorTimeOut)
            ' A picture must be chosen first. With pictureBox1.Image empty the conversion throws,
            ' and the error is shown and False is returned.
            ObjComm.Parameters.AddWithValue("@img", ConvertImageToByteArray(Professorimg, System.Drawing.Imaging.ImageFormat.Jpeg))
            ObjComm.Connection = ObjConnection
            ObjConnection.Open()
            ObjComm.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As System.Data.SqlClient.SqlException
            ' SQL Server reports 2627 for a unique constraint violation and 2601 for a unique
            ' index violation, so a duplicate key gets a fixed message instead of the raw server
            ' text.
            If ex.Number = 2627 OrElse ex.Number = 2601 Then
                MessageBox.Show("این کد تکراری است.")
            Else
                MessageBox.Show(ex.Message)
            End If
            Return False
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ' Runs after the Return as well. Close on a connection that is already closed does
            ' nothing, so the earlier Close in the Try is harmless.
            ObjConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Any failure shows its message and returns False, and the grid is then left as it was.
    ''' </summary>
    Private Function DeleteProfessor(ByVal IDProfessor As String) As Boolean
        Try
            Dim ObjComm As New SqlCommand
            ObjComm.CommandType = CommandType.StoredProcedure
            ObjComm.CommandText = "DeleteProfessor"
            ObjComm.Parameters.AddWithValue("@IDProfessor", IDProfessor)
            ObjComm.Connection = ObjConnection
            ObjConnection.Open()
            ObjComm.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Sends no picture, so the stored image stays as it is. Apart from the procedure name, it
    ''' follows the same open, run, close pattern as InsertProfessor.
    ''' </summary>
    Private Function UpdateProfessor(ByVal IDProfessor As String, ByVal ProfessorName As String, ByVal ProfessorFamily As String, ByVal ProfessorDataBirth As String, ByVal ProfessorGender As String, ByVal ProfessorIDCard As String, ByVal ProfessorPhone As String, ByVal ProfessorAddress As String, ByVal ProfessorTimeOut As String) As Boolean
        Try
            Dim ObjComm As New SqlCommand
            ObjComm.CommandType = CommandType.StoredProcedure
            ObjComm.CommandText = "UpdateProfessor"
            ObjComm.Parameters.AddWithValue("@IDProfessor", IDProfessor)
            ObjComm.Parameters.AddWithValue("@ProfessorName", ProfessorName)
            ObjComm.Parameters.AddWithValue("@ProfessorFamily", ProfessorFamily)
            ObjComm.Parameters.AddWithValue("@ProfessorDataBirth", ProfessorDataBirth)
            ObjComm.Parameters.AddWithValue("@ProfessorGender", ProfessorGender)
            ObjComm.Parameters.AddWithValue("@ProfessorIDCard", ProfessorIDCard)
            ObjComm.Parameters.AddWithValue("@ProfessorPhone", ProfessorPhone)
            ObjComm.Parameters.AddWithValue("@ProfessorAddress", ProfessorAddress)
            ObjComm.Parameters.AddWithValue("@ProfessorTimeOut", ProfessorTimeOut)
            ObjComm.Connection = ObjConnection
            ObjConnection.Open()
            ObjComm.ExecuteNonQuery()
            ObjConnection.Close()
            Return True
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Fills the ObjTable field with the rows that ShowDataProfessor returns for one key. The
    ''' caller reads Rows(0), so it relies on at least one row coming back.
    ''' </summary>
    Private Function ShowDataProfessor(ByVal IDProfessor As String) As Boolean
        Try
            Dim ObjComm As New SqlCommand
            ObjComm.CommandType = CommandType.StoredProcedure
            ObjComm.CommandText = "ShowDataProfessor"
            ObjComm.Connection = ObjConnection
            ObjComm.Parameters.AddWithValue("@IDProfessor", IDProfessor)
            Dim objAdapter As New SqlDataAdapter
            objAdapter.SelectCommand = ObjComm
            ObjConnection.Open()
            ObjComm.ExecuteNonQuery()
            ObjConnection.Close()
            ' A new table on each call, so columns and rows from an earlier lookup never mix with
            ' the current one.
            ObjTable = New DataTable
            objAdapter.Fill(ObjTable)
            Return True
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reloads the whole grid from the SelectProfessor procedure. Every successful insert, update
    ''' or delete calls it, and so does the form's Load event.
    ''' </summary>
    Private Function GridBind() As Boolean
        Try
            Dim ObjCommand As New SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SelectProfessor"
            ObjCommand.Connection = ObjConnection
            Dim objAdapter As New SqlDataAdapter
            objAdapter.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            Dim ObjTable As New DataTable
            objAdapter.Fill(ObjTable)
            ' With automatic columns off, the grid shows only the columns it already has and adds
            ' none for the table's fields.
            dataGridView1.AutoGenerateColumns = False
            dataGridView1.DataSource = ObjTable
            dataGridView1.AutoGenerateColumns = False
            Return True
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ObjConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Encodes the image into an in-memory stream in the given format and returns the stream's
    ''' bytes. A BMP or GIF picture is therefore stored as JPEG data when InsertProfessor passes the
    ''' Jpeg format.
    ''' </summary>
    Private Shared Function ConvertImageToByteArray(ByVal imageToConvert As Image, ByVal formatOfImage As System.Drawing.Imaging.ImageFormat) As [Byte]()
        Dim Ans As Byte()
        Try
            Using mstream As New System.IO.MemoryStream()
                imageToConvert.Save(mstream, formatOfImage)
                Ans = mstream.ToArray()
            End Using
        Catch ex As Exception
            ' Throw with no argument rethrows the same exception with its original stack, so the
            ' caller's Catch handles it and shows the message.
            Throw
        End Try
        Return Ans
    End Function

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSave.Click
        ' DateRegister.Text is passed as the time value. The picture is whatever pictureBox1 holds
        ' at that moment.
        If (InsertProfessor(TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsGender.Text, TxtPersonsnalityID.Text _
         , TxtPersonsPhone.Text, TxtPersonsAddress.Text, DateRegister.Text, pictureBox1.Image)) Then
            GridBind()

            ' The fields are cleared only when the insert succeeded. The picture and the date are
            ' kept.
            TxtPersonsID.Text = ""
            TxtPersonsName.Text = ""
            TxtPersonsFamily.Text = ""
            TxtPersonsnalityID.Text = ""
            TxtPersonsGender.Text = ""
            TxtPersonsBerth.Text = ""
            TxtPersonsPhone.Text = ""
            TxtPersonsAddress.Text = ""
        End If
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDelete.Click
        ' A No answer returns before anything changes. Closing the dialog with neither button also
        ' goes on to the delete, because only No is checked.
        Dim answer As DialogResult = MessageBox.Show("آیا مطمئن هستید", "خطا", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If answer = System.Windows.Forms.DialogResult.No Then
            Return
        End If
        If (DeleteProfessor(Pid)) Then
            GridBind()
        End If

        ' The fields are cleared and the buttons disabled even when the delete failed. The user
        ' must double-click a row again before the next update or delete.
        TxtPersonsID.Text = ""
        TxtPersonsName.Text = ""
        TxtPersonsFamily.Text = ""
        TxtPersonsnalityID.Text = ""
        TxtPersonsGender.Text = ""
        TxtPersonsBerth.Text = ""
        TxtPersonsPhone.Text = ""
        TxtPersonsAddress.Text = ""
        BtnDelete.Enabled = False
        BtnUpdate.Enabled = False
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnUpdate.Click
        ' Identifies the record by Pid. The text in TxtPersonsID is neither sent nor checked, and
        ' both buttons stay enabled after the update.
        If (UpdateProfessor(Pid, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsGender.Text, TxtPersonsnalityID.Text _
         , TxtPersonsPhone.Text, TxtPersonsAddress.Text, DateRegister.Text)) Then
            GridBind()
            TxtPersonsID.Text = ""
            TxtPersonsName.Text = ""
            TxtPersonsFamily.Text = ""
            TxtPersonsnalityID.Text = ""
            TxtPersonsGender.Text = ""
            TxtPersonsBerth.Text = ""
            TxtPersonsPhone.Text = ""
            TxtPersonsAddress.Text = ""
        End If
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the grid before the user can double-click, so the first selection already has rows to
    ''' read.
    ''' </summary>
    Private Sub RegisterProfessor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        GridBind()
        TxtPersonsID.Focus()
    End Sub

    Private Sub dataGridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles dataGridView1.DoubleClick
        If dataGridView1.Rows.Count <> 0 Then
            ' Cell 0 is taken as the key column of the current row. Trimming removes padding, for
            ' example from fixed-length char columns.
            Pid = dataGridView1.CurrentRow.Cells(0).Value.ToString().Trim()
            If ShowDataProfessor(dataGridView1.CurrentRow.Cells(0).Value.ToString().Trim()) Then
                ' TxtPersonsID is not filled from the record. Pid keeps the key for the later
                ' update or delete.
                TxtPersonsName.Text = ObjTable.Rows(0)("ProfessorName").ToString()
                TxtPersonsFamily.Text = ObjTable.Rows(0)("ProfessorFamily").ToString()
                TxtPersonsnalityID.Text = ObjTable.Rows(0)("ProfessorIDCard").ToString()
                TxtPersonsGender.Text = ObjTable.Rows(0)("ProfessorGender").ToString()
                TxtPersonsBerth.Text = ObjTable.Rows(0)("ProfessorDataBirth").ToString()
                TxtPersonsPhone.Text = ObjTable.Rows(0)("ProfessorPhone").ToString()
                TxtPersonsAddress.Text = ObjTable.Rows(0)("ProfessorAddress").ToString()
            End If
            ' The buttons are enabled even when the lookup failed. In that case Pid still holds
            ' the double-clicked key.
            BtnDelete.Enabled = True
            BtnUpdate.Enabled = True
        End If
    End Sub

    Private Sub BtnPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPicture.Click
        ' Image.FromFile throws OutOfMemoryException for a file it cannot read as an image, and an
        ' IO exception for a missing file. Both derive from SystemException, so this handler shows
        ' their message.
        Try
            Dim ftd As OpenFileDialog = New OpenFileDialog()
            ftd.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF"
            ftd.Title = "انتخاب تصوير"
            If (ftd.ShowDialog() = DialogResult.OK) Then
                ' The old image is disposed only after the new one is in place, so the picture box
                ' never refers to a disposed image. This also releases the file that the old image
                ' had open.
                Dim oldImage As Image = pictureBox1.Image
                pictureBox1.Image = Image.FromFile(ftd.FileName)
                If oldImage IsNot Nothing Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As SystemException
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
