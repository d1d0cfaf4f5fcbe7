<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseReturn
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
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPurchaseReturnNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpMonth = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPurchaseInvoiceNo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPurchaseDate = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtVendorNo = New System.Windows.Forms.TextBox()
        Me.txtVendorName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtItemNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMEdicineName = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtQtyInStock = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtItemAmount = New System.Windows.Forms.TextBox()
        Me.btnAdd = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.dgrdItems = New System.Windows.Forms.DataGridView()
        Me.ItemNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedicineName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.lblTax = New System.Windows.Forms.Label()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.lblAdditionalTax = New System.Windows.Forms.Label()
        Me.txtAdditionalTax = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtTotalAmount = New System.Windows.Forms.TextBox()
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnClose = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.txtQtyLeft = New System.Windows.Forms.TextBox()
        Me.txtStockValue = New System.Windows.Forms.TextBox()
        Me.txtTaxRate = New System.Windows.Forms.TextBox()
        Me.txtAdditionalTaxRate = New System.Windows.Forms.TextBox()
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(45, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Purchase Return"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Purchase Return No :"
        '
        'txtPurchaseReturnNo
        '
        Me.txtPurchaseReturnNo.Location = New System.Drawing.Point(153, 63)
        Me.txtPurchaseReturnNo.Name = "txtPurchaseReturnNo"
        Me.txtPurchaseReturnNo.ReadOnly = True
        Me.txtPurchaseReturnNo.Size = New System.Drawing.Size(127, 21)
        Me.txtPurchaseReturnNo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(364, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Date :"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy/MM/dd"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(415, 63)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(143, 21)
        Me.dtpDate.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(355, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Month :"
        '
        'dtpMonth
        '
        Me.dtpMonth.CustomFormat = "yyyy/MMMM"
        Me.dtpMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonth.Location = New System.Drawing.Point(415, 90)
        Me.dtpMonth.Name = "dtpMonth"
        Me.dtpMonth.Size = New System.Drawing.Size(143, 21)
        Me.dtpMonth.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Purchase Invoice No :"
        '
        'txtPurchaseInvoiceNo
        '
        Me.txtPurchaseInvoiceNo.Location = New System.Drawing.Point(153, 117)
        Me.txtPurchaseInvoiceNo.Name = "txtPurchaseInvoiceNo"
        Me.txtPurchaseInvoiceNo.Size = New System.Drawing.Size(127, 21)
        Me.txtPurchaseInvoiceNo.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(300, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Purchase Date :"
        '
        'txtPurchaseDate
        '
        Me.txtPurchaseDate.Location = New System.Drawing.Point(415, 117)
        Me.txtPurchaseDate.Name = "txtPurchaseDate"
        Me.txtPurchaseDate.ReadOnly = True
        Me.txtPurchaseDate.Size = New System.Drawing.Size(143, 21)
        Me.txtPurchaseDate.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(45, 417)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Description :"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(48, 438)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(237, 57)
        Me.txtDescription.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(65, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Vendor No :"
        '
        'txtVendorNo
        '
        Me.txtVendorNo.Location = New System.Drawing.Point(153, 144)
        Me.txtVendorNo.Name = "txtVendorNo"
        Me.txtVendorNo.Size = New System.Drawing.Size(101, 21)
        Me.txtVendorNo.ReadOnly = True
        Me.txtVendorNo.TabStop = False
        '
        'txtVendorName
        '
        Me.txtVendorName.Location = New System.Drawing.Point(260, 144)
        Me.txtVendorName.Name = "txtVendorName"
        Me.txtVendorName.ReadOnly = True
        Me.txtVendorName.Size = New System.Drawing.Size(298, 21)
        Me.txtVendorName.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(46, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Address/City :"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(153, 171)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(405, 21)
        Me.txtAddress.ReadOnly = True
        Me.txtAddress.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(80, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Item No :"
        '
        'txtItemNo
        '
        Me.txtItemNo.Location = New System.Drawing.Point(153, 205)
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.Size = New System.Drawing.Size(127, 21)
        Me.txtItemNo.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(36, 235)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Medicine Name :"
        '
        'txtMEdicineName
        '
        Me.txtMEdicineName.Location = New System.Drawing.Point(153, 232)
        Me.txtMEdicineName.Name = "txtMEdicineName"
        Me.txtMEdicineName.ReadOnly = True
        Me.txtMEdicineName.Size = New System.Drawing.Size(159, 21)
        Me.txtMEdicineName.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(62, 289)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Return Qty :"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(153, 286)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(127, 21)
        Me.txtQty.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(324, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "In Stock :"
        '
        'txtQtyInStock
        '
        Me.txtQtyInStock.Location = New System.Drawing.Point(402, 205)
        Me.txtQtyInStock.Name = "txtQtyInStock"
        Me.txtQtyInStock.ReadOnly = True
        Me.txtQtyInStock.Size = New System.Drawing.Size(140, 21)
        Me.txtQtyInStock.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(348, 235)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Price :"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(402, 232)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.ReadOnly = True
        Me.txtPrice.Size = New System.Drawing.Size(140, 21)
        Me.txtPrice.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(331, 262)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Amount :"
        '
        'txtItemAmount
        '
        Me.txtItemAmount.Location = New System.Drawing.Point(402, 259)
        Me.txtItemAmount.Name = "txtItemAmount"
        Me.txtItemAmount.ReadOnly = True
        Me.txtItemAmount.Size = New System.Drawing.Size(140, 21)
        Me.txtItemAmount.TabStop = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.ButtonText = "Add"
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Location = New System.Drawing.Point(402, 286)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(92, 24)
        Me.btnAdd.TabIndex = 8
        '
        'dgrdItems
        '
        Me.dgrdItems.AllowUserToAddRows = False
        Me.dgrdItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgrdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemNo, Me.MedicineName, Me.Qty, Me.Price, Me.Amount})
        Me.dgrdItems.Location = New System.Drawing.Point(39, 316)
        Me.dgrdItems.Name = "dgrdItems"
        Me.dgrdItems.ReadOnly = True
        Me.dgrdItems.Size = New System.Drawing.Size(533, 90)
        Me.dgrdItems.TabStop = False
        '
        'ItemNo
        '
        Me.ItemNo.HeaderText = "ItemNo"
        Me.ItemNo.Name = "ItemNo"
        '
        'MedicineName
        '
        Me.MedicineName.HeaderText = "MedicineName"
        Me.MedicineName.Name = "MedicineName"
        '
        'Qty
        '
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        '
        'Price
        '
        Me.Price.HeaderText = "Price"
        Me.Price.Name = "Price"
        '
        'Amount
        '
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(349, 417)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Amount :"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(420, 414)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(128, 21)
        Me.txtAmount.TabStop = False
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.Location = New System.Drawing.Point(375, 444)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Text = "Tax :"
        '
        'txtTax
        '
        Me.txtTax.Location = New System.Drawing.Point(420, 441)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(128, 21)
        Me.txtTax.TabStop = False
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAdditionalTax
        '
        Me.lblAdditionalTax.AutoSize = True
        Me.lblAdditionalTax.Location = New System.Drawing.Point(305, 471)
        Me.lblAdditionalTax.Name = "lblAdditionalTax"
        Me.lblAdditionalTax.Text = "Additional Tax :"
        '
        'txtAdditionalTax
        '
        Me.txtAdditionalTax.Location = New System.Drawing.Point(420, 468)
        Me.txtAdditionalTax.Name = "txtAdditionalTax"
        Me.txtAdditionalTax.ReadOnly = True
        Me.txtAdditionalTax.Size = New System.Drawing.Size(128, 21)
        Me.txtAdditionalTax.TabStop = False
        Me.txtAdditionalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(312, 498)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Total Amount :"
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.Location = New System.Drawing.Point(420, 495)
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.ReadOnly = True
        Me.txtTotalAmount.Size = New System.Drawing.Size(128, 21)
        Me.txtTotalAmount.TabStop = False
        Me.txtTotalAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.ButtonText = "Save"
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(367, 525)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(92, 33)
        Me.btnSave.TabIndex = 10
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.ButtonText = "Close"
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(467, 525)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(94, 33)
        Me.btnClose.TabIndex = 11
        '
        'txtQtyLeft
        '
        Me.txtQtyLeft.Name = "txtQtyLeft"
        Me.txtQtyLeft.Visible = False
        '
        'txtStockValue
        '
        Me.txtStockValue.Name = "txtStockValue"
        Me.txtStockValue.Visible = False
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Visible = False
        '
        'txtAdditionalTaxRate
        '
        Me.txtAdditionalTaxRate.Name = "txtAdditionalTaxRate"
        Me.txtAdditionalTaxRate.Visible = False
        '
        'frmPurchaseReturn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(610, 570)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.Label1, Me.txtPurchaseReturnNo, Me.Label2, Me.dtpDate, Me.Label6, Me.dtpMonth, Me.Label8, Me.txtPurchaseInvoiceNo, Me.Label10, Me.txtPurchaseDate, Me.Label17, Me.txtDescription, Me.Label3, Me.txtVendorNo, Me.txtVendorName, Me.Label5, Me.txtAddress, Me.Label14, Me.txtItemNo, Me.Label13, Me.txtMEdicineName, Me.Label15, Me.txtQty, Me.Label7, Me.txtQtyInStock, Me.Label11, Me.txtPrice, Me.Label12, Me.txtItemAmount, Me.btnAdd, Me.dgrdItems, Me.Label18, Me.txtAmount, Me.lblTax, Me.txtTax, Me.lblAdditionalTax, Me.txtAdditionalTax, Me.Label16, Me.txtTotalAmount, Me.btnSave, Me.btnClose, Me.txtQtyLeft, Me.txtStockValue, Me.txtTaxRate, Me.txtAdditionalTaxRate})
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPurchaseReturn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Return"
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseReturnNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpMonth As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseInvoiceNo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseDate As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtVendorNo As System.Windows.Forms.TextBox
    Friend WithEvents txtVendorName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMEdicineName As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtQtyInStock As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtItemAmount As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents dgrdItems As System.Windows.Forms.DataGridView
    Friend WithEvents ItemNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedicineName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents lblAdditionalTax As System.Windows.Forms.Label
    Friend WithEvents txtAdditionalTax As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnClose As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents txtQtyLeft As System.Windows.Forms.TextBox
    Friend WithEvents txtStockValue As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtAdditionalTaxRate As System.Windows.Forms.TextBox
End Class
