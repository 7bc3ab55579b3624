Imports System.Data.SqlClient
Public Class SearchStudent

    ''' <summary>
    ''' The connection string is the ProjectLibraryConnectionString setting.
    ''' </summary>
    Dim ObjConnection As New SqlConnection(My.Settings.ProjectLibraryConnectionString) 'ارتباط با بانک اطلاعاتی طریق کلاس
    Dim ObjTable As DataTable
    Dim ObjCommand As New SqlCommand 'ایجاد آبجکت از کلاس اس کیو ال کامند
    Dim Pid As String = "" 'ایجاد یک متغیر سراسری

    Private Function ShowStudent(ByVal IDStudent As String, ByVal StudentName As String, _
        ByVal StudentFamily As String, ByVal StudentDataBirth As String, _
        ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, _
        ByVal StudentAddress As String) As Boolean
        Try
            'ایجاد یک آبجکت از کلاس اس کیو ال کامند
            Dim ObjCommand As New SqlCommand

            'تعیین نوع کامند، برای اجرای استور پروسیجر
            ObjCommand.CommandType = CommandType.StoredProcedure

            'مشخص کردن اسم استور پروسیجر
            ObjCommand.CommandText = "SearchSendBookStudent"

            'ارتباط کامند با کانکشن برای اجرای کامند در دیتابیس
            ObjCommand.Connection = ObjConnection

            'پاس دادن مقادیر به پارامترهای استور پروسیجر
            ObjCommand.Parameters.AddWithValue("@IDStudent", TxtPersonsID.Text)
            ' Every value is read from the text boxes, not from the method's arguments. The detail
            ' boxes still hold the last result, so those values are sent with the next search. The
            ' parameter names must match the procedure's own.
            ObjCommand.Parameters.AddWithValue("@StudentName", TxtPersonsName.Text)
            ObjCommand.Parameters.AddWithValue("@StudentFamily", TxtPersonsFamily.Text)
            ObjCommand.Parameters.AddWithValue("@StudentDataBirth", TxtPersonsBerth.Text)
            ObjCommand.Parameters.AddWithValue("@StudentGender", TxtPersonsSex.Text)
            ObjCommand.Parameters.AddWithValue("@StudentIDCard", TxtPersonsnalityID.Text)
            ObjCommand.Parameters.AddWithValue("@StudentPhone", TxtPersonsPhone.Text)
            ObjCommand.Parameters.AddWithValue("@StudentAddress", TxtPersonsAddress.Text)

            '========================================================================'
            Dim ObjDataAdapter As New SqlDataAdapter 'ایجاد آبجکت از کلاس دیتا آدپتور
            ObjDataAdapter.SelectCommand = ObjCommand 'انتساب کامند به آدپتور
            ObjConnection.Open() 'باز کردن مسیر ارتباط با دیتابیس
            ObjCommand.ExecuteNonQuery() 'اجرای استور پروسیجر در دیتابیس
            ObjConnection.Close() 'قطع ارتباط با دیتابیس
            ObjTable = New DataTable 'ایجاد یک دیتا تیبل
            ' Fill runs the procedure again by itself. It opens the connection closed above and
            ' closes it afterwards.
            ObjDataAdapter.Fill(ObjTable) 'پر کردن دیتا تیبل
            ' Only the first row is shown, and any further rows are ignored. The column names must
            ' match the procedure's result set.
            If Not (ObjTable.Rows.Count = 0) Then 'اگر ارو موجود بود
                TxtPersonsName.Text = ObjTable.Rows(0)("StudentName").ToString
                TxtPersonsFamily.Text = ObjTable.Rows(0)("StudentFamily").ToString
                TxtPersonsBerth.Text = ObjTable.Rows(0)("StudentDataBirth").ToString
                TxtPersonsSex.Text = ObjTable.Rows(0)("StudentGender").ToString
                TxtPersonsnalityID.Text = ObjTable.Rows(0)("StudentIDCard").ToString
                TxtPersonsPhone.Text = ObjTable.Rows(0)("StudentPhone").ToString
                TxtPersonsAddress.Text = ObjTable.Rows(0)("StudentAddress").ToString
            Else 'ار نا موجود بود
                TxtPersonsName.Text = ""
                TxtPersonsFamily.Text = ""
                TxtPersonsBerth.Text = ""
                TxtPersonsSex.Text = ""
                TxtPersonsnalityID.Text = ""
                TxtPersonsPhone.Text = ""
                TxtPersonsAddress.Text = ""
                MessageBox.Show("کد مورد نظر شما صحیح نمی باشد", "هشدار")
                ' An unknown code also returns True. False comes only from the Catch, and the
                ' click handler ignores the result either way.
                Return (True)
            End If
            Return (True)
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return (False)
        End Try
    End Function
    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ShowStudent(TxtPersonsID.Text, TxtPersonsName.Text, TxtPersonsFamily.Text, TxtPersonsBerth.Text, _
        TxtPersonsSex.Text, TxtPersonsnalityID.Text, TxtPersonsPhone.Text, TxtPersonsAddress.Text)

    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
