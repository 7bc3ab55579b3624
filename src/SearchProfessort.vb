' Looks up a professor with the SearchSendBookProfessor stored procedure and shows the first
' returned row in the form's text boxes. The eight text box values are sent as the procedure's
' parameters, and the same boxes are then overwritten with the result. The update button drives
' the lookup. An empty result blanks every field except the ID and shows a warning, and an error
' is shown in a message box.
Imports System.Data.SqlClient

Public Class SearchProfessort

    ''' <summary>
    ''' One connection per form instance, on the ProjectLibraryConnectionString setting.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    ''' <summary>
    ''' ObjTable is replaced with a new table on each lookup, so it holds only the latest result.
    ''' </summary>
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlCommand

    ''' <summary>
    ''' Returns True whenever the lookup completes, whether or not a row was found, and returns
    ''' False only when an exception is caught.
    ''' </summary>
    Private Function ShowProfessor(ByVal IDProfessor As String, ByVal ProfessorName As String, ByVal ProfessorFamily As String, ByVal ProfessorDataBirth As String, ByVal ProfessorGender As String, ByVal ProfessorIDCard As String, ByVal ProfessorPhone As String, ByVal ProfessorAddress As String) As Boolean
        Try
            'بازخوانی تمام اطلاعات کاربری
            'تعریف الگوی جستجو کاربری در پایگاه داده ها
            Dim ObjCommand As New SqlCommand
            ObjCommand.CommandType = CommandType.StoredProcedure
            ObjCommand.CommandText = "SearchSendBookProfessor"
            ObjCommand.Connection = ObjConnection
            'تعریف پارامتر های مورد نیاز در الگوصفحه بازخوانی اطلاعات 
            ObjCommand.Parameters.AddWithValue("@IDProfessor", TxtPersonsID.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorName", TxtPersonsName.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorFamily", TxtPersonsFamily.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorDataBirth", TxtPersonsBerth.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorGender", TxtPersonsSex.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorIDCard", TxtPersonsnalityID.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorPhone", TxtPersonsPhone.Text)
            ObjCommand.Parameters.AddWithValue("@ProfessorAddress", TxtPersonsAddress.Text)
            'اجرای پرس و جو جستجو
            Dim da As New SqlDataAdapter
            da.SelectCommand = ObjCommand
            ObjConnection.Open()
            ObjCommand.ExecuteNonQuery()
            ObjConnection.Close()
            'پر کردن مجدد یک جدول با اطلاعات کلی 
            ObjTable = New DataTable
            ' Fill loads the rows that the procedure returns into the fresh table.
            da.Fill(ObjTable)

            ' Only row 0 is shown, and any further rows are ignored. If a column name does not
            ' match the result set, Item throws and the catch block reports it.
            If ObjTable.Rows.Count <> 0 Then
                TxtPersonsName.Text = ObjTable.Rows(0).Item("ProfessorName").ToString
                TxtPersonsFamily.Text = ObjTable.Rows(0).Item("ProfessorFamily").ToString
                TxtPersonsBerth.Text = ObjTable.Rows(0).Item("ProfessorDataBirth").ToString
                TxtPersonsSex.Text = ObjTable.Rows(0).Item("ProfessorGender").ToString
                TxtPersonsnalityID.Text = ObjTable.Rows(0).Item("ProfessorIDCard").ToString
                TxtPersonsPhone.Text = ObjTable.Rows(0).Item("ProfessorPhone").ToString
                TxtPersonsAddress.Text = ObjTable.Rows(0).Item("ProfessorAddress").ToString
            Else
                ' TxtPersonsID is left as typed so the user can correct the code and search again.
                TxtPersonsName.Text = ""
                TxtPersonsFamily.Text = ""
                TxtPersonsBerth.Text = ""
                TxtPersonsSex.Text = ""
                TxtPersonsnalityID.Text = ""
                TxtPersonsPhone.Text = ""
                TxtPersonsAddress.Text = ""
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
            End If
            Return True
        Catch ex As Exception
            ' Closing here covers a failure after Open, so the next lookup can open the connection
            ' again. Close on a closed connection does nothing.
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ' The return value is not checked, because ShowProfessor already shows its own errors.
        ShowProfessor(TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, TxtPersonsSex.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text)
    End Sub
End Class
