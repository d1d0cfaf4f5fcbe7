<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemsInStockAdd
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
        Me.components = New System.ComponentModel.Container
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.btnClose = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtItemNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMEdicineName = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCostPrice = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtLocation = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtBatchNo = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAdditionalNotes = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtQtyAvailable = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtSellingPrice = New System.Windows.Forms.TextBox
        Me.BarCodeControl1 = New Aspose.BarCode.Windows.Forms.BarCodeControl
        Me.cmbItemTypes = New System.Windows.Forms.ComboBox
        Me.ItemTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet
        Me.ItemTypesTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.ItemTypesTableAdapter
        Me.cmbManufacturer = New System.Windows.Forms.ComboBox
        Me.ManufacturerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ManufacturerTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.ManufacturerTableAdapter
        Me.dtpExpiry = New System.Windows.Forms.DateTimePicker
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtStockValue = New System.Windows.Forms.TextBox
        CType(Me.ItemTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManufacturerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 395)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 13)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Note : Fields in Bold Denotes Mandatory"
        '
        'btnSave
        '
        Me.btnSave.AnimationOpacityChange = 0.1
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.ButtonText = "Save"
        Me.btnSave.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSave.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ControlOpacity = 255
        Me.btnSave.CornerRadius = 8
        Me.btnSave.DrawHoverOverIcon = False
        Me.btnSave.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.Icon = Nothing
        Me.btnSave.IsAnimated = True
        Me.btnSave.Location = New System.Drawing.Point(446, 323)
        Me.btnSave.MaximumGlowOpacity = 0.8
        Me.btnSave.Name = "btnSave"
        Me.btnSave.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.btnSave.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.btnSave.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.btnSave.Size = New System.Drawing.Size(81, 30)
        Me.btnSave.StartMenuIndex = 0
        Me.btnSave.TabIndex = 86
        Me.btnSave.TextCentered = True
        Me.btnSave.TextDistanceFromBorder = 5
        Me.btnSave.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'btnClose
        '
        Me.btnClose.AnimationOpacityChange = 0.1
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.ButtonText = "Close"
        Me.btnClose.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnClose.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ControlOpacity = 255
        Me.btnClose.CornerRadius = 8
        Me.btnClose.DrawHoverOverIcon = False
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.Icon = Nothing
        Me.btnClose.IsAnimated = True
        Me.btnClose.Location = New System.Drawing.Point(533, 323)
        Me.btnClose.MaximumGlowOpacity = 0.8
        Me.btnClose.Name = "btnClose"
        Me.btnClose.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.btnClose.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.btnClose.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.btnClose.Size = New System.Drawing.Size(83, 30)
        Me.btnClose.StartMenuIndex = 0
        Me.btnClose.TabIndex = 85
        Me.btnClose.TextCentered = True
        Me.btnClose.TextDistanceFromBorder = 5
        Me.btnClose.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(97, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Item No :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(23, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(157, 18)
        Me.Label9.TabIndex = 82
        Me.Label9.Text = "Add Stock In Item"
        '
        'txtItemNo
        '
        Me.txtItemNo.Location = New System.Drawing.Point(170, 84)
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.Size = New System.Drawing.Size(153, 21)
        Me.txtItemNo.TabIndex = 73
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(342, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "Item Types :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 13)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Manufacturer Name :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(51, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 13)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "Medicine Name :"
        '
        'txtMEdicineName
        '
        Me.txtMEdicineName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMEdicineName.Location = New System.Drawing.Point(170, 147)
        Me.txtMEdicineName.Name = "txtMEdicineName"
        Me.txtMEdicineName.Size = New System.Drawing.Size(323, 21)
        Me.txtMEdicineName.TabIndex = 93
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(377, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "Cost Price :"
        '
        'txtCostPrice
        '
        Me.txtCostPrice.Location = New System.Drawing.Point(463, 185)
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.Size = New System.Drawing.Size(153, 21)
        Me.txtCostPrice.TabIndex = 99
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(48, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 13)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Medicine Location :"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(170, 212)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(153, 21)
        Me.txtLocation.TabIndex = 97
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(92, 188)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Batch No :"
        '
        'txtBatchNo
        '
        Me.txtBatchNo.Location = New System.Drawing.Point(170, 185)
        Me.txtBatchNo.Name = "txtBatchNo"
        Me.txtBatchNo.Size = New System.Drawing.Size(153, 21)
        Me.txtBatchNo.TabIndex = 95
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(349, 242)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 13)
        Me.Label10.TabIndex = 114
        Me.Label10.Text = "Additional Notes :"
        '
        'txtAdditionalNotes
        '
        Me.txtAdditionalNotes.Location = New System.Drawing.Point(463, 239)
        Me.txtAdditionalNotes.Multiline = True
        Me.txtAdditionalNotes.Name = "txtAdditionalNotes"
        Me.txtAdditionalNotes.Size = New System.Drawing.Size(153, 51)
        Me.txtAdditionalNotes.TabIndex = 113
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(73, 272)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 13)
        Me.Label14.TabIndex = 106
        Me.Label14.Text = "Expiry Date :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(62, 242)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 13)
        Me.Label15.TabIndex = 104
        Me.Label15.Text = "Qty Available :"
        '
        'txtQtyAvailable
        '
        Me.txtQtyAvailable.Location = New System.Drawing.Point(170, 239)
        Me.txtQtyAvailable.Name = "txtQtyAvailable"
        Me.txtQtyAvailable.Size = New System.Drawing.Size(153, 21)
        Me.txtQtyAvailable.TabIndex = 103
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(361, 215)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 13)
        Me.Label16.TabIndex = 102
        Me.Label16.Text = "Selling Price :"
        '
        'txtSellingPrice
        '
        Me.txtSellingPrice.Location = New System.Drawing.Point(463, 212)
        Me.txtSellingPrice.Name = "txtSellingPrice"
        Me.txtSellingPrice.Size = New System.Drawing.Size(153, 21)
        Me.txtSellingPrice.TabIndex = 101
        '
        'BarCodeControl1
        '
        Me.BarCodeControl1.AspectRatio = 0.0!
        Me.BarCodeControl1.AustraliaPostFormatControlCode = Aspose.BarCode.AustraliaPostFormatControlCode.Standard
        Me.BarCodeControl1.AztectErrorLevel = 23
        Me.BarCodeControl1.BarHeight = 15.0!
        Me.BarCodeControl1.BorderColor = System.Drawing.Color.Black
        Me.BarCodeControl1.BorderDashStyle = Aspose.BarCode.BorderDashStyle.Solid
        Me.BarCodeControl1.BorderVisible = False
        Me.BarCodeControl1.BorderWidth = CType(0.6!, Single)
        Me.BarCodeControl1.CaptionAbove = New Aspose.BarCode.Caption("Caption", False, System.Drawing.StringAlignment.Near, 0.0!, System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Me.BarCodeControl1.CaptionBelow = New Aspose.BarCode.Caption("", False, System.Drawing.StringAlignment.Near, 0.0!, System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Me.BarCodeControl1.CodabarStartSymbol = Aspose.BarCode.CodabarSymbol.A
        Me.BarCodeControl1.CodabarStopSymbol = Aspose.BarCode.CodabarSymbol.A
        Me.BarCodeControl1.Code128CodeSet = Aspose.BarCode.Code128CodeSet.C
        Me.BarCodeControl1.CodeLocation = Aspose.BarCode.CodeLocation.Above
        Me.BarCodeControl1.CodeText = "0"
        Me.BarCodeControl1.CodeTextAlignment = System.Drawing.StringAlignment.Center
        Me.BarCodeControl1.CodeTextColor = System.Drawing.Color.Black
        Me.BarCodeControl1.CodeTextFont = New System.Drawing.Font("Arial", 8.0!)
        Me.BarCodeControl1.CodeTextSpace = 1.0!
        Me.BarCodeControl1.Columns = 0
        Me.BarCodeControl1.DataMatrixEncodeMode = Aspose.BarCode.DataMatrixEncodeMode.Auto
        Me.BarCodeControl1.EnableChecksum = False
        Me.BarCodeControl1.EnableEscape = False
        Me.BarCodeControl1.GraphicsUnit = System.Drawing.GraphicsUnit.Millimeter
        Me.BarCodeControl1.ImageHeight = 19.47333!
        Me.BarCodeControl1.ImageQuality = Aspose.BarCode.ImageQualityMode.[Default]
        Me.BarCodeControl1.ImageWidth = 152.4!
        Me.BarCodeControl1.ITF14BorderType = Aspose.BarCode.ITF14BorderType.Bar
        Me.BarCodeControl1.Location = New System.Drawing.Point(170, 293)
        Me.BarCodeControl1.MacroPdf417FileID = -1
        Me.BarCodeControl1.MacroPdf417LastSegment = False
        Me.BarCodeControl1.MacroPdf417SegmentID = 0
        Me.BarCodeControl1.Margins = New Aspose.BarCode.MarginsF(4.0!, 4.0!, 1.0!, 1.0!)
        Me.BarCodeControl1.Name = "BarCodeControl1"
        Me.BarCodeControl1.Pdf417CompactionMode = Aspose.BarCode.Pdf417CompactionMode.Auto
        Me.BarCodeControl1.Pdf417ErrorLevel = Aspose.BarCode.Pdf417ErrorLevel.Level0
        Me.BarCodeControl1.Pdf417Truncate = False
        Me.BarCodeControl1.PlanetShortBarHeight = 5.0!
        Me.BarCodeControl1.PostnetShortBarHeight = 5.0!
        Me.BarCodeControl1.PrinterName = ""
        Me.BarCodeControl1.QREncodeMode = Aspose.BarCode.QREncodeMode.Auto
        Me.BarCodeControl1.QRErrorLevel = Aspose.BarCode.QRErrorLevel.LevelL
        Me.BarCodeControl1.Resolution = New Aspose.BarCode.Resolution(10.0!, 90.0!, CType(0, Aspose.BarCode.ResolutionMode))
        Me.BarCodeControl1.RotationAngleF = 0.0!
        Me.BarCodeControl1.Rows = 0
        Me.BarCodeControl1.Size = New System.Drawing.Size(60, 69)
        Me.BarCodeControl1.SupplementData = ""
        Me.BarCodeControl1.SupplementSpace = 4.0!
        Me.BarCodeControl1.SymbologyType = CType(4L, Aspose.BarCode.Symbology)
        Me.BarCodeControl1.TabIndex = 822
        Me.BarCodeControl1.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.BarCodeControl1.WideNarrowRatio = CType(3.0!, Single)
        Me.BarCodeControl1.xDimension = CType(0.6!, Single)
        Me.BarCodeControl1.yDimension = CType(2.0!, Single)
        '
        'cmbItemTypes
        '
        Me.cmbItemTypes.DataSource = Me.ItemTypesBindingSource
        Me.cmbItemTypes.DisplayMember = "Name"
        Me.cmbItemTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItemTypes.FormattingEnabled = True
        Me.cmbItemTypes.Location = New System.Drawing.Point(438, 84)
        Me.cmbItemTypes.Name = "cmbItemTypes"
        Me.cmbItemTypes.Size = New System.Drawing.Size(157, 21)
        Me.cmbItemTypes.TabIndex = 823
        '
        'ItemTypesBindingSource
        '
        Me.ItemTypesBindingSource.DataMember = "ItemTypes"
        Me.ItemTypesBindingSource.DataSource = Me.PharmacyPro12DataSet
        '
        'PharmacyPro12DataSet
        '
        Me.PharmacyPro12DataSet.DataSetName = "PharmacyPro12DataSet"
        Me.PharmacyPro12DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemTypesTableAdapter
        '
        Me.ItemTypesTableAdapter.ClearBeforeFill = True
        '
        'cmbManufacturer
        '
        Me.cmbManufacturer.DataSource = Me.ManufacturerBindingSource
        Me.cmbManufacturer.DisplayMember = "ManufacturerName"
        Me.cmbManufacturer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbManufacturer.FormattingEnabled = True
        Me.cmbManufacturer.Location = New System.Drawing.Point(170, 111)
        Me.cmbManufacturer.Name = "cmbManufacturer"
        Me.cmbManufacturer.Size = New System.Drawing.Size(287, 21)
        Me.cmbManufacturer.TabIndex = 824
        '
        'ManufacturerBindingSource
        '
        Me.ManufacturerBindingSource.DataMember = "Manufacturer"
        Me.ManufacturerBindingSource.DataSource = Me.PharmacyPro12DataSet
        '
        'ManufacturerTableAdapter
        '
        Me.ManufacturerTableAdapter.ClearBeforeFill = True
        '
        'dtpExpiry
        '
        Me.dtpExpiry.CustomFormat = "yyyy/MM/dd"
        Me.dtpExpiry.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpExpiry.Location = New System.Drawing.Point(171, 266)
        Me.dtpExpiry.Name = "dtpExpiry"
        Me.dtpExpiry.Size = New System.Drawing.Size(152, 21)
        Me.dtpExpiry.TabIndex = 825
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(94, 303)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 826
        Me.Label11.Text = "Bar Code :"
        '
        'txtStockValue
        '
        Me.txtStockValue.Location = New System.Drawing.Point(480, 3)
        Me.txtStockValue.Name = "txtStockValue"
        Me.txtStockValue.Size = New System.Drawing.Size(153, 21)
        Me.txtStockValue.TabIndex = 827
        '
        'frmItemsInStockAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(645, 438)
        Me.Controls.Add(Me.txtStockValue)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dtpExpiry)
        Me.Controls.Add(Me.cmbManufacturer)
        Me.Controls.Add(Me.cmbItemTypes)
        Me.Controls.Add(Me.BarCodeControl1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtAdditionalNotes)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtQtyAvailable)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtSellingPrice)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCostPrice)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtBatchNo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMEdicineName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtItemNo)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmItemsInStockAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Stock In Item"
        CType(Me.ItemTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManufacturerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnClose As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMEdicineName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCostPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBatchNo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAdditionalNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtQtyAvailable As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtSellingPrice As System.Windows.Forms.TextBox
    Friend WithEvents BarCodeControl1 As Aspose.BarCode.Windows.Forms.BarCodeControl
    Friend WithEvents cmbItemTypes As System.Windows.Forms.ComboBox
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
    Friend WithEvents ItemTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemTypesTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.ItemTypesTableAdapter
    Friend WithEvents cmbManufacturer As System.Windows.Forms.ComboBox
    Friend WithEvents ManufacturerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ManufacturerTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.ManufacturerTableAdapter
    Friend WithEvents dtpExpiry As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtStockValue As System.Windows.Forms.TextBox
End Class
