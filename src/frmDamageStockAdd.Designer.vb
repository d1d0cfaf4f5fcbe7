<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDamageStockAdd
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAdjustmentId = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtEnteredBy = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtItemNo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMEdicineName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCOstPrice = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDamageQty = New System.Windows.Forms.TextBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtQtyAvailable = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.btnAdd = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnRemove = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.dgrdItems = New System.Windows.Forms.DataGridView()
        Me.ItemNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedicineName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnClose = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTotalAmount = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtReason = New System.Windows.Forms.TextBox()
        Me.btnSelect = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.txtStockValue = New System.Windows.Forms.TextBox()
        Me.txtQtyLeft = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Adjustment Id :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(25, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 18)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Add Damage Stock"
        '
        'txtAdjustmentId
        '
        Me.txtAdjustmentId.Location = New System.Drawing.Point(140, 78)
        Me.txtAdjustmentId.Name = "txtAdjustmentId"
        Me.txtAdjustmentId.Size = New System.Drawing.Size(149, 21)
        Me.txtAdjustmentId.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(340, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "Date :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 445)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Description :"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(30, 466)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(237, 57)
        Me.txtDescription.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Entered By :"
        '
        'txtEnteredBy
        '
        Me.txtEnteredBy.Location = New System.Drawing.Point(140, 108)
        Me.txtEnteredBy.Name = "txtEnteredBy"
        Me.txtEnteredBy.Size = New System.Drawing.Size(230, 21)
        Me.txtEnteredBy.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(67, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "Item No :"
        '
        'txtItemNo
        '
        Me.txtItemNo.Location = New System.Drawing.Point(140, 144)
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.Size = New System.Drawing.Size(149, 21)
        Me.txtItemNo.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 13)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Medicine Name :"
        '
        'txtMEdicineName
        '
        Me.txtMEdicineName.Location = New System.Drawing.Point(140, 171)
        Me.txtMEdicineName.Name = "txtMEdicineName"
        Me.txtMEdicineName.Size = New System.Drawing.Size(275, 21)
        Me.txtMEdicineName.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(54, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Cost Price :"
        '
        'txtCOstPrice
        '
        Me.txtCOstPrice.Location = New System.Drawing.Point(140, 198)
        Me.txtCOstPrice.Name = "txtCOstPrice"
        Me.txtCOstPrice.Size = New System.Drawing.Size(140, 21)
        Me.txtCOstPrice.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "Damage Qty :"
        '
        'txtDamageQty
        '
        Me.txtDamageQty.Location = New System.Drawing.Point(140, 225)
        Me.txtDamageQty.Name = "txtDamageQty"
        Me.txtDamageQty.Size = New System.Drawing.Size(140, 21)
        Me.txtDamageQty.TabIndex = 8
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy/MM/dd"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(391, 78)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(146, 21)
        Me.dtpDate.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(286, 201)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 13)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = " Qty In Stock :"
        '
        'txtQtyAvailable
        '
        Me.txtQtyAvailable.Location = New System.Drawing.Point(391, 198)
        Me.txtQtyAvailable.Name = "txtQtyAvailable"
        Me.txtQtyAvailable.Size = New System.Drawing.Size(146, 21)
        Me.txtQtyAvailable.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(320, 228)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 105
        Me.Label11.Text = "Amount :"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(391, 225)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(146, 21)
        Me.txtAmount.TabIndex = 9
        '
        'btnAdd
        '
        Me.btnAdd.AnimationOpacityChange = 0.1R
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.ButtonText = "Add Item"
        Me.btnAdd.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAdd.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnAdd.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.ControlOpacity = 255
        Me.btnAdd.CornerRadius = 8
        Me.btnAdd.DrawHoverOverIcon = False
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAdd.Icon = Nothing
        Me.btnAdd.IsAnimated = True
        Me.btnAdd.Location = New System.Drawing.Point(343, 278)
        Me.btnAdd.MaximumGlowOpacity = 0.8R
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAdd.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnAdd.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.Size = New System.Drawing.Size(92, 24)
        Me.btnAdd.StartMenuIndex = 0
        Me.btnAdd.TabIndex = 107
        Me.btnAdd.TextCentered = True
        Me.btnAdd.TextDistanceFromBorder = 5
        Me.btnAdd.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Only
        '
        'btnRemove
        '
        Me.btnRemove.AnimationOpacityChange = 0.1R
        Me.btnRemove.BackColor = System.Drawing.Color.Transparent
        Me.btnRemove.ButtonText = "Remove Item"
        Me.btnRemove.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRemove.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnRemove.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.ControlOpacity = 255
        Me.btnRemove.CornerRadius = 8
        Me.btnRemove.DrawHoverOverIcon = False
        Me.btnRemove.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.Color.White
        Me.btnRemove.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRemove.Icon = Nothing
        Me.btnRemove.IsAnimated = True
        Me.btnRemove.Location = New System.Drawing.Point(443, 278)
        Me.btnRemove.MaximumGlowOpacity = 0.8R
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRemove.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnRemove.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.Size = New System.Drawing.Size(94, 24)
        Me.btnRemove.StartMenuIndex = 0
        Me.btnRemove.TabIndex = 106
        Me.btnRemove.TextCentered = True
        Me.btnRemove.TextDistanceFromBorder = 5
        Me.btnRemove.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Only
        '
        'dgrdItems
        '
        Me.dgrdItems.AllowUserToAddRows = False
        Me.dgrdItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgrdItems.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgrdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemNo, Me.MedicineName, Me.CostPrice, Me.Qty, Me.Amount})
        Me.dgrdItems.Location = New System.Drawing.Point(20, 314)
        Me.dgrdItems.Name = "dgrdItems"
        Me.dgrdItems.ReadOnly = True
        Me.dgrdItems.Size = New System.Drawing.Size(523, 116)
        Me.dgrdItems.StandardTab = True
        Me.dgrdItems.TabIndex = 108
        '
        'ItemNo
        '
        Me.ItemNo.HeaderText = "ItemNo"
        Me.ItemNo.Name = "ItemNo"
        Me.ItemNo.ReadOnly = True
        Me.ItemNo.Width = 74
        '
        'MedicineName
        '
        Me.MedicineName.HeaderText = "MedicineName"
        Me.MedicineName.Name = "MedicineName"
        Me.MedicineName.ReadOnly = True
        Me.MedicineName.Width = 114
        '
        'CostPrice
        '
        Me.CostPrice.HeaderText = "CostPrice"
        Me.CostPrice.Name = "CostPrice"
        Me.CostPrice.ReadOnly = True
        Me.CostPrice.Width = 86
        '
        'Qty
        '
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        Me.Qty.ReadOnly = True
        Me.Qty.Width = 52
        '
        'Amount
        '
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 76
        '
        'btnSave
        '
        Me.btnSave.AnimationOpacityChange = 0.1R
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.ButtonText = "Save"
        Me.btnSave.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSave.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ControlOpacity = 255
        Me.btnSave.CornerRadius = 8
        Me.btnSave.DrawHoverOverIcon = False
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.Icon = Nothing
        Me.btnSave.IsAnimated = True
        Me.btnSave.Location = New System.Drawing.Point(343, 490)
        Me.btnSave.MaximumGlowOpacity = 0.8R
        Me.btnSave.Name = "btnSave"
        Me.btnSave.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnSave.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.Size = New System.Drawing.Size(92, 33)
        Me.btnSave.StartMenuIndex = 0
        Me.btnSave.TabIndex = 112
        Me.btnSave.TextCentered = True
        Me.btnSave.TextDistanceFromBorder = 5
        Me.btnSave.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Only
        '
        'btnClose
        '
        Me.btnClose.AnimationOpacityChange = 0.1R
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.ButtonText = "Close"
        Me.btnClose.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnClose.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ControlOpacity = 255
        Me.btnClose.CornerRadius = 8
        Me.btnClose.DrawHoverOverIcon = False
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.Icon = Nothing
        Me.btnClose.IsAnimated = True
        Me.btnClose.Location = New System.Drawing.Point(443, 490)
        Me.btnClose.MaximumGlowOpacity = 0.8R
        Me.btnClose.Name = "btnClose"
        Me.btnClose.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnClose.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Size = New System.Drawing.Size(94, 33)
        Me.btnClose.StartMenuIndex = 0
        Me.btnClose.TabIndex = 111
        Me.btnClose.TextCentered = True
        Me.btnClose.TextDistanceFromBorder = 5
        Me.btnClose.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Only
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(283, 450)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 110
        Me.Label12.Text = "Total Amount :"
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.Location = New System.Drawing.Point(391, 447)
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.Size = New System.Drawing.Size(146, 21)
        Me.txtTotalAmount.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(76, 255)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = "Reason :"
        '
        'txtReason
        '
        Me.txtReason.Location = New System.Drawing.Point(140, 252)
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Size = New System.Drawing.Size(140, 21)
        Me.txtReason.TabIndex = 10
        '
        'btnSelect
        '
        Me.btnSelect.AnimationOpacityChange = 0.1R
        Me.btnSelect.BackColor = System.Drawing.Color.Transparent
        Me.btnSelect.ButtonText = "..."
        Me.btnSelect.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelect.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSelect.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelect.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelect.ControlOpacity = 255
        Me.btnSelect.CornerRadius = 8
        Me.btnSelect.DrawHoverOverIcon = False
        Me.btnSelect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect.ForeColor = System.Drawing.Color.White
        Me.btnSelect.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelect.Icon = Nothing
        Me.btnSelect.IsAnimated = True
        Me.btnSelect.Location = New System.Drawing.Point(293, 144)
        Me.btnSelect.MaximumGlowOpacity = 0.8R
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelect.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnSelect.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelect.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelect.Size = New System.Drawing.Size(28, 21)
        Me.btnSelect.StartMenuIndex = 0
        Me.btnSelect.TabIndex = 115
        Me.btnSelect.TextCentered = True
        Me.btnSelect.TextDistanceFromBorder = 5
        Me.btnSelect.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Only
        '
        'txtStockValue
        '
        Me.txtStockValue.Location = New System.Drawing.Point(589, 12)
        Me.txtStockValue.Name = "txtStockValue"
        Me.txtStockValue.Size = New System.Drawing.Size(146, 21)
        Me.txtStockValue.TabIndex = 116
        '
        'txtQtyLeft
        '
        Me.txtQtyLeft.Location = New System.Drawing.Point(589, 39)
        Me.txtQtyLeft.Name = "txtQtyLeft"
        Me.txtQtyLeft.Size = New System.Drawing.Size(146, 21)
        Me.txtQtyLeft.TabIndex = 117
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 546)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(236, 13)
        Me.Label14.TabIndex = 118
        Me.Label14.Text = "Note : Fields in Bold Denotes Mandatory"
        '
        'frmDamageStockAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(581, 577)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtQtyLeft)
        Me.Controls.Add(Me.txtStockValue)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtReason)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtTotalAmount)
        Me.Controls.Add(Me.dgrdItems)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtQtyAvailable)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtDamageQty)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCOstPrice)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtMEdicineName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtItemNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtEnteredBy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtAdjustmentId)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmDamageStockAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Damage Stock"
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAdjustmentId As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEnteredBy As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMEdicineName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCOstPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDamageQty As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtQtyAvailable As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnRemove As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents dgrdItems As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton

    Friend WithEvents btnClose As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtReason As System.Windows.Forms.TextBox
    Friend WithEvents btnSelect As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents ItemNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedicineName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents txtStockValue As System.Windows.Forms.TextBox
    Friend WithEvents txtQtyLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
