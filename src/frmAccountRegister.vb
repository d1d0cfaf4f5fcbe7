''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmAccountRegister
    Inherits System.Windows.Forms.Form

End Class
