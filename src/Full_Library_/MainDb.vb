' Runs one non-query SQL command on the class's own connection and returns True on success. On a
' SqlException it returns False and leaves the message and code in the public fields.
Imports System.Data.SqlClient

Namespace Full_Library_


    Class MainDb

#Region "Variables"
        Dim Cn As New SqlConnection(My.Settings.ProjectLibraryConnectionString)
        ''' <summary>
        ''' These are set only on failure and never cleared, so after a later success they still
        ''' describe the earlier error.
        ''' </summary>
        Public ErrorMessage As String
        Public ErrorCode As String

#End Region

#Region "Functions"


        Public Function DoCommad(ByVal Cmd As SqlCommand) As Boolean

            Try
                Cmd.Connection = Cn
                Cn.Open()
                Cmd.ExecuteNonQuery()
                Cn.Close()
                Return True
            Catch ex As SqlException
                ErrorMessage = ex.Message
                ErrorCode = ex.ErrorCode.ToString
                Return False
            Finally
                Cn.Close()
            End Try

        End Function

#End Region


    End Class

End Namespace
