''' <summary>
''' The report of damaged stock: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptDamageStock
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
