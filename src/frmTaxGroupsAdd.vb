''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmTaxGroupsAdd
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtTaxId As New System.Windows.Forms.TextBox
End Class
