Public Class frmReportsViewer
    ''' <summary>
    ''' Keeps the rows whose Period, written in the pickers' "yyyy/MMMM" form, lies from the first
    ''' picked month to the last, both included. Month names do not sort as months, so the month
    ''' ranges are chosen here rather than in SQL.
    ''' </summary>
    Friend Shared Sub KeepMonths(ByVal table As DataTable, ByVal fromMonth As Date, ByVal toMonth As Date)
        fromMonth = New Date(fromMonth.Year, fromMonth.Month, 1)
        toMonth = New Date(toMonth.Year, toMonth.Month, 1)
        For Each Row As DataRow In table.Select()
            Dim RowMonth As Date
            If Not Date.TryParseExact(Convert.ToString(Row("Period")), "yyyy/MMMM", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, RowMonth) OrElse RowMonth < fromMonth OrElse RowMonth > toMonth Then
                Row.Delete()
            End If
        Next
        table.AcceptChanges()
    End Sub

End Class
