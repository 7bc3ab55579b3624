' Crystal Reports stand-in (a renderer, not rebuilt): a report only keeps the data set it is
' given, for the viewer to show.
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Friend DataSource As DataSet
        Friend Event DataSourceChanged As EventHandler

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace
