''' <summary>
''' The report of items in stock: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptItemsInStock
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
