' Stand-in for the Crystal Reports engine (not served by any registry): a report keeps the
' DataSet it is given, for CrystalReportViewer to show.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Private _dataSource As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _dataSource = dataSet
        End Sub

        Public ReadOnly Property DataSource() As DataSet
            Get
                Return _dataSource
            End Get
        End Property
    End Class

    ' The base of the project's own rptXxx report classes.
    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace
