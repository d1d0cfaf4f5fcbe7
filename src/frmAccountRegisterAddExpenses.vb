''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmAccountRegisterAddExpenses
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtAccountNo As New System.Windows.Forms.TextBox
    Friend WithEvents txtAccountName As New System.Windows.Forms.TextBox
End Class
