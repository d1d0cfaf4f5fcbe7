' Stand-in for the Crystal Reports viewer control (not served by any registry): it shows each
' table of its report's DataSet in a read-only grid, one tab per table.
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private _reportSource As Object
        Private ReadOnly tabs As New TabControl()

        Public Sub New()
            tabs.Dock = DockStyle.Fill
            Controls.Add(tabs)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                tabs.TabPages.Clear()
                ' A path string or anything not a ReportDocument shows nothing here; the real
                ' viewer also loads a report file from a path.
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                If report Is Nothing OrElse report.DataSource Is Nothing Then Return
                For Each table As DataTable In report.DataSource.Tables
                    Dim grid As New DataGridView()
                    grid.Dock = DockStyle.Fill
                    grid.ReadOnly = True
                    grid.AllowUserToAddRows = False
                    grid.AllowUserToDeleteRows = False
                    grid.BindingContext = New BindingContext()
                    grid.DataSource = table
                    Dim page As New TabPage(table.TableName)
                    page.Controls.Add(grid)
                    tabs.TabPages.Add(page)
                Next
            End Set
        End Property
    End Class

End Namespace
