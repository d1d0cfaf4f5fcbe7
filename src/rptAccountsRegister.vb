''' <summary>
''' The report of account register: the rows the report screen chose and the store's header row, given
''' to SetDataSource.
''' </summary>
Public Class rptAccountsRegister
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
