''' <summary>
''' Placeholder with only the members its callers use; its own issue completes the screen.
''' </summary>
Public Class frmTaxGroupsEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtTaxId As New System.Windows.Forms.TextBox
    Friend WithEvents txtName As New System.Windows.Forms.TextBox
    Friend WithEvents txtRate As New System.Windows.Forms.TextBox
    Friend WithEvents txtAdditionalNotes As New System.Windows.Forms.TextBox
End Class
