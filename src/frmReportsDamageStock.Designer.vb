<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportsDamageStock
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
        Me.CloudStartMenuButton7 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CloudStartMenuButton3 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.txtItemName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.dtpSalesTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpSalesFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CloudStartMenuButton6 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CloudStartMenuButton5 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dtpSales = New System.Windows.Forms.DateTimePicker()
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CloudStartMenuButton7
        '
        Me.CloudStartMenuButton7.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton7.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton7.ButtonText = "Close"
        Me.CloudStartMenuButton7.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton7.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton7.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton7.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton7.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton7.CornerRadius = 8
        Me.CloudStartMenuButton7.DrawHoverOverIcon = False
        Me.CloudStartMenuButton7.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton7.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton7.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton7.Icon = Nothing
        Me.CloudStartMenuButton7.IsAnimated = True
        Me.CloudStartMenuButton7.Location = New System.Drawing.Point(376, 377)
        Me.CloudStartMenuButton7.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton7.Name = "CloudStartMenuButton7"
        Me.CloudStartMenuButton7.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.CloudStartMenuButton7.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.CloudStartMenuButton7.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton7.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton7.Size = New System.Drawing.Size(104, 35)
        Me.CloudStartMenuButton7.StartMenuIndex = 0
        Me.CloudStartMenuButton7.TabIndex = 157
        Me.CloudStartMenuButton7.TextCentered = True
        Me.CloudStartMenuButton7.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton7.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Over_Icon
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CloudStartMenuButton3)
        Me.GroupBox4.Controls.Add(Me.txtItemName)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(69, 237)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(473, 73)
        Me.GroupBox4.TabIndex = 156
        Me.GroupBox4.TabStop = False
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton3.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton3.ButtonText = "Show"
        Me.CloudStartMenuButton3.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton3.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton3.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton3.CornerRadius = 8
        Me.CloudStartMenuButton3.DrawHoverOverIcon = False
        Me.CloudStartMenuButton3.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton3.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton3.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton3.Icon = Nothing
        Me.CloudStartMenuButton3.IsAnimated = True
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(324, 20)
        Me.CloudStartMenuButton3.MaximumGlowOpacity = 0.8R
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
        Me.CloudStartMenuButton3.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Over_Icon
        '
        'txtItemName
        '
        Me.txtItemName.Location = New System.Drawing.Point(111, 31)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Size = New System.Drawing.Size(167, 21)
        Me.txtItemName.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Item Name : "
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.dtpSalesTo)
        Me.GroupBox7.Controls.Add(Me.dtpSalesFrom)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.CloudStartMenuButton6)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Location = New System.Drawing.Point(437, 146)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(402, 73)
        Me.GroupBox7.TabIndex = 151
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Between Date"
        '
        'dtpSalesTo
        '
        Me.dtpSalesTo.CustomFormat = "yyyy/MM/dd"
        Me.dtpSalesTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalesTo.Location = New System.Drawing.Point(111, 42)
        Me.dtpSalesTo.Name = "dtpSalesTo"
        Me.dtpSalesTo.Size = New System.Drawing.Size(119, 21)
        Me.dtpSalesTo.TabIndex = 142
        '
        'dtpSalesFrom
        '
        Me.dtpSalesFrom.CustomFormat = "yyyy/MM/dd"
        Me.dtpSalesFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalesFrom.Location = New System.Drawing.Point(111, 15)
        Me.dtpSalesFrom.Name = "dtpSalesFrom"
        Me.dtpSalesFrom.Size = New System.Drawing.Size(119, 21)
        Me.dtpSalesFrom.TabIndex = 141
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(44, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "To Date :"
        '
        'CloudStartMenuButton6
        '
        Me.CloudStartMenuButton6.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton6.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton6.ButtonText = "Show"
        Me.CloudStartMenuButton6.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton6.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton6.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton6.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton6.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton6.CornerRadius = 8
        Me.CloudStartMenuButton6.DrawHoverOverIcon = False
        Me.CloudStartMenuButton6.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton6.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton6.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton6.Icon = Nothing
        Me.CloudStartMenuButton6.IsAnimated = True
        Me.CloudStartMenuButton6.Location = New System.Drawing.Point(278, 22)
        Me.CloudStartMenuButton6.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton6.Name = "CloudStartMenuButton6"
        Me.CloudStartMenuButton6.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.CloudStartMenuButton6.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.CloudStartMenuButton6.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton6.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.CloudStartMenuButton6.Size = New System.Drawing.Size(104, 35)
        Me.CloudStartMenuButton6.StartMenuIndex = 0
        Me.CloudStartMenuButton6.TabIndex = 139
        Me.CloudStartMenuButton6.TextCentered = True
        Me.CloudStartMenuButton6.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton6.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Over_Icon
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(29, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "From Date :"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton5)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Location = New System.Drawing.Point(69, 67)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(473, 73)
        Me.GroupBox5.TabIndex = 152
        Me.GroupBox5.TabStop = False
        '
        'CloudStartMenuButton5
        '
        Me.CloudStartMenuButton5.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton5.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton5.ButtonText = "Show"
        Me.CloudStartMenuButton5.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton5.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton5.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton5.CornerRadius = 8
        Me.CloudStartMenuButton5.DrawHoverOverIcon = False
        Me.CloudStartMenuButton5.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton5.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuButton5.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudStartMenuButton5.Icon = Nothing
        Me.CloudStartMenuButton5.IsAnimated = True
        Me.CloudStartMenuButton5.Location = New System.Drawing.Point(324, 22)
        Me.CloudStartMenuButton5.MaximumGlowOpacity = 0.8R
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
        Me.CloudStartMenuButton5.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Over_Icon
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(38, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Show All Sales"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dtpSales)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(42, 146)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(389, 73)
        Me.GroupBox1.TabIndex = 150
        Me.GroupBox1.TabStop = False
        '
        'dtpSales
        '
        Me.dtpSales.CustomFormat = "yyyy/MM/dd"
        Me.dtpSales.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSales.Location = New System.Drawing.Point(112, 28)
        Me.dtpSales.Name = "dtpSales"
        Me.dtpSales.Size = New System.Drawing.Size(136, 21)
        Me.dtpSales.TabIndex = 142
        '
        'btnSave
        '
        Me.btnSave.AnimationOpacityChange = 0.1R
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.ButtonText = "Show"
        Me.btnSave.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSave.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ControlOpacity = CType(255, Byte)
        Me.btnSave.CornerRadius = 8
        Me.btnSave.DrawHoverOverIcon = False
        Me.btnSave.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.Icon = Nothing
        Me.btnSave.IsAnimated = True
        Me.btnSave.Location = New System.Drawing.Point(269, 22)
        Me.btnSave.MaximumGlowOpacity = 0.8R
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
        Me.btnSave.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_Over_Icon
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(63, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Date :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(92, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 18)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "Reports Damage Stock"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmReportsDamageStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(992, 549)
        Me.Controls.Add(Me.CloudStartMenuButton7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmReportsDamageStock"
        Me.Text = "Reports Damage Stock"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CloudStartMenuButton7 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CloudStartMenuButton3 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpSalesTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpSalesFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CloudStartMenuButton6 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CloudStartMenuButton5 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpSales As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
