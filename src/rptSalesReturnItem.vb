''' <summary>
''' The report of returned sold items: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptSalesReturnItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
