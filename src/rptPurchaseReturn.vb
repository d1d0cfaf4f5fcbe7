''' <summary>
''' The report of purchase returns: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptPurchaseReturn
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
