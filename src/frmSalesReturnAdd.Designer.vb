<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesReturnAdd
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.CloudStartMenuButton1 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPurchaseInvoiceNo = New System.Windows.Forms.TextBox()
        Me.txtBalanceAmount = New System.Windows.Forms.TextBox()
        Me.txtExpiryDate = New System.Windows.Forms.TextBox()
        Me.txtAdditionalTaxRate = New System.Windows.Forms.TextBox()
        Me.txtTaxRate = New System.Windows.Forms.TextBox()
        Me.txtStockValue = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtQtyLeft = New System.Windows.Forms.TextBox()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.lblTax = New System.Windows.Forms.Label()
        Me.txtAdditionalTax = New System.Windows.Forms.TextBox()
        Me.lblAdditionalTax = New System.Windows.Forms.Label()
        Me.txtTotalAmount = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtItemAmount = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPurchaseQty = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCostPrice = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnClose = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnSelect = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.txtQtyInStock = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMEdicineName = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtItemNo = New System.Windows.Forms.TextBox()
        Me.dgrdItems = New System.Windows.Forms.DataGridView()
        Me.ItemNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedicineName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAdd = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnRemove = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.dtpMonth = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.txtVendorName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtVendorNo = New System.Windows.Forms.TextBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPurchaseReturnNo = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtMfgName = New System.Windows.Forms.TextBox()
        Me.txtCP = New System.Windows.Forms.TextBox()
        Me.txtOpeningBalance = New System.Windows.Forms.TextBox()
        Me.txtVoucherNo = New System.Windows.Forms.TextBox()
        Me.dtpPurchaseDate = New System.Windows.Forms.TextBox()
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(45, 465)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 1045
        Me.Label8.Text = "Description :"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(48, 486)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(237, 57)
        Me.txtDescription.TabIndex = 1044
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton1.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton1.ButtonText = "..."
        Me.CloudStartMenuButton1.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton1.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.ControlOpacity = 255
        Me.CloudStartMenuButton1.CornerRadius = 8
        Me.CloudStartMenuButton1.DrawHoverOverIcon = False
        Me.CloudStartMenuButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton1.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton1.Icon = Nothing
        Me.CloudStartMenuButton1.IsAnimated = True
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(284, 124)
        Me.CloudStartMenuButton1.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton1.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(28, 21)
        Me.CloudStartMenuButton1.StartMenuIndex = 0
        Me.CloudStartMenuButton1.TabIndex = 1043
        Me.CloudStartMenuButton1.TextCentered = True
        Me.CloudStartMenuButton1.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton1.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextLeft_IconRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(330, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 1042
        Me.Label4.Text = "Sale Date :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(30, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 13)
        Me.Label7.TabIndex = 1041
        Me.Label7.Text = "Sale Invoice No :"
        '
        'txtPurchaseInvoiceNo
        '
        Me.txtPurchaseInvoiceNo.Location = New System.Drawing.Point(153, 124)
        Me.txtPurchaseInvoiceNo.Name = "txtPurchaseInvoiceNo"
        Me.txtPurchaseInvoiceNo.Size = New System.Drawing.Size(127, 21)
        Me.txtPurchaseInvoiceNo.TabIndex = 1039
        '
        'txtBalanceAmount
        '
        Me.txtBalanceAmount.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalanceAmount.Location = New System.Drawing.Point(663, 174)
        Me.txtBalanceAmount.Name = "txtBalanceAmount"
        Me.txtBalanceAmount.Size = New System.Drawing.Size(104, 21)
        Me.txtBalanceAmount.TabIndex = 1038
        '
        'txtExpiryDate
        '
        Me.txtExpiryDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpiryDate.Location = New System.Drawing.Point(663, 147)
        Me.txtExpiryDate.Name = "txtExpiryDate"
        Me.txtExpiryDate.Size = New System.Drawing.Size(104, 21)
        Me.txtExpiryDate.TabIndex = 1037
        '
        'txtAdditionalTaxRate
        '
        Me.txtAdditionalTaxRate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdditionalTaxRate.Location = New System.Drawing.Point(663, 120)
        Me.txtAdditionalTaxRate.Name = "txtAdditionalTaxRate"
        Me.txtAdditionalTaxRate.Size = New System.Drawing.Size(104, 21)
        Me.txtAdditionalTaxRate.TabIndex = 1036
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxRate.Location = New System.Drawing.Point(663, 93)
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(104, 21)
        Me.txtTaxRate.TabIndex = 1035
        '
        'txtStockValue
        '
        Me.txtStockValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockValue.Location = New System.Drawing.Point(663, 66)
        Me.txtStockValue.Name = "txtStockValue"
        Me.txtStockValue.Size = New System.Drawing.Size(104, 21)
        Me.txtStockValue.TabIndex = 1034
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(663, 39)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(104, 21)
        Me.TextBox1.TabIndex = 1033
        '
        'txtQtyLeft
        '
        Me.txtQtyLeft.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtyLeft.Location = New System.Drawing.Point(663, 12)
        Me.txtQtyLeft.Name = "txtQtyLeft"
        Me.txtQtyLeft.Size = New System.Drawing.Size(104, 21)
        Me.txtQtyLeft.TabIndex = 1032
        '
        'txtTax
        '
        Me.txtTax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax.Location = New System.Drawing.Point(420, 489)
        Me.txtTax.Multiline = True
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(128, 21)
        Me.txtTax.TabIndex = 1030
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.BackColor = System.Drawing.Color.Transparent
        Me.lblTax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax.Location = New System.Drawing.Point(375, 492)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(39, 13)
        Me.lblTax.TabIndex = 1031
        Me.lblTax.Text = "Tax :"
        Me.lblTax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAdditionalTax
        '
        Me.txtAdditionalTax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdditionalTax.Location = New System.Drawing.Point(420, 516)
        Me.txtAdditionalTax.Multiline = True
        Me.txtAdditionalTax.Name = "txtAdditionalTax"
        Me.txtAdditionalTax.Size = New System.Drawing.Size(128, 21)
        Me.txtAdditionalTax.TabIndex = 1028
        Me.txtAdditionalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAdditionalTax
        '
        Me.lblAdditionalTax.AutoSize = True
        Me.lblAdditionalTax.BackColor = System.Drawing.Color.Transparent
        Me.lblAdditionalTax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdditionalTax.Location = New System.Drawing.Point(305, 519)
        Me.lblAdditionalTax.Name = "lblAdditionalTax"
        Me.lblAdditionalTax.Size = New System.Drawing.Size(109, 13)
        Me.lblAdditionalTax.TabIndex = 1029
        Me.lblAdditionalTax.Text = "Additional Tax :"
        Me.lblAdditionalTax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalAmount.Location = New System.Drawing.Point(420, 543)
        Me.txtTotalAmount.Multiline = True
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.Size = New System.Drawing.Size(128, 21)
        Me.txtTotalAmount.TabIndex = 1026
        Me.txtTotalAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(312, 546)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 13)
        Me.Label16.TabIndex = 1027
        Me.Label16.Text = "Total Amount :"
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(420, 462)
        Me.txtAmount.Multiline = True
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(128, 21)
        Me.txtAmount.TabIndex = 1022
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(349, 465)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 13)
        Me.Label18.TabIndex = 1023
        Me.Label18.Text = "Amount :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(331, 268)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 1021
        Me.Label12.Text = "Amount :"
        '
        'txtItemAmount
        '
        Me.txtItemAmount.Location = New System.Drawing.Point(402, 265)
        Me.txtItemAmount.Name = "txtItemAmount"
        Me.txtItemAmount.Size = New System.Drawing.Size(140, 21)
        Me.txtItemAmount.TabIndex = 1020
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(78, 295)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 13)
        Me.Label15.TabIndex = 1019
        Me.Label15.Text = "Sale Qty :"
        '
        'txtPurchaseQty
        '
        Me.txtPurchaseQty.Location = New System.Drawing.Point(153, 292)
        Me.txtPurchaseQty.Name = "txtPurchaseQty"
        Me.txtPurchaseQty.Size = New System.Drawing.Size(127, 21)
        Me.txtPurchaseQty.TabIndex = 1018
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(348, 241)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 1017
        Me.Label11.Text = "Price :"
        '
        'txtCostPrice
        '
        Me.txtCostPrice.Location = New System.Drawing.Point(402, 238)
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.Size = New System.Drawing.Size(140, 21)
        Me.txtCostPrice.TabIndex = 1016
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 624)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(236, 13)
        Me.Label10.TabIndex = 1015
        Me.Label10.Text = "Note : Fields in Bold Denotes Mandatory"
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
        Me.btnSave.Location = New System.Drawing.Point(367, 586)
        Me.btnSave.MaximumGlowOpacity = 0.8R
        Me.btnSave.Name = "btnSave"
        Me.btnSave.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnSave.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.Size = New System.Drawing.Size(92, 33)
        Me.btnSave.StartMenuIndex = 0
        Me.btnSave.TabIndex = 1014
        Me.btnSave.TextCentered = True
        Me.btnSave.TextDistanceFromBorder = 5
        Me.btnSave.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextLeft_IconRight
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
        Me.btnClose.Location = New System.Drawing.Point(467, 586)
        Me.btnClose.MaximumGlowOpacity = 0.8R
        Me.btnClose.Name = "btnClose"
        Me.btnClose.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnClose.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Size = New System.Drawing.Size(94, 33)
        Me.btnClose.StartMenuIndex = 0
        Me.btnClose.TabIndex = 1013
        Me.btnClose.TextCentered = True
        Me.btnClose.TextDistanceFromBorder = 5
        Me.btnClose.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextLeft_IconRight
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
        Me.btnSelect.Location = New System.Drawing.Point(286, 211)
        Me.btnSelect.MaximumGlowOpacity = 0.8R
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelect.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnSelect.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelect.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelect.Size = New System.Drawing.Size(28, 21)
        Me.btnSelect.StartMenuIndex = 0
        Me.btnSelect.TabIndex = 1012
        Me.btnSelect.TextCentered = True
        Me.btnSelect.TextDistanceFromBorder = 5
        Me.btnSelect.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextLeft_IconRight
        '
        'txtQtyInStock
        '
        Me.txtQtyInStock.Location = New System.Drawing.Point(663, 201)
        Me.txtQtyInStock.Name = "txtQtyInStock"
        Me.txtQtyInStock.Size = New System.Drawing.Size(127, 21)
        Me.txtQtyInStock.TabIndex = 1009
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(36, 241)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 13)
        Me.Label13.TabIndex = 1011
        Me.Label13.Text = "Medicine Name :"
        '
        'txtMEdicineName
        '
        Me.txtMEdicineName.Location = New System.Drawing.Point(155, 238)
        Me.txtMEdicineName.Name = "txtMEdicineName"
        Me.txtMEdicineName.Size = New System.Drawing.Size(157, 21)
        Me.txtMEdicineName.TabIndex = 1008
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(82, 214)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 1010
        Me.Label14.Text = "Item No :"
        '
        'txtItemNo
        '
        Me.txtItemNo.Location = New System.Drawing.Point(155, 211)
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.Size = New System.Drawing.Size(125, 21)
        Me.txtItemNo.TabIndex = 1007
        '
        'dgrdItems
        '
        Me.dgrdItems.AllowUserToAddRows = False
        Me.dgrdItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgrdItems.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgrdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemNo, Me.MedicineName, Me.Qty, Me.Price, Me.Amount})
        Me.dgrdItems.Location = New System.Drawing.Point(39, 334)
        Me.dgrdItems.Name = "dgrdItems"
        Me.dgrdItems.ReadOnly = True
        Me.dgrdItems.Size = New System.Drawing.Size(533, 116)
        Me.dgrdItems.StandardTab = True
        Me.dgrdItems.TabIndex = 1006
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
        'Qty
        '
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        Me.Qty.ReadOnly = True
        Me.Qty.Width = 52
        '
        'Price
        '
        Me.Price.HeaderText = "Price"
        Me.Price.Name = "Price"
        Me.Price.ReadOnly = True
        Me.Price.Width = 60
        '
        'Amount
        '
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 76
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
        Me.btnAdd.Location = New System.Drawing.Point(367, 299)
        Me.btnAdd.MaximumGlowOpacity = 0.8R
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAdd.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnAdd.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.Size = New System.Drawing.Size(92, 24)
        Me.btnAdd.StartMenuIndex = 0
        Me.btnAdd.TabIndex = 1005
        Me.btnAdd.TextCentered = True
        Me.btnAdd.TextDistanceFromBorder = 5
        Me.btnAdd.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextLeft_IconRight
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
        Me.btnRemove.Location = New System.Drawing.Point(467, 299)
        Me.btnRemove.MaximumGlowOpacity = 0.8R
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRemove.NormalColors_2 = System.Drawing.Color.Blue
        Me.btnRemove.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.Size = New System.Drawing.Size(94, 24)
        Me.btnRemove.StartMenuIndex = 0
        Me.btnRemove.TabIndex = 1004
        Me.btnRemove.TextCentered = True
        Me.btnRemove.TextDistanceFromBorder = 5
        Me.btnRemove.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextLeft_IconRight
        '
        'dtpMonth
        '
        Me.dtpMonth.CustomFormat = "yyyy/MMMM"
        Me.dtpMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonth.Location = New System.Drawing.Point(415, 90)
        Me.dtpMonth.Name = "dtpMonth"
        Me.dtpMonth.Size = New System.Drawing.Size(143, 21)
        Me.dtpMonth.TabIndex = 1002
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(355, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 1003
        Me.Label6.Text = "Month :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(48, 182)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 13)
        Me.Label5.TabIndex = 1001
        Me.Label5.Text = "Address/City :"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(155, 178)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(335, 21)
        Me.txtAddress.TabIndex = 1000
        '
        'txtVendorName
        '
        Me.txtVendorName.Location = New System.Drawing.Point(260, 151)
        Me.txtVendorName.Name = "txtVendorName"
        Me.txtVendorName.Size = New System.Drawing.Size(296, 21)
        Me.txtVendorName.TabIndex = 999
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(65, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 998
        Me.Label3.Text = "Vendor No :"
        '
        'txtVendorNo
        '
        Me.txtVendorNo.Location = New System.Drawing.Point(153, 151)
        Me.txtVendorNo.Name = "txtVendorNo"
        Me.txtVendorNo.Size = New System.Drawing.Size(101, 21)
        Me.txtVendorNo.TabIndex = 997
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy/MM/dd"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(415, 63)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(143, 21)
        Me.dtpDate.TabIndex = 993
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(364, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 996
        Me.Label2.Text = "Date :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 13)
        Me.Label1.TabIndex = 995
        Me.Label1.Text = "Sale Return No :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(45, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 18)
        Me.Label9.TabIndex = 994
        Me.Label9.Text = "Add Sales Return"
        '
        'txtPurchaseReturnNo
        '
        Me.txtPurchaseReturnNo.Location = New System.Drawing.Point(151, 63)
        Me.txtPurchaseReturnNo.Name = "txtPurchaseReturnNo"
        Me.txtPurchaseReturnNo.Size = New System.Drawing.Size(127, 21)
        Me.txtPurchaseReturnNo.TabIndex = 992
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(64, 268)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 13)
        Me.Label19.TabIndex = 1047
        Me.Label19.Text = "Mfg. Name :"
        '
        'txtMfgName
        '
        Me.txtMfgName.Location = New System.Drawing.Point(153, 265)
        Me.txtMfgName.Name = "txtMfgName"
        Me.txtMfgName.Size = New System.Drawing.Size(159, 21)
        Me.txtMfgName.TabIndex = 1046
        '
        'txtCP
        '
        Me.txtCP.Location = New System.Drawing.Point(663, 228)
        Me.txtCP.Name = "txtCP"
        Me.txtCP.Size = New System.Drawing.Size(127, 21)
        Me.txtCP.TabIndex = 1048
        '
        'txtOpeningBalance
        '
        Me.txtOpeningBalance.Location = New System.Drawing.Point(663, 255)
        Me.txtOpeningBalance.Name = "txtOpeningBalance"
        Me.txtOpeningBalance.Size = New System.Drawing.Size(115, 21)
        Me.txtOpeningBalance.TabIndex = 1050
        Me.txtOpeningBalance.Visible = False
        '
        'txtVoucherNo
        '
        Me.txtVoucherNo.Location = New System.Drawing.Point(663, 282)
        Me.txtVoucherNo.Name = "txtVoucherNo"
        Me.txtVoucherNo.Size = New System.Drawing.Size(115, 21)
        Me.txtVoucherNo.TabIndex = 1049
        Me.txtVoucherNo.Visible = False
        '
        'dtpPurchaseDate
        '
        Me.dtpPurchaseDate.Location = New System.Drawing.Point(420, 124)
        Me.dtpPurchaseDate.Name = "dtpPurchaseDate"
        Me.dtpPurchaseDate.Size = New System.Drawing.Size(138, 21)
        Me.dtpPurchaseDate.TabIndex = 1051
        '
        'frmSalesReturnAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(610, 646)
        Me.Controls.Add(Me.dtpPurchaseDate)
        Me.Controls.Add(Me.txtOpeningBalance)
        Me.Controls.Add(Me.txtVoucherNo)
        Me.Controls.Add(Me.txtCP)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtMfgName)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.CloudStartMenuButton1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtPurchaseInvoiceNo)
        Me.Controls.Add(Me.txtBalanceAmount)
        Me.Controls.Add(Me.txtExpiryDate)
        Me.Controls.Add(Me.txtAdditionalTaxRate)
        Me.Controls.Add(Me.txtTaxRate)
        Me.Controls.Add(Me.txtStockValue)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtQtyLeft)
        Me.Controls.Add(Me.txtTax)
        Me.Controls.Add(Me.lblTax)
        Me.Controls.Add(Me.txtAdditionalTax)
        Me.Controls.Add(Me.lblAdditionalTax)
        Me.Controls.Add(Me.txtTotalAmount)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtItemAmount)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtPurchaseQty)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtCostPrice)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.txtQtyInStock)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtMEdicineName)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtItemNo)
        Me.Controls.Add(Me.dgrdItems)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.dtpMonth)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.txtVendorName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtVendorNo)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPurchaseReturnNo)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmSalesReturnAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Sales Return"
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents CloudStartMenuButton1 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseInvoiceNo As System.Windows.Forms.TextBox
    Friend WithEvents txtBalanceAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtExpiryDate As System.Windows.Forms.TextBox
    Friend WithEvents txtAdditionalTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtStockValue As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtQtyLeft As System.Windows.Forms.TextBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtAdditionalTax As System.Windows.Forms.TextBox
    Friend WithEvents lblAdditionalTax As System.Windows.Forms.Label
    Friend WithEvents txtTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtItemAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseQty As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCostPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnClose As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnSelect As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents txtQtyInStock As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMEdicineName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents dgrdItems As System.Windows.Forms.DataGridView
    Friend WithEvents ItemNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedicineName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAdd As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnRemove As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents dtpMonth As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtVendorName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtVendorNo As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseReturnNo As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtMfgName As System.Windows.Forms.TextBox
    Friend WithEvents txtCP As System.Windows.Forms.TextBox
    Friend WithEvents txtOpeningBalance As System.Windows.Forms.TextBox
    Friend WithEvents txtVoucherNo As System.Windows.Forms.TextBox
    Friend WithEvents dtpPurchaseDate As System.Windows.Forms.TextBox
End Class
