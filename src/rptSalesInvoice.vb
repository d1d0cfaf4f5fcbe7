''' <summary>
''' The report of sales invoices: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptSalesInvoice
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
