<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_book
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_book))
        Me.T_bookName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_skill = New System.Windows.Forms.ComboBox()
        Me.DGV_source = New System.Windows.Forms.DataGridView()
        Me.出处DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.详细DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BookSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.T_material = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_product = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DGV_list = New System.Windows.Forms.DataGridView()
        Me.BooknameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BooklistnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技能DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.材料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.成品DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.强化项目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Booklist查询BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.B_search = New System.Windows.Forms.Button()
        Me.BookSourceTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.bookSourceTableAdapter()
        Me.Booklist_查询TableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.booklist_查询TableAdapter()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.DGV_source, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BookSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_list, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Booklist查询BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_bookName
        '
        Me.T_bookName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_bookName.Location = New System.Drawing.Point(47, 7)
        Me.T_bookName.Name = "T_bookName"
        Me.T_bookName.Size = New System.Drawing.Size(100, 21)
        Me.T_bookName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "书名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(156, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "所需技能"
        '
        'CB_skill
        '
        Me.CB_skill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_skill.FormattingEnabled = True
        Me.CB_skill.Items.AddRange(New Object() {"不限", "保管", "缝制", "工艺", "炼金术", "烹饪", "语言学", "铸造"})
        Me.CB_skill.Location = New System.Drawing.Point(216, 7)
        Me.CB_skill.Name = "CB_skill"
        Me.CB_skill.Size = New System.Drawing.Size(86, 20)
        Me.CB_skill.TabIndex = 3
        '
        'DGV_source
        '
        Me.DGV_source.AllowUserToAddRows = False
        Me.DGV_source.AllowUserToDeleteRows = False
        Me.DGV_source.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_source.AutoGenerateColumns = False
        Me.DGV_source.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_source.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_source.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_source.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.出处DataGridViewTextBoxColumn, Me.详细DataGridViewTextBoxColumn})
        Me.DGV_source.DataSource = Me.BookSourceBindingSource
        Me.DGV_source.Location = New System.Drawing.Point(334, 7)
        Me.DGV_source.MultiSelect = False
        Me.DGV_source.Name = "DGV_source"
        Me.DGV_source.ReadOnly = True
        Me.DGV_source.RowHeadersVisible = False
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_source.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_source.RowTemplate.Height = 23
        Me.DGV_source.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_source.Size = New System.Drawing.Size(598, 82)
        Me.DGV_source.TabIndex = 6
        '
        '出处DataGridViewTextBoxColumn
        '
        Me.出处DataGridViewTextBoxColumn.DataPropertyName = "出处"
        Me.出处DataGridViewTextBoxColumn.HeaderText = "出处"
        Me.出处DataGridViewTextBoxColumn.Name = "出处DataGridViewTextBoxColumn"
        Me.出处DataGridViewTextBoxColumn.ReadOnly = True
        Me.出处DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.出处DataGridViewTextBoxColumn.Width = 80
        '
        '详细DataGridViewTextBoxColumn
        '
        Me.详细DataGridViewTextBoxColumn.DataPropertyName = "详细"
        Me.详细DataGridViewTextBoxColumn.HeaderText = "详细"
        Me.详细DataGridViewTextBoxColumn.Name = "详细DataGridViewTextBoxColumn"
        Me.详细DataGridViewTextBoxColumn.ReadOnly = True
        Me.详细DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.详细DataGridViewTextBoxColumn.Width = 400
        '
        'BookSourceBindingSource
        '
        Me.BookSourceBindingSource.DataMember = "bookSource"
        Me.BookSourceBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_material
        '
        Me.T_material.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_material.Location = New System.Drawing.Point(47, 34)
        Me.T_material.Name = "T_material"
        Me.T_material.Size = New System.Drawing.Size(100, 21)
        Me.T_material.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "材料"
        '
        'T_product
        '
        Me.T_product.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_product.Location = New System.Drawing.Point(47, 60)
        Me.T_product.Name = "T_product"
        Me.T_product.Size = New System.Drawing.Size(100, 21)
        Me.T_product.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "成品"
        '
        'DGV_list
        '
        Me.DGV_list.AllowUserToAddRows = False
        Me.DGV_list.AllowUserToDeleteRows = False
        Me.DGV_list.AllowUserToResizeRows = False
        Me.DGV_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_list.AutoGenerateColumns = False
        Me.DGV_list.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_list.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_list.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BooknameDataGridViewTextBoxColumn, Me.BooklistnameDataGridViewTextBoxColumn, Me.技能DataGridViewTextBoxColumn, Me.材料DataGridViewTextBoxColumn, Me.成品DataGridViewTextBoxColumn, Me.强化项目DataGridViewTextBoxColumn})
        Me.DGV_list.DataSource = Me.Booklist查询BindingSource
        Me.DGV_list.Location = New System.Drawing.Point(6, 95)
        Me.DGV_list.MultiSelect = False
        Me.DGV_list.Name = "DGV_list"
        Me.DGV_list.ReadOnly = True
        Me.DGV_list.RowHeadersVisible = False
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_list.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_list.RowTemplate.Height = 23
        Me.DGV_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_list.Size = New System.Drawing.Size(926, 294)
        Me.DGV_list.TabIndex = 5
        '
        'BooknameDataGridViewTextBoxColumn
        '
        Me.BooknameDataGridViewTextBoxColumn.DataPropertyName = "book_name"
        Me.BooknameDataGridViewTextBoxColumn.HeaderText = "书名"
        Me.BooknameDataGridViewTextBoxColumn.Name = "BooknameDataGridViewTextBoxColumn"
        Me.BooknameDataGridViewTextBoxColumn.ReadOnly = True
        Me.BooknameDataGridViewTextBoxColumn.Width = 150
        '
        'BooklistnameDataGridViewTextBoxColumn
        '
        Me.BooklistnameDataGridViewTextBoxColumn.DataPropertyName = "booklist_name"
        Me.BooklistnameDataGridViewTextBoxColumn.HeaderText = "配方名"
        Me.BooklistnameDataGridViewTextBoxColumn.Name = "BooklistnameDataGridViewTextBoxColumn"
        Me.BooklistnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.BooklistnameDataGridViewTextBoxColumn.Width = 150
        '
        '技能DataGridViewTextBoxColumn
        '
        Me.技能DataGridViewTextBoxColumn.DataPropertyName = "技能"
        Me.技能DataGridViewTextBoxColumn.HeaderText = "技能"
        Me.技能DataGridViewTextBoxColumn.Name = "技能DataGridViewTextBoxColumn"
        Me.技能DataGridViewTextBoxColumn.ReadOnly = True
        '
        '材料DataGridViewTextBoxColumn
        '
        Me.材料DataGridViewTextBoxColumn.DataPropertyName = "材料"
        Me.材料DataGridViewTextBoxColumn.HeaderText = "材料"
        Me.材料DataGridViewTextBoxColumn.Name = "材料DataGridViewTextBoxColumn"
        Me.材料DataGridViewTextBoxColumn.ReadOnly = True
        Me.材料DataGridViewTextBoxColumn.Width = 200
        '
        '成品DataGridViewTextBoxColumn
        '
        Me.成品DataGridViewTextBoxColumn.DataPropertyName = "成品"
        Me.成品DataGridViewTextBoxColumn.HeaderText = "成品"
        Me.成品DataGridViewTextBoxColumn.Name = "成品DataGridViewTextBoxColumn"
        Me.成品DataGridViewTextBoxColumn.ReadOnly = True
        Me.成品DataGridViewTextBoxColumn.Width = 200
        '
        '强化项目DataGridViewTextBoxColumn
        '
        Me.强化项目DataGridViewTextBoxColumn.DataPropertyName = "强化项目"
        Me.强化项目DataGridViewTextBoxColumn.HeaderText = "强化项目"
        Me.强化项目DataGridViewTextBoxColumn.Name = "强化项目DataGridViewTextBoxColumn"
        Me.强化项目DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Booklist查询BindingSource
        '
        Me.Booklist查询BindingSource.DataMember = "booklist 查询"
        Me.Booklist查询BindingSource.DataSource = Me.ShipDataSet
        '
        'B_search
        '
        Me.B_search.Location = New System.Drawing.Point(227, 60)
        Me.B_search.Name = "B_search"
        Me.B_search.Size = New System.Drawing.Size(75, 23)
        Me.B_search.TabIndex = 4
        Me.B_search.Text = "搜索"
        Me.B_search.UseVisualStyleBackColor = True
        '
        'BookSourceTableAdapter
        '
        Me.BookSourceTableAdapter.ClearBeforeFill = True
        '
        'Booklist_查询TableAdapter
        '
        Me.Booklist_查询TableAdapter.ClearBeforeFill = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 392)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(401, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "注：成品查询不用点击搜索按钮，双击成品装备名称可打开装备查询结果。"
        '
        'F_book
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(937, 408)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.B_search)
        Me.Controls.Add(Me.DGV_source)
        Me.Controls.Add(Me.DGV_list)
        Me.Controls.Add(Me.CB_skill)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_product)
        Me.Controls.Add(Me.T_material)
        Me.Controls.Add(Me.T_bookName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_book"
        Me.Text = "配方查询(仅支持中文，已不再更新)"
        CType(Me.DGV_source, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BookSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_list, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Booklist查询BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T_bookName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_skill As System.Windows.Forms.ComboBox
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents DGV_list As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_source As System.Windows.Forms.DataGridView
    Friend WithEvents BookSourceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BookSourceTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.bookSourceTableAdapter
    Friend WithEvents 出处DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 详细DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_material As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_product As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Booklist查询BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Booklist_查询TableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.booklist_查询TableAdapter
    Friend WithEvents BooknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BooklistnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 技能DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 材料DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 成品DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 强化项目DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_search As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
