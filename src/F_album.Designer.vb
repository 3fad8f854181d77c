<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_album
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_album))
        Me.LB_list1 = New System.Windows.Forms.ListBox()
        Me.AlbumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.AlbumTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.albumTableAdapter()
        Me.DGV_sList = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_iList = New System.Windows.Forms.DataGridView()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlbumSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbumSTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.albumSTableAdapter()
        Me.equipSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipSourceTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.equipSourceTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L_report = New System.Windows.Forms.Label()
        Me.cityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CityTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter()
        Me.L_city = New System.Windows.Forms.LinkLabel()
        Me.cityGoodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CityGoodsTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.cityGoodsTableAdapter()
        Me.booklistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Booklist_查询TableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.booklist_查询TableAdapter()
        Me.mapBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MapTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.mapTableAdapter()
        Me.bookSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BookSourceTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.bookSourceTableAdapter()
        Me.albumS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbumS2TableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.albumS2TableAdapter()
        Me.L_jl = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.AlbumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_sList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_iList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbumSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.equipSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityGoodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.booklistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mapBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bookSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.albumS2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_list1
        '
        Me.LB_list1.DataSource = Me.AlbumBindingSource
        Me.LB_list1.DisplayMember = "中文"
        Me.LB_list1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_list1.FormattingEnabled = True
        Me.LB_list1.ItemHeight = 15
        Me.LB_list1.Location = New System.Drawing.Point(6, 12)
        Me.LB_list1.Name = "LB_list1"
        Me.LB_list1.Size = New System.Drawing.Size(190, 424)
        Me.LB_list1.TabIndex = 0
        Me.LB_list1.ValueMember = "ID"
        '
        'AlbumBindingSource
        '
        Me.AlbumBindingSource.DataMember = "album"
        Me.AlbumBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AlbumTableAdapter
        '
        Me.AlbumTableAdapter.ClearBeforeFill = True
        '
        'DGV_sList
        '
        Me.DGV_sList.AllowUserToAddRows = False
        Me.DGV_sList.AllowUserToDeleteRows = False
        Me.DGV_sList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_sList.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_sList.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_sList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_sList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_sList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DGV_sList.Location = New System.Drawing.Point(202, 292)
        Me.DGV_sList.MultiSelect = False
        Me.DGV_sList.Name = "DGV_sList"
        Me.DGV_sList.ReadOnly = True
        Me.DGV_sList.RowHeadersVisible = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_sList.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_sList.RowTemplate.Height = 23
        Me.DGV_sList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_sList.Size = New System.Drawing.Size(571, 129)
        Me.DGV_sList.TabIndex = 7
        '
        'Column1
        '
        Me.Column1.HeaderText = "出处"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "详细"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 400
        '
        'DGV_iList
        '
        Me.DGV_iList.AllowUserToAddRows = False
        Me.DGV_iList.AllowUserToDeleteRows = False
        Me.DGV_iList.AllowUserToResizeRows = False
        Me.DGV_iList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_iList.AutoGenerateColumns = False
        Me.DGV_iList.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_iList.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_iList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_iList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_iList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn})
        Me.DGV_iList.DataSource = Me.AlbumSBindingSource
        Me.DGV_iList.Location = New System.Drawing.Point(202, 61)
        Me.DGV_iList.MultiSelect = False
        Me.DGV_iList.Name = "DGV_iList"
        Me.DGV_iList.ReadOnly = True
        Me.DGV_iList.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_iList.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_iList.RowTemplate.Height = 23
        Me.DGV_iList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_iList.Size = New System.Drawing.Size(571, 225)
        Me.DGV_iList.TabIndex = 8
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Width = 160
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "类别"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AlbumSBindingSource
        '
        Me.AlbumSBindingSource.DataMember = "albumS"
        Me.AlbumSBindingSource.DataSource = Me.ShipDataSet
        '
        'AlbumSTableAdapter
        '
        Me.AlbumSTableAdapter.ClearBeforeFill = True
        '
        'equipSBindingSource
        '
        Me.equipSBindingSource.DataMember = "equipSource"
        Me.equipSBindingSource.DataSource = Me.ShipDataSet
        '
        'EquipSourceTableAdapter
        '
        Me.EquipSourceTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(213, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "简介："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(213, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "奖励："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(467, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 15)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "报告："
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AlbumBindingSource, "说明", True))
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(260, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(513, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "简介："
        '
        'L_report
        '
        Me.L_report.BackColor = System.Drawing.Color.White
        Me.L_report.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AlbumBindingSource, "npcName", True))
        Me.L_report.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_report.Location = New System.Drawing.Point(514, 37)
        Me.L_report.Name = "L_report"
        Me.L_report.Size = New System.Drawing.Size(117, 15)
        Me.L_report.TabIndex = 12
        Me.L_report.Text = "简介："
        '
        'cityBindingSource
        '
        Me.cityBindingSource.DataMember = "city"
        Me.cityBindingSource.DataSource = Me.ShipDataSet
        '
        'CityTableAdapter
        '
        Me.CityTableAdapter.ClearBeforeFill = True
        '
        'L_city
        '
        Me.L_city.BackColor = System.Drawing.Color.White
        Me.L_city.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.cityBindingSource, "中文", True))
        Me.L_city.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_city.Location = New System.Drawing.Point(637, 37)
        Me.L_city.Name = "L_city"
        Me.L_city.Size = New System.Drawing.Size(136, 15)
        Me.L_city.TabIndex = 13
        Me.L_city.TabStop = True
        Me.L_city.Text = "LinkLabel1"
        '
        'cityGoodsBindingSource
        '
        Me.cityGoodsBindingSource.DataMember = "cityGoods"
        Me.cityGoodsBindingSource.DataSource = Me.ShipDataSet
        '
        'CityGoodsTableAdapter
        '
        Me.CityGoodsTableAdapter.ClearBeforeFill = True
        '
        'booklistBindingSource
        '
        Me.booklistBindingSource.DataMember = "booklist 查询"
        Me.booklistBindingSource.DataSource = Me.ShipDataSet
        '
        'Booklist_查询TableAdapter
        '
        Me.Booklist_查询TableAdapter.ClearBeforeFill = True
        '
        'mapBindingSource
        '
        Me.mapBindingSource.DataMember = "map"
        Me.mapBindingSource.DataSource = Me.ShipDataSet
        '
        'MapTableAdapter
        '
        Me.MapTableAdapter.ClearBeforeFill = True
        '
        'bookSBindingSource
        '
        Me.bookSBindingSource.DataMember = "bookSource"
        Me.bookSBindingSource.DataSource = Me.ShipDataSet
        '
        'BookSourceTableAdapter
        '
        Me.BookSourceTableAdapter.ClearBeforeFill = True
        '
        'albumS2BindingSource
        '
        Me.albumS2BindingSource.DataMember = "albumS2"
        Me.albumS2BindingSource.DataSource = Me.ShipDataSet
        '
        'AlbumS2TableAdapter
        '
        Me.AlbumS2TableAdapter.ClearBeforeFill = True
        '
        'L_jl
        '
        Me.L_jl.BackColor = System.Drawing.Color.White
        Me.L_jl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AlbumBindingSource, "报酬", True))
        Me.L_jl.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_jl.Location = New System.Drawing.Point(260, 37)
        Me.L_jl.Name = "L_jl"
        Me.L_jl.Size = New System.Drawing.Size(188, 15)
        Me.L_jl.TabIndex = 14
        Me.L_jl.TabStop = True
        Me.L_jl.Text = "LinkLabel2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(202, 424)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(451, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "注：仅在奖励为装备品的情况下，可点击奖励装备名，打开装备搜索定位查看属性。"
        '
        'F_album
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 445)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.L_jl)
        Me.Controls.Add(Me.L_city)
        Me.Controls.Add(Me.L_report)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGV_iList)
        Me.Controls.Add(Me.DGV_sList)
        Me.Controls.Add(Me.LB_list1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_album"
        Me.Text = "纪念影集（更新至SW Ex版本）"
        CType(Me.AlbumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_sList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_iList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbumSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.equipSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityGoodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.booklistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mapBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bookSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.albumS2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LB_list1 As System.Windows.Forms.ListBox
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents AlbumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlbumTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.albumTableAdapter
    Friend WithEvents DGV_sList As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_iList As System.Windows.Forms.DataGridView
    Friend WithEvents AlbumSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlbumSTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.albumSTableAdapter
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents equipSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EquipSourceTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.equipSourceTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents L_report As System.Windows.Forms.Label
    Friend WithEvents cityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter
    Friend WithEvents L_city As System.Windows.Forms.LinkLabel
    Friend WithEvents cityGoodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityGoodsTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.cityGoodsTableAdapter
    Friend WithEvents booklistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Booklist_查询TableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.booklist_查询TableAdapter
    Friend WithEvents mapBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MapTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.mapTableAdapter
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bookSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BookSourceTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.bookSourceTableAdapter
    Friend WithEvents albumS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlbumS2TableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.albumS2TableAdapter
    Friend WithEvents L_jl As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
