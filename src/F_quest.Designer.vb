<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_quest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_quest))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_searchName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_searchFinding = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_getTool = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_type = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_type2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CB_city = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_star = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CB_findingType = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CB_skill = New System.Windows.Forms.ComboBox()
        Me.CB_skillLV = New System.Windows.Forms.ComboBox()
        Me.GB_list = New System.Windows.Forms.GroupBox()
        Me.DGV_quest = New System.Windows.Forms.DataGridView()
        Me.任务名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.繁体DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分类DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.类别DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.委托地点DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.难度DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.需要技能DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.获得道具DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.L_place = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.L_client = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.L_skill = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.L_reward = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.L_finding = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.L_findingType = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.L_content = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.L_condition = New System.Windows.Forms.Label()
        Me.QuestTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.questTableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GB_list.SuspendLayout()
        CType(Me.DGV_quest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB_skill)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.CB_findingType)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.CB_star)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CB_city)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.CB_type2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CB_type)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.T_getTool)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_searchFinding)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_searchName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CB_skillLV)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 420)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "查询"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "任务名"
        '
        'T_searchName
        '
        Me.T_searchName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_searchName.Location = New System.Drawing.Point(110, 30)
        Me.T_searchName.Name = "T_searchName"
        Me.T_searchName.Size = New System.Drawing.Size(275, 32)
        Me.T_searchName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "发现物"
        '
        'T_searchFinding
        '
        Me.T_searchFinding.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_searchFinding.Location = New System.Drawing.Point(110, 72)
        Me.T_searchFinding.Name = "T_searchFinding"
        Me.T_searchFinding.Size = New System.Drawing.Size(275, 32)
        Me.T_searchFinding.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "获得道具"
        '
        'T_getTool
        '
        Me.T_getTool.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_getTool.Location = New System.Drawing.Point(110, 114)
        Me.T_getTool.Name = "T_getTool"
        Me.T_getTool.Size = New System.Drawing.Size(275, 32)
        Me.T_getTool.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "分类"
        '
        'CB_type
        '
        Me.CB_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_type.FormattingEnabled = True
        Me.CB_type.Items.AddRange(New Object() {"无", "冒险", "交易", "战斗"})
        Me.CB_type.Location = New System.Drawing.Point(110, 156)
        Me.CB_type.Name = "CB_type"
        Me.CB_type.Size = New System.Drawing.Size(275, 32)
        Me.CB_type.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 202)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "类别"
        '
        'CB_type2
        '
        Me.CB_type2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_type2.FormattingEnabled = True
        Me.CB_type2.Items.AddRange(New Object() {"无", "发现", "调查", "运送", "收集", "讨伐", "护卫"})
        Me.CB_type2.Location = New System.Drawing.Point(110, 198)
        Me.CB_type2.Name = "CB_type2"
        Me.CB_type2.Size = New System.Drawing.Size(275, 32)
        Me.CB_type2.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 244)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "委托地点"
        '
        'CB_city
        '
        Me.CB_city.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_city.FormattingEnabled = True
        Me.CB_city.Items.AddRange(New Object() {"无", "里斯本", "塞维利亚", "伦敦", "阿姆斯特丹", "威尼斯", "伊斯坦布尔", "开普敦", "卡利卡特", "泉州"})
        Me.CB_city.Location = New System.Drawing.Point(110, 240)
        Me.CB_city.Name = "CB_city"
        Me.CB_city.Size = New System.Drawing.Size(275, 32)
        Me.CB_city.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 286)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "难度"
        '
        'CB_star
        '
        Me.CB_star.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_star.FormattingEnabled = True
        Me.CB_star.Items.AddRange(New Object() {"无", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.CB_star.Location = New System.Drawing.Point(110, 282)
        Me.CB_star.Name = "CB_star"
        Me.CB_star.Size = New System.Drawing.Size(275, 32)
        Me.CB_star.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "发现物类别"
        '
        'CB_findingType
        '
        Me.CB_findingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_findingType.FormattingEnabled = True
        Me.CB_findingType.Items.AddRange(New Object() {"无", "史迹", "宗教建筑", "历史遗迹", "宗教遗迹", "美术品", "财宝", "化石", "植物", "昆虫类", "鸟类", "小型生物", "中型生物", "大型生物", "海洋生物", "港口·村落", "地理", "天文", "气象与现象", "传说"})
        Me.CB_findingType.Location = New System.Drawing.Point(110, 324)
        Me.CB_findingType.Name = "CB_findingType"
        Me.CB_findingType.Size = New System.Drawing.Size(275, 32)
        Me.CB_findingType.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 370)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 24)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "需要技能"
        '
        'CB_skill
        '
        Me.CB_skill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_skill.FormattingEnabled = True
        Me.CB_skill.Items.AddRange(New Object() {"无", "考古学", "地理学", "宗教学", "生物学", "财宝鉴定", "美术", "天文学", "搜索", "视认", "开锁", "钓鱼", "驯养", "语言学", "保管", "会计", "炮术", "剑术"})
        Me.CB_skill.Location = New System.Drawing.Point(110, 366)
        Me.CB_skill.Name = "CB_skill"
        Me.CB_skill.Size = New System.Drawing.Size(170, 32)
        Me.CB_skill.TabIndex = 9
        '
        'CB_skillLV
        '
        Me.CB_skillLV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_skillLV.FormattingEnabled = True
        Me.CB_skillLV.Items.AddRange(New Object() {"无", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.CB_skillLV.Location = New System.Drawing.Point(290, 366)
        Me.CB_skillLV.Name = "CB_skillLV"
        Me.CB_skillLV.Size = New System.Drawing.Size(95, 32)
        Me.CB_skillLV.TabIndex = 10
        '
        'GB_list
        '
        Me.GB_list.Controls.Add(Me.DGV_quest)
        Me.GB_list.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GB_list.Location = New System.Drawing.Point(412, 4)
        Me.GB_list.Name = "GB_list"
        Me.GB_list.Size = New System.Drawing.Size(864, 330)
        Me.GB_list.TabIndex = 1
        Me.GB_list.TabStop = False
        Me.GB_list.Text = "查询结果"
        '
        'DGV_quest
        '
        Me.DGV_quest.AllowUserToAddRows = False
        Me.DGV_quest.AllowUserToDeleteRows = False
        Me.DGV_quest.AllowUserToResizeRows = False
        Me.DGV_quest.AutoGenerateColumns = False
        Me.DGV_quest.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_quest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_quest.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.任务名DataGridViewTextBoxColumn, Me.繁体DataGridViewTextBoxColumn, Me.日文DataGridViewTextBoxColumn, Me.ENDataGridViewTextBoxColumn, Me.分类DataGridViewTextBoxColumn, Me.类别DataGridViewTextBoxColumn, Me.委托地点DataGridViewTextBoxColumn, Me.难度DataGridViewTextBoxColumn, Me.需要技能DataGridViewTextBoxColumn, Me.获得道具DataGridViewTextBoxColumn})
        Me.DGV_quest.DataSource = Me.QuestBindingSource
        Me.DGV_quest.Location = New System.Drawing.Point(9, 30)
        Me.DGV_quest.MultiSelect = False
        Me.DGV_quest.Name = "DGV_quest"
        Me.DGV_quest.ReadOnly = True
        Me.DGV_quest.RowHeadersVisible = False
        Me.DGV_quest.RowTemplate.Height = 23
        Me.DGV_quest.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_quest.Size = New System.Drawing.Size(846, 290)
        Me.DGV_quest.TabIndex = 0
        '
        '任务名DataGridViewTextBoxColumn
        '
        Me.任务名DataGridViewTextBoxColumn.DataPropertyName = "任务名"
        Me.任务名DataGridViewTextBoxColumn.HeaderText = "任务名"
        Me.任务名DataGridViewTextBoxColumn.Name = "任务名DataGridViewTextBoxColumn"
        Me.任务名DataGridViewTextBoxColumn.ReadOnly = True
        Me.任务名DataGridViewTextBoxColumn.Width = 140
        '
        '繁体DataGridViewTextBoxColumn
        '
        Me.繁体DataGridViewTextBoxColumn.DataPropertyName = "繁体"
        Me.繁体DataGridViewTextBoxColumn.HeaderText = "任务名"
        Me.繁体DataGridViewTextBoxColumn.Name = "繁体DataGridViewTextBoxColumn"
        Me.繁体DataGridViewTextBoxColumn.ReadOnly = True
        Me.繁体DataGridViewTextBoxColumn.Visible = False
        Me.繁体DataGridViewTextBoxColumn.Width = 140
        '
        '日文DataGridViewTextBoxColumn
        '
        Me.日文DataGridViewTextBoxColumn.DataPropertyName = "日文"
        Me.日文DataGridViewTextBoxColumn.HeaderText = "任务名"
        Me.日文DataGridViewTextBoxColumn.Name = "日文DataGridViewTextBoxColumn"
        Me.日文DataGridViewTextBoxColumn.ReadOnly = True
        Me.日文DataGridViewTextBoxColumn.Visible = False
        Me.日文DataGridViewTextBoxColumn.Width = 140
        '
        'ENDataGridViewTextBoxColumn
        '
        Me.ENDataGridViewTextBoxColumn.DataPropertyName = "EN"
        Me.ENDataGridViewTextBoxColumn.HeaderText = "任务名"
        Me.ENDataGridViewTextBoxColumn.Name = "ENDataGridViewTextBoxColumn"
        Me.ENDataGridViewTextBoxColumn.ReadOnly = True
        Me.ENDataGridViewTextBoxColumn.Visible = False
        Me.ENDataGridViewTextBoxColumn.Width = 140
        '
        '分类DataGridViewTextBoxColumn
        '
        Me.分类DataGridViewTextBoxColumn.DataPropertyName = "分类"
        Me.分类DataGridViewTextBoxColumn.HeaderText = "分类"
        Me.分类DataGridViewTextBoxColumn.Name = "分类DataGridViewTextBoxColumn"
        Me.分类DataGridViewTextBoxColumn.ReadOnly = True
        Me.分类DataGridViewTextBoxColumn.Width = 45
        '
        '类别DataGridViewTextBoxColumn
        '
        Me.类别DataGridViewTextBoxColumn.DataPropertyName = "类别"
        Me.类别DataGridViewTextBoxColumn.HeaderText = "类别"
        Me.类别DataGridViewTextBoxColumn.Name = "类别DataGridViewTextBoxColumn"
        Me.类别DataGridViewTextBoxColumn.ReadOnly = True
        Me.类别DataGridViewTextBoxColumn.Width = 45
        '
        '委托地点DataGridViewTextBoxColumn
        '
        Me.委托地点DataGridViewTextBoxColumn.DataPropertyName = "委托地点"
        Me.委托地点DataGridViewTextBoxColumn.HeaderText = "委托地点"
        Me.委托地点DataGridViewTextBoxColumn.Name = "委托地点DataGridViewTextBoxColumn"
        Me.委托地点DataGridViewTextBoxColumn.ReadOnly = True
        Me.委托地点DataGridViewTextBoxColumn.Width = 75
        '
        '难度DataGridViewTextBoxColumn
        '
        Me.难度DataGridViewTextBoxColumn.DataPropertyName = "难度"
        Me.难度DataGridViewTextBoxColumn.HeaderText = "难度"
        Me.难度DataGridViewTextBoxColumn.Name = "难度DataGridViewTextBoxColumn"
        Me.难度DataGridViewTextBoxColumn.ReadOnly = True
        Me.难度DataGridViewTextBoxColumn.Width = 40
        '
        '需要技能DataGridViewTextBoxColumn
        '
        Me.需要技能DataGridViewTextBoxColumn.DataPropertyName = "需要技能"
        Me.需要技能DataGridViewTextBoxColumn.HeaderText = "需要技能"
        Me.需要技能DataGridViewTextBoxColumn.Name = "需要技能DataGridViewTextBoxColumn"
        Me.需要技能DataGridViewTextBoxColumn.ReadOnly = True
        Me.需要技能DataGridViewTextBoxColumn.Width = 110
        '
        '获得道具DataGridViewTextBoxColumn
        '
        Me.获得道具DataGridViewTextBoxColumn.DataPropertyName = "获得道具"
        Me.获得道具DataGridViewTextBoxColumn.HeaderText = "获得道具"
        Me.获得道具DataGridViewTextBoxColumn.Name = "获得道具DataGridViewTextBoxColumn"
        Me.获得道具DataGridViewTextBoxColumn.ReadOnly = True
        Me.获得道具DataGridViewTextBoxColumn.Width = 110
        '
        'QuestBindingSource
        '
        Me.QuestBindingSource.DataMember = "quest"
        Me.QuestBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.L_condition)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.L_content)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.L_findingType)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.L_finding)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.L_reward)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.L_skill)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.L_client)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.L_place)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(412, 340)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(864, 374)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "详细"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 24)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "委托地点"
        '
        'L_place
        '
        Me.L_place.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuestBindingSource, "委托地点", True))
        Me.L_place.Location = New System.Drawing.Point(112, 32)
        Me.L_place.Name = "L_place"
        Me.L_place.Size = New System.Drawing.Size(330, 24)
        Me.L_place.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(430, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 24)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "委托人"
        '
        'L_client
        '
        Me.L_client.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuestBindingSource, "委托人", True))
        Me.L_client.Location = New System.Drawing.Point(530, 32)
        Me.L_client.Name = "L_client"
        Me.L_client.Size = New System.Drawing.Size(330, 24)
        Me.L_client.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "需要技能"
        '
        'L_skill
        '
        Me.L_skill.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuestBindingSource, "需要技能", True))
        Me.L_skill.Location = New System.Drawing.Point(112, 66)
        Me.L_skill.Name = "L_skill"
        Me.L_skill.Size = New System.Drawing.Size(330, 24)
        Me.L_skill.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(430, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 24)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "报酬"
        '
        'L_reward
        '
        Me.L_reward.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuestBindingSource, "报酬", True))
        Me.L_reward.Location = New System.Drawing.Point(530, 66)
        Me.L_reward.Name = "L_reward"
        Me.L_reward.Size = New System.Drawing.Size(330, 24)
        Me.L_reward.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "发现物"
        '
        'L_finding
        '
        Me.L_finding.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuestBindingSource, "发现物", True))
        Me.L_finding.Location = New System.Drawing.Point(112, 100)
        Me.L_finding.Name = "L_finding"
        Me.L_finding.Size = New System.Drawing.Size(330, 24)
        Me.L_finding.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(430, 100)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 24)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "发现物类别"
        '
        'L_findingType
        '
        Me.L_findingType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuestBindingSource, "发现物类别", True))
        Me.L_findingType.Location = New System.Drawing.Point(530, 100)
        Me.L_findingType.Name = "L_findingType"
        Me.L_findingType.Size = New System.Drawing.Size(330, 24)
        Me.L_findingType.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 134)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "内容"
        '
        'L_content
        '
        Me.L_content.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuestBindingSource, "内容", True))
        Me.L_content.Location = New System.Drawing.Point(112, 134)
        Me.L_content.Name = "L_content"
        Me.L_content.Size = New System.Drawing.Size(740, 104)
        Me.L_content.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 244)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 24)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "条件"
        '
        'L_condition
        '
        Me.L_condition.Location = New System.Drawing.Point(112, 244)
        Me.L_condition.Name = "L_condition"
        Me.L_condition.Size = New System.Drawing.Size(740, 120)
        Me.L_condition.TabIndex = 0
        '
        'QuestTableAdapter
        '
        Me.QuestTableAdapter.ClearBeforeFill = True
        '
        'F_quest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 720)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GB_list)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_quest"
        Me.Text = "任务查询"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GB_list.ResumeLayout(False)
        CType(Me.DGV_quest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_searchName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents T_searchFinding As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_getTool As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents CB_type As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CB_type2 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CB_city As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents CB_star As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents CB_findingType As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents CB_skill As ComboBox
    Friend WithEvents CB_skillLV As ComboBox
    Friend WithEvents GB_list As GroupBox
    Friend WithEvents DGV_quest As DataGridView
    Friend WithEvents 任务名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 繁体DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 日文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ENDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 分类DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 类别DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 委托地点DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 难度DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 需要技能DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 获得道具DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QuestBindingSource As BindingSource
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents L_place As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents L_client As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents L_skill As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents L_reward As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents L_finding As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents L_findingType As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents L_content As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents L_condition As Label
    Friend WithEvents QuestTableAdapter As shipDataSetTableAdapters.questTableAdapter
End Class
