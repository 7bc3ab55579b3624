Option Strict Off
Option Explicit On

Namespace ProjectLibraryDataSetTableAdapters

    '''<summary>
    '''Fills the GroupBook table of the data set from dbo.GroupBook.
    '''</summary>
    Public Class GroupBookTableAdapter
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

        Public Overloads Overridable Function Fill(ByVal dataTable As ProjectLibraryDataSet.GroupBookDataTable) As Integer
            Dim connection As New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.ProjectLibraryConnectionString)
            Dim command As New Global.System.Data.SqlClient.SqlCommand("SELECT BookIDGroup, BookGroupName FROM dbo.GroupBook", connection)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return New Global.System.Data.SqlClient.SqlDataAdapter(command).Fill(dataTable)
        End Function
    End Class

End Namespace
