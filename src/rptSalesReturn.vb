''' <summary>
''' The report of sales returns: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptSalesReturn
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
