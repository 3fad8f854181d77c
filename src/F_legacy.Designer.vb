<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_legacy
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_legacy))
        Me.DGV_LegacyDetail = New System.Windows.Forms.DataGridView()
        Me.位置 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.成品ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.概率 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.名称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.前提条件 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.发现位置 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.特殊区域DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.索菲亚点数DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.获得道具DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.解锁生产DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.成品 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LegacyDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.DGV_LegacyTheme = New System.Windows.Forms.DataGridView()
        Me.中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.中文 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.繁体 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日文 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.名称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.解锁任务 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LegacyThemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DGV_LegacyPieces = New System.Windows.Forms.DataGridView()
        Me.LegacyPiecesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet1 = New DOL_ShipMaker.shipDataSet()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LegacyDetailBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LegacyThemeTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.LegacyThemeTableAdapter()
        Me.LegacyDetailTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.LegacyDetailTableAdapter()
        Me.SkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.skillTableAdapter()
        Me.LegacyPiecesTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.LegacyPiecesTableAdapter()
        Me.CB_SaveToDB = New System.Windows.Forms.CheckBox()
        Me.BtnClearCurrentTheme = New System.Windows.Forms.Button()
        Me.BtnClearAllThemes = New System.Windows.Forms.Button()
        Me.BtnSaveCurrentTheme = New System.Windows.Forms.Button()
        Me.名称1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.主题ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.正中 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.正上 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.右上 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.右下 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.正下 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.左下 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.左上 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.获取方式DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.有效 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DGV_LegacyDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LegacyDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_LegacyTheme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LegacyThemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV_LegacyPieces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LegacyPiecesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.LegacyDetailBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_LegacyDetail
        '
        Me.DGV_LegacyDetail.AllowUserToAddRows = False
        Me.DGV_LegacyDetail.AllowUserToDeleteRows = False
        Me.DGV_LegacyDetail.AllowUserToResizeRows = False
        Me.DGV_LegacyDetail.AutoGenerateColumns = False
        Me.DGV_LegacyDetail.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_LegacyDetail.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_LegacyDetail.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV_LegacyDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_LegacyDetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.位置, Me.成品ID, Me.概率, Me.名称DataGridViewTextBoxColumn, Me.前提条件, Me.发现位置, Me.特殊区域DataGridViewTextBoxColumn, Me.索菲亚点数DataGridViewTextBoxColumn, Me.获得道具DataGridViewTextBoxColumn, Me.解锁生产DataGridViewTextBoxColumn, Me.成品})
        Me.DGV_LegacyDetail.DataSource = Me.LegacyDetailBindingSource
        Me.DGV_LegacyDetail.Location = New System.Drawing.Point(9, 33)
        Me.DGV_LegacyDetail.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_LegacyDetail.MultiSelect = False
        Me.DGV_LegacyDetail.Name = "DGV_LegacyDetail"
        Me.DGV_LegacyDetail.ReadOnly = True
        Me.DGV_LegacyDetail.RowHeadersVisible = False
        Me.DGV_LegacyDetail.RowHeadersWidth = 62
        DataGridViewCellStyle19.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_LegacyDetail.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DGV_LegacyDetail.RowTemplate.Height = 23
        Me.DGV_LegacyDetail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_LegacyDetail.Size = New System.Drawing.Size(1696, 300)
        Me.DGV_LegacyDetail.TabIndex = 16
        '
        '位置
        '
        Me.位置.DataPropertyName = "位置"
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.位置.DefaultCellStyle = DataGridViewCellStyle20
        Me.位置.FillWeight = 36.59041!
        Me.位置.HeaderText = "位置"
        Me.位置.MinimumWidth = 8
        Me.位置.Name = "位置"
        Me.位置.ReadOnly = True
        Me.位置.Width = 40
        '
        '成品ID
        '
        Me.成品ID.DataPropertyName = "成品ID"
        Me.成品ID.HeaderText = "成品ID"
        Me.成品ID.MinimumWidth = 8
        Me.成品ID.Name = "成品ID"
        Me.成品ID.ReadOnly = True
        Me.成品ID.Visible = False
        Me.成品ID.Width = 150
        '
        '概率
        '
        Me.概率.DataPropertyName = "概率"
        Me.概率.FillWeight = 36.60151!
        Me.概率.HeaderText = "概率"
        Me.概率.MinimumWidth = 8
        Me.概率.Name = "概率"
        Me.概率.ReadOnly = True
        Me.概率.Width = 60
        '
        '名称DataGridViewTextBoxColumn
        '
        Me.名称DataGridViewTextBoxColumn.DataPropertyName = "名称"
        Me.名称DataGridViewTextBoxColumn.FillWeight = 81.06387!
        Me.名称DataGridViewTextBoxColumn.HeaderText = "名称"
        Me.名称DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.名称DataGridViewTextBoxColumn.Name = "名称DataGridViewTextBoxColumn"
        Me.名称DataGridViewTextBoxColumn.ReadOnly = True
        Me.名称DataGridViewTextBoxColumn.Width = 165
        '
        '前提条件
        '
        Me.前提条件.DataPropertyName = "前提条件"
        Me.前提条件.FillWeight = 103.5786!
        Me.前提条件.HeaderText = "前提条件"
        Me.前提条件.MinimumWidth = 8
        Me.前提条件.Name = "前提条件"
        Me.前提条件.ReadOnly = True
        Me.前提条件.Width = 155
        '
        '发现位置
        '
        Me.发现位置.DataPropertyName = "发现位置"
        Me.发现位置.FillWeight = 141.6405!
        Me.发现位置.HeaderText = "发现位置"
        Me.发现位置.MinimumWidth = 8
        Me.发现位置.Name = "发现位置"
        Me.发现位置.ReadOnly = True
        Me.发现位置.Width = 210
        '
        '特殊区域DataGridViewTextBoxColumn
        '
        Me.特殊区域DataGridViewTextBoxColumn.DataPropertyName = "特殊区域"
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.特殊区域DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.特殊区域DataGridViewTextBoxColumn.FillWeight = 36.31081!
        Me.特殊区域DataGridViewTextBoxColumn.HeaderText = "特殊区域"
        Me.特殊区域DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.特殊区域DataGridViewTextBoxColumn.Name = "特殊区域DataGridViewTextBoxColumn"
        Me.特殊区域DataGridViewTextBoxColumn.ReadOnly = True
        Me.特殊区域DataGridViewTextBoxColumn.Width = 85
        '
        '索菲亚点数DataGridViewTextBoxColumn
        '
        Me.索菲亚点数DataGridViewTextBoxColumn.DataPropertyName = "索菲亚点数"
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.索菲亚点数DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.索菲亚点数DataGridViewTextBoxColumn.FillWeight = 48.30413!
        Me.索菲亚点数DataGridViewTextBoxColumn.HeaderText = "索菲亚"
        Me.索菲亚点数DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.索菲亚点数DataGridViewTextBoxColumn.Name = "索菲亚点数DataGridViewTextBoxColumn"
        Me.索菲亚点数DataGridViewTextBoxColumn.ReadOnly = True
        Me.索菲亚点数DataGridViewTextBoxColumn.Width = 80
        '
        '获得道具DataGridViewTextBoxColumn
        '
        Me.获得道具DataGridViewTextBoxColumn.DataPropertyName = "获得道具"
        Me.获得道具DataGridViewTextBoxColumn.FillWeight = 111.3755!
        Me.获得道具DataGridViewTextBoxColumn.HeaderText = "获得道具"
        Me.获得道具DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.获得道具DataGridViewTextBoxColumn.Name = "获得道具DataGridViewTextBoxColumn"
        Me.获得道具DataGridViewTextBoxColumn.ReadOnly = True
        Me.获得道具DataGridViewTextBoxColumn.Width = 160
        '
        '解锁生产DataGridViewTextBoxColumn
        '
        Me.解锁生产DataGridViewTextBoxColumn.DataPropertyName = "解锁生产"
        Me.解锁生产DataGridViewTextBoxColumn.FillWeight = 120.2974!
        Me.解锁生产DataGridViewTextBoxColumn.HeaderText = "解锁生产"
        Me.解锁生产DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.解锁生产DataGridViewTextBoxColumn.Name = "解锁生产DataGridViewTextBoxColumn"
        Me.解锁生产DataGridViewTextBoxColumn.ReadOnly = True
        Me.解锁生产DataGridViewTextBoxColumn.Width = 170
        '
        '成品
        '
        Me.成品.DataPropertyName = "成品"
        Me.成品.HeaderText = "成品"
        Me.成品.MinimumWidth = 8
        Me.成品.Name = "成品"
        Me.成品.ReadOnly = True
        Me.成品.Width = 170
        '
        'LegacyDetailBindingSource
        '
        Me.LegacyDetailBindingSource.DataMember = "LegacyDetail"
        Me.LegacyDetailBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DGV_LegacyTheme
        '
        Me.DGV_LegacyTheme.AllowUserToAddRows = False
        Me.DGV_LegacyTheme.AllowUserToDeleteRows = False
        Me.DGV_LegacyTheme.AllowUserToResizeRows = False
        Me.DGV_LegacyTheme.AutoGenerateColumns = False
        Me.DGV_LegacyTheme.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_LegacyTheme.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.DGV_LegacyTheme.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_LegacyTheme.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV_LegacyTheme.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_LegacyTheme.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.中文DataGridViewTextBoxColumn, Me.中文, Me.繁体, Me.日文, Me.EN, Me.名称, Me.解锁任务})
        Me.DGV_LegacyTheme.DataSource = Me.LegacyThemeBindingSource
        Me.DGV_LegacyTheme.Location = New System.Drawing.Point(14, 33)
        Me.DGV_LegacyTheme.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_LegacyTheme.MultiSelect = False
        Me.DGV_LegacyTheme.Name = "DGV_LegacyTheme"
        Me.DGV_LegacyTheme.ReadOnly = True
        Me.DGV_LegacyTheme.RowHeadersVisible = False
        Me.DGV_LegacyTheme.RowHeadersWidth = 62
        DataGridViewCellStyle17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_LegacyTheme.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV_LegacyTheme.RowTemplate.Height = 23
        Me.DGV_LegacyTheme.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_LegacyTheme.Size = New System.Drawing.Size(536, 592)
        Me.DGV_LegacyTheme.TabIndex = 15
        '
        '中文DataGridViewTextBoxColumn
        '
        Me.中文DataGridViewTextBoxColumn.DataPropertyName = "中文"
        Me.中文DataGridViewTextBoxColumn.HeaderText = "主题名称"
        Me.中文DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.中文DataGridViewTextBoxColumn.Name = "中文DataGridViewTextBoxColumn"
        Me.中文DataGridViewTextBoxColumn.ReadOnly = True
        Me.中文DataGridViewTextBoxColumn.Visible = False
        '
        '中文
        '
        Me.中文.DataPropertyName = "中文"
        Me.中文.HeaderText = "中文"
        Me.中文.MinimumWidth = 8
        Me.中文.Name = "中文"
        Me.中文.ReadOnly = True
        Me.中文.Visible = False
        '
        '繁体
        '
        Me.繁体.DataPropertyName = "繁体"
        Me.繁体.HeaderText = "繁体"
        Me.繁体.MinimumWidth = 8
        Me.繁体.Name = "繁体"
        Me.繁体.ReadOnly = True
        Me.繁体.Visible = False
        '
        '日文
        '
        Me.日文.DataPropertyName = "日文"
        Me.日文.HeaderText = "日文"
        Me.日文.MinimumWidth = 8
        Me.日文.Name = "日文"
        Me.日文.ReadOnly = True
        Me.日文.Visible = False
        '
        'EN
        '
        Me.EN.DataPropertyName = "EN"
        Me.EN.HeaderText = "EN"
        Me.EN.MinimumWidth = 8
        Me.EN.Name = "EN"
        Me.EN.ReadOnly = True
        Me.EN.Visible = False
        '
        '名称
        '
        Me.名称.HeaderText = "主题名称"
        Me.名称.MinimumWidth = 8
        Me.名称.Name = "名称"
        Me.名称.ReadOnly = True
        '
        '解锁任务
        '
        Me.解锁任务.DataPropertyName = "解锁任务"
        Me.解锁任务.HeaderText = "解锁任务"
        Me.解锁任务.MinimumWidth = 8
        Me.解锁任务.Name = "解锁任务"
        Me.解锁任务.ReadOnly = True
        '
        'LegacyThemeBindingSource
        '
        Me.LegacyThemeBindingSource.DataMember = "LegacyTheme"
        Me.LegacyThemeBindingSource.DataSource = Me.ShipDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DGV_LegacyTheme)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 71)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(558, 639)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "遗产主题"
        '
        'DGV_LegacyPieces
        '
        Me.DGV_LegacyPieces.AllowUserToAddRows = False
        Me.DGV_LegacyPieces.AllowUserToDeleteRows = False
        Me.DGV_LegacyPieces.AllowUserToResizeRows = False
        Me.DGV_LegacyPieces.AutoGenerateColumns = False
        Me.DGV_LegacyPieces.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_LegacyPieces.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_LegacyPieces.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV_LegacyPieces.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_LegacyPieces.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.名称1, Me.主题ID, Me.ID, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.正中, Me.正上, Me.右上, Me.右下, Me.正下, Me.左下, Me.左上, Me.获取方式DataGridViewTextBoxColumn, Me.有效})
        Me.DGV_LegacyPieces.DataSource = Me.LegacyPiecesBindingSource
        Me.DGV_LegacyPieces.Location = New System.Drawing.Point(9, 32)
        Me.DGV_LegacyPieces.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_LegacyPieces.MultiSelect = False
        Me.DGV_LegacyPieces.Name = "DGV_LegacyPieces"
        Me.DGV_LegacyPieces.RowHeadersVisible = False
        Me.DGV_LegacyPieces.RowHeadersWidth = 62
        DataGridViewCellStyle18.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_LegacyPieces.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_LegacyPieces.RowTemplate.Height = 23
        Me.DGV_LegacyPieces.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_LegacyPieces.Size = New System.Drawing.Size(1131, 593)
        Me.DGV_LegacyPieces.TabIndex = 29
        '
        'LegacyPiecesBindingSource
        '
        Me.LegacyPiecesBindingSource.DataMember = "LegacyPieces"
        Me.LegacyPiecesBindingSource.DataSource = Me.ShipDataSet1
        '
        'ShipDataSet1BindingSource
        '
        Me.ShipDataSet1BindingSource.DataSource = Me.ShipDataSet1
        Me.ShipDataSet1BindingSource.Position = 0
        '
        'ShipDataSet1
        '
        Me.ShipDataSet1.DataSetName = "shipDataSet"
        Me.ShipDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DGV_LegacyPieces)
        Me.GroupBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(578, 71)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1148, 639)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "碎片获取"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DGV_LegacyDetail)
        Me.GroupBox3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 713)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1714, 343)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "天启召来"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 1063)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1695, 101)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "说明：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1、选择左侧主题可查看遗产主题对应的碎片获取和天启召来。2、双击左侧的主题解锁任务可" &
    "打开任务查询界面。3、勾选右侧碎片可查看开出的位置概率。绿色越深对结果影响越小，供配碎片时参考。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4、双击下" &
    "方前提条件可查询对应的任务。5、当炼金产物为装备时，可双击下方的成品打开装备查询界面。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LegacyDetailBindingSource1
        '
        Me.LegacyDetailBindingSource1.DataMember = "LegacyDetail"
        Me.LegacyDetailBindingSource1.DataSource = Me.ShipDataSet
        '
        'SkillBindingSource
        '
        Me.SkillBindingSource.DataMember = "skill"
        Me.SkillBindingSource.DataSource = Me.ShipDataSet
        '
        'LegacyThemeTableAdapter
        '
        Me.LegacyThemeTableAdapter.ClearBeforeFill = True
        '
        'LegacyDetailTableAdapter
        '
        Me.LegacyDetailTableAdapter.ClearBeforeFill = True
        '
        'SkillTableAdapter
        '
        Me.SkillTableAdapter.ClearBeforeFill = True
        '
        'LegacyPiecesTableAdapter
        '
        Me.LegacyPiecesTableAdapter.ClearBeforeFill = True
        '
        'CB_SaveToDB
        '
        Me.CB_SaveToDB.AutoSize = True
        Me.CB_SaveToDB.Checked = True
        Me.CB_SaveToDB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_SaveToDB.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_SaveToDB.Location = New System.Drawing.Point(26, 20)
        Me.CB_SaveToDB.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_SaveToDB.Name = "CB_SaveToDB"
        Me.CB_SaveToDB.Size = New System.Drawing.Size(180, 28)
        Me.CB_SaveToDB.TabIndex = 25
        Me.CB_SaveToDB.Text = "允许保存碎片组合"
        Me.CB_SaveToDB.UseVisualStyleBackColor = True
        '
        'BtnClearCurrentTheme
        '
        Me.BtnClearCurrentTheme.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BtnClearCurrentTheme.Location = New System.Drawing.Point(473, 13)
        Me.BtnClearCurrentTheme.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnClearCurrentTheme.Name = "BtnClearCurrentTheme"
        Me.BtnClearCurrentTheme.Size = New System.Drawing.Size(212, 40)
        Me.BtnClearCurrentTheme.TabIndex = 26
        Me.BtnClearCurrentTheme.Text = "清除当前主题碎片组合"
        Me.BtnClearCurrentTheme.UseVisualStyleBackColor = True
        '
        'BtnClearAllThemes
        '
        Me.BtnClearAllThemes.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BtnClearAllThemes.Location = New System.Drawing.Point(729, 13)
        Me.BtnClearAllThemes.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnClearAllThemes.Name = "BtnClearAllThemes"
        Me.BtnClearAllThemes.Size = New System.Drawing.Size(212, 40)
        Me.BtnClearAllThemes.TabIndex = 27
        Me.BtnClearAllThemes.Text = "清除全部主题碎片组合"
        Me.BtnClearAllThemes.UseVisualStyleBackColor = True
        '
        'BtnSaveCurrentTheme
        '
        Me.BtnSaveCurrentTheme.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BtnSaveCurrentTheme.Location = New System.Drawing.Point(225, 13)
        Me.BtnSaveCurrentTheme.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSaveCurrentTheme.Name = "BtnSaveCurrentTheme"
        Me.BtnSaveCurrentTheme.Size = New System.Drawing.Size(212, 40)
        Me.BtnSaveCurrentTheme.TabIndex = 29
        Me.BtnSaveCurrentTheme.Text = "保存当前主题碎片组合"
        Me.BtnSaveCurrentTheme.UseVisualStyleBackColor = True
        '
        '名称1
        '
        Me.名称1.FillWeight = 99.23882!
        Me.名称1.HeaderText = "碎片名称"
        Me.名称1.MinimumWidth = 8
        Me.名称1.Name = "名称1"
        Me.名称1.ReadOnly = True
        Me.名称1.Width = 155
        '
        '主题ID
        '
        Me.主题ID.DataPropertyName = "主题ID"
        Me.主题ID.HeaderText = "主题ID"
        Me.主题ID.MinimumWidth = 8
        Me.主题ID.Name = "主题ID"
        Me.主题ID.Visible = False
        Me.主题ID.Width = 150
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 8
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        Me.ID.Width = 150
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "中文"
        Me.DataGridViewTextBoxColumn1.HeaderText = "中文"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "繁体"
        Me.DataGridViewTextBoxColumn2.HeaderText = "繁体"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "日文"
        Me.DataGridViewTextBoxColumn3.HeaderText = "日文"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EN"
        Me.DataGridViewTextBoxColumn4.HeaderText = "EN"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        '正中
        '
        Me.正中.DataPropertyName = "正中"
        Me.正中.HeaderText = "正中"
        Me.正中.MinimumWidth = 8
        Me.正中.Name = "正中"
        Me.正中.Visible = False
        Me.正中.Width = 150
        '
        '正上
        '
        Me.正上.DataPropertyName = "正上"
        Me.正上.HeaderText = "正上"
        Me.正上.MinimumWidth = 8
        Me.正上.Name = "正上"
        Me.正上.Visible = False
        Me.正上.Width = 150
        '
        '右上
        '
        Me.右上.DataPropertyName = "右上"
        Me.右上.HeaderText = "右上"
        Me.右上.MinimumWidth = 8
        Me.右上.Name = "右上"
        Me.右上.Visible = False
        Me.右上.Width = 150
        '
        '右下
        '
        Me.右下.DataPropertyName = "右下"
        Me.右下.HeaderText = "右下"
        Me.右下.MinimumWidth = 8
        Me.右下.Name = "右下"
        Me.右下.Visible = False
        Me.右下.Width = 150
        '
        '正下
        '
        Me.正下.DataPropertyName = "正下"
        Me.正下.HeaderText = "正下"
        Me.正下.MinimumWidth = 8
        Me.正下.Name = "正下"
        Me.正下.Visible = False
        Me.正下.Width = 150
        '
        '左下
        '
        Me.左下.DataPropertyName = "左下"
        Me.左下.HeaderText = "左下"
        Me.左下.MinimumWidth = 8
        Me.左下.Name = "左下"
        Me.左下.Visible = False
        Me.左下.Width = 150
        '
        '左上
        '
        Me.左上.DataPropertyName = "左上"
        Me.左上.HeaderText = "左上"
        Me.左上.MinimumWidth = 8
        Me.左上.Name = "左上"
        Me.左上.Visible = False
        Me.左上.Width = 150
        '
        '获取方式DataGridViewTextBoxColumn
        '
        Me.获取方式DataGridViewTextBoxColumn.DataPropertyName = "获取方式"
        Me.获取方式DataGridViewTextBoxColumn.FillWeight = 220.1569!
        Me.获取方式DataGridViewTextBoxColumn.HeaderText = "获取方式"
        Me.获取方式DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.获取方式DataGridViewTextBoxColumn.Name = "获取方式DataGridViewTextBoxColumn"
        Me.获取方式DataGridViewTextBoxColumn.ReadOnly = True
        Me.获取方式DataGridViewTextBoxColumn.Width = 555
        '
        '有效
        '
        Me.有效.DataPropertyName = "有效"
        Me.有效.FillWeight = 19.24071!
        Me.有效.HeaderText = "有效"
        Me.有效.MinimumWidth = 8
        Me.有效.Name = "有效"
        Me.有效.Width = 40
        '
        'F_legacy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1738, 1159)
        Me.Controls.Add(Me.BtnSaveCurrentTheme)
        Me.Controls.Add(Me.BtnClearAllThemes)
        Me.Controls.Add(Me.BtnClearCurrentTheme)
        Me.Controls.Add(Me.CB_SaveToDB)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "F_legacy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "遗产查询"
        CType(Me.DGV_LegacyDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LegacyDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_LegacyTheme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LegacyThemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DGV_LegacyPieces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LegacyPiecesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.LegacyDetailBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents LegacyThemeBindingSource As BindingSource
    Friend WithEvents LegacyThemeTableAdapter As shipDataSetTableAdapters.LegacyThemeTableAdapter
    Friend WithEvents DGV_LegacyDetail As DataGridView
    Friend WithEvents LegacyDetailBindingSource As BindingSource
    Friend WithEvents LegacyDetailTableAdapter As shipDataSetTableAdapters.LegacyDetailTableAdapter
    Friend WithEvents LegacyDetailBindingSource1 As BindingSource
    Friend WithEvents SkillBindingSource As BindingSource
    Friend WithEvents SkillTableAdapter As shipDataSetTableAdapters.skillTableAdapter
    Friend WithEvents 技能类别DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 负责内容DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DGV_LegacyTheme As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents 副官IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 副官名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能类别DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 技能名DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 负责内容DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ShipDataSet1 As shipDataSet
    Friend WithEvents ShipDataSet1BindingSource As BindingSource
    Friend WithEvents 调查类型DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 调查内容DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 完成度DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 关联地图或任务DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 备注DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DGV_LegacyPieces As DataGridView
    Friend WithEvents LegacyPiecesBindingSource As BindingSource
    Friend WithEvents LegacyPiecesTableAdapter As shipDataSetTableAdapters.LegacyPiecesTableAdapter
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents 发现位置DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 中文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 中文 As DataGridViewTextBoxColumn
    Friend WithEvents 繁体 As DataGridViewTextBoxColumn
    Friend WithEvents 日文 As DataGridViewTextBoxColumn
    Friend WithEvents EN As DataGridViewTextBoxColumn
    Friend WithEvents 名称 As DataGridViewTextBoxColumn
    Friend WithEvents 解锁任务 As DataGridViewTextBoxColumn
    Friend WithEvents 位置 As DataGridViewTextBoxColumn
    Friend WithEvents 成品ID As DataGridViewTextBoxColumn
    Friend WithEvents 概率 As DataGridViewTextBoxColumn
    Friend WithEvents 名称DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 前提条件 As DataGridViewTextBoxColumn
    Friend WithEvents 发现位置 As DataGridViewTextBoxColumn
    Friend WithEvents 特殊区域DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 索菲亚点数DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 获得道具DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 解锁生产DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 成品 As DataGridViewTextBoxColumn
    Friend WithEvents CB_SaveToDB As CheckBox
    Friend WithEvents BtnClearCurrentTheme As Button
    Friend WithEvents BtnClearAllThemes As Button
    Friend WithEvents BtnSaveCurrentTheme As Button
    Friend WithEvents 名称1 As DataGridViewTextBoxColumn
    Friend WithEvents 主题ID As DataGridViewTextBoxColumn
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents 正中 As DataGridViewTextBoxColumn
    Friend WithEvents 正上 As DataGridViewTextBoxColumn
    Friend WithEvents 右上 As DataGridViewTextBoxColumn
    Friend WithEvents 右下 As DataGridViewTextBoxColumn
    Friend WithEvents 正下 As DataGridViewTextBoxColumn
    Friend WithEvents 左下 As DataGridViewTextBoxColumn
    Friend WithEvents 左上 As DataGridViewTextBoxColumn
    Friend WithEvents 获取方式DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 有效 As DataGridViewCheckBoxColumn
End Class
