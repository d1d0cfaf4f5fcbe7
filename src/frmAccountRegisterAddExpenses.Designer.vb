<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountRegisterAddExpenses
    Inherits BrabeDex.frmAccountRegisterAddIncome

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "Add Expenses Voucher"
        '
        'Label11
        '
        Me.Label11.Visible = False
        '
        'txtAmount
        '
        Me.txtAmount.Visible = False
        '
        'Label13
        '
        Me.Label13.Visible = True
        '
        'txtExpense
        '
        Me.txtExpense.Visible = True
        '
        'frmAccountRegisterAddExpenses
        '
        Me.Name = "frmAccountRegisterAddExpenses"
        Me.Text = "Add Expenses"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
