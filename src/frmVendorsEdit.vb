''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmVendorsEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtVendorNo As New System.Windows.Forms.TextBox
    Friend WithEvents txtVendorName As New System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As New System.Windows.Forms.TextBox
    Friend WithEvents txtCity As New System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneNo As New System.Windows.Forms.TextBox
    Friend WithEvents txtBalAmount As New System.Windows.Forms.TextBox
End Class
