''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmCustomersEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCustomerNo As New System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerName As New System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As New System.Windows.Forms.TextBox
    Friend WithEvents txtCity As New System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneNo As New System.Windows.Forms.TextBox
End Class
