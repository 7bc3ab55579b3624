''' <summary>
''' A report class with no members beyond those of ReportClass.
''' </summary>
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
