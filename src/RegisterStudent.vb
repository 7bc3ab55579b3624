' A Windows form for registering students: it lists them in a grid, loads one for editing on
' double-click, and inserts, updates or deletes them through stored procedures. Each data method
' builds its own SqlCommand on the single form-level connection, opens it just for that call and
' closes it again in Finally, so the calls must not overlap. A grid double-click sets Pid and
' fills the text boxes from ObjTable, and Delete and Update then act on that Pid. After each
' successful change, GridBind reloads the grid from SelectStudent.
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Data.SqlClient

Public Class RegisterStudent

  ''' <summary>
  ''' One connection is shared by every data method, and each opens and closes it around its own
  ''' command, so an Open while it is already open would throw.
  ''' </summary>
  Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)

  ''' <summary>
  ''' Filled by ShowDataStudent and read, first row only, by the double-click handler.
  ''' </summary>
  Dim ObjTable As DataTable
  Dim ObjCommand As New SqlCommand
  ''' <summary>
  ''' Student ID taken from the current grid row on double-click. Delete and Update use this value
  ''' and not TxtPersonsID, so typing in the ID box does not change which row they affect. It is
  ''' empty until a row is double-clicked.
  ''' </summary>
  Dim Pid As String = ""
  Dim src As String = ""
  Dim img As Image

  ''' <summary>
  ''' Encodes the image into memory in the given format and returns the bytes. A failure in Save,
  ''' such as from a Nothing image, reaches the caller.
  ''' </summary>
  Private Shared Function ConvertImageToByteArray(ByVal imageToConvert As Image, ByVal formatOfImage As ImageFormat) As Byte()
    Dim ReturnByteArray() As Byte
    Try
      Using ms As New MemoryStream
        imageToConvert.Save(ms, formatOfImage)
        ReturnByteArray = ms.ToArray()
      End Using
    Catch ex As Exception
      ' Throw with no argument rethrows the same exception and keeps its original stack trace.
      Throw
    End Try
    Return ReturnByteArray
  End Function

  ''' <summary>
  ''' Passes every field to InsertStudent as a string, plus the photo as bytes. It returns True only
  ''' when the procedure ran without raising an error.
  ''' </summary>
  Private Function InsertStudent(ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String, ByVal StudentTimeOut As String, ByVal Studentimg As Image) As Boolean

    Try
      Dim Command As New SqlCommand
      Command.CommandType = CommandType.StoredProcedure
      Command.CommandText = "InsertStudent"

      Command.Parameters.AddWithValue("@IDStudent", IDStudent)
      Command.Parameters.AddWithValue("@StudentName", StudentName)
      Command.Parameters.AddWithValue("@StudentFamily", StudentFamily)
      Command.Parameters.AddWithValue("@StudentDataBirth", StudentDataBirth)
      Command.Parameters.AddWithValue("@StudentGender", StudentGender)
      Command.Parameters.AddWithValue("@StudentIDCard", StudentIDCard)
      Command.Parameters.AddWithValue("@StudentPhone", StudentPhone)
      Command.Parameters.AddWithValue("@StudentAddress", StudentAddress)
      Command.Parameters.AddWithValue("@StudentTimeOut", StudentTimeOut)

      ' The picture is always re-encoded as JPEG, so a BMP or GIF chosen through BtnPicture is
      ' stored as JPEG bytes.
      Command.Parameters.AddWithValue("@img", ConvertImageToByteArray(Studentimg, System.Drawing.Imaging.ImageFormat.Jpeg))

      Command.Connection = ObjConnection
      ObjConnection.Open()
      Command.ExecuteNonQuery()
      ObjConnection.Close()
      Return (True)

    Catch Exp As SqlException
      ' The duplicate-code message appears only for a key violation. Any other SqlException shows
      ' its own message.
      If Exp.Number = 2627 OrElse Exp.Number = 2601 Then
        MessageBox.Show("این کد تکراری است.")
      Else
        MessageBox.Show(Exp.Message)
      End If
      Return (False)
    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Return (False)
    Finally
      ' Runs on both success and failure, so the shared connection is closed before the next Open.
      ' Other exceptions, such as one from converting a Nothing image, show their message and
      ' return False.
      ObjConnection.Close()
    End Try

  End Function

  ''' <summary>
  ''' Success means only that no exception was raised, because the affected row count is not
  ''' checked.
  ''' </summary>
  Private Function DeleteStudent(ByVal IDStudent As String) As Boolean
    Try

      Dim Command As New SqlCommand
      Command.CommandType = CommandType.StoredProcedure
      Command.CommandText = "DeleteStudent"

      Command.Parameters.AddWithValue("@IDStudent", IDStudent)

      Command.Connection = ObjConnection
      ObjConnection.Open()
      Command.ExecuteNonQuery()
      ObjConnection.Close()
      Return (True)
    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Return (False)
    Finally
      ObjConnection.Close()
    End Try
  End Function
  ''' <summary>
  ''' Takes the same fields as InsertStudent but no photo, so no image parameter is sent on update.
  ''' </summary>
  Private Function UpdateStudent(ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String, ByVal StudentTimeOut As String) As Boolean

    Try
      Dim Com As New SqlCommand
      Com.CommandType = CommandType.StoredProcedure
      Com.CommandText = "UpdateStudent"

      Com.Parameters.AddWithValue("@IDStudent", IDStudent)
      Com.Parameters.AddWithValue("@StudentName", StudentName)
      Com.Parameters.AddWithValue("@StudentFamily", StudentFamily)
      Com.Parameters.AddWithValue("@StudentDataBirth", StudentDataBirth)
      Com.Parameters.AddWithValue("@StudentGender", StudentGender)
      Com.Parameters.AddWithValue("@StudentIDCard", StudentIDCard)
      Com.Parameters.AddWithValue("@StudentPhone", StudentPhone)
      Com.Parameters.AddWithValue("@StudentAddress", StudentAddress)
      Com.Parameters.AddWithValue("@StudentTimeOut", StudentTimeOut)

      Com.Connection = ObjConnection
      ObjConnection.Open()
      Com.ExecuteNonQuery()
      ObjConnection.Close()
      Return (True)

    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Return (False)
    Finally
      ObjConnection.Close()
    End Try
  End Function
  ''' <summary>
  ''' Runs ShowDataStudent for one ID and replaces ObjTable with the result. SqlDataAdapter.Fill
  ''' opens and closes a closed connection itself, which is why Fill works after the explicit Close.
  ''' </summary>
  Private Function ShowDataStudent(ByVal IDStudent As String) As Boolean
    Dim ObjDataAdapter As SqlDataAdapter
    Try
      Dim Command As New SqlCommand
      Command.CommandType = CommandType.StoredProcedure
      Command.CommandText = "ShowDataStudent"
      Command.Connection = ObjConnection
      Command.Parameters.AddWithValue("@IDStudent", IDStudent)

      ObjDataAdapter = New SqlDataAdapter
      ObjDataAdapter.SelectCommand = Command
      ObjConnection.Open()
      Command.ExecuteNonQuery()
      ObjConnection.Close()
      ' A fresh table on each call keeps rows from a previously shown student from piling up in
      ' ObjTable.
      ObjTable = New DataTable
      ObjDataAdapter.Fill(ObjTable)

      Return (True)


    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Return (False)

    Finally
      ObjConnection.Close()
    End Try
  End Function

  ''' <summary>
  ''' Binds a new DataTable from SelectStudent to the grid. AutoGenerateColumns is False, so only
  ''' columns already defined on the grid are shown, matched by their DataPropertyName.
  ''' </summary>
  Private Function GridBind() As Boolean
    Dim ObjDataAdapter As SqlDataAdapter
    Try
      Dim Command As New SqlCommand
      Command.CommandType = CommandType.StoredProcedure
      Command.CommandText = "SelectStudent"
      Command.Connection = ObjConnection
      ObjDataAdapter = New SqlDataAdapter
      ObjDataAdapter.SelectCommand = Command

      ObjConnection.Open()
      Command.ExecuteNonQuery()
      ObjConnection.Close()
      Dim dt As New DataTable
      ObjDataAdapter.Fill(dt)
      dataGridView1.AutoGenerateColumns = False
      dataGridView1.DataSource = dt
      dataGridView1.AutoGenerateColumns = False
      Return (True)

    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Return (False)
    Finally
      ObjConnection.Close()
    End Try
  End Function

  Private Sub BtnSave_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles BtnSave.Click
    ' DateRegister supplies the time-out value. On failure the boxes keep their text so the user
    ' can correct it and save again.
    If (InsertStudent(TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsGender.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text, DateRegister.Text, pictureBox1.Image) = True) Then
      GridBind()
      ' The fields are cleared only when the insert succeeded. The photo and date are kept.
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


  Private Sub BtnDelete_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles BtnDelete.Click
    ' Deletes the student last loaded by double-click. The boxes are cleared and both buttons
    ' disabled whether or not the delete succeeded, so another double-click is needed before the
    ' next delete or update.
    If (DeleteStudent(Pid) = True) Then
      GridBind()
    End If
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

  Private Sub BtnUpdate_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles BtnUpdate.Click

    ' The row is identified by Pid. Unlike delete, the buttons stay enabled afterwards, so the
    ' same Pid can be updated again without another double-click.
    If (UpdateStudent(Pid, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsGender.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text, DateRegister.Text) = True) Then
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


  Private Sub BtnExit_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles BtnExit.Click
    Me.Close()
  End Sub

  Private Sub dataGridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataGridView1.DoubleClick
    ' The count check keeps CurrentRow from being read when the grid has no rows.
    If dataGridView1.Rows.Count <> 0 Then
      ' The first grid column must hold the student ID, since both Pid and the lookup read cell 0.
      Pid = dataGridView1.CurrentRow.Cells(0).Value.ToString.Trim
      If ShowDataStudent(dataGridView1.CurrentRow.Cells(0).Value.ToString.Trim) = True Then

        ' Every box except TxtPersonsID is filled from the first returned row, matched by column
        ' name.
        TxtPersonsName.Text = ObjTable.Rows(0).Item("StudentName").ToString
        TxtPersonsFamily.Text = ObjTable.Rows(0).Item("StudentFamily").ToString
        TxtPersonsnalityID.Text = ObjTable.Rows(0).Item("StudentIDCard").ToString
        TxtPersonsGender.Text = ObjTable.Rows(0).Item("StudentGender").ToString
        TxtPersonsBerth.Text = ObjTable.Rows(0).Item("StudentDataBirth").ToString
        TxtPersonsPhone.Text = ObjTable.Rows(0).Item("StudentPhone").ToString
        TxtPersonsAddress.Text = ObjTable.Rows(0).Item("StudentAddress").ToString

      End If

      ' Both buttons are enabled even if loading failed, because Pid was already set above.
      BtnDelete.Enabled = True
      BtnUpdate.Enabled = True
    End If
  End Sub

  Private Sub BtnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPicture.Click
    Try
      Dim ofd As New OpenFileDialog
      ' The filter offers only BMP, JPG and GIF files, chosen by extension.
      ofd.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF"
      ofd.Title = "انتخاب تصوير"

      If ofd.ShowDialog = DialogResult.OK Then
        ' The previous image is disposed only after the PictureBox has been given the new one.
        ' Image.FromFile keeps its file open until the image is disposed, so this also frees the
        ' previous file.
        Dim oldImage As Image = pictureBox1.Image
        pictureBox1.Image = Image.FromFile(ofd.FileName)
        If oldImage IsNot Nothing Then oldImage.Dispose()
      End If
    Catch exc As SystemException
      MessageBox.Show(exc.Message)

    End Try
  End Sub

  Private Sub RegisterStudent_Load( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles MyBase.Load
    ' Fills the grid when the form opens, then puts the cursor in the ID box for a new entry.
    GridBind()
    TxtPersonsID.Focus()
  End Sub
End Class
