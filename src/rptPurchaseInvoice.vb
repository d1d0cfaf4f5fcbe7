''' <summary>
''' The report of purchase invoices: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptPurchaseInvoice
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
