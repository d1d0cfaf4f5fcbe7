<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountRegister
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.TaskPane1 = New XPExplorerBar.TaskPane
        Me.Expando1 = New XPExplorerBar.Expando
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.btnAddIncome = New System.Windows.Forms.ToolStripButton
        Me.btnAddExpenses = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnClose = New System.Windows.Forms.ToolStripButton
        Me.dgrdAccountRegister = New System.Windows.Forms.DataGridView
        Me.AccountRegisterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet
        Me.AccountRegisterTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.AccountRegisterTableAdapter
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaskPane1.SuspendLayout()
        CType(Me.Expando1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Expando1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.dgrdAccountRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountRegisterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(860, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripLabel1.Text = "Accounts Register"
        '
        'TaskPane1
        '
        Me.TaskPane1.AutoScrollMargin = New System.Drawing.Size(12, 12)
        Me.TaskPane1.CustomSettings.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TaskPane1.CustomSettings.GradientEndColor = System.Drawing.Color.White
        Me.TaskPane1.CustomSettings.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaskPane1.Expandos.AddRange(New XPExplorerBar.Expando() {Me.Expando1})
        Me.TaskPane1.Location = New System.Drawing.Point(0, 25)
        Me.TaskPane1.Name = "TaskPane1"
        Me.TaskPane1.Size = New System.Drawing.Size(860, 85)
        Me.TaskPane1.TabIndex = 3
        Me.TaskPane1.Text = "TaskPane1"
        '
        'Expando1
        '
        Me.Expando1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Expando1.CustomHeaderSettings.Margin = 1
        Me.Expando1.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.White
        Me.Expando1.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.White
        Me.Expando1.ExpandedHeight = 60
        Me.Expando1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Expando1.Items.AddRange(New System.Windows.Forms.Control() {Me.ToolStrip2})
        Me.Expando1.Location = New System.Drawing.Point(12, 12)
        Me.Expando1.Margin = New System.Windows.Forms.Padding(0)
        Me.Expando1.Name = "Expando1"
        Me.Expando1.Size = New System.Drawing.Size(836, 60)
        Me.Expando1.TabIndex = 0
        Me.Expando1.Text = "Expando1"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddIncome, Me.btnAddExpenses, Me.ToolStripSeparator1, Me.btnClose})
        Me.ToolStrip2.Location = New System.Drawing.Point(1, 23)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(834, 37)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnAddIncome
        '
        Me.btnAddIncome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddIncome.ForeColor = System.Drawing.Color.White
        Me.btnAddIncome.Image = My.Resources.Resources.Button
        Me.btnAddIncome.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAddIncome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddIncome.Name = "btnAddIncome"
        Me.btnAddIncome.Size = New System.Drawing.Size(113, 34)
        Me.btnAddIncome.Text = "Add &Income"
        Me.btnAddIncome.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddExpenses.ForeColor = System.Drawing.Color.White
        Me.btnAddExpenses.Image = My.Resources.Resources.Button
        Me.btnAddExpenses.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAddExpenses.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddExpenses.Name = "btnAddExpenses"
        Me.btnAddExpenses.Size = New System.Drawing.Size(113, 34)
        Me.btnAddExpenses.Text = "Add &Expenses"
        Me.btnAddExpenses.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.Button
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(113, 34)
        Me.btnClose.Text = "&Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'dgrdAccountRegister
        '
        Me.dgrdAccountRegister.AllowUserToAddRows = False
        Me.dgrdAccountRegister.AllowUserToDeleteRows = False
        Me.dgrdAccountRegister.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgrdAccountRegister.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrdAccountRegister.DataSource = Me.AccountRegisterBindingSource
        Me.dgrdAccountRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgrdAccountRegister.Location = New System.Drawing.Point(0, 110)
        Me.dgrdAccountRegister.Name = "dgrdAccountRegister"
        Me.dgrdAccountRegister.ReadOnly = True
        Me.dgrdAccountRegister.Size = New System.Drawing.Size(860, 420)
        Me.dgrdAccountRegister.TabIndex = 12
        '
        'AccountRegisterBindingSource
        '
        Me.AccountRegisterBindingSource.DataMember = "AccountRegister"
        Me.AccountRegisterBindingSource.DataSource = Me.PharmacyPro12DataSet
        '
        'PharmacyPro12DataSet
        '
        Me.PharmacyPro12DataSet.DataSetName = "PharmacyPro12DataSet"
        Me.PharmacyPro12DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountRegisterTableAdapter
        '
        Me.AccountRegisterTableAdapter.ClearBeforeFill = True
        '
        'frmAccountRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 530)
        Me.Controls.Add(Me.dgrdAccountRegister)
        Me.Controls.Add(Me.TaskPane1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmAccountRegister"
        Me.Text = "Accounts Register"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaskPane1.ResumeLayout(False)
        CType(Me.Expando1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Expando1.ResumeLayout(False)
        Me.Expando1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.dgrdAccountRegister, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountRegisterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TaskPane1 As XPExplorerBar.TaskPane
    Friend WithEvents Expando1 As XPExplorerBar.Expando
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAddIncome As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAddExpenses As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgrdAccountRegister As System.Windows.Forms.DataGridView
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
    Friend WithEvents AccountRegisterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountRegisterTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.AccountRegisterTableAdapter
End Class
