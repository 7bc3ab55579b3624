Option Strict Off
Option Explicit On

Namespace ProjectLibraryDataSetTableAdapters

    '''<summary>
    '''Fills the Book table of the data set from dbo.Book.
    '''</summary>
    Public Class BookTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean = True

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As ProjectLibraryDataSet.BookDataTable) As Integer
            Dim connection As New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.ProjectLibraryConnectionString)
            Dim command As New Global.System.Data.SqlClient.SqlCommand("SELECT BookID, BookName, BookWritenBy, BookData, BookDescription, BookTitle, BookISBN FROM dbo.Book", connection)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return New Global.System.Data.SqlClient.SqlDataAdapter(command).Fill(dataTable)
        End Function
    End Class

End Namespace
