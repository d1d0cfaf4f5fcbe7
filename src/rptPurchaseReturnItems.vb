''' <summary>
''' The report of items returned to vendors: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptPurchaseReturnItems
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
