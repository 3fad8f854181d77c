<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Goods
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Goods))
        Me.LB_type2 = New System.Windows.Forms.ListBox()
        Me.GoodsTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New Global.DOL_ShipMaker.shipDataSet()
        Me.GoodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GoodsTypeTableAdapter = New Global.DOL_ShipMaker.shipDataSetTableAdapters.goodsTypeTableAdapter()
        Me.GoodsTableAdapter = New Global.DOL_ShipMaker.shipDataSetTableAdapters.goodsTableAdapter()
        Me.CityTableAdapter = New Global.DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter()
        Me.LB_type1 = New System.Windows.Forms.ListBox()
        Me.DGV_goods = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出处DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T_search = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_goodsfliter = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DGV_city = New System.Windows.Forms.DataGridView()
        Me.cityname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.投资 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年代2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CitynameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoodsIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.发展DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.投资DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.价格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.购买量DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.特产DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityGoodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CityGoodsTableAdapter = New Global.DOL_ShipMaker.shipDataSetTableAdapters.cityGoodsTableAdapter()
        CType(Me.GoodsTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_goods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_city, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityGoodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_type2
        '
        Me.LB_type2.DataSource = Me.GoodsTypeBindingSource
        Me.LB_type2.DisplayMember = "name"
        Me.LB_type2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_type2.FormattingEnabled = True
        Me.LB_type2.ItemHeight = 15
        Me.LB_type2.Location = New System.Drawing.Point(12, 96)
        Me.LB_type2.Name = "LB_type2"
        Me.LB_type2.Size = New System.Drawing.Size(93, 229)
        Me.LB_type2.TabIndex = 1
        Me.LB_type2.ValueMember = "ID"
        '
        'GoodsTypeBindingSource
        '
        Me.GoodsTypeBindingSource.DataMember = "goodsType"
        Me.GoodsTypeBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GoodsBindingSource
        '
        Me.GoodsBindingSource.DataMember = "goods"
        Me.GoodsBindingSource.DataSource = Me.ShipDataSet
        '
        'CityBindingSource
        '
        Me.CityBindingSource.DataMember = "city"
        Me.CityBindingSource.DataSource = Me.ShipDataSet
        '
        'GoodsTypeTableAdapter
        '
        Me.GoodsTypeTableAdapter.ClearBeforeFill = True
        '
        'GoodsTableAdapter
        '
        Me.GoodsTableAdapter.ClearBeforeFill = True
        '
        'CityTableAdapter
        '
        Me.CityTableAdapter.ClearBeforeFill = True
        '
        'LB_type1
        '
        Me.LB_type1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_type1.FormattingEnabled = True
        Me.LB_type1.ItemHeight = 15
        Me.LB_type1.Items.AddRange(New Object() {"所有", "1*", "2*", "3*", "4*"})
        Me.LB_type1.Location = New System.Drawing.Point(12, 9)
        Me.LB_type1.Name = "LB_type1"
        Me.LB_type1.Size = New System.Drawing.Size(93, 79)
        Me.LB_type1.TabIndex = 0
        '
        'DGV_goods
        '
        Me.DGV_goods.AllowUserToAddRows = False
        Me.DGV_goods.AllowUserToDeleteRows = False
        Me.DGV_goods.AllowUserToResizeRows = False
        Me.DGV_goods.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGV_goods.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_goods.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_goods.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_goods.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.出处DataGridViewTextBoxColumn})
        Me.DGV_goods.DataSource = Me.GoodsBindingSource
        Me.DGV_goods.Location = New System.Drawing.Point(112, 35)
        Me.DGV_goods.MultiSelect = False
        Me.DGV_goods.Name = "DGV_goods"
        Me.DGV_goods.ReadOnly = True
        Me.DGV_goods.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DGV_goods.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_goods.RowTemplate.Height = 23
        Me.DGV_goods.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_goods.Size = New System.Drawing.Size(293, 302)
        Me.DGV_goods.TabIndex = 4
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "中文"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 160
        '
        '出处DataGridViewTextBoxColumn
        '
        Me.出处DataGridViewTextBoxColumn.DataPropertyName = "出处"
        Me.出处DataGridViewTextBoxColumn.HeaderText = "出处"
        Me.出处DataGridViewTextBoxColumn.Name = "出处DataGridViewTextBoxColumn"
        Me.出处DataGridViewTextBoxColumn.ReadOnly = True
        Me.出处DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'T_search
        '
        Me.T_search.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_search.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_search.Location = New System.Drawing.Point(147, 8)
        Me.T_search.Name = "T_search"
        Me.T_search.Size = New System.Drawing.Size(114, 23)
        Me.T_search.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "搜索"
        '
        'CB_goodsfliter
        '
        Me.CB_goodsfliter.AutoSize = True
        Me.CB_goodsfliter.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_goodsfliter.Location = New System.Drawing.Point(285, 13)
        Me.CB_goodsfliter.Name = "CB_goodsfliter"
        Me.CB_goodsfliter.Size = New System.Drawing.Size(122, 19)
        Me.CB_goodsfliter.TabIndex = 7
        Me.CB_goodsfliter.Text = "仅显示城市交易品"
        Me.CB_goodsfliter.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoEllipsis = True
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 340)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(424, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "注：1.搜索支持关键字和头字母搜索。 2.双击城市名可打开地图定位城市位置。"
        '
        'DGV_city
        '
        Me.DGV_city.AllowUserToAddRows = False
        Me.DGV_city.AllowUserToDeleteRows = False
        Me.DGV_city.AllowUserToResizeRows = False
        Me.DGV_city.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_city.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_city.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_city.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_city.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cityname, Me.投资, Me.年代2, Me.IDDataGridViewTextBoxColumn1, Me.CityIDDataGridViewTextBoxColumn, Me.CitynameDataGridViewTextBoxColumn, Me.GoodsIDDataGridViewTextBoxColumn, Me.发展DataGridViewTextBoxColumn, Me.投资DataGridViewTextBoxColumn, Me.价格DataGridViewTextBoxColumn, Me.购买量DataGridViewTextBoxColumn, Me.特产DataGridViewTextBoxColumn})
        Me.DGV_city.DataSource = Me.CityGoodsBindingSource
        Me.DGV_city.Location = New System.Drawing.Point(411, 35)
        Me.DGV_city.MultiSelect = False
        Me.DGV_city.Name = "DGV_city"
        Me.DGV_city.ReadOnly = True
        Me.DGV_city.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DGV_city.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_city.RowTemplate.Height = 23
        Me.DGV_city.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_city.Size = New System.Drawing.Size(307, 302)
        Me.DGV_city.TabIndex = 9
        '
        'cityname
        '
        Me.cityname.DataPropertyName = "cityname"
        Me.cityname.HeaderText = "城市"
        Me.cityname.Name = "cityname"
        Me.cityname.ReadOnly = True
        Me.cityname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cityname.Width = 80
        '
        '投资
        '
        Me.投资.DataPropertyName = "投资"
        Me.投资.HeaderText = "投资"
        Me.投资.Name = "投资"
        Me.投资.ReadOnly = True
        Me.投资.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.投资.Width = 40
        '
        '年代2
        '
        Me.年代2.DataPropertyName = "年代2"
        Me.年代2.HeaderText = "年代"
        Me.年代2.Name = "年代2"
        Me.年代2.ReadOnly = True
        Me.年代2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.年代2.Width = 180
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        '
        'CityIDDataGridViewTextBoxColumn
        '
        Me.CityIDDataGridViewTextBoxColumn.DataPropertyName = "cityID"
        Me.CityIDDataGridViewTextBoxColumn.HeaderText = "cityID"
        Me.CityIDDataGridViewTextBoxColumn.Name = "CityIDDataGridViewTextBoxColumn"
        Me.CityIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CityIDDataGridViewTextBoxColumn.Visible = False
        '
        'CitynameDataGridViewTextBoxColumn
        '
        Me.CitynameDataGridViewTextBoxColumn.DataPropertyName = "cityname"
        Me.CitynameDataGridViewTextBoxColumn.HeaderText = "cityname"
        Me.CitynameDataGridViewTextBoxColumn.Name = "CitynameDataGridViewTextBoxColumn"
        Me.CitynameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CitynameDataGridViewTextBoxColumn.Visible = False
        '
        'GoodsIDDataGridViewTextBoxColumn
        '
        Me.GoodsIDDataGridViewTextBoxColumn.DataPropertyName = "goodsID"
        Me.GoodsIDDataGridViewTextBoxColumn.HeaderText = "goodsID"
        Me.GoodsIDDataGridViewTextBoxColumn.Name = "GoodsIDDataGridViewTextBoxColumn"
        Me.GoodsIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.GoodsIDDataGridViewTextBoxColumn.Visible = False
        '
        '发展DataGridViewTextBoxColumn
        '
        Me.发展DataGridViewTextBoxColumn.DataPropertyName = "发展"
        Me.发展DataGridViewTextBoxColumn.HeaderText = "发展"
        Me.发展DataGridViewTextBoxColumn.Name = "发展DataGridViewTextBoxColumn"
        Me.发展DataGridViewTextBoxColumn.ReadOnly = True
        '
        '投资DataGridViewTextBoxColumn
        '
        Me.投资DataGridViewTextBoxColumn.DataPropertyName = "投资"
        Me.投资DataGridViewTextBoxColumn.HeaderText = "投资"
        Me.投资DataGridViewTextBoxColumn.Name = "投资DataGridViewTextBoxColumn"
        Me.投资DataGridViewTextBoxColumn.ReadOnly = True
        Me.投资DataGridViewTextBoxColumn.Visible = False
        '
        '价格DataGridViewTextBoxColumn
        '
        Me.价格DataGridViewTextBoxColumn.DataPropertyName = "价格"
        Me.价格DataGridViewTextBoxColumn.HeaderText = "价格"
        Me.价格DataGridViewTextBoxColumn.Name = "价格DataGridViewTextBoxColumn"
        Me.价格DataGridViewTextBoxColumn.ReadOnly = True
        '
        '购买量DataGridViewTextBoxColumn
        '
        Me.购买量DataGridViewTextBoxColumn.DataPropertyName = "购买量"
        Me.购买量DataGridViewTextBoxColumn.HeaderText = "购买量"
        Me.购买量DataGridViewTextBoxColumn.Name = "购买量DataGridViewTextBoxColumn"
        Me.购买量DataGridViewTextBoxColumn.ReadOnly = True
        '
        '特产DataGridViewTextBoxColumn
        '
        Me.特产DataGridViewTextBoxColumn.DataPropertyName = "特产"
        Me.特产DataGridViewTextBoxColumn.HeaderText = "特产"
        Me.特产DataGridViewTextBoxColumn.Name = "特产DataGridViewTextBoxColumn"
        Me.特产DataGridViewTextBoxColumn.ReadOnly = True
        '
        'CityGoodsBindingSource
        '
        Me.CityGoodsBindingSource.DataMember = "cityGoods"
        Me.CityGoodsBindingSource.DataSource = Me.ShipDataSet
        '
        'CityGoodsTableAdapter
        '
        Me.CityGoodsTableAdapter.ClearBeforeFill = True
        '
        'F_Goods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 360)
        Me.Controls.Add(Me.DGV_city)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_goodsfliter)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_search)
        Me.Controls.Add(Me.DGV_goods)
        Me.Controls.Add(Me.LB_type1)
        Me.Controls.Add(Me.LB_type2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_Goods"
        Me.Text = "交易品查询"
        CType(Me.GoodsTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_goods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_city, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityGoodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LB_type2 As System.Windows.Forms.ListBox
    Friend WithEvents ShipDataSet As Global.DOL_ShipMaker.shipDataSet
    Friend WithEvents GoodsTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GoodsTypeTableAdapter As Global.DOL_ShipMaker.shipDataSetTableAdapters.goodsTypeTableAdapter
    Friend WithEvents GoodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GoodsTableAdapter As Global.DOL_ShipMaker.shipDataSetTableAdapters.goodsTableAdapter
    Friend WithEvents CityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityTableAdapter As Global.DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter
    Friend WithEvents LB_type1 As System.Windows.Forms.ListBox
    Friend WithEvents DGV_goods As System.Windows.Forms.DataGridView
    Friend WithEvents T_search As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_city As System.Windows.Forms.DataGridView
    Friend WithEvents CityGoodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityGoodsTableAdapter As Global.DOL_ShipMaker.shipDataSetTableAdapters.cityGoodsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出处DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cityname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 投资 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年代2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CitynameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GoodsIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 发展DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 投资DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 价格DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 购买量DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 特产DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CB_goodsfliter As System.Windows.Forms.CheckBox
End Class
