' On viewer load, fills a new dataset's Book table and hands it to the report.
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine

Public Class report

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Dim objReportDocument As New ProjectLibraryDataSet
        BookTableAdapter1.Fill(objReportDocument.Book)
        ' Binding after Fill gives the report the loaded rows.
        CrystalReport11.SetDataSource(objReportDocument)
    End Sub
End Class
