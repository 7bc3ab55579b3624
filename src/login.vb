Imports System.Data.SqlClient
Imports System.Data

Public Class login

#Region "Variables"

    'انجام دستورات پایگاه داده
    Dim ObjConnection As SqlConnection = New SqlConnection(My.Settings.ProjectLibraryConnectionString)
    Dim ObjTable As DataTable
    Dim ObjCommand As SqlCommand = New SqlCommand

    Dim ExitForm As Form1 = New Form1

#End Region

#Region "function"

    ''' <summary>
    ''' Returns True whenever no exception occurs, even when no user matches; returns False only
    ''' after showing the exception message.
    ''' </summary>
    Private Function LoginChek(ByVal LoginID As String, ByVal LoginPass As String) As Boolean

        Try
            Dim CstrCommand As New SqlCommand 'حتما در استفاده از رکوردها باید از این استفاده شود

            '-------------- انجام دستورات داخل پروسیجر----------------------------

            CstrCommand.CommandType = CommandType.StoredProcedure
            CstrCommand.CommandText = "LoginChek"
            CstrCommand.Connection = ObjConnection
            CstrCommand.Parameters.AddWithValue("@LoginID", TxtID.Text)
            CstrCommand.Parameters.AddWithValue("@LoginPass", TxtPass.Text)

            Dim da As New SqlDataAdapter

            da.SelectCommand = CstrCommand
            ObjConnection.Open()
            CstrCommand.ExecuteNonQuery()
            ObjConnection.Close()
            ObjTable = New DataTable
            ' Fill opens and closes the connection itself when it is closed, so it works after
            ' Close.
            da.Fill(ObjTable)
            ' No row from the procedure means no matching user; any row counts as success, opens
            ' the main window and closes this form.
            If ObjTable.Rows.Count = 0 Then
                MessageBox.Show("رمز عبور یا نام کاربری شما اشتباه است", "هشدار")
            Else
                ExitForm.Show()
                Me.Close()
            End If
            ' Both fields are cleared after every attempt, matched or not.
            Me.TxtID.Text = ""
            Me.TxtPass.Text = ""

            Return True
        Catch ex As Exception
            ObjConnection.Close()
            MessageBox.Show(ex.Message)
            Return False
        End Try
       
    End Function

#End Region

    Private Sub button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles button1.Click

        LoginChek(TxtID.Text, TxtPass.Text)

    End Sub


End Class
