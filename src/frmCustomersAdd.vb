''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmCustomersAdd
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCustomerNo As New System.Windows.Forms.TextBox
End Class
