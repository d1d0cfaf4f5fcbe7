''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmPurchaseInvoice
    Inherits System.Windows.Forms.Form

End Class
