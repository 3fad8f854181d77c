<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_cityShop
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_cityShop))
        Me.LB_city = New System.Windows.Forms.ListBox()
        Me.CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.CityTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter()
        Me.DGV_items = New System.Windows.Forms.DataGridView()
        Me.Items中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemType中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.city_中文 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.发展度DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年代DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.说明DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemShop查询BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemShop_查询TableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.itemShop_查询TableAdapter()
        Me.T_city = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_item = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_items, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemShop查询BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_city
        '
        Me.LB_city.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_city.DataSource = Me.CityBindingSource
        Me.LB_city.DisplayMember = "中文"
        Me.LB_city.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_city.FormattingEnabled = True
        Me.LB_city.ItemHeight = 15
        Me.LB_city.Location = New System.Drawing.Point(2, 39)
        Me.LB_city.Name = "LB_city"
        Me.LB_city.Size = New System.Drawing.Size(120, 439)
        Me.LB_city.TabIndex = 0
        Me.LB_city.ValueMember = "ID"
        '
        'CityBindingSource
        '
        Me.CityBindingSource.DataMember = "city"
        Me.CityBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CityTableAdapter
        '
        Me.CityTableAdapter.ClearBeforeFill = True
        '
        'DGV_items
        '
        Me.DGV_items.AllowUserToAddRows = False
        Me.DGV_items.AllowUserToDeleteRows = False
        Me.DGV_items.AllowUserToResizeRows = False
        Me.DGV_items.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_items.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_items.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_items.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_items.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Items中文DataGridViewTextBoxColumn, Me.ItemType中文DataGridViewTextBoxColumn, Me.city_中文, Me.发展度DataGridViewTextBoxColumn, Me.年代DataGridViewTextBoxColumn, Me.说明DataGridViewTextBoxColumn})
        Me.DGV_items.DataSource = Me.ItemShop查询BindingSource
        Me.DGV_items.Location = New System.Drawing.Point(128, 39)
        Me.DGV_items.MultiSelect = False
        Me.DGV_items.Name = "DGV_items"
        Me.DGV_items.ReadOnly = True
        Me.DGV_items.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DGV_items.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_items.RowTemplate.Height = 23
        Me.DGV_items.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_items.Size = New System.Drawing.Size(925, 439)
        Me.DGV_items.TabIndex = 5
        '
        'Items中文DataGridViewTextBoxColumn
        '
        Me.Items中文DataGridViewTextBoxColumn.DataPropertyName = "items_中文"
        Me.Items中文DataGridViewTextBoxColumn.HeaderText = "名称"
        Me.Items中文DataGridViewTextBoxColumn.Name = "Items中文DataGridViewTextBoxColumn"
        Me.Items中文DataGridViewTextBoxColumn.ReadOnly = True
        Me.Items中文DataGridViewTextBoxColumn.Width = 120
        '
        'ItemType中文DataGridViewTextBoxColumn
        '
        Me.ItemType中文DataGridViewTextBoxColumn.DataPropertyName = "itemType_中文"
        Me.ItemType中文DataGridViewTextBoxColumn.HeaderText = "类型"
        Me.ItemType中文DataGridViewTextBoxColumn.Name = "ItemType中文DataGridViewTextBoxColumn"
        Me.ItemType中文DataGridViewTextBoxColumn.ReadOnly = True
        '
        'city_中文
        '
        Me.city_中文.DataPropertyName = "city_中文"
        Me.city_中文.HeaderText = "城市"
        Me.city_中文.Name = "city_中文"
        Me.city_中文.ReadOnly = True
        '
        '发展度DataGridViewTextBoxColumn
        '
        Me.发展度DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.发展度DataGridViewTextBoxColumn.DataPropertyName = "发展度"
        Me.发展度DataGridViewTextBoxColumn.HeaderText = "发展度"
        Me.发展度DataGridViewTextBoxColumn.Name = "发展度DataGridViewTextBoxColumn"
        Me.发展度DataGridViewTextBoxColumn.ReadOnly = True
        Me.发展度DataGridViewTextBoxColumn.Width = 50
        '
        '年代DataGridViewTextBoxColumn
        '
        Me.年代DataGridViewTextBoxColumn.DataPropertyName = "年代"
        Me.年代DataGridViewTextBoxColumn.HeaderText = "年代"
        Me.年代DataGridViewTextBoxColumn.Name = "年代DataGridViewTextBoxColumn"
        Me.年代DataGridViewTextBoxColumn.ReadOnly = True
        '
        '说明DataGridViewTextBoxColumn
        '
        Me.说明DataGridViewTextBoxColumn.DataPropertyName = "说明"
        Me.说明DataGridViewTextBoxColumn.HeaderText = "说明"
        Me.说明DataGridViewTextBoxColumn.Name = "说明DataGridViewTextBoxColumn"
        Me.说明DataGridViewTextBoxColumn.ReadOnly = True
        Me.说明DataGridViewTextBoxColumn.Width = 430
        '
        'ItemShop查询BindingSource
        '
        Me.ItemShop查询BindingSource.DataMember = "itemShop 查询"
        Me.ItemShop查询BindingSource.DataSource = Me.ShipDataSet
        '
        'ItemShop_查询TableAdapter
        '
        Me.ItemShop_查询TableAdapter.ClearBeforeFill = True
        '
        'T_city
        '
        Me.T_city.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_city.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_city.Location = New System.Drawing.Point(77, 9)
        Me.T_city.Name = "T_city"
        Me.T_city.Size = New System.Drawing.Size(120, 23)
        Me.T_city.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(-1, 495)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1003, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "注:1.城市名支持简体拼音头字母搜索和模糊搜索。道具支持模糊搜索。 2.城市搜索和道具搜索只会满足当前搜索项目，无法同时满足。 3.装备品可双击装备名称打开装备搜索界面查看属性。"
        '
        'T_item
        '
        Me.T_item.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_item.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_item.Location = New System.Drawing.Point(279, 9)
        Me.T_item.Name = "T_item"
        Me.T_item.Size = New System.Drawing.Size(120, 23)
        Me.T_item.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "城市搜索"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(220, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "道具搜索"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(421, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(422, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "关于投资可见物品：投资额=发展度*10。发展度需求小于10000的不需要投资。"
        '
        'F_cityShop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1061, 519)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_item)
        Me.Controls.Add(Me.T_city)
        Me.Controls.Add(Me.DGV_items)
        Me.Controls.Add(Me.LB_city)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_cityShop"
        Me.Text = "城市商店"
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_items, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemShop查询BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LB_city As ListBox
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents CityBindingSource As BindingSource
    Friend WithEvents CityTableAdapter As shipDataSetTableAdapters.cityTableAdapter
    Friend WithEvents DGV_items As DataGridView
    Friend WithEvents ItemShop查询BindingSource As BindingSource
    Friend WithEvents ItemShop_查询TableAdapter As shipDataSetTableAdapters.itemShop_查询TableAdapter
    Friend WithEvents T_city As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_item As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Items中文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemType中文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents city_中文 As DataGridViewTextBoxColumn
    Friend WithEvents 发展度DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 年代DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 说明DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Label4 As Label
End Class
