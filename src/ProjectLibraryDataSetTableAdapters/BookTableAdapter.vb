Option Strict Off
Option Explicit On

Namespace ProjectLibraryDataSetTableAdapters

    '''<summary>
    '''Fills the Book table of the data set from dbo.Book.
    '''</summary>
    Public Class BookTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' When True, which is the default, Fill empties the table first. Rows from earlier calls
        ''' are kept only when this is set to False.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Each call builds a new connection from the ProjectLibraryConnectionString setting. The
        ''' connection is still closed when Fill runs, so SqlDataAdapter opens it for the query and
        ''' closes it afterwards.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As ProjectLibraryDataSet.BookDataTable) As Integer
            Dim connection As New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.ProjectLibraryConnectionString)
            Dim command As New Global.System.Data.SqlClient.SqlCommand("SELECT BookID, BookName, BookWritenBy, BookData, BookDescription, BookTitle, BookISBN FROM dbo.Book", connection)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The return value is the number of rows added, so a Book table with no rows gives 0.
            Return New Global.System.Data.SqlClient.SqlDataAdapter(command).Fill(dataTable)
        End Function
    End Class

End Namespace
