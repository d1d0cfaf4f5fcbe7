''' <summary>
''' The report of vendors: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptVendor
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
