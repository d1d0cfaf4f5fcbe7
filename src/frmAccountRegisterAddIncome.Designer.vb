<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountRegisterAddIncome
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtReceiptNo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.btnSelectAccount = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtParticular = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtOpeningBal = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtExpense = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtClosingBal = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.btnClose = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Add Income Voucher"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Voucher No :"
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.Location = New System.Drawing.Point(145, 61)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.ReadOnly = True
        Me.txtReceiptNo.Size = New System.Drawing.Size(150, 21)
        Me.txtReceiptNo.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(342, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Date :"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy/MM/dd"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(393, 61)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(150, 21)
        Me.dtpDate.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(51, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Account No :"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(145, 88)
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.ReadOnly = True
        Me.txtAccountNo.Size = New System.Drawing.Size(119, 21)
        Me.txtAccountNo.TabIndex = 6
        '
        'btnSelectAccount
        '
        Me.btnSelectAccount.AnimationOpacityChange = 0.1!
        Me.btnSelectAccount.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectAccount.ButtonText = "..."
        Me.btnSelectAccount.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectAccount.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSelectAccount.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectAccount.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectAccount.ControlOpacity = 255
        Me.btnSelectAccount.CornerRadius = 8
        Me.btnSelectAccount.DrawHoverOverIcon = False
        Me.btnSelectAccount.ForeColor = System.Drawing.Color.White
        Me.btnSelectAccount.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectAccount.Icon = Nothing
        Me.btnSelectAccount.IsAnimated = True
        Me.btnSelectAccount.Location = New System.Drawing.Point(270, 88)
        Me.btnSelectAccount.MaximumGlowOpacity = 0.8!
        Me.btnSelectAccount.Name = "btnSelectAccount"
        Me.btnSelectAccount.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectAccount.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnSelectAccount.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectAccount.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectAccount.Size = New System.Drawing.Size(25, 21)
        Me.btnSelectAccount.StartMenuIndex = 0
        Me.btnSelectAccount.TabIndex = 7
        Me.btnSelectAccount.TextCentered = True
        Me.btnSelectAccount.TextDistanceFromBorder = 5
        Me.btnSelectAccount.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconAboveText
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(31, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Account Name :"
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(145, 115)
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.ReadOnly = True
        Me.txtAccountName.Size = New System.Drawing.Size(150, 21)
        Me.txtAccountName.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(60, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Particular :"
        '
        'txtParticular
        '
        Me.txtParticular.Location = New System.Drawing.Point(145, 142)
        Me.txtParticular.Name = "txtParticular"
        Me.txtParticular.Size = New System.Drawing.Size(340, 21)
        Me.txtParticular.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(47, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Opening Bal :"
        '
        'txtOpeningBal
        '
        Me.txtOpeningBal.Location = New System.Drawing.Point(145, 169)
        Me.txtOpeningBal.Name = "txtOpeningBal"
        Me.txtOpeningBal.ReadOnly = True
        Me.txtOpeningBal.Size = New System.Drawing.Size(150, 21)
        Me.txtOpeningBal.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(322, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Income :"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(393, 169)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(150, 21)
        Me.txtAmount.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(309, 172)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Expenses :"
        Me.Label13.Visible = False
        '
        'txtExpense
        '
        Me.txtExpense.Location = New System.Drawing.Point(393, 169)
        Me.txtExpense.Name = "txtExpense"
        Me.txtExpense.Size = New System.Drawing.Size(150, 21)
        Me.txtExpense.TabIndex = 17
        Me.txtExpense.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(53, 199)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Closing Bal :"
        '
        'txtClosingBal
        '
        Me.txtClosingBal.Location = New System.Drawing.Point(145, 196)
        Me.txtClosingBal.Name = "txtClosingBal"
        Me.txtClosingBal.ReadOnly = True
        Me.txtClosingBal.Size = New System.Drawing.Size(150, 21)
        Me.txtClosingBal.TabIndex = 19
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(78, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Remark :"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(145, 223)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(150, 45)
        Me.txtDescription.TabIndex = 21
        '
        'btnSave
        '
        Me.btnSave.AnimationOpacityChange = 0.1!
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.ButtonText = "Save"
        Me.btnSave.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSave.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ControlOpacity = 255
        Me.btnSave.CornerRadius = 8
        Me.btnSave.DrawHoverOverIcon = False
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.Icon = Nothing
        Me.btnSave.IsAnimated = True
        Me.btnSave.Location = New System.Drawing.Point(343, 263)
        Me.btnSave.MaximumGlowOpacity = 0.8!
        Me.btnSave.Name = "btnSave"
        Me.btnSave.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnSave.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.Size = New System.Drawing.Size(94, 33)
        Me.btnSave.StartMenuIndex = 0
        Me.btnSave.TabIndex = 22
        Me.btnSave.TextCentered = True
        Me.btnSave.TextDistanceFromBorder = 5
        Me.btnSave.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconAboveText
        '
        'btnClose
        '
        Me.btnClose.AnimationOpacityChange = 0.1!
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.ButtonText = "Close"
        Me.btnClose.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnClose.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ControlOpacity = 255
        Me.btnClose.CornerRadius = 8
        Me.btnClose.DrawHoverOverIcon = False
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.Icon = Nothing
        Me.btnClose.IsAnimated = True
        Me.btnClose.Location = New System.Drawing.Point(449, 263)
        Me.btnClose.MaximumGlowOpacity = 0.8!
        Me.btnClose.Name = "btnClose"
        Me.btnClose.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnClose.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Size = New System.Drawing.Size(94, 33)
        Me.btnClose.StartMenuIndex = 0
        Me.btnClose.TabIndex = 23
        Me.btnClose.TextCentered = True
        Me.btnClose.TextDistanceFromBorder = 5
        Me.btnClose.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconAboveText
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 321)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Note : Fields in Bold Denotes Mandatory"
        '
        'frmAccountRegisterAddIncome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(592, 347)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtClosingBal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtExpense)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtOpeningBal)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtParticular)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtAccountName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnSelectAccount)
        Me.Controls.Add(Me.txtAccountNo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAccountRegisterAddIncome"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Income"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectAccount As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtParticular As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtOpeningBal As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtExpense As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtClosingBal As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnClose As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
