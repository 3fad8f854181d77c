<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_trans
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_trans))
        Me.DGV_trans = New System.Windows.Forms.DataGridView()
        Me.中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.繁体DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.类型 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.CB_type = New System.Windows.Forms.ComboBox()
        Me.T_starName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShipDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.transTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.DGV_trans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_trans
        '
        Me.DGV_trans.AllowUserToAddRows = False
        Me.DGV_trans.AllowUserToDeleteRows = False
        Me.DGV_trans.AllowUserToOrderColumns = True
        Me.DGV_trans.AllowUserToResizeRows = False
        Me.DGV_trans.AutoGenerateColumns = False
        Me.DGV_trans.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.DGV_trans.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_trans.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_trans.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_trans.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_trans.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.中文DataGridViewTextBoxColumn, Me.繁体DataGridViewTextBoxColumn, Me.日文DataGridViewTextBoxColumn, Me.ENDataGridViewTextBoxColumn, Me.类型})
        Me.DGV_trans.DataSource = Me.TransBindingSource
        Me.DGV_trans.Location = New System.Drawing.Point(18, 57)
        Me.DGV_trans.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DGV_trans.MultiSelect = False
        Me.DGV_trans.Name = "DGV_trans"
        Me.DGV_trans.ReadOnly = True
        Me.DGV_trans.RowHeadersVisible = False
        Me.DGV_trans.RowHeadersWidth = 62
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_trans.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_trans.RowTemplate.Height = 23
        Me.DGV_trans.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_trans.Size = New System.Drawing.Size(1486, 585)
        Me.DGV_trans.TabIndex = 16
        '
        '中文DataGridViewTextBoxColumn
        '
        Me.中文DataGridViewTextBoxColumn.DataPropertyName = "中文"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.中文DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.中文DataGridViewTextBoxColumn.HeaderText = "简体"
        Me.中文DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.中文DataGridViewTextBoxColumn.Name = "中文DataGridViewTextBoxColumn"
        Me.中文DataGridViewTextBoxColumn.ReadOnly = True
        Me.中文DataGridViewTextBoxColumn.Width = 200
        '
        '繁体DataGridViewTextBoxColumn
        '
        Me.繁体DataGridViewTextBoxColumn.DataPropertyName = "繁体"
        Me.繁体DataGridViewTextBoxColumn.HeaderText = "繁体"
        Me.繁体DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.繁体DataGridViewTextBoxColumn.Name = "繁体DataGridViewTextBoxColumn"
        Me.繁体DataGridViewTextBoxColumn.ReadOnly = True
        Me.繁体DataGridViewTextBoxColumn.Width = 200
        '
        '日文DataGridViewTextBoxColumn
        '
        Me.日文DataGridViewTextBoxColumn.DataPropertyName = "日文"
        Me.日文DataGridViewTextBoxColumn.HeaderText = "日文"
        Me.日文DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.日文DataGridViewTextBoxColumn.Name = "日文DataGridViewTextBoxColumn"
        Me.日文DataGridViewTextBoxColumn.ReadOnly = True
        Me.日文DataGridViewTextBoxColumn.Width = 200
        '
        'ENDataGridViewTextBoxColumn
        '
        Me.ENDataGridViewTextBoxColumn.DataPropertyName = "EN"
        Me.ENDataGridViewTextBoxColumn.HeaderText = "EN"
        Me.ENDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ENDataGridViewTextBoxColumn.Name = "ENDataGridViewTextBoxColumn"
        Me.ENDataGridViewTextBoxColumn.ReadOnly = True
        Me.ENDataGridViewTextBoxColumn.Width = 300
        '
        '类型
        '
        Me.类型.DataPropertyName = "类型"
        Me.类型.HeaderText = "类型"
        Me.类型.MinimumWidth = 8
        Me.类型.Name = "类型"
        Me.类型.ReadOnly = True
        Me.类型.Width = 70
        '
        'TransBindingSource
        '
        Me.TransBindingSource.DataMember = "trans"
        Me.TransBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CB_type
        '
        Me.CB_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_type.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_type.FormattingEnabled = True
        Me.CB_type.Items.AddRange(New Object() {"全部", "船徽章", "船体装饰", "船只名称", "交易品", "造船素材", "装备品", "辅助帆", "追加装甲", "消耗品", "宠物"})
        Me.CB_type.Location = New System.Drawing.Point(92, 20)
        Me.CB_type.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_type.Name = "CB_type"
        Me.CB_type.Size = New System.Drawing.Size(156, 32)
        Me.CB_type.TabIndex = 21
        '
        'T_starName
        '
        Me.T_starName.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_starName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_starName.Location = New System.Drawing.Point(354, 16)
        Me.T_starName.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_starName.Name = "T_starName"
        Me.T_starName.Size = New System.Drawing.Size(180, 31)
        Me.T_starName.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 24)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 24)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "分类"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(266, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 24)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "名称查询"
        '
        'ShipDataSetBindingSource
        '
        Me.ShipDataSetBindingSource.DataSource = Me.ShipDataSet
        Me.ShipDataSetBindingSource.Position = 0
        '
        'TransTableAdapter
        '
        Me.TransTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(544, 21)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(316, 24)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "支持多语言查询，当前选择的语言为："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(855, 21)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 24)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "中文"
        '
        'F_trans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1512, 675)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_starName)
        Me.Controls.Add(Me.CB_type)
        Me.Controls.Add(Me.DGV_trans)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "F_trans"
        Me.Text = "各服名称对照查询"
        CType(Me.DGV_trans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGV_trans As DataGridView
    Friend WithEvents CB_type As ComboBox
    Friend WithEvents T_starName As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ShipDataSetBindingSource As BindingSource
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents TransBindingSource As BindingSource
    Friend WithEvents TransTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.transTableAdapter
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents 中文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 繁体DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 日文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ENDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 类型 As DataGridViewTextBoxColumn
End Class
