<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivate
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
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSerialKey = New System.Windows.Forms.TextBox
        Me.btnActivate = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.btnClose = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(25, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 18)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Activate Software"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Serial Key :"
        '
        'txtSerialKey
        '
        Me.txtSerialKey.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialKey.Location = New System.Drawing.Point(118, 70)
        Me.txtSerialKey.Name = "txtSerialKey"
        Me.txtSerialKey.Size = New System.Drawing.Size(205, 21)
        Me.txtSerialKey.TabIndex = 1
        '
        'btnActivate
        '
        Me.btnActivate.AnimationOpacityChange = 0.1
        Me.btnActivate.BackColor = System.Drawing.Color.Transparent
        Me.btnActivate.ButtonText = "Activate"
        Me.btnActivate.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnActivate.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnActivate.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnActivate.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnActivate.ControlOpacity = 255
        Me.btnActivate.CornerRadius = 8
        Me.btnActivate.DrawHoverOverIcon = False
        Me.btnActivate.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.btnActivate.ForeColor = System.Drawing.Color.White
        Me.btnActivate.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnActivate.Icon = Nothing
        Me.btnActivate.IsAnimated = True
        Me.btnActivate.Location = New System.Drawing.Point(153, 110)
        Me.btnActivate.MaximumGlowOpacity = 0.8
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.btnActivate.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.btnActivate.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.btnActivate.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.btnActivate.Size = New System.Drawing.Size(81, 30)
        Me.btnActivate.StartMenuIndex = 0
        Me.btnActivate.TabIndex = 2
        Me.btnActivate.TextCentered = True
        Me.btnActivate.TextDistanceFromBorder = 5
        Me.btnActivate.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextRightOfIcon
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
        Me.btnClose.Location = New System.Drawing.Point(240, 110)
        Me.btnClose.MaximumGlowOpacity = 0.8
        Me.btnClose.Name = "btnClose"
        Me.btnClose.NormalColors_1 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.NormalColors_2 = System.Drawing.Color.CornflowerBlue
        Me.btnClose.NormalColors_3 = System.Drawing.Color.RoyalBlue
        Me.btnClose.NormalColors_4 = System.Drawing.Color.RoyalBlue
        Me.btnClose.Size = New System.Drawing.Size(83, 30)
        Me.btnClose.StartMenuIndex = 0
        Me.btnClose.TabIndex = 3
        Me.btnClose.TextCentered = True
        Me.btnClose.TextDistanceFromBorder = 5
        Me.btnClose.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextRightOfIcon
        '
        '
        'frmActivate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(358, 165)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtSerialKey)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmActivate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSerialKey As System.Windows.Forms.TextBox
    Friend WithEvents btnActivate As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnClose As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
End Class
