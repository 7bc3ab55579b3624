' Crystal Reports stand-in (a renderer, not rebuilt): the viewer shows, in a plain grid, the rows
' of the data set that its report was given.
Imports System.Data
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Grid As New DataGridView
        Private Report As ReportDocument

        Public Property ActiveViewIndex As Integer

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Controls.Add(Grid)
        End Sub

        Public Property ReportSource As Object
            Get
                Return Report
            End Get
            Set(ByVal value As Object)
                If Report IsNot Nothing Then RemoveHandler Report.DataSourceChanged, AddressOf ShowRows
                Report = TryCast(value, ReportDocument)
                If Report IsNot Nothing Then AddHandler Report.DataSourceChanged, AddressOf ShowRows
                ShowRows(Me, EventArgs.Empty)
            End Set
        End Property

        ' The report's rows are those of the first table of its data set that holds any.
        Private Sub ShowRows(ByVal sender As Object, ByVal e As EventArgs)
            Grid.DataSource = Nothing
            If Report Is Nothing OrElse Report.DataSource Is Nothing Then Return
            For Each table As DataTable In Report.DataSource.Tables
                If table.Rows.Count <> 0 Then
                    Grid.DataSource = table
                    Return
                End If
            Next
        End Sub
    End Class

End Namespace
