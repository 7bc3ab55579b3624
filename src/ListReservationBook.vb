' On load, fills only the ReservationBook table of a new dataset and hands the whole dataset to
' the report as its source.
Option Explicit On
Public Class ListReservationBook


    Private Sub ListReservationBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim my_ProjectLibraryDataSet As New ProjectLibraryDataSet
        Me.ReservationBookTableAdapter1.Fill(my_ProjectLibraryDataSet.ReservationBook)
        Me.CrystalReportListReservationBook1.SetDataSource(my_ProjectLibraryDataSet)
    End Sub
End Class
