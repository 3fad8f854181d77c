<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_NT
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_NT))
        Me.DGV_build = New System.Windows.Forms.DataGridView()
        Me.NTbuildBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_town = New System.Windows.Forms.ComboBox()
        Me.DGV_good = New System.Windows.Forms.DataGridView()
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.交易品 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.星 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分类 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTgoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGV_sort = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_total = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NT_buildTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.NT_buildTableAdapter()
        Me.NT_goodTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.NT_goodTableAdapter()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.有效 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.所需人口DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.农业值DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.生产值DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技术值DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.文明值DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.增加人口DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV_build, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NTbuildBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_good, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NTgoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_sort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_total, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_build
        '
        Me.DGV_build.AllowUserToAddRows = False
        Me.DGV_build.AllowUserToDeleteRows = False
        Me.DGV_build.AllowUserToResizeColumns = False
        Me.DGV_build.AllowUserToResizeRows = False
        Me.DGV_build.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGV_build.AutoGenerateColumns = False
        Me.DGV_build.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_build.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_build.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_build.ColumnHeadersHeight = 36
        Me.DGV_build.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_build.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.中文DataGridViewTextBoxColumn, Me.有效, Me.Column2, Me.所需人口DataGridViewTextBoxColumn, Me.农业值DataGridViewTextBoxColumn, Me.生产值DataGridViewTextBoxColumn, Me.技术值DataGridViewTextBoxColumn, Me.文明值DataGridViewTextBoxColumn, Me.增加人口DataGridViewTextBoxColumn})
        Me.DGV_build.DataSource = Me.NTbuildBindingSource
        Me.DGV_build.Location = New System.Drawing.Point(3, 73)
        Me.DGV_build.MultiSelect = False
        Me.DGV_build.Name = "DGV_build"
        Me.DGV_build.RowHeadersVisible = False
        Me.DGV_build.RowHeadersWidth = 42
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_build.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_build.RowTemplate.Height = 23
        Me.DGV_build.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_build.Size = New System.Drawing.Size(510, 548)
        Me.DGV_build.TabIndex = 7
        '
        'NTbuildBindingSource
        '
        Me.NTbuildBindingSource.DataMember = "NT_build"
        Me.NTbuildBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(517, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "开拓选择"
        '
        'CB_town
        '
        Me.CB_town.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_town.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_town.FormattingEnabled = True
        Me.CB_town.Items.AddRange(New Object() {"新法兰西", "新英格兰", "新尼德兰", "弗吉尼亚", "卡罗来纳", "佐治亚", "佛罗里达", "路易斯安那"})
        Me.CB_town.Location = New System.Drawing.Point(519, 26)
        Me.CB_town.Name = "CB_town"
        Me.CB_town.Size = New System.Drawing.Size(104, 23)
        Me.CB_town.TabIndex = 9
        '
        'DGV_good
        '
        Me.DGV_good.AllowUserToAddRows = False
        Me.DGV_good.AllowUserToDeleteRows = False
        Me.DGV_good.AllowUserToResizeRows = False
        Me.DGV_good.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGV_good.AutoGenerateColumns = False
        Me.DGV_good.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_good.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_good.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_good.ColumnHeadersHeight = 36
        Me.DGV_good.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_good.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.type, Me.交易品, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.星, Me.分类})
        Me.DGV_good.DataSource = Me.NTgoodBindingSource
        Me.DGV_good.Location = New System.Drawing.Point(519, 96)
        Me.DGV_good.MultiSelect = False
        Me.DGV_good.Name = "DGV_good"
        Me.DGV_good.ReadOnly = True
        Me.DGV_good.RowHeadersVisible = False
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_good.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_good.RowTemplate.Height = 23
        Me.DGV_good.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_good.Size = New System.Drawing.Size(437, 525)
        Me.DGV_good.TabIndex = 10
        '
        'type
        '
        Me.type.DataPropertyName = "type"
        Me.type.HeaderText = "类型"
        Me.type.Name = "type"
        Me.type.ReadOnly = True
        Me.type.Width = 30
        '
        '交易品
        '
        Me.交易品.DataPropertyName = "交易品"
        Me.交易品.HeaderText = "交易品"
        Me.交易品.Name = "交易品"
        Me.交易品.ReadOnly = True
        Me.交易品.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "所需人口"
        Me.DataGridViewTextBoxColumn4.HeaderText = "所需人口"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "农业值"
        Me.DataGridViewTextBoxColumn5.HeaderText = "农业值"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "生产值"
        Me.DataGridViewTextBoxColumn6.HeaderText = "生产值"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "技术值"
        Me.DataGridViewTextBoxColumn7.HeaderText = "技术值"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "文明值"
        Me.DataGridViewTextBoxColumn8.HeaderText = "文明值"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        '星
        '
        Me.星.DataPropertyName = "星"
        Me.星.HeaderText = "星"
        Me.星.Name = "星"
        Me.星.ReadOnly = True
        Me.星.Width = 30
        '
        '分类
        '
        Me.分类.DataPropertyName = "分类"
        Me.分类.HeaderText = "分类"
        Me.分类.Name = "分类"
        Me.分类.ReadOnly = True
        Me.分类.Width = 60
        '
        'NTgoodBindingSource
        '
        Me.NTgoodBindingSource.DataMember = "NT_good"
        Me.NTgoodBindingSource.DataSource = Me.ShipDataSet
        '
        'DGV_sort
        '
        Me.DGV_sort.AllowUserToAddRows = False
        Me.DGV_sort.AllowUserToDeleteRows = False
        Me.DGV_sort.AllowUserToResizeColumns = False
        Me.DGV_sort.AllowUserToResizeRows = False
        Me.DGV_sort.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_sort.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_sort.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_sort.ColumnHeadersHeight = 36
        Me.DGV_sort.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_sort.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column3})
        Me.DGV_sort.Location = New System.Drawing.Point(962, 27)
        Me.DGV_sort.MultiSelect = False
        Me.DGV_sort.Name = "DGV_sort"
        Me.DGV_sort.ReadOnly = True
        Me.DGV_sort.RowHeadersVisible = False
        Me.DGV_sort.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_sort.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_sort.RowTemplate.Height = 23
        Me.DGV_sort.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_sort.Size = New System.Drawing.Size(134, 217)
        Me.DGV_sort.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "type"
        Me.DataGridViewTextBoxColumn1.HeaderText = "类型"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "交易品"
        Me.DataGridViewTextBoxColumn2.HeaderText = "数值"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "比例"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 50
        '
        'DGV_total
        '
        Me.DGV_total.AllowUserToAddRows = False
        Me.DGV_total.AllowUserToDeleteRows = False
        Me.DGV_total.AllowUserToResizeColumns = False
        Me.DGV_total.AllowUserToResizeRows = False
        Me.DGV_total.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_total.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_total.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_total.ColumnHeadersHeight = 25
        Me.DGV_total.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_total.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn9, Me.Column4, Me.Column5, Me.Column6})
        Me.DGV_total.Location = New System.Drawing.Point(659, 28)
        Me.DGV_total.MultiSelect = False
        Me.DGV_total.Name = "DGV_total"
        Me.DGV_total.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_total.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_total.RowHeadersVisible = False
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_total.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_total.RowTemplate.Height = 23
        Me.DGV_total.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_total.Size = New System.Drawing.Size(297, 44)
        Me.DGV_total.TabIndex = 12
        '
        'Column7
        '
        Me.Column7.HeaderText = "建筑"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 40
        '
        'Column8
        '
        Me.Column8.HeaderText = "交易品"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "type"
        Me.DataGridViewTextBoxColumn3.HeaderText = "人口"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "交易品"
        Me.DataGridViewTextBoxColumn9.HeaderText = "农业"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'Column4
        '
        Me.Column4.HeaderText = "生产"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 40
        '
        'Column5
        '
        Me.Column5.HeaderText = "技术"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 40
        '
        'Column6
        '
        Me.Column6.HeaderText = "文明"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 40
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(666, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 15)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "数据总计(当前/上限)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(2)
        Me.Label3.Size = New System.Drawing.Size(421, 51)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "说明：本模拟根据建筑列表，计算类型数值和比例、列出满足要求的交易品。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      至于实际会出什么交易品，则由玩家根据类型比例和经验自行" &
    "判断。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      看不懂的请自行巴哈充电，或者多手动实践。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(517, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(221, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "满足要求的交易品(交易品列表双击变色)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(960, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "类型计算"
        '
        'NT_buildTableAdapter
        '
        Me.NT_buildTableAdapter.ClearBeforeFill = True
        '
        'NT_goodTableAdapter
        '
        Me.NT_goodTableAdapter.ClearBeforeFill = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(962, 244)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 150)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "类型" & Global.Microsoft.VisualBasic.ChrW(9) & "需求" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(9) & "农田" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(9) & "农田" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(9) & "牧场" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(9) & "农田" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(9) & "矿山" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(9) & "矿山 人造林" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(9) & "矿山 人造林" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(9) & "矿山 人造林" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(9) & "造船厂 银行 书库" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 15)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "建筑列表"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.IDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 30
        '
        '中文DataGridViewTextBoxColumn
        '
        Me.中文DataGridViewTextBoxColumn.DataPropertyName = "中文"
        Me.中文DataGridViewTextBoxColumn.HeaderText = "名称"
        Me.中文DataGridViewTextBoxColumn.Name = "中文DataGridViewTextBoxColumn"
        Me.中文DataGridViewTextBoxColumn.ReadOnly = True
        Me.中文DataGridViewTextBoxColumn.Width = 150
        '
        '有效
        '
        Me.有效.DataPropertyName = "有效"
        Me.有效.HeaderText = "有效"
        Me.有效.Name = "有效"
        Me.有效.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.有效.Width = 30
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "数量"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column2.HeaderText = "数量"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 30
        '
        '所需人口DataGridViewTextBoxColumn
        '
        Me.所需人口DataGridViewTextBoxColumn.DataPropertyName = "所需人口"
        Me.所需人口DataGridViewTextBoxColumn.HeaderText = "所需人口"
        Me.所需人口DataGridViewTextBoxColumn.Name = "所需人口DataGridViewTextBoxColumn"
        Me.所需人口DataGridViewTextBoxColumn.ReadOnly = True
        Me.所需人口DataGridViewTextBoxColumn.Width = 40
        '
        '农业值DataGridViewTextBoxColumn
        '
        Me.农业值DataGridViewTextBoxColumn.DataPropertyName = "农业值"
        Me.农业值DataGridViewTextBoxColumn.HeaderText = "农业值"
        Me.农业值DataGridViewTextBoxColumn.Name = "农业值DataGridViewTextBoxColumn"
        Me.农业值DataGridViewTextBoxColumn.ReadOnly = True
        Me.农业值DataGridViewTextBoxColumn.Width = 40
        '
        '生产值DataGridViewTextBoxColumn
        '
        Me.生产值DataGridViewTextBoxColumn.DataPropertyName = "生产值"
        Me.生产值DataGridViewTextBoxColumn.HeaderText = "生产值"
        Me.生产值DataGridViewTextBoxColumn.Name = "生产值DataGridViewTextBoxColumn"
        Me.生产值DataGridViewTextBoxColumn.ReadOnly = True
        Me.生产值DataGridViewTextBoxColumn.Width = 40
        '
        '技术值DataGridViewTextBoxColumn
        '
        Me.技术值DataGridViewTextBoxColumn.DataPropertyName = "技术值"
        Me.技术值DataGridViewTextBoxColumn.HeaderText = "技术值"
        Me.技术值DataGridViewTextBoxColumn.Name = "技术值DataGridViewTextBoxColumn"
        Me.技术值DataGridViewTextBoxColumn.ReadOnly = True
        Me.技术值DataGridViewTextBoxColumn.Width = 40
        '
        '文明值DataGridViewTextBoxColumn
        '
        Me.文明值DataGridViewTextBoxColumn.DataPropertyName = "文明值"
        Me.文明值DataGridViewTextBoxColumn.HeaderText = "文明值"
        Me.文明值DataGridViewTextBoxColumn.Name = "文明值DataGridViewTextBoxColumn"
        Me.文明值DataGridViewTextBoxColumn.ReadOnly = True
        Me.文明值DataGridViewTextBoxColumn.Width = 40
        '
        '增加人口DataGridViewTextBoxColumn
        '
        Me.增加人口DataGridViewTextBoxColumn.DataPropertyName = "增加人口"
        Me.增加人口DataGridViewTextBoxColumn.HeaderText = "增加人口"
        Me.增加人口DataGridViewTextBoxColumn.Name = "增加人口DataGridViewTextBoxColumn"
        Me.增加人口DataGridViewTextBoxColumn.ReadOnly = True
        Me.增加人口DataGridViewTextBoxColumn.Width = 40
        '
        'F_NT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1120, 633)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DGV_total)
        Me.Controls.Add(Me.DGV_sort)
        Me.Controls.Add(Me.DGV_good)
        Me.Controls.Add(Me.CB_town)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGV_build)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_NT"
        Me.Text = "开拓模拟"
        CType(Me.DGV_build, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NTbuildBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_good, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NTgoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_sort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_total, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV_build As DataGridView
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents NTbuildBindingSource As BindingSource
    Friend WithEvents NT_buildTableAdapter As shipDataSetTableAdapters.NT_buildTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents CB_town As ComboBox
    Friend WithEvents DGV_good As DataGridView
    Friend WithEvents NTgoodBindingSource As BindingSource
    Friend WithEvents NT_goodTableAdapter As shipDataSetTableAdapters.NT_goodTableAdapter
    Friend WithEvents DGV_sort As DataGridView
    Friend WithEvents DGV_total As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents type As DataGridViewTextBoxColumn
    Friend WithEvents 交易品 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents 星 As DataGridViewTextBoxColumn
    Friend WithEvents 分类 As DataGridViewTextBoxColumn
    Friend WithEvents Label8 As Label
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 中文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 有效 As DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents 所需人口DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 农业值DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 生产值DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技术值DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 文明值DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 增加人口DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
