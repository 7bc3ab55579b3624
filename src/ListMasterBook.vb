''' <summary>
''' On load, fills the GroupBook table of a new dataset and sets that dataset as the form's report
''' data source.
''' </summary>
Public Class ListMasterBook

    Private Sub ListMasterBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim my_ProjectLibraryDataSet As New ProjectLibraryDataSet
        Me.GroupBookTableAdapter1.Fill(my_ProjectLibraryDataSet.GroupBook)
        Me.CrystalReportListMasterBook1.SetDataSource(my_ProjectLibraryDataSet)

    End Sub
End Class
