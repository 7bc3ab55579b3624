''' <summary>
''' A report class with no members beyond those of ReportClass.
''' </summary>
Public Class CrystalReportListReservationBook
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
