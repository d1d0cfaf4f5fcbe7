<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDamageStock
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.TaskPane1 = New XPExplorerBar.TaskPane
        Me.Expando1 = New XPExplorerBar.Expando
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.btnAddNew = New System.Windows.Forms.ToolStripButton
        Me.btnEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnClose = New System.Windows.Forms.ToolStripButton
        Me.dgrdDamageStock = New System.Windows.Forms.DataGridView
        Me.AdjustmentIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdjustmentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EnteredByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DamageStockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet
        Me.DamageStockTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.DamageStockTableAdapter
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaskPane1.SuspendLayout()
        CType(Me.Expando1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Expando1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.dgrdDamageStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DamageStockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(650, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(120, 22)
        Me.ToolStripLabel1.Text = "Damage Stock"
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
        Me.TaskPane1.Size = New System.Drawing.Size(650, 70)
        Me.TaskPane1.TabIndex = 4
        Me.TaskPane1.Text = "TaskPane1"
        '
        'Expando1
        '
        Me.Expando1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Expando1.Animate = True
        Me.Expando1.CustomHeaderSettings.Margin = 1
        Me.Expando1.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.White
        Me.Expando1.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.White
        Me.Expando1.ExpandedHeight = 60
        Me.Expando1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Expando1.Items.AddRange(New System.Windows.Forms.Control() {Me.ToolStrip2})
        Me.Expando1.Location = New System.Drawing.Point(12, 12)
        Me.Expando1.Margin = New System.Windows.Forms.Padding(0)
        Me.Expando1.Name = "Expando1"
        Me.Expando1.Size = New System.Drawing.Size(626, 60)
        Me.Expando1.TabIndex = 0
        Me.Expando1.Text = "Expando1"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddNew, Me.btnEdit, Me.ToolStripSeparator1, Me.btnClose})
        Me.ToolStrip2.Location = New System.Drawing.Point(1, 23)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(624, 37)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnAddNew
        '
        Me.btnAddNew.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNew.ForeColor = System.Drawing.Color.White
        Me.btnAddNew.Image = My.Resources.Resources.Button
        Me.btnAddNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAddNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(113, 34)
        Me.btnAddNew.Text = "Add New"
        Me.btnAddNew.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.btnAddNew.ToolTipText = "Add New (Ctrl + N)"
        '
        'btnEdit
        '
        Me.btnEdit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.White
        Me.btnEdit.Image = My.Resources.Resources.Button
        Me.btnEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(113, 34)
        Me.btnEdit.Text = "&Edit"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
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
        Me.btnClose.ToolTipText = "Close (Ctrl + C)"
        '
        'dgrdDamageStock
        '
        Me.dgrdDamageStock.AllowUserToAddRows = False
        Me.dgrdDamageStock.AllowUserToDeleteRows = False
        Me.dgrdDamageStock.AutoGenerateColumns = False
        Me.dgrdDamageStock.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgrdDamageStock.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgrdDamageStock.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgrdDamageStock.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrdDamageStock.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AdjustmentIdDataGridViewTextBoxColumn, Me.AdjustmentDateDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.EnteredByDataGridViewTextBoxColumn, Me.TotalAmountDataGridViewTextBoxColumn})
        Me.dgrdDamageStock.DataSource = Me.DamageStockBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgrdDamageStock.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgrdDamageStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgrdDamageStock.Location = New System.Drawing.Point(0, 95)
        Me.dgrdDamageStock.Name = "dgrdDamageStock"
        Me.dgrdDamageStock.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgrdDamageStock.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgrdDamageStock.Size = New System.Drawing.Size(650, 465)
        Me.dgrdDamageStock.StandardTab = True
        Me.dgrdDamageStock.TabIndex = 12
        '
        'AdjustmentIdDataGridViewTextBoxColumn
        '
        Me.AdjustmentIdDataGridViewTextBoxColumn.DataPropertyName = "AdjustmentId"
        Me.AdjustmentIdDataGridViewTextBoxColumn.HeaderText = "AdjustmentId"
        Me.AdjustmentIdDataGridViewTextBoxColumn.Name = "AdjustmentIdDataGridViewTextBoxColumn"
        Me.AdjustmentIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AdjustmentDateDataGridViewTextBoxColumn
        '
        Me.AdjustmentDateDataGridViewTextBoxColumn.DataPropertyName = "AdjustmentDate"
        Me.AdjustmentDateDataGridViewTextBoxColumn.HeaderText = "AdjustmentDate"
        Me.AdjustmentDateDataGridViewTextBoxColumn.Name = "AdjustmentDateDataGridViewTextBoxColumn"
        Me.AdjustmentDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EnteredByDataGridViewTextBoxColumn
        '
        Me.EnteredByDataGridViewTextBoxColumn.DataPropertyName = "EnteredBy"
        Me.EnteredByDataGridViewTextBoxColumn.HeaderText = "EnteredBy"
        Me.EnteredByDataGridViewTextBoxColumn.Name = "EnteredByDataGridViewTextBoxColumn"
        Me.EnteredByDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalAmountDataGridViewTextBoxColumn
        '
        Me.TotalAmountDataGridViewTextBoxColumn.DataPropertyName = "TotalAmount"
        Me.TotalAmountDataGridViewTextBoxColumn.HeaderText = "TotalAmount"
        Me.TotalAmountDataGridViewTextBoxColumn.Name = "TotalAmountDataGridViewTextBoxColumn"
        Me.TotalAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DamageStockBindingSource
        '
        Me.DamageStockBindingSource.DataMember = "DamageStock"
        Me.DamageStockBindingSource.DataSource = Me.PharmacyPro12DataSet
        '
        'PharmacyPro12DataSet
        '
        Me.PharmacyPro12DataSet.DataSetName = "PharmacyPro12DataSet"
        Me.PharmacyPro12DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DamageStockTableAdapter
        '
        Me.DamageStockTableAdapter.ClearBeforeFill = True
        '
        'frmDamageStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 560)
        Me.Controls.Add(Me.dgrdDamageStock)
        Me.Controls.Add(Me.TaskPane1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.KeyPreview = True
        Me.Name = "frmDamageStock"
        Me.Text = "Damage Stock"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaskPane1.ResumeLayout(False)
        CType(Me.Expando1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Expando1.ResumeLayout(False)
        Me.Expando1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.dgrdDamageStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DamageStockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TaskPane1 As XPExplorerBar.TaskPane
    Friend WithEvents Expando1 As XPExplorerBar.Expando
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgrdDamageStock As System.Windows.Forms.DataGridView
    Friend WithEvents AdjustmentIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdjustmentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnteredByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DamageStockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
    Friend WithEvents DamageStockTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.DamageStockTableAdapter
End Class
