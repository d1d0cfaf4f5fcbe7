''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmDamageStock
    Inherits System.Windows.Forms.Form

    Friend WithEvents PharmacyPro12DataSet As New BrabeDex.PharmacyPro12DataSet
    Friend WithEvents DamageStockTableAdapter As New BrabeDex.PharmacyPro12DataSetTableAdapters.DamageStockTableAdapter
End Class
