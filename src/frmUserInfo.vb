''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmUserInfo
    Inherits System.Windows.Forms.Form

    Friend WithEvents PharmacyPro12DataSet As New BrabeDex.PharmacyPro12DataSet
    Friend WithEvents UserAccountTableAdapter As New BrabeDex.PharmacyPro12DataSetTableAdapters.UserAccountTableAdapter
End Class
