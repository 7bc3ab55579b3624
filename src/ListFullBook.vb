' When the form loads, it fills the Book table of a new dataset and gives that dataset to the
' report as its data source.
Imports System.Data.SqlClient

Public Class ListFullBook

#Region "Variables"


#End Region

#Region "Load"


    Private Sub ListFullBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim my_ProjectLibraryDataSet As New ProjectLibraryDataSet

        Me.BookTableAdapter1.Fill(my_ProjectLibraryDataSet.Book)
        Me.CrystalReport11.SetDataSource(my_ProjectLibraryDataSet)
    End Sub

#End Region


End Class
