''' <summary>
''' The report of vendor payments: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptVendorsPayment
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
