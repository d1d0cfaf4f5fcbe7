<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportsItemsInStock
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.txtItemName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbItemTypes = New System.Windows.Forms.ComboBox
        Me.ItemTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet
        Me.CloudStartMenuButton1 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CloudStartMenuButton2 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.txtMfgName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.dtpExpiryDate = New System.Windows.Forms.DateTimePicker
        Me.CloudStartMenuButton3 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.ItemTypesTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.ItemTypesTableAdapter
        Me.CloudStartMenuButton4 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CloudStartMenuButton5 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ItemTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Reports Item In Stock"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.txtItemName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 151)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(473, 73)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.AnimationOpacityChange = 0.1
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.ButtonText = "Show"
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
        Me.btnSave.Location = New System.Drawing.Point(324, 22)
        Me.btnSave.MaximumGlowOpacity = 0.8
        Me.btnSave.Name = "btnSave"
        Me.btnSave.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.btnSave.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.btnSave.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.btnSave.Size = New System.Drawing.Size(104, 35)
        Me.btnSave.StartMenuIndex = 0
        Me.btnSave.TabIndex = 139
        Me.btnSave.TextCentered = True
        Me.btnSave.TextDistanceFromBorder = 5
        Me.btnSave.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextInFrontOfIcon
        '
        'txtItemName
        '
        Me.txtItemName.Location = New System.Drawing.Point(124, 31)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Size = New System.Drawing.Size(174, 21)
        Me.txtItemName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Item Name :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbItemTypes)
        Me.GroupBox2.Controls.Add(Me.CloudStartMenuButton1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 230)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(473, 73)
        Me.GroupBox2.TabIndex = 140
        Me.GroupBox2.TabStop = False
        '
        'cmbItemTypes
        '
        Me.cmbItemTypes.DataSource = Me.ItemTypesBindingSource
        Me.cmbItemTypes.DisplayMember = "Name"
        Me.cmbItemTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItemTypes.FormattingEnabled = True
        Me.cmbItemTypes.Location = New System.Drawing.Point(124, 31)
        Me.cmbItemTypes.Name = "cmbItemTypes"
        Me.cmbItemTypes.Size = New System.Drawing.Size(174, 21)
        Me.cmbItemTypes.TabIndex = 140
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
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton1.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton1.ButtonText = "Show"
        Me.CloudStartMenuButton1.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton1.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.ControlOpacity = 255
        Me.CloudStartMenuButton1.CornerRadius = 8
        Me.CloudStartMenuButton1.DrawHoverOverIcon = False
        Me.CloudStartMenuButton1.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton1.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton1.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton1.Icon = Nothing
        Me.CloudStartMenuButton1.IsAnimated = True
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(324, 22)
        Me.CloudStartMenuButton1.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.CloudStartMenuButton1.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.CloudStartMenuButton1.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton1.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(104, 35)
        Me.CloudStartMenuButton1.StartMenuIndex = 0
        Me.CloudStartMenuButton1.TabIndex = 139
        Me.CloudStartMenuButton1.TextCentered = True
        Me.CloudStartMenuButton1.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton1.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextInFrontOfIcon
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Item Types :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CloudStartMenuButton2)
        Me.GroupBox3.Controls.Add(Me.txtMfgName)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 309)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(473, 73)
        Me.GroupBox3.TabIndex = 141
        Me.GroupBox3.TabStop = False
        '
        'CloudStartMenuButton2
        '
        Me.CloudStartMenuButton2.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton2.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton2.ButtonText = "Show"
        Me.CloudStartMenuButton2.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton2.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton2.ControlOpacity = 255
        Me.CloudStartMenuButton2.CornerRadius = 8
        Me.CloudStartMenuButton2.DrawHoverOverIcon = False
        Me.CloudStartMenuButton2.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton2.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton2.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton2.Icon = Nothing
        Me.CloudStartMenuButton2.IsAnimated = True
        Me.CloudStartMenuButton2.Location = New System.Drawing.Point(324, 22)
        Me.CloudStartMenuButton2.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton2.Name = "CloudStartMenuButton2"
        Me.CloudStartMenuButton2.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.CloudStartMenuButton2.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.CloudStartMenuButton2.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton2.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton2.Size = New System.Drawing.Size(104, 35)
        Me.CloudStartMenuButton2.StartMenuIndex = 0
        Me.CloudStartMenuButton2.TabIndex = 139
        Me.CloudStartMenuButton2.TextCentered = True
        Me.CloudStartMenuButton2.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton2.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextInFrontOfIcon
        '
        'txtMfgName
        '
        Me.txtMfgName.Location = New System.Drawing.Point(124, 31)
        Me.txtMfgName.Name = "txtMfgName"
        Me.txtMfgName.Size = New System.Drawing.Size(174, 21)
        Me.txtMfgName.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Mfg. Name :"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.dtpExpiryDate)
        Me.GroupBox4.Controls.Add(Me.CloudStartMenuButton3)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 388)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(473, 73)
        Me.GroupBox4.TabIndex = 142
        Me.GroupBox4.TabStop = False
        '
        'dtpExpiryDate
        '
        Me.dtpExpiryDate.CustomFormat = "yyyy/MM/dd"
        Me.dtpExpiryDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpExpiryDate.Location = New System.Drawing.Point(118, 28)
        Me.dtpExpiryDate.Name = "dtpExpiryDate"
        Me.dtpExpiryDate.Size = New System.Drawing.Size(180, 21)
        Me.dtpExpiryDate.TabIndex = 140
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton3.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton3.ButtonText = "Show"
        Me.CloudStartMenuButton3.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton3.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton3.ControlOpacity = 255
        Me.CloudStartMenuButton3.CornerRadius = 8
        Me.CloudStartMenuButton3.DrawHoverOverIcon = False
        Me.CloudStartMenuButton3.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton3.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton3.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton3.Icon = Nothing
        Me.CloudStartMenuButton3.IsAnimated = True
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(324, 22)
        Me.CloudStartMenuButton3.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.CloudStartMenuButton3.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.CloudStartMenuButton3.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton3.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton3.Size = New System.Drawing.Size(104, 35)
        Me.CloudStartMenuButton3.StartMenuIndex = 0
        Me.CloudStartMenuButton3.TabIndex = 139
        Me.CloudStartMenuButton3.TextCentered = True
        Me.CloudStartMenuButton3.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton3.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextInFrontOfIcon
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Expiry Date :"
        '
        'ItemTypesTableAdapter
        '
        Me.ItemTypesTableAdapter.ClearBeforeFill = True
        '
        'CloudStartMenuButton4
        '
        Me.CloudStartMenuButton4.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton4.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton4.ButtonText = "Close"
        Me.CloudStartMenuButton4.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton4.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton4.ControlOpacity = 255
        Me.CloudStartMenuButton4.CornerRadius = 8
        Me.CloudStartMenuButton4.DrawHoverOverIcon = False
        Me.CloudStartMenuButton4.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton4.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton4.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton4.Icon = Nothing
        Me.CloudStartMenuButton4.IsAnimated = True
        Me.CloudStartMenuButton4.Location = New System.Drawing.Point(336, 479)
        Me.CloudStartMenuButton4.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton4.Name = "CloudStartMenuButton4"
        Me.CloudStartMenuButton4.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.CloudStartMenuButton4.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.CloudStartMenuButton4.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton4.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton4.Size = New System.Drawing.Size(104, 35)
        Me.CloudStartMenuButton4.StartMenuIndex = 0
        Me.CloudStartMenuButton4.TabIndex = 141
        Me.CloudStartMenuButton4.TextCentered = True
        Me.CloudStartMenuButton4.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton4.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextInFrontOfIcon
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton5)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 72)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(473, 73)
        Me.GroupBox5.TabIndex = 140
        Me.GroupBox5.TabStop = False
        '
        'CloudStartMenuButton5
        '
        Me.CloudStartMenuButton5.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton5.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton5.ButtonText = "Show"
        Me.CloudStartMenuButton5.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton5.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton5.ControlOpacity = 255
        Me.CloudStartMenuButton5.CornerRadius = 8
        Me.CloudStartMenuButton5.DrawHoverOverIcon = False
        Me.CloudStartMenuButton5.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton5.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton5.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton5.Icon = Nothing
        Me.CloudStartMenuButton5.IsAnimated = True
        Me.CloudStartMenuButton5.Location = New System.Drawing.Point(324, 22)
        Me.CloudStartMenuButton5.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton5.Name = "CloudStartMenuButton5"
        Me.CloudStartMenuButton5.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.CloudStartMenuButton5.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.CloudStartMenuButton5.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton5.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton5.Size = New System.Drawing.Size(104, 35)
        Me.CloudStartMenuButton5.StartMenuIndex = 0
        Me.CloudStartMenuButton5.TabIndex = 139
        Me.CloudStartMenuButton5.TextCentered = True
        Me.CloudStartMenuButton5.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton5.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextInFrontOfIcon
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(38, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Show All Items"
        '
        'frmReportsItemsInStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(532, 545)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.CloudStartMenuButton4)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmReportsItemsInStock"
        Me.Text = "Reports Item In Stock"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ItemTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CloudStartMenuButton1 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CloudStartMenuButton2 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents txtMfgName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CloudStartMenuButton3 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbItemTypes As System.Windows.Forms.ComboBox
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
    Friend WithEvents ItemTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemTypesTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.ItemTypesTableAdapter
    Friend WithEvents dtpExpiryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents CloudStartMenuButton4 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CloudStartMenuButton5 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
