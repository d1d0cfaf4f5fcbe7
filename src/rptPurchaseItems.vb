''' <summary>
''' The report of purchased items: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptPurchaseItems
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
