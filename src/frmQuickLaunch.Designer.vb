<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuickLaunch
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TaskPane3 = New XPExplorerBar.TaskPane
        Me.Ex3 = New XPExplorerBar.Expando
        Me.Button6 = New System.Windows.Forms.Button
        Me.Ex6 = New XPExplorerBar.Expando
        Me.Button3 = New System.Windows.Forms.Button
        Me.Ex9 = New XPExplorerBar.Expando
        Me.Button9 = New System.Windows.Forms.Button
        Me.TaskPane2 = New XPExplorerBar.TaskPane
        Me.Ex2 = New XPExplorerBar.Expando
        Me.Button2 = New System.Windows.Forms.Button
        Me.Ex5 = New XPExplorerBar.Expando
        Me.Button5 = New System.Windows.Forms.Button
        Me.Ex8 = New XPExplorerBar.Expando
        Me.Button8 = New System.Windows.Forms.Button
        Me.TaskPane1 = New XPExplorerBar.TaskPane
        Me.Ex1 = New XPExplorerBar.Expando
        Me.btnSalesInvoice = New System.Windows.Forms.Button
        Me.Ex4 = New XPExplorerBar.Expando
        Me.Button4 = New System.Windows.Forms.Button
        Me.Ex7 = New XPExplorerBar.Expando
        Me.Button7 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblDateTime = New System.Windows.Forms.Label
        Me.lblUserName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.TaskPane3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaskPane3.SuspendLayout()
        CType(Me.Ex3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex3.SuspendLayout()
        CType(Me.Ex6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex6.SuspendLayout()
        CType(Me.Ex9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex9.SuspendLayout()
        CType(Me.TaskPane2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaskPane2.SuspendLayout()
        CType(Me.Ex2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex2.SuspendLayout()
        CType(Me.Ex5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex5.SuspendLayout()
        CType(Me.Ex8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex8.SuspendLayout()
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaskPane1.SuspendLayout()
        CType(Me.Ex1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex1.SuspendLayout()
        CType(Me.Ex4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex4.SuspendLayout()
        CType(Me.Ex7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ex7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(234, 707)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar1.TabIndex = 36
        Me.ProgressBar1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.TaskPane3)
        Me.Panel1.Controls.Add(Me.TaskPane2)
        Me.Panel1.Controls.Add(Me.TaskPane1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(959, 455)
        Me.Panel1.TabIndex = 37
        '
        'TaskPane3
        '
        Me.TaskPane3.AutoScrollMargin = New System.Drawing.Size(12, 12)
        Me.TaskPane3.CustomSettings.GradientEndColor = System.Drawing.Color.Lavender
        Me.TaskPane3.CustomSettings.GradientStartColor = System.Drawing.Color.Lavender
        Me.TaskPane3.Dock = System.Windows.Forms.DockStyle.Left
        Me.TaskPane3.Expandos.AddRange(New XPExplorerBar.Expando() {Me.Ex3, Me.Ex6, Me.Ex9})
        Me.TaskPane3.Location = New System.Drawing.Point(440, 0)
        Me.TaskPane3.Name = "TaskPane3"
        Me.TaskPane3.Size = New System.Drawing.Size(220, 455)
        Me.TaskPane3.TabIndex = 9
        Me.TaskPane3.Text = "TaskPane3"
        '
        'Ex3
        '
        Me.Ex3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex3.Animate = True
        Me.Ex3.AutoLayout = True
        Me.Ex3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex3.Collapsed = True
        Me.Ex3.CustomHeaderSettings.Margin = 0
        Me.Ex3.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex3.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex3.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex3.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex3.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex3.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex3.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex3.CustomHeaderSettings.TitleRadius = 5
        Me.Ex3.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex3.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex3.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex3.ExpandedHeight = 138
        Me.Ex3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex3.Items.AddRange(New System.Windows.Forms.Control() {Me.Button6})
        Me.Ex3.Location = New System.Drawing.Point(12, 12)
        Me.Ex3.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex3.Name = "Ex3"
        Me.Ex3.Size = New System.Drawing.Size(196, 23)
        Me.Ex3.TabIndex = 31
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources._8
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(12, 37)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(198, 90)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Vendors"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Ex6
        '
        Me.Ex6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex6.Animate = True
        Me.Ex6.AutoLayout = True
        Me.Ex6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex6.Collapsed = True
        Me.Ex6.CustomHeaderSettings.Margin = 0
        Me.Ex6.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex6.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex6.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex6.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex6.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex6.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex6.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex6.CustomHeaderSettings.TitleRadius = 5
        Me.Ex6.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex6.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex6.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex6.ExpandedHeight = 138
        Me.Ex6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex6.Items.AddRange(New System.Windows.Forms.Control() {Me.Button3})
        Me.Ex6.Location = New System.Drawing.Point(12, 47)
        Me.Ex6.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex6.Name = "Ex6"
        Me.Ex6.Size = New System.Drawing.Size(196, 23)
        Me.Ex6.TabIndex = 32
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources._3
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(12, 37)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(198, 90)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Customers"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Ex9
        '
        Me.Ex9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex9.Animate = True
        Me.Ex9.AutoLayout = True
        Me.Ex9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex9.Collapsed = True
        Me.Ex9.CustomHeaderSettings.Margin = 0
        Me.Ex9.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex9.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex9.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex9.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex9.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex9.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex9.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex9.CustomHeaderSettings.TitleRadius = 5
        Me.Ex9.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex9.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex9.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex9.ExpandedHeight = 138
        Me.Ex9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex9.Items.AddRange(New System.Windows.Forms.Control() {Me.Button9})
        Me.Ex9.Location = New System.Drawing.Point(12, 82)
        Me.Ex9.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex9.Name = "Ex9"
        Me.Ex9.Size = New System.Drawing.Size(196, 23)
        Me.Ex9.TabIndex = 35
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources._7
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(12, 37)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(198, 90)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "Accounts Register"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TaskPane2
        '
        Me.TaskPane2.AutoScrollMargin = New System.Drawing.Size(12, 12)
        Me.TaskPane2.CustomSettings.GradientEndColor = System.Drawing.Color.Lavender
        Me.TaskPane2.CustomSettings.GradientStartColor = System.Drawing.Color.Lavender
        Me.TaskPane2.Dock = System.Windows.Forms.DockStyle.Left
        Me.TaskPane2.Expandos.AddRange(New XPExplorerBar.Expando() {Me.Ex2, Me.Ex5, Me.Ex8})
        Me.TaskPane2.Location = New System.Drawing.Point(220, 0)
        Me.TaskPane2.Name = "TaskPane2"
        Me.TaskPane2.Size = New System.Drawing.Size(220, 455)
        Me.TaskPane2.TabIndex = 8
        Me.TaskPane2.Text = "TaskPane2"
        '
        'Ex2
        '
        Me.Ex2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex2.Animate = True
        Me.Ex2.AutoLayout = True
        Me.Ex2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex2.Collapsed = True
        Me.Ex2.CustomHeaderSettings.Margin = 0
        Me.Ex2.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex2.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex2.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex2.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex2.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex2.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex2.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex2.CustomHeaderSettings.TitleRadius = 5
        Me.Ex2.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex2.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex2.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex2.ExpandedHeight = 138
        Me.Ex2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex2.Items.AddRange(New System.Windows.Forms.Control() {Me.Button2})
        Me.Ex2.Location = New System.Drawing.Point(12, 12)
        Me.Ex2.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex2.Name = "Ex2"
        Me.Ex2.Size = New System.Drawing.Size(196, 23)
        Me.Ex2.TabIndex = 28
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources._2
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(12, 37)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(198, 90)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Sales Return"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Ex5
        '
        Me.Ex5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex5.Animate = True
        Me.Ex5.AutoLayout = True
        Me.Ex5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex5.Collapsed = True
        Me.Ex5.CustomHeaderSettings.Margin = 0
        Me.Ex5.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex5.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex5.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex5.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex5.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex5.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex5.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex5.CustomHeaderSettings.TitleRadius = 5
        Me.Ex5.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex5.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex5.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex5.ExpandedHeight = 138
        Me.Ex5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex5.Items.AddRange(New System.Windows.Forms.Control() {Me.Button5})
        Me.Ex5.Location = New System.Drawing.Point(12, 47)
        Me.Ex5.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex5.Name = "Ex5"
        Me.Ex5.Size = New System.Drawing.Size(196, 23)
        Me.Ex5.TabIndex = 30
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources._5
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(12, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(198, 90)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Purchase Return"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Ex8
        '
        Me.Ex8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex8.Animate = True
        Me.Ex8.AutoLayout = True
        Me.Ex8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex8.Collapsed = True
        Me.Ex8.CustomHeaderSettings.Margin = 0
        Me.Ex8.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex8.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex8.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex8.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex8.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex8.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex8.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex8.CustomHeaderSettings.TitleRadius = 5
        Me.Ex8.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex8.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex8.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex8.ExpandedHeight = 138
        Me.Ex8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex8.Items.AddRange(New System.Windows.Forms.Control() {Me.Button8})
        Me.Ex8.Location = New System.Drawing.Point(12, 82)
        Me.Ex8.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex8.Name = "Ex8"
        Me.Ex8.Size = New System.Drawing.Size(196, 23)
        Me.Ex8.TabIndex = 34
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources._6
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(12, 37)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(198, 90)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Damage Stock"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TaskPane1
        '
        Me.TaskPane1.AutoScrollMargin = New System.Drawing.Size(12, 12)
        Me.TaskPane1.CustomSettings.GradientEndColor = System.Drawing.Color.Lavender
        Me.TaskPane1.CustomSettings.GradientStartColor = System.Drawing.Color.Lavender
        Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TaskPane1.Expandos.AddRange(New XPExplorerBar.Expando() {Me.Ex1, Me.Ex4, Me.Ex7})
        Me.TaskPane1.Location = New System.Drawing.Point(0, 0)
        Me.TaskPane1.Name = "TaskPane1"
        Me.TaskPane1.Size = New System.Drawing.Size(220, 455)
        Me.TaskPane1.TabIndex = 7
        Me.TaskPane1.Text = "TaskPane1"
        '
        'Ex1
        '
        Me.Ex1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex1.Animate = True
        Me.Ex1.AutoLayout = True
        Me.Ex1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex1.Collapsed = True
        Me.Ex1.CustomHeaderSettings.Margin = 0
        Me.Ex1.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex1.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex1.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex1.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex1.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex1.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex1.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex1.CustomHeaderSettings.TitleRadius = 5
        Me.Ex1.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex1.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex1.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex1.ExpandedHeight = 138
        Me.Ex1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex1.Items.AddRange(New System.Windows.Forms.Control() {Me.btnSalesInvoice})
        Me.Ex1.Location = New System.Drawing.Point(12, 12)
        Me.Ex1.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex1.Name = "Ex1"
        Me.Ex1.Size = New System.Drawing.Size(196, 23)
        Me.Ex1.TabIndex = 27
        '
        'btnSalesInvoice
        '
        Me.btnSalesInvoice.BackgroundImage = My.Resources.Resources._1
        Me.btnSalesInvoice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalesInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalesInvoice.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesInvoice.ForeColor = System.Drawing.Color.White
        Me.btnSalesInvoice.Location = New System.Drawing.Point(12, 37)
        Me.btnSalesInvoice.Name = "btnSalesInvoice"
        Me.btnSalesInvoice.Size = New System.Drawing.Size(198, 90)
        Me.btnSalesInvoice.TabIndex = 0
        Me.btnSalesInvoice.Text = "Sales Invoice"
        Me.btnSalesInvoice.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSalesInvoice.UseVisualStyleBackColor = True
        '
        'Ex4
        '
        Me.Ex4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex4.Animate = True
        Me.Ex4.AutoLayout = True
        Me.Ex4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex4.Collapsed = True
        Me.Ex4.CustomHeaderSettings.Margin = 0
        Me.Ex4.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex4.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex4.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex4.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex4.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex4.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex4.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex4.CustomHeaderSettings.TitleRadius = 5
        Me.Ex4.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex4.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex4.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex4.ExpandedHeight = 138
        Me.Ex4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex4.Items.AddRange(New System.Windows.Forms.Control() {Me.Button4})
        Me.Ex4.Location = New System.Drawing.Point(12, 47)
        Me.Ex4.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex4.Name = "Ex4"
        Me.Ex4.Size = New System.Drawing.Size(196, 23)
        Me.Ex4.TabIndex = 29
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources._4
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(12, 37)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(198, 90)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Purchase Invoice"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Ex7
        '
        Me.Ex7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ex7.Animate = True
        Me.Ex7.AutoLayout = True
        Me.Ex7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex7.Collapsed = True
        Me.Ex7.CustomHeaderSettings.Margin = 0
        Me.Ex7.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex7.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.SteelBlue
        Me.Ex7.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.LightSteelBlue
        Me.Ex7.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ex7.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex7.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Transparent
        Me.Ex7.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex7.CustomHeaderSettings.TitleRadius = 5
        Me.Ex7.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Ex7.CustomSettings.NormalBorderColor = System.Drawing.Color.Transparent
        Me.Ex7.CustomSettings.SpecialBorderColor = System.Drawing.Color.Transparent
        Me.Ex7.ExpandedHeight = 138
        Me.Ex7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Ex7.Items.AddRange(New System.Windows.Forms.Control() {Me.Button7})
        Me.Ex7.Location = New System.Drawing.Point(12, 82)
        Me.Ex7.Margin = New System.Windows.Forms.Padding(0)
        Me.Ex7.Name = "Ex7"
        Me.Ex7.Size = New System.Drawing.Size(196, 23)
        Me.Ex7.TabIndex = 33
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources._9
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(12, 37)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(198, 90)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Items In Stock"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDateTime)
        Me.GroupBox1.Controls.Add(Me.lblUserName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 455)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(959, 117)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.Location = New System.Drawing.Point(26, 68)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(75, 16)
        Me.lblDateTime.TabIndex = 4
        Me.lblDateTime.Text = "Today is :"
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.Location = New System.Drawing.Point(26, 40)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(172, 18)
        Me.lblUserName.TabIndex = 3
        Me.lblUserName.Text = "Demo Administrator"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Welcome"
        '
        'frmQuickLaunch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(959, 742)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmQuickLaunch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.TaskPane3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaskPane3.ResumeLayout(False)
        CType(Me.Ex3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex3.ResumeLayout(False)
        CType(Me.Ex6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex6.ResumeLayout(False)
        CType(Me.Ex9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex9.ResumeLayout(False)
        CType(Me.TaskPane2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaskPane2.ResumeLayout(False)
        CType(Me.Ex2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex2.ResumeLayout(False)
        CType(Me.Ex5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex5.ResumeLayout(False)
        CType(Me.Ex8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex8.ResumeLayout(False)
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaskPane1.ResumeLayout(False)
        CType(Me.Ex1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex1.ResumeLayout(False)
        CType(Me.Ex4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex4.ResumeLayout(False)
        CType(Me.Ex7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ex7.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TaskPane3 As XPExplorerBar.TaskPane
    Friend WithEvents Ex3 As XPExplorerBar.Expando
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Ex6 As XPExplorerBar.Expando
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Ex9 As XPExplorerBar.Expando
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TaskPane2 As XPExplorerBar.TaskPane
    Friend WithEvents Ex2 As XPExplorerBar.Expando
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Ex5 As XPExplorerBar.Expando
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Ex8 As XPExplorerBar.Expando
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TaskPane1 As XPExplorerBar.TaskPane
    Friend WithEvents Ex1 As XPExplorerBar.Expando
    Friend WithEvents btnSalesInvoice As System.Windows.Forms.Button
    Friend WithEvents Ex4 As XPExplorerBar.Expando
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Ex7 As XPExplorerBar.Expando
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
