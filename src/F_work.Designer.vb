<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_work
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_work))
        Me.CB_skill = New System.Windows.Forms.ComboBox()
        Me.CB_proSkill = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_type = New System.Windows.Forms.ComboBox()
        Me.DGV_work = New System.Windows.Forms.DataGridView()
        Me.分类DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.冒DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.战DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.合DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.专业DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.优待DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.转职道具DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.任务1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.任务2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.费用DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.其他DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.WorkTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.workTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.DGV_work, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CB_skill
        '
        Me.CB_skill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_skill.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_skill.FormattingEnabled = True
        Me.CB_skill.Items.AddRange(New Object() {"无", "【冒】", "补给", "财宝鉴定", "采集", "测量", "筹集", "船帆操作", "打捞沉船", "地理学", "钓鱼", "观察", "航行技术", "酒宴", "救助", "陷阱", "开锁", "考古学", "美术", "驱逐", "生存", "生态调查", "生物学", "视认", "搜索", "探听", "天文学", "投掷术", "拖航", "小提琴演奏", "语言学", "宗教学", "驯养", "【商】", "宝石买卖", "保管", "纺织品买卖", "缝制", "工业制品买卖", "工艺", "工艺品买卖", "管理技术", "贵金属买卖", "会计", "火器买卖", "家畜买卖", "警戒", "酒类买卖", "矿石买卖", "炼金术", "美术品买卖", "烹饪", "染料买卖", "商品知识", "社交", "身体语言", "食品买卖", "嗜好品买卖", "调味品买卖", "脱逃", "武器买卖", "纤维买卖", "香料买卖", "香辛料买卖", "医药品买卖", "运用", "杂货买卖", "铸造", "【战】", "兵器技术", "布设水雷", "操舵", "弹道学", "发现水雷", "防御", "贯通", "海军护卫请求", "行军", "划船", "回避", "疾病学", "剑术", "狙击术", "两船相接", "掠夺", "灭火", "炮术", "请求援军", "射击", "水平射击", "速射", "统率", "突击", "外科医术", "望风", "修理", "应急处理", "应用剑术", "造船", "战术", "弓击", "火药学", "【语】", "拉丁语"})
        Me.CB_skill.Location = New System.Drawing.Point(568, 10)
        Me.CB_skill.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_skill.Name = "CB_skill"
        Me.CB_skill.Size = New System.Drawing.Size(148, 32)
        Me.CB_skill.TabIndex = 12
        '
        'CB_proSkill
        '
        Me.CB_proSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_proSkill.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_proSkill.FormattingEnabled = True
        Me.CB_proSkill.Items.AddRange(New Object() {"无", "【冒】", "财宝鉴定", "测量", "打捞沉船", "地理学", "钓鱼", "开锁", "考古学", "美术", "生存", "生态调查", "生物学", "视认", "搜索", "天文学", "语言学", "宗教学", "驯养", "【商】", "宝石买卖", "保管", "缝制", "工艺", "贵金属买卖", "会计", "火器买卖", "家畜买卖", "酒类买卖", "炼金术", "美术品买卖", "烹饪", "社交", "食品买卖", "嗜好品买卖", "香辛料买卖", "医药品买卖", "运用", "铸造", "【战】", "布设水雷", "操舵", "弹道学", "贯通", "行军", "回避", "剑术", "掠夺", "炮术", "射击", "水平射击", "统率", "突击", "外科医术", "望风", "修理", "造船", "划船", "弓击", "火药学"})
        Me.CB_proSkill.Location = New System.Drawing.Point(297, 10)
        Me.CB_proSkill.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_proSkill.Name = "CB_proSkill"
        Me.CB_proSkill.Size = New System.Drawing.Size(148, 32)
        Me.CB_proSkill.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(472, 15)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "优待技能"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(201, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "专业技能"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 24)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "大类"
        '
        'CB_type
        '
        Me.CB_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_type.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_type.FormattingEnabled = True
        Me.CB_type.Items.AddRange(New Object() {"无", "冒", "商", "战"})
        Me.CB_type.Location = New System.Drawing.Point(70, 10)
        Me.CB_type.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_type.Name = "CB_type"
        Me.CB_type.Size = New System.Drawing.Size(96, 32)
        Me.CB_type.TabIndex = 13
        '
        'DGV_work
        '
        Me.DGV_work.AllowUserToAddRows = False
        Me.DGV_work.AllowUserToDeleteRows = False
        Me.DGV_work.AllowUserToResizeRows = False
        Me.DGV_work.AutoGenerateColumns = False
        Me.DGV_work.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_work.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_work.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_work.ColumnHeadersHeight = 40
        Me.DGV_work.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_work.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.分类DataGridViewTextBoxColumn, Me.中文DataGridViewTextBoxColumn, Me.冒DataGridViewTextBoxColumn, Me.商DataGridViewTextBoxColumn, Me.战DataGridViewTextBoxColumn, Me.合DataGridViewTextBoxColumn, Me.专业DataGridViewTextBoxColumn, Me.优待DataGridViewTextBoxColumn, Me.转职道具DataGridViewTextBoxColumn, Me.任务1DataGridViewTextBoxColumn, Me.任务2DataGridViewTextBoxColumn, Me.费用DataGridViewTextBoxColumn, Me.其他DataGridViewTextBoxColumn})
        Me.DGV_work.DataSource = Me.WorkBindingSource
        Me.DGV_work.Location = New System.Drawing.Point(18, 50)
        Me.DGV_work.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DGV_work.MultiSelect = False
        Me.DGV_work.Name = "DGV_work"
        Me.DGV_work.ReadOnly = True
        Me.DGV_work.RowHeadersVisible = False
        Me.DGV_work.RowHeadersWidth = 62
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_work.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_work.RowTemplate.Height = 23
        Me.DGV_work.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_work.Size = New System.Drawing.Size(1140, 540)
        Me.DGV_work.TabIndex = 14
        '
        '分类DataGridViewTextBoxColumn
        '
        Me.分类DataGridViewTextBoxColumn.DataPropertyName = "分类"
        Me.分类DataGridViewTextBoxColumn.HeaderText = "分类"
        Me.分类DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.分类DataGridViewTextBoxColumn.Name = "分类DataGridViewTextBoxColumn"
        Me.分类DataGridViewTextBoxColumn.ReadOnly = True
        Me.分类DataGridViewTextBoxColumn.Width = 30
        '
        '中文DataGridViewTextBoxColumn
        '
        Me.中文DataGridViewTextBoxColumn.DataPropertyName = "中文"
        Me.中文DataGridViewTextBoxColumn.HeaderText = "中文"
        Me.中文DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.中文DataGridViewTextBoxColumn.Name = "中文DataGridViewTextBoxColumn"
        Me.中文DataGridViewTextBoxColumn.ReadOnly = True
        Me.中文DataGridViewTextBoxColumn.Width = 150
        '
        '冒DataGridViewTextBoxColumn
        '
        Me.冒DataGridViewTextBoxColumn.DataPropertyName = "冒"
        Me.冒DataGridViewTextBoxColumn.HeaderText = "冒"
        Me.冒DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.冒DataGridViewTextBoxColumn.Name = "冒DataGridViewTextBoxColumn"
        Me.冒DataGridViewTextBoxColumn.ReadOnly = True
        Me.冒DataGridViewTextBoxColumn.Width = 30
        '
        '商DataGridViewTextBoxColumn
        '
        Me.商DataGridViewTextBoxColumn.DataPropertyName = "商"
        Me.商DataGridViewTextBoxColumn.HeaderText = "商"
        Me.商DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.商DataGridViewTextBoxColumn.Name = "商DataGridViewTextBoxColumn"
        Me.商DataGridViewTextBoxColumn.ReadOnly = True
        Me.商DataGridViewTextBoxColumn.Width = 30
        '
        '战DataGridViewTextBoxColumn
        '
        Me.战DataGridViewTextBoxColumn.DataPropertyName = "战"
        Me.战DataGridViewTextBoxColumn.HeaderText = "战"
        Me.战DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.战DataGridViewTextBoxColumn.Name = "战DataGridViewTextBoxColumn"
        Me.战DataGridViewTextBoxColumn.ReadOnly = True
        Me.战DataGridViewTextBoxColumn.Width = 30
        '
        '合DataGridViewTextBoxColumn
        '
        Me.合DataGridViewTextBoxColumn.DataPropertyName = "合"
        Me.合DataGridViewTextBoxColumn.HeaderText = "合"
        Me.合DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.合DataGridViewTextBoxColumn.Name = "合DataGridViewTextBoxColumn"
        Me.合DataGridViewTextBoxColumn.ReadOnly = True
        Me.合DataGridViewTextBoxColumn.Width = 30
        '
        '专业DataGridViewTextBoxColumn
        '
        Me.专业DataGridViewTextBoxColumn.DataPropertyName = "专业"
        Me.专业DataGridViewTextBoxColumn.HeaderText = "专业"
        Me.专业DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.专业DataGridViewTextBoxColumn.Name = "专业DataGridViewTextBoxColumn"
        Me.专业DataGridViewTextBoxColumn.ReadOnly = True
        Me.专业DataGridViewTextBoxColumn.Width = 70
        '
        '优待DataGridViewTextBoxColumn
        '
        Me.优待DataGridViewTextBoxColumn.DataPropertyName = "优待"
        Me.优待DataGridViewTextBoxColumn.HeaderText = "优待"
        Me.优待DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.优待DataGridViewTextBoxColumn.Name = "优待DataGridViewTextBoxColumn"
        Me.优待DataGridViewTextBoxColumn.ReadOnly = True
        Me.优待DataGridViewTextBoxColumn.Width = 200
        '
        '转职道具DataGridViewTextBoxColumn
        '
        Me.转职道具DataGridViewTextBoxColumn.DataPropertyName = "转职道具"
        Me.转职道具DataGridViewTextBoxColumn.HeaderText = "转职道具"
        Me.转职道具DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.转职道具DataGridViewTextBoxColumn.Name = "转职道具DataGridViewTextBoxColumn"
        Me.转职道具DataGridViewTextBoxColumn.ReadOnly = True
        Me.转职道具DataGridViewTextBoxColumn.Width = 120
        '
        '任务1DataGridViewTextBoxColumn
        '
        Me.任务1DataGridViewTextBoxColumn.DataPropertyName = "任务1"
        Me.任务1DataGridViewTextBoxColumn.HeaderText = "首次任务"
        Me.任务1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.任务1DataGridViewTextBoxColumn.Name = "任务1DataGridViewTextBoxColumn"
        Me.任务1DataGridViewTextBoxColumn.ReadOnly = True
        Me.任务1DataGridViewTextBoxColumn.Width = 120
        '
        '任务2DataGridViewTextBoxColumn
        '
        Me.任务2DataGridViewTextBoxColumn.DataPropertyName = "任务2"
        Me.任务2DataGridViewTextBoxColumn.HeaderText = "二次任务"
        Me.任务2DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.任务2DataGridViewTextBoxColumn.Name = "任务2DataGridViewTextBoxColumn"
        Me.任务2DataGridViewTextBoxColumn.ReadOnly = True
        Me.任务2DataGridViewTextBoxColumn.Width = 250
        '
        '费用DataGridViewTextBoxColumn
        '
        Me.费用DataGridViewTextBoxColumn.DataPropertyName = "费用"
        Me.费用DataGridViewTextBoxColumn.HeaderText = "费用"
        Me.费用DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.费用DataGridViewTextBoxColumn.Name = "费用DataGridViewTextBoxColumn"
        Me.费用DataGridViewTextBoxColumn.ReadOnly = True
        Me.费用DataGridViewTextBoxColumn.Width = 50
        '
        '其他DataGridViewTextBoxColumn
        '
        Me.其他DataGridViewTextBoxColumn.DataPropertyName = "其他"
        Me.其他DataGridViewTextBoxColumn.HeaderText = "其他"
        Me.其他DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.其他DataGridViewTextBoxColumn.Name = "其他DataGridViewTextBoxColumn"
        Me.其他DataGridViewTextBoxColumn.ReadOnly = True
        Me.其他DataGridViewTextBoxColumn.Width = 150
        '
        'WorkBindingSource
        '
        Me.WorkBindingSource.DataMember = "work"
        Me.WorkBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorkTableAdapter
        '
        Me.WorkTableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(753, 15)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(316, 24)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "注：双击可打开任务查询节结果页面。"
        '
        'F_work
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1176, 606)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DGV_work)
        Me.Controls.Add(Me.CB_skill)
        Me.Controls.Add(Me.CB_type)
        Me.Controls.Add(Me.CB_proSkill)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "F_work"
        Me.Text = "职业查询（更新至SW3+++版本）"
        CType(Me.DGV_work, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CB_skill As System.Windows.Forms.ComboBox
    Friend WithEvents CB_proSkill As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CB_type As System.Windows.Forms.ComboBox
    Friend WithEvents DGV_work As System.Windows.Forms.DataGridView
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents WorkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorkTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.workTableAdapter
    Friend WithEvents Label3 As Label
    Friend WithEvents 分类DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 中文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 冒DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 商DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 战DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 合DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 专业DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 优待DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 转职道具DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 任务1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 任务2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 费用DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 其他DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
