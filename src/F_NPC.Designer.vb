<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_NPC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_NPC))
        Me.CB_city = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_skill = New System.Windows.Forms.ComboBox()
        Me.CB_hobby = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DGV_equip = New System.Windows.Forms.DataGridView()
        Me.城市名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NPC名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.嗜好DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技能DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityNPCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.CityNPCTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.cityNPCTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.DGV_equip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityNPCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CB_city
        '
        Me.CB_city.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_city.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_city.FormattingEnabled = True
        Me.CB_city.Items.AddRange(New Object() {"无", "阿姆斯特丹", "安平", "安特卫普", "澳门", "巴伦西亚", "巴塞罗那", "巴伊亚", "贝鲁特", "比萨", "波多贝罗", "波尔多", "波尔图", "布宜诺斯艾利斯", "的黎波里", "哈瓦那", "汉堡", "汉阳", "霍尔木兹", "加来", "卡利卡特", "开罗", "拉古萨", "里斯本", "伦敦", "吕贝克", "马尼拉", "马赛", "马斯喀特", "莫桑比克", "那不勒斯", "南特", "热那亚", "塞维利亚", "桑给巴尔", "圣彼得堡", "圣乔治", "索法拉", "突尼斯", "威尼斯", "韦拉克鲁斯", "锡拉库萨", "雅典", "亚丁", "亚历山大", "伊斯坦布尔", "长崎"})
        Me.CB_city.Location = New System.Drawing.Point(42, 3)
        Me.CB_city.Name = "CB_city"
        Me.CB_city.Size = New System.Drawing.Size(121, 23)
        Me.CB_city.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "城市"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(330, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "技能"
        '
        'CB_skill
        '
        Me.CB_skill.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_skill.FormattingEnabled = True
        Me.CB_skill.Items.AddRange(New Object() {"【冒】", "补给", "财宝鉴定", "采集", "测量", "筹集", "船帆操作", "打捞沉船", "笛子演奏", "地理学", "钓鱼", "发现水雷", "观察", "行军", "航行技术", "吉他演奏", "酒宴", "救助", "开锁", "考古学", "美术", "驱逐", "生存", "生态调查", "生物学", "视认", "手鼓演奏", "搜索", "探听", "天文学", "投掷术", "拖航", "陷阱", "小提琴演奏", "语言学", "宗教学", "【商】", "宝石买卖", "保管", "纺织品买卖", "缝制", "工业制品买卖", "工艺", "工艺品买卖", "管理技术", "贵金属买卖", "会计", "火器买卖", "家畜买卖", "警戒", "酒类买卖", "矿石买卖", "炼金术", "美术品买卖", "烹饪", "染料买卖", "商品知识", "社交", "身体语言", "食品买卖", "嗜好品买卖", "调味品买卖", "脱逃", "武器买卖", "纤维买卖", "香料买卖", "香辛料买卖", "医药品买卖", "运用", "杂货买卖", "铸造", "【战】", "兵器技术", "布设水雷", "操舵", "弹道学", "防御", "贯通", "海军护卫请求", "划船", "回避", "疾病学", "剑术", "狙击术", "两船相接", "掠夺", "灭火", "炮术", "请求援军", "射击", "水平射击", "速射", "统率", "突击", "外科医术", "望风", "修理", "应急处理", "应用剑术", "造船", "战术", "【语】", "阿拉伯语", "北美语言", "波斯语", "朝鲜语", "大洋洲语言", "德语", "法语", "盖丘亚语", "高棉语言", "古埃及语", "古西伯利亚诸语言", "汉语", "荷兰语", "凯尔特语", "拉丁语", "马来/他加禄语", "玛雅语言", "纳瓦特尔语", "挪威语", "葡萄牙语", "日语", "斯拉夫语", "斯瓦西里语", "泰语/缅甸语", "土耳其语", "西班牙语", "西非语言", "希伯来语", "希腊语", "意大利语", "印度语言", "英语"})
        Me.CB_skill.Location = New System.Drawing.Point(365, 3)
        Me.CB_skill.Name = "CB_skill"
        Me.CB_skill.Size = New System.Drawing.Size(121, 23)
        Me.CB_skill.TabIndex = 2
        '
        'CB_hobby
        '
        Me.CB_hobby.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_hobby.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_hobby.FormattingEnabled = True
        Me.CB_hobby.Items.AddRange(New Object() {"无", "史迹", "宗教建筑", "历史遗迹", "宗教遗迹", "美术品", "财宝", "化石", "植物", "昆虫类", "鸟类", "小型生物", "中型生物", "大型生物", "海洋生物", "港口·村落", "地理", "天文"})
        Me.CB_hobby.Location = New System.Drawing.Point(203, 3)
        Me.CB_hobby.Name = "CB_hobby"
        Me.CB_hobby.Size = New System.Drawing.Size(121, 23)
        Me.CB_hobby.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(168, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "嗜好"
        '
        'DGV_equip
        '
        Me.DGV_equip.AllowUserToAddRows = False
        Me.DGV_equip.AllowUserToDeleteRows = False
        Me.DGV_equip.AllowUserToResizeRows = False
        Me.DGV_equip.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_equip.AutoGenerateColumns = False
        Me.DGV_equip.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_equip.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_equip.ColumnHeadersHeight = 40
        Me.DGV_equip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_equip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.城市名DataGridViewTextBoxColumn, Me.NPC名DataGridViewTextBoxColumn, Me.嗜好DataGridViewTextBoxColumn, Me.技能DataGridViewTextBoxColumn})
        Me.DGV_equip.DataSource = Me.CityNPCBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_equip.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_equip.Location = New System.Drawing.Point(9, 29)
        Me.DGV_equip.MultiSelect = False
        Me.DGV_equip.Name = "DGV_equip"
        Me.DGV_equip.ReadOnly = True
        Me.DGV_equip.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_equip.RowTemplate.Height = 23
        Me.DGV_equip.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_equip.Size = New System.Drawing.Size(643, 244)
        Me.DGV_equip.TabIndex = 6
        '
        '城市名DataGridViewTextBoxColumn
        '
        Me.城市名DataGridViewTextBoxColumn.DataPropertyName = "城市名"
        Me.城市名DataGridViewTextBoxColumn.HeaderText = "城市名"
        Me.城市名DataGridViewTextBoxColumn.Name = "城市名DataGridViewTextBoxColumn"
        Me.城市名DataGridViewTextBoxColumn.ReadOnly = True
        '
        'NPC名DataGridViewTextBoxColumn
        '
        Me.NPC名DataGridViewTextBoxColumn.DataPropertyName = "NPC名"
        Me.NPC名DataGridViewTextBoxColumn.HeaderText = "NPC名"
        Me.NPC名DataGridViewTextBoxColumn.Name = "NPC名DataGridViewTextBoxColumn"
        Me.NPC名DataGridViewTextBoxColumn.ReadOnly = True
        Me.NPC名DataGridViewTextBoxColumn.Width = 150
        '
        '嗜好DataGridViewTextBoxColumn
        '
        Me.嗜好DataGridViewTextBoxColumn.DataPropertyName = "嗜好"
        Me.嗜好DataGridViewTextBoxColumn.HeaderText = "嗜好"
        Me.嗜好DataGridViewTextBoxColumn.Name = "嗜好DataGridViewTextBoxColumn"
        Me.嗜好DataGridViewTextBoxColumn.ReadOnly = True
        '
        '技能DataGridViewTextBoxColumn
        '
        Me.技能DataGridViewTextBoxColumn.DataPropertyName = "技能"
        Me.技能DataGridViewTextBoxColumn.HeaderText = "技能"
        Me.技能DataGridViewTextBoxColumn.Name = "技能DataGridViewTextBoxColumn"
        Me.技能DataGridViewTextBoxColumn.ReadOnly = True
        Me.技能DataGridViewTextBoxColumn.Width = 250
        '
        'CityNPCBindingSource
        '
        Me.CityNPCBindingSource.DataMember = "cityNPC"
        Me.CityNPCBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CityNPCTableAdapter
        '
        Me.CityNPCTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 281)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(529, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "注：1.北美开拓港读书人全嗜好。2.查不到的技能只有转职优待后找会长学习或者是道具独有技能。"
        '
        'F_NPC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 302)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DGV_equip)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_hobby)
        Me.Controls.Add(Me.CB_skill)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_city)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_NPC"
        Me.Text = "城市NPC"
        CType(Me.DGV_equip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityNPCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CB_city As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CB_skill As ComboBox
    Friend WithEvents CB_hobby As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents DGV_equip As DataGridView
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents CityNPCBindingSource As BindingSource
    Friend WithEvents CityNPCTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.cityNPCTableAdapter
    Friend WithEvents 城市名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NPC名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 嗜好DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Label4 As Label
End Class
