''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmItemsInStock
    Inherits System.Windows.Forms.Form

    Friend WithEvents PharmacyPro12DataSet As New BrabeDex.PharmacyPro12DataSet
    Friend WithEvents ItemsTableAdapter As New BrabeDex.PharmacyPro12DataSetTableAdapters.ItemsTableAdapter
End Class
