''' <summary>
''' The report of sold items: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptSalesItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
