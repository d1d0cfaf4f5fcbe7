''' <summary>
''' The report of damaged stock items: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptDamageStockItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
