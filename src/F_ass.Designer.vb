<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_ass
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_ass))
        Me.DGV_ass = New System.Windows.Forms.DataGridView()
        Me.姓名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.国籍DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.救助海域DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性别DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.职业DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.城市DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.语言技能DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssistantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.DGV_assSkill = New System.Windows.Forms.DataGridView()
        Me.技能类别DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技能名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.负责内容DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.适应性值DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.冒DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.战DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssSkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_assName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_city = New System.Windows.Forms.ComboBox()
        Me.T_skill = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.副官名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssSkillBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L_disc = New System.Windows.Forms.Label()
        Me.SkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.L_net = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AssistantTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.assistantTableAdapter()
        Me.AssSkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.assSkillTableAdapter()
        Me.SkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.skillTableAdapter()
        CType(Me.DGV_ass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssistantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_assSkill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssSkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssSkillBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV_ass
        '
        Me.DGV_ass.AllowUserToAddRows = False
        Me.DGV_ass.AllowUserToDeleteRows = False
        Me.DGV_ass.AllowUserToResizeRows = False
        Me.DGV_ass.AutoGenerateColumns = False
        Me.DGV_ass.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_ass.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_ass.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGV_ass.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_ass.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.姓名DataGridViewTextBoxColumn, Me.国籍DataGridViewTextBoxColumn, Me.救助海域DataGridViewTextBoxColumn, Me.性别DataGridViewTextBoxColumn, Me.职业DataGridViewTextBoxColumn, Me.城市DataGridViewTextBoxColumn, Me.语言技能DataGridViewTextBoxColumn})
        Me.DGV_ass.DataSource = Me.AssistantBindingSource
        Me.DGV_ass.Location = New System.Drawing.Point(9, 94)
        Me.DGV_ass.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_ass.MultiSelect = False
        Me.DGV_ass.Name = "DGV_ass"
        Me.DGV_ass.ReadOnly = True
        Me.DGV_ass.RowHeadersVisible = False
        Me.DGV_ass.RowHeadersWidth = 62
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_ass.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_ass.RowTemplate.Height = 23
        Me.DGV_ass.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_ass.Size = New System.Drawing.Size(966, 316)
        Me.DGV_ass.TabIndex = 15
        '
        '姓名DataGridViewTextBoxColumn
        '
        Me.姓名DataGridViewTextBoxColumn.DataPropertyName = "姓名"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.姓名DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.姓名DataGridViewTextBoxColumn.HeaderText = "姓名"
        Me.姓名DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.姓名DataGridViewTextBoxColumn.Name = "姓名DataGridViewTextBoxColumn"
        Me.姓名DataGridViewTextBoxColumn.ReadOnly = True
        Me.姓名DataGridViewTextBoxColumn.Width = 70
        '
        '国籍DataGridViewTextBoxColumn
        '
        Me.国籍DataGridViewTextBoxColumn.DataPropertyName = "国籍"
        Me.国籍DataGridViewTextBoxColumn.HeaderText = "国籍"
        Me.国籍DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.国籍DataGridViewTextBoxColumn.Name = "国籍DataGridViewTextBoxColumn"
        Me.国籍DataGridViewTextBoxColumn.ReadOnly = True
        Me.国籍DataGridViewTextBoxColumn.Width = 82
        '
        '救助海域DataGridViewTextBoxColumn
        '
        Me.救助海域DataGridViewTextBoxColumn.DataPropertyName = "救助海域"
        Me.救助海域DataGridViewTextBoxColumn.HeaderText = "获取方式"
        Me.救助海域DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.救助海域DataGridViewTextBoxColumn.Name = "救助海域DataGridViewTextBoxColumn"
        Me.救助海域DataGridViewTextBoxColumn.ReadOnly = True
        Me.救助海域DataGridViewTextBoxColumn.Width = 145
        '
        '性别DataGridViewTextBoxColumn
        '
        Me.性别DataGridViewTextBoxColumn.DataPropertyName = "性别"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.性别DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.性别DataGridViewTextBoxColumn.HeaderText = "性别"
        Me.性别DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.性别DataGridViewTextBoxColumn.Name = "性别DataGridViewTextBoxColumn"
        Me.性别DataGridViewTextBoxColumn.ReadOnly = True
        Me.性别DataGridViewTextBoxColumn.Width = 40
        '
        '职业DataGridViewTextBoxColumn
        '
        Me.职业DataGridViewTextBoxColumn.DataPropertyName = "职业"
        Me.职业DataGridViewTextBoxColumn.HeaderText = "职业"
        Me.职业DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.职业DataGridViewTextBoxColumn.Name = "职业DataGridViewTextBoxColumn"
        Me.职业DataGridViewTextBoxColumn.ReadOnly = True
        Me.职业DataGridViewTextBoxColumn.Width = 84
        '
        '城市DataGridViewTextBoxColumn
        '
        Me.城市DataGridViewTextBoxColumn.DataPropertyName = "城市"
        Me.城市DataGridViewTextBoxColumn.HeaderText = "城市"
        Me.城市DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.城市DataGridViewTextBoxColumn.Name = "城市DataGridViewTextBoxColumn"
        Me.城市DataGridViewTextBoxColumn.ReadOnly = True
        Me.城市DataGridViewTextBoxColumn.Width = 120
        '
        '语言技能DataGridViewTextBoxColumn
        '
        Me.语言技能DataGridViewTextBoxColumn.DataPropertyName = "语言技能"
        Me.语言技能DataGridViewTextBoxColumn.HeaderText = "语言"
        Me.语言技能DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.语言技能DataGridViewTextBoxColumn.Name = "语言技能DataGridViewTextBoxColumn"
        Me.语言技能DataGridViewTextBoxColumn.ReadOnly = True
        Me.语言技能DataGridViewTextBoxColumn.Width = 85
        '
        'AssistantBindingSource
        '
        Me.AssistantBindingSource.DataMember = "assistant"
        Me.AssistantBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DGV_assSkill
        '
        Me.DGV_assSkill.AllowUserToAddRows = False
        Me.DGV_assSkill.AllowUserToDeleteRows = False
        Me.DGV_assSkill.AllowUserToResizeRows = False
        Me.DGV_assSkill.AutoGenerateColumns = False
        Me.DGV_assSkill.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_assSkill.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_assSkill.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGV_assSkill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_assSkill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.技能类别DataGridViewTextBoxColumn, Me.技能名DataGridViewTextBoxColumn, Me.负责内容DataGridViewTextBoxColumn, Me.适应性值DataGridViewTextBoxColumn, Me.冒DataGridViewTextBoxColumn, Me.商DataGridViewTextBoxColumn, Me.战DataGridViewTextBoxColumn})
        Me.DGV_assSkill.DataSource = Me.AssSkillBindingSource
        Me.DGV_assSkill.Location = New System.Drawing.Point(9, 420)
        Me.DGV_assSkill.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_assSkill.MultiSelect = False
        Me.DGV_assSkill.Name = "DGV_assSkill"
        Me.DGV_assSkill.ReadOnly = True
        Me.DGV_assSkill.RowHeadersVisible = False
        Me.DGV_assSkill.RowHeadersWidth = 62
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_assSkill.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_assSkill.RowTemplate.Height = 23
        Me.DGV_assSkill.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_assSkill.Size = New System.Drawing.Size(966, 610)
        Me.DGV_assSkill.TabIndex = 16
        '
        '技能类别DataGridViewTextBoxColumn
        '
        Me.技能类别DataGridViewTextBoxColumn.DataPropertyName = "技能类别"
        Me.技能类别DataGridViewTextBoxColumn.HeaderText = "类别"
        Me.技能类别DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.技能类别DataGridViewTextBoxColumn.Name = "技能类别DataGridViewTextBoxColumn"
        Me.技能类别DataGridViewTextBoxColumn.ReadOnly = True
        Me.技能类别DataGridViewTextBoxColumn.Width = 80
        '
        '技能名DataGridViewTextBoxColumn
        '
        Me.技能名DataGridViewTextBoxColumn.DataPropertyName = "技能名"
        Me.技能名DataGridViewTextBoxColumn.HeaderText = "技能名"
        Me.技能名DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.技能名DataGridViewTextBoxColumn.Name = "技能名DataGridViewTextBoxColumn"
        Me.技能名DataGridViewTextBoxColumn.ReadOnly = True
        Me.技能名DataGridViewTextBoxColumn.Width = 130
        '
        '负责内容DataGridViewTextBoxColumn
        '
        Me.负责内容DataGridViewTextBoxColumn.DataPropertyName = "负责内容"
        Me.负责内容DataGridViewTextBoxColumn.HeaderText = "职责"
        Me.负责内容DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.负责内容DataGridViewTextBoxColumn.Name = "负责内容DataGridViewTextBoxColumn"
        Me.负责内容DataGridViewTextBoxColumn.ReadOnly = True
        Me.负责内容DataGridViewTextBoxColumn.Width = 80
        '
        '适应性值DataGridViewTextBoxColumn
        '
        Me.适应性值DataGridViewTextBoxColumn.DataPropertyName = "适应性值"
        Me.适应性值DataGridViewTextBoxColumn.HeaderText = "需求"
        Me.适应性值DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.适应性值DataGridViewTextBoxColumn.Name = "适应性值DataGridViewTextBoxColumn"
        Me.适应性值DataGridViewTextBoxColumn.ReadOnly = True
        Me.适应性值DataGridViewTextBoxColumn.Width = 40
        '
        '冒DataGridViewTextBoxColumn
        '
        Me.冒DataGridViewTextBoxColumn.DataPropertyName = "冒"
        Me.冒DataGridViewTextBoxColumn.HeaderText = "冒"
        Me.冒DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.冒DataGridViewTextBoxColumn.Name = "冒DataGridViewTextBoxColumn"
        Me.冒DataGridViewTextBoxColumn.ReadOnly = True
        Me.冒DataGridViewTextBoxColumn.Width = 40
        '
        '商DataGridViewTextBoxColumn
        '
        Me.商DataGridViewTextBoxColumn.DataPropertyName = "商"
        Me.商DataGridViewTextBoxColumn.HeaderText = "商"
        Me.商DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.商DataGridViewTextBoxColumn.Name = "商DataGridViewTextBoxColumn"
        Me.商DataGridViewTextBoxColumn.ReadOnly = True
        Me.商DataGridViewTextBoxColumn.Width = 40
        '
        '战DataGridViewTextBoxColumn
        '
        Me.战DataGridViewTextBoxColumn.DataPropertyName = "战"
        Me.战DataGridViewTextBoxColumn.HeaderText = "战"
        Me.战DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.战DataGridViewTextBoxColumn.Name = "战DataGridViewTextBoxColumn"
        Me.战DataGridViewTextBoxColumn.ReadOnly = True
        Me.战DataGridViewTextBoxColumn.Width = 40
        '
        'AssSkillBindingSource
        '
        Me.AssSkillBindingSource.DataMember = "assSkill"
        Me.AssSkillBindingSource.DataSource = Me.ShipDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 44)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "姓名"
        '
        'T_assName
        '
        Me.T_assName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_assName.Location = New System.Drawing.Point(63, 38)
        Me.T_assName.Margin = New System.Windows.Forms.Padding(4)
        Me.T_assName.Name = "T_assName"
        Me.T_assName.Size = New System.Drawing.Size(198, 31)
        Me.T_assName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(284, 44)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "城市"
        '
        'CB_city
        '
        Me.CB_city.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_city.FormattingEnabled = True
        Me.CB_city.Items.AddRange(New Object() {"无", "阿姆斯特丹", "安平", "波多贝罗", "汉阳", "杭州", "堺", "卡利卡特", "里斯本", "里约热内卢", "利马", "伦敦", "罗亚尔港", "马赛", "那不勒斯", "热那亚", "塞维利亚", "桑给巴尔", "圣彼得堡", "突尼斯", "威尼斯", "雅典", "雅加达", "亚历山大", "伊斯坦布尔"})
        Me.CB_city.Location = New System.Drawing.Point(339, 38)
        Me.CB_city.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_city.Name = "CB_city"
        Me.CB_city.Size = New System.Drawing.Size(198, 32)
        Me.CB_city.TabIndex = 3
        '
        'T_skill
        '
        Me.T_skill.Location = New System.Drawing.Point(62, 38)
        Me.T_skill.Margin = New System.Windows.Forms.Padding(4)
        Me.T_skill.Name = "T_skill"
        Me.T_skill.Size = New System.Drawing.Size(190, 31)
        Me.T_skill.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 43)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 24)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "技能"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.副官名, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DataGridView1.DataSource = Me.AssSkillBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(14, 94)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 62
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(751, 982)
        Me.DataGridView1.TabIndex = 17
        '
        '副官名
        '
        Me.副官名.DataPropertyName = "副官名"
        Me.副官名.HeaderText = "姓名"
        Me.副官名.MinimumWidth = 8
        Me.副官名.Name = "副官名"
        Me.副官名.ReadOnly = True
        Me.副官名.Width = 90
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "技能类别"
        Me.DataGridViewTextBoxColumn1.HeaderText = "类别"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "技能名"
        Me.DataGridViewTextBoxColumn2.HeaderText = "技能名"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "负责内容"
        Me.DataGridViewTextBoxColumn3.HeaderText = "职责"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "适应性值"
        Me.DataGridViewTextBoxColumn4.HeaderText = "需求"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "冒"
        Me.DataGridViewTextBoxColumn5.HeaderText = "冒"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 30
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "商"
        Me.DataGridViewTextBoxColumn6.HeaderText = "商"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 30
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "战"
        Me.DataGridViewTextBoxColumn7.HeaderText = "战"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 30
        '
        'AssSkillBindingSource1
        '
        Me.AssSkillBindingSource1.DataMember = "assSkill"
        Me.AssSkillBindingSource1.DataSource = Me.ShipDataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(346, 31)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(372, 48)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "注：双技能搜索用空格分开，比如(采集 钓鱼)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    双击列表返回正向查询查看副官详细信息。"
        '
        'L_disc
        '
        Me.L_disc.AutoSize = True
        Me.L_disc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SkillBindingSource, "说明", True))
        Me.L_disc.Location = New System.Drawing.Point(10, 1034)
        Me.L_disc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_disc.Name = "L_disc"
        Me.L_disc.Size = New System.Drawing.Size(82, 24)
        Me.L_disc.TabIndex = 17
        Me.L_disc.Text = "技能说明"
        '
        'SkillBindingSource
        '
        Me.SkillBindingSource.DataMember = "skill"
        Me.SkillBindingSource.DataSource = Me.ShipDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.L_net)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PB1)
        Me.GroupBox1.Controls.Add(Me.DGV_assSkill)
        Me.GroupBox1.Controls.Add(Me.L_disc)
        Me.GroupBox1.Controls.Add(Me.T_assName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DGV_ass)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CB_city)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(983, 1084)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "正向查询"
        '
        'L_net
        '
        Me.L_net.AutoSize = True
        Me.L_net.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_net.Location = New System.Drawing.Point(878, 44)
        Me.L_net.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_net.Name = "L_net"
        Me.L_net.Size = New System.Drawing.Size(64, 24)
        Me.L_net.TabIndex = 23
        Me.L_net.Text = "未联网"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(770, 44)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 24)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "副官头像"
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(872, 16)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(75, 75)
        Me.PB1.TabIndex = 21
        Me.PB1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.T_skill)
        Me.GroupBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(1003, 6)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(773, 1084)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "逆向查询"
        '
        'AssistantTableAdapter
        '
        Me.AssistantTableAdapter.ClearBeforeFill = True
        '
        'AssSkillTableAdapter
        '
        Me.AssSkillTableAdapter.ClearBeforeFill = True
        '
        'SkillTableAdapter
        '
        Me.SkillTableAdapter.ClearBeforeFill = True
        '
        'F_ass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1784, 1098)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "F_ass"
        Me.Text = "副官查询（更新至SW Ex 法的睿智・正义的象征 版本）"
        CType(Me.DGV_ass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssistantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_assSkill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssSkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssSkillBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGV_ass As DataGridView
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents AssistantBindingSource As BindingSource
    Friend WithEvents AssistantTableAdapter As shipDataSetTableAdapters.assistantTableAdapter
    Friend WithEvents DGV_assSkill As DataGridView
    Friend WithEvents AssSkillBindingSource As BindingSource
    Friend WithEvents AssSkillTableAdapter As shipDataSetTableAdapters.assSkillTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents T_assName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CB_city As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents AssSkillBindingSource1 As BindingSource
    Friend WithEvents T_skill As TextBox
    Friend WithEvents SkillBindingSource As BindingSource
    Friend WithEvents SkillTableAdapter As shipDataSetTableAdapters.skillTableAdapter
    Friend WithEvents Label4 As Label
    Friend WithEvents L_disc As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents 技能类别DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 负责内容DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 适应性值DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 冒DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 商DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 战DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 副官名 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents PB1 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents L_net As Label
    Friend WithEvents 姓名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 国籍DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 救助海域DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 性别DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 职业DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 城市DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 语言技能DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
