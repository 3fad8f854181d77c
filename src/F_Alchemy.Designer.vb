<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Alchemy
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
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Alchemy))
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.ShipDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlchemyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlchemyTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.AlchemyTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Msearch = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CB_Alchemy = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.解锁DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.说明DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.消耗索菲亚DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.成品DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.产物IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.变性素材DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.所需技能DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.炼金等级DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.基本素材名称对象DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.基本素材IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.基础成功率DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.变性方针DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Alchemy = New System.Windows.Forms.DataGridView()
        Me.T_search = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlchemyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Alchemy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShipDataSetBindingSource
        '
        Me.ShipDataSetBindingSource.DataSource = Me.ShipDataSet
        Me.ShipDataSetBindingSource.Position = 0
        '
        'AlchemyBindingSource
        '
        Me.AlchemyBindingSource.DataMember = "Alchemy"
        Me.AlchemyBindingSource.DataSource = Me.ShipDataSet
        '
        'AlchemyTableAdapter
        '
        Me.AlchemyTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AlchemyBindingSource, "说明", True))
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(128, 89)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(770, 22)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "质变说明："
        '
        'T_Msearch
        '
        Me.T_Msearch.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_Msearch.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_Msearch.Location = New System.Drawing.Point(536, 31)
        Me.T_Msearch.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Msearch.Name = "T_Msearch"
        Me.T_Msearch.Size = New System.Drawing.Size(224, 31)
        Me.T_Msearch.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(413, 35)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 24)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "基本素材搜索"
        '
        'CB_Alchemy
        '
        Me.CB_Alchemy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Alchemy.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_Alchemy.FormattingEnabled = True
        Me.CB_Alchemy.Items.AddRange(New Object() {"全部", "特殊精炼", "耐久度恢复", "耐久度强化", "攻防变换", "攻击力强化", "防御力强化", "大炮贯通力强化", "追加装甲值强化", "变异", "复制", "激发特性", "索非亚觉醒"})
        Me.CB_Alchemy.Location = New System.Drawing.Point(126, 31)
        Me.CB_Alchemy.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Alchemy.Name = "CB_Alchemy"
        Me.CB_Alchemy.Size = New System.Drawing.Size(241, 32)
        Me.CB_Alchemy.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 24)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "变性方针"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AlchemyBindingSource, "解锁", True))
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(128, 129)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(770, 22)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "简介："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(30, 89)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "质变说明："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(30, 129)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 24)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "解锁方式："
        '
        '解锁DataGridViewTextBoxColumn
        '
        Me.解锁DataGridViewTextBoxColumn.DataPropertyName = "解锁"
        Me.解锁DataGridViewTextBoxColumn.HeaderText = "解锁"
        Me.解锁DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.解锁DataGridViewTextBoxColumn.Name = "解锁DataGridViewTextBoxColumn"
        Me.解锁DataGridViewTextBoxColumn.ReadOnly = True
        Me.解锁DataGridViewTextBoxColumn.Visible = False
        Me.解锁DataGridViewTextBoxColumn.Width = 150
        '
        '说明DataGridViewTextBoxColumn
        '
        Me.说明DataGridViewTextBoxColumn.DataPropertyName = "说明"
        Me.说明DataGridViewTextBoxColumn.HeaderText = "说明"
        Me.说明DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.说明DataGridViewTextBoxColumn.Name = "说明DataGridViewTextBoxColumn"
        Me.说明DataGridViewTextBoxColumn.ReadOnly = True
        Me.说明DataGridViewTextBoxColumn.Visible = False
        Me.说明DataGridViewTextBoxColumn.Width = 150
        '
        '消耗索菲亚DataGridViewTextBoxColumn
        '
        Me.消耗索菲亚DataGridViewTextBoxColumn.DataPropertyName = "消耗索菲亚"
        Me.消耗索菲亚DataGridViewTextBoxColumn.HeaderText = "消耗索菲亚"
        Me.消耗索菲亚DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.消耗索菲亚DataGridViewTextBoxColumn.Name = "消耗索菲亚DataGridViewTextBoxColumn"
        Me.消耗索菲亚DataGridViewTextBoxColumn.ReadOnly = True
        Me.消耗索菲亚DataGridViewTextBoxColumn.Width = 55
        '
        '成品DataGridViewTextBoxColumn
        '
        Me.成品DataGridViewTextBoxColumn.DataPropertyName = "成品"
        Me.成品DataGridViewTextBoxColumn.HeaderText = "成品"
        Me.成品DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.成品DataGridViewTextBoxColumn.Name = "成品DataGridViewTextBoxColumn"
        Me.成品DataGridViewTextBoxColumn.ReadOnly = True
        Me.成品DataGridViewTextBoxColumn.Width = 186
        '
        '产物IDDataGridViewTextBoxColumn
        '
        Me.产物IDDataGridViewTextBoxColumn.DataPropertyName = "产物ID"
        Me.产物IDDataGridViewTextBoxColumn.HeaderText = "产物ID"
        Me.产物IDDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.产物IDDataGridViewTextBoxColumn.Name = "产物IDDataGridViewTextBoxColumn"
        Me.产物IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.产物IDDataGridViewTextBoxColumn.Visible = False
        Me.产物IDDataGridViewTextBoxColumn.Width = 150
        '
        '变性素材DataGridViewTextBoxColumn
        '
        Me.变性素材DataGridViewTextBoxColumn.DataPropertyName = "变性素材"
        Me.变性素材DataGridViewTextBoxColumn.HeaderText = "变性素材"
        Me.变性素材DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.变性素材DataGridViewTextBoxColumn.Name = "变性素材DataGridViewTextBoxColumn"
        Me.变性素材DataGridViewTextBoxColumn.ReadOnly = True
        Me.变性素材DataGridViewTextBoxColumn.Width = 340
        '
        '所需技能DataGridViewTextBoxColumn
        '
        Me.所需技能DataGridViewTextBoxColumn.DataPropertyName = "所需技能"
        Me.所需技能DataGridViewTextBoxColumn.HeaderText = "所需技能"
        Me.所需技能DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.所需技能DataGridViewTextBoxColumn.Name = "所需技能DataGridViewTextBoxColumn"
        Me.所需技能DataGridViewTextBoxColumn.ReadOnly = True
        Me.所需技能DataGridViewTextBoxColumn.Width = 60
        '
        '炼金等级DataGridViewTextBoxColumn
        '
        Me.炼金等级DataGridViewTextBoxColumn.DataPropertyName = "炼金等级"
        Me.炼金等级DataGridViewTextBoxColumn.HeaderText = "炼金等级"
        Me.炼金等级DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.炼金等级DataGridViewTextBoxColumn.Name = "炼金等级DataGridViewTextBoxColumn"
        Me.炼金等级DataGridViewTextBoxColumn.ReadOnly = True
        Me.炼金等级DataGridViewTextBoxColumn.Width = 40
        '
        '基本素材名称对象DataGridViewTextBoxColumn
        '
        Me.基本素材名称对象DataGridViewTextBoxColumn.DataPropertyName = "基本素材名称（对象）"
        Me.基本素材名称对象DataGridViewTextBoxColumn.HeaderText = "基本素材名称（对象）"
        Me.基本素材名称对象DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.基本素材名称对象DataGridViewTextBoxColumn.Name = "基本素材名称对象DataGridViewTextBoxColumn"
        Me.基本素材名称对象DataGridViewTextBoxColumn.ReadOnly = True
        Me.基本素材名称对象DataGridViewTextBoxColumn.Width = 146
        '
        '基本素材IDDataGridViewTextBoxColumn
        '
        Me.基本素材IDDataGridViewTextBoxColumn.DataPropertyName = "基本素材ID"
        Me.基本素材IDDataGridViewTextBoxColumn.HeaderText = "基本素材ID"
        Me.基本素材IDDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.基本素材IDDataGridViewTextBoxColumn.Name = "基本素材IDDataGridViewTextBoxColumn"
        Me.基本素材IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.基本素材IDDataGridViewTextBoxColumn.Visible = False
        Me.基本素材IDDataGridViewTextBoxColumn.Width = 150
        '
        '基础成功率DataGridViewTextBoxColumn
        '
        Me.基础成功率DataGridViewTextBoxColumn.DataPropertyName = "基础成功率"
        Me.基础成功率DataGridViewTextBoxColumn.HeaderText = "基础成功率"
        Me.基础成功率DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.基础成功率DataGridViewTextBoxColumn.Name = "基础成功率DataGridViewTextBoxColumn"
        Me.基础成功率DataGridViewTextBoxColumn.ReadOnly = True
        Me.基础成功率DataGridViewTextBoxColumn.Width = 50
        '
        '变性方针DataGridViewTextBoxColumn
        '
        Me.变性方针DataGridViewTextBoxColumn.DataPropertyName = "变性方针"
        Me.变性方针DataGridViewTextBoxColumn.HeaderText = "变性方针"
        Me.变性方针DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.变性方针DataGridViewTextBoxColumn.Name = "变性方针DataGridViewTextBoxColumn"
        Me.变性方针DataGridViewTextBoxColumn.ReadOnly = True
        Me.变性方针DataGridViewTextBoxColumn.Width = 95
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 120
        '
        'DGV_Alchemy
        '
        Me.DGV_Alchemy.AllowUserToAddRows = False
        Me.DGV_Alchemy.AllowUserToDeleteRows = False
        Me.DGV_Alchemy.AllowUserToResizeRows = False
        Me.DGV_Alchemy.AutoGenerateColumns = False
        Me.DGV_Alchemy.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_Alchemy.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Alchemy.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Alchemy.ColumnHeadersHeight = 40
        Me.DGV_Alchemy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_Alchemy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.变性方针DataGridViewTextBoxColumn, Me.基础成功率DataGridViewTextBoxColumn, Me.基本素材IDDataGridViewTextBoxColumn, Me.基本素材名称对象DataGridViewTextBoxColumn, Me.炼金等级DataGridViewTextBoxColumn, Me.所需技能DataGridViewTextBoxColumn, Me.变性素材DataGridViewTextBoxColumn, Me.产物IDDataGridViewTextBoxColumn, Me.成品DataGridViewTextBoxColumn, Me.消耗索菲亚DataGridViewTextBoxColumn, Me.说明DataGridViewTextBoxColumn, Me.解锁DataGridViewTextBoxColumn})
        Me.DGV_Alchemy.DataSource = Me.AlchemyBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Alchemy.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Alchemy.Location = New System.Drawing.Point(13, 177)
        Me.DGV_Alchemy.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_Alchemy.MultiSelect = False
        Me.DGV_Alchemy.Name = "DGV_Alchemy"
        Me.DGV_Alchemy.ReadOnly = True
        Me.DGV_Alchemy.RowHeadersVisible = False
        Me.DGV_Alchemy.RowHeadersWidth = 62
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Alchemy.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Alchemy.RowTemplate.Height = 23
        Me.DGV_Alchemy.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Alchemy.Size = New System.Drawing.Size(1491, 546)
        Me.DGV_Alchemy.TabIndex = 6
        '
        'T_search
        '
        Me.T_search.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_search.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_search.Location = New System.Drawing.Point(899, 31)
        Me.T_search.Margin = New System.Windows.Forms.Padding(4)
        Me.T_search.Name = "T_search"
        Me.T_search.Size = New System.Drawing.Size(224, 31)
        Me.T_search.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(809, 35)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 24)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "成品搜索"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(935, 103)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(442, 48)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "注：仅在成品为装备品的情况下，可双击成品装备名，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "打开装备搜索定位查看属性。"
        '
        'F_Alchemy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1514, 733)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_search)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_Alchemy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Msearch)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DGV_Alchemy)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_Alchemy"
        Me.Text = "质变炼金"
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlchemyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Alchemy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShipDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents AlchemyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlchemyTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.AlchemyTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Msearch As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CB_Alchemy As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 解锁DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 说明DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 消耗索菲亚DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 成品DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 产物IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 变性素材DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 所需技能DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 炼金等级DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 基本素材名称对象DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 基本素材IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 基础成功率DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 变性方针DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Alchemy As System.Windows.Forms.DataGridView
    Friend WithEvents T_search As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
