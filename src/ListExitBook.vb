''' <summary>
''' Loads SendBookStudent rows into a new dataset and binds it to the Crystal report on opening.
''' </summary>
Public Class ListExitBook
    Private Sub ListExitBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New ProjectLibraryDataSet
        SendBookStudentTableAdapter1.Fill(obj.SendBookStudent)
        CrystalReportListExitBook1.SetDataSource(obj)
    End Sub
End Class
