<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_equip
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_equip))
        Me.DGV_equip = New System.Windows.Forms.DataGridView()
        Me.中文 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.装备种类DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.攻击DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.防御DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.正装DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.伪装DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.耐久DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.武器种类DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.使用效果DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EX效果 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技能效果DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性别限制DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.声望限制DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.爵位限制DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.职业限制DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.必要称号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_search = New System.Windows.Forms.TextBox()
        Me.CB_equipType = New System.Windows.Forms.ComboBox()
        Me.CB_weapenType = New System.Windows.Forms.ComboBox()
        Me.CB_useSkill = New System.Windows.Forms.ComboBox()
        Me.CB_addSkill = New System.Windows.Forms.ComboBox()
        Me.T_num = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CB_sex = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_work = New System.Windows.Forms.ComboBox()
        Me.DGV_source = New System.Windows.Forms.DataGridView()
        Me.出处DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.详细DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.EquipTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.equipTableAdapter()
        Me.EquipSourceTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.equipSourceTableAdapter()
        Me.L_net = New System.Windows.Forms.Label()
        Me.CB_addSkill2 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CB_fuzzy = New System.Windows.Forms.CheckBox()
        Me.CB_EX = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.DGV_equip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_source, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_equip.ColumnHeadersHeight = 40
        Me.DGV_equip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_equip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.中文, Me.装备种类DataGridViewTextBoxColumn, Me.攻击DataGridViewTextBoxColumn, Me.防御DataGridViewTextBoxColumn, Me.正装DataGridViewTextBoxColumn, Me.伪装DataGridViewTextBoxColumn, Me.耐久DataGridViewTextBoxColumn, Me.武器种类DataGridViewTextBoxColumn, Me.使用效果DataGridViewTextBoxColumn, Me.EX效果, Me.技能效果DataGridViewTextBoxColumn, Me.性别限制DataGridViewTextBoxColumn, Me.声望限制DataGridViewTextBoxColumn, Me.爵位限制DataGridViewTextBoxColumn, Me.职业限制DataGridViewTextBoxColumn, Me.必要称号})
        Me.DGV_equip.DataSource = Me.EquipBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_equip.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_equip.Location = New System.Drawing.Point(21, 216)
        Me.DGV_equip.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DGV_equip.MultiSelect = False
        Me.DGV_equip.Name = "DGV_equip"
        Me.DGV_equip.ReadOnly = True
        Me.DGV_equip.RowHeadersVisible = False
        Me.DGV_equip.RowHeadersWidth = 62
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_equip.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_equip.RowTemplate.Height = 23
        Me.DGV_equip.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_equip.Size = New System.Drawing.Size(1386, 534)
        Me.DGV_equip.TabIndex = 5
        '
        '中文
        '
        Me.中文.DataPropertyName = "中文"
        Me.中文.HeaderText = "名称"
        Me.中文.MinimumWidth = 8
        Me.中文.Name = "中文"
        Me.中文.ReadOnly = True
        Me.中文.Width = 156
        '
        '装备种类DataGridViewTextBoxColumn
        '
        Me.装备种类DataGridViewTextBoxColumn.DataPropertyName = "装备种类"
        Me.装备种类DataGridViewTextBoxColumn.HeaderText = "装备种类"
        Me.装备种类DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.装备种类DataGridViewTextBoxColumn.Name = "装备种类DataGridViewTextBoxColumn"
        Me.装备种类DataGridViewTextBoxColumn.ReadOnly = True
        Me.装备种类DataGridViewTextBoxColumn.Width = 40
        '
        '攻击DataGridViewTextBoxColumn
        '
        Me.攻击DataGridViewTextBoxColumn.DataPropertyName = "攻击"
        Me.攻击DataGridViewTextBoxColumn.HeaderText = "攻击"
        Me.攻击DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.攻击DataGridViewTextBoxColumn.Name = "攻击DataGridViewTextBoxColumn"
        Me.攻击DataGridViewTextBoxColumn.ReadOnly = True
        Me.攻击DataGridViewTextBoxColumn.Width = 30
        '
        '防御DataGridViewTextBoxColumn
        '
        Me.防御DataGridViewTextBoxColumn.DataPropertyName = "防御"
        Me.防御DataGridViewTextBoxColumn.HeaderText = "防御"
        Me.防御DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.防御DataGridViewTextBoxColumn.Name = "防御DataGridViewTextBoxColumn"
        Me.防御DataGridViewTextBoxColumn.ReadOnly = True
        Me.防御DataGridViewTextBoxColumn.Width = 30
        '
        '正装DataGridViewTextBoxColumn
        '
        Me.正装DataGridViewTextBoxColumn.DataPropertyName = "正装"
        Me.正装DataGridViewTextBoxColumn.HeaderText = "正装"
        Me.正装DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.正装DataGridViewTextBoxColumn.Name = "正装DataGridViewTextBoxColumn"
        Me.正装DataGridViewTextBoxColumn.ReadOnly = True
        Me.正装DataGridViewTextBoxColumn.Width = 30
        '
        '伪装DataGridViewTextBoxColumn
        '
        Me.伪装DataGridViewTextBoxColumn.DataPropertyName = "伪装"
        Me.伪装DataGridViewTextBoxColumn.HeaderText = "伪装"
        Me.伪装DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.伪装DataGridViewTextBoxColumn.Name = "伪装DataGridViewTextBoxColumn"
        Me.伪装DataGridViewTextBoxColumn.ReadOnly = True
        Me.伪装DataGridViewTextBoxColumn.Width = 30
        '
        '耐久DataGridViewTextBoxColumn
        '
        Me.耐久DataGridViewTextBoxColumn.DataPropertyName = "耐久"
        Me.耐久DataGridViewTextBoxColumn.HeaderText = "耐久"
        Me.耐久DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.耐久DataGridViewTextBoxColumn.Name = "耐久DataGridViewTextBoxColumn"
        Me.耐久DataGridViewTextBoxColumn.ReadOnly = True
        Me.耐久DataGridViewTextBoxColumn.Width = 30
        '
        '武器种类DataGridViewTextBoxColumn
        '
        Me.武器种类DataGridViewTextBoxColumn.DataPropertyName = "武器种类"
        Me.武器种类DataGridViewTextBoxColumn.HeaderText = "武器种类"
        Me.武器种类DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.武器种类DataGridViewTextBoxColumn.Name = "武器种类DataGridViewTextBoxColumn"
        Me.武器种类DataGridViewTextBoxColumn.ReadOnly = True
        Me.武器种类DataGridViewTextBoxColumn.Width = 40
        '
        '使用效果DataGridViewTextBoxColumn
        '
        Me.使用效果DataGridViewTextBoxColumn.DataPropertyName = "使用效果"
        Me.使用效果DataGridViewTextBoxColumn.HeaderText = "使用效果"
        Me.使用效果DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.使用效果DataGridViewTextBoxColumn.Name = "使用效果DataGridViewTextBoxColumn"
        Me.使用效果DataGridViewTextBoxColumn.ReadOnly = True
        Me.使用效果DataGridViewTextBoxColumn.Width = 156
        '
        'EX效果
        '
        Me.EX效果.DataPropertyName = "EX效果"
        Me.EX效果.HeaderText = "EX效果"
        Me.EX效果.MinimumWidth = 8
        Me.EX效果.Name = "EX效果"
        Me.EX效果.ReadOnly = True
        Me.EX效果.Width = 178
        '
        '技能效果DataGridViewTextBoxColumn
        '
        Me.技能效果DataGridViewTextBoxColumn.DataPropertyName = "技能效果"
        Me.技能效果DataGridViewTextBoxColumn.HeaderText = "技能效果"
        Me.技能效果DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.技能效果DataGridViewTextBoxColumn.Name = "技能效果DataGridViewTextBoxColumn"
        Me.技能效果DataGridViewTextBoxColumn.ReadOnly = True
        Me.技能效果DataGridViewTextBoxColumn.Width = 280
        '
        '性别限制DataGridViewTextBoxColumn
        '
        Me.性别限制DataGridViewTextBoxColumn.DataPropertyName = "性别限制"
        Me.性别限制DataGridViewTextBoxColumn.HeaderText = "性别"
        Me.性别限制DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.性别限制DataGridViewTextBoxColumn.Name = "性别限制DataGridViewTextBoxColumn"
        Me.性别限制DataGridViewTextBoxColumn.ReadOnly = True
        Me.性别限制DataGridViewTextBoxColumn.Width = 40
        '
        '声望限制DataGridViewTextBoxColumn
        '
        Me.声望限制DataGridViewTextBoxColumn.DataPropertyName = "声望限制"
        Me.声望限制DataGridViewTextBoxColumn.HeaderText = "声望/恶名限制"
        Me.声望限制DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.声望限制DataGridViewTextBoxColumn.Name = "声望限制DataGridViewTextBoxColumn"
        Me.声望限制DataGridViewTextBoxColumn.ReadOnly = True
        Me.声望限制DataGridViewTextBoxColumn.Width = 60
        '
        '爵位限制DataGridViewTextBoxColumn
        '
        Me.爵位限制DataGridViewTextBoxColumn.DataPropertyName = "爵位限制"
        Me.爵位限制DataGridViewTextBoxColumn.HeaderText = "爵位限制"
        Me.爵位限制DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.爵位限制DataGridViewTextBoxColumn.Name = "爵位限制DataGridViewTextBoxColumn"
        Me.爵位限制DataGridViewTextBoxColumn.ReadOnly = True
        Me.爵位限制DataGridViewTextBoxColumn.Width = 80
        '
        '职业限制DataGridViewTextBoxColumn
        '
        Me.职业限制DataGridViewTextBoxColumn.DataPropertyName = "职业限制"
        Me.职业限制DataGridViewTextBoxColumn.HeaderText = "职业限制"
        Me.职业限制DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.职业限制DataGridViewTextBoxColumn.Name = "职业限制DataGridViewTextBoxColumn"
        Me.职业限制DataGridViewTextBoxColumn.ReadOnly = True
        Me.职业限制DataGridViewTextBoxColumn.Width = 80
        '
        '必要称号
        '
        Me.必要称号.DataPropertyName = "必要称号"
        Me.必要称号.HeaderText = "必要称号"
        Me.必要称号.MinimumWidth = 8
        Me.必要称号.Name = "必要称号"
        Me.必要称号.ReadOnly = True
        Me.必要称号.Width = 150
        '
        'EquipBindingSource
        '
        Me.EquipBindingSource.DataMember = "equip"
        Me.EquipBindingSource.DataSource = Me.ShipDataSet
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
        Me.Label1.Location = New System.Drawing.Point(598, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "搜索结果"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "装备种类"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(208, 142)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "使用效果"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(208, 64)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "技能效果1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 104)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "武器种类"
        '
        'T_search
        '
        Me.T_search.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_search.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_search.Location = New System.Drawing.Point(114, 18)
        Me.T_search.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_search.Name = "T_search"
        Me.T_search.Size = New System.Drawing.Size(148, 31)
        Me.T_search.TabIndex = 8
        '
        'CB_equipType
        '
        Me.CB_equipType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_equipType.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_equipType.FormattingEnabled = True
        Me.CB_equipType.Items.AddRange(New Object() {"无", "身体", "头部", "足部", "手部", "武器", "首饰"})
        Me.CB_equipType.Location = New System.Drawing.Point(114, 60)
        Me.CB_equipType.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_equipType.Name = "CB_equipType"
        Me.CB_equipType.Size = New System.Drawing.Size(79, 32)
        Me.CB_equipType.TabIndex = 9
        '
        'CB_weapenType
        '
        Me.CB_weapenType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_weapenType.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_weapenType.FormattingEnabled = True
        Me.CB_weapenType.Items.AddRange(New Object() {"无", "飞刀", "剑", "枪", "杖", "斧", "火枪", "弓", "弩", "手枪"})
        Me.CB_weapenType.Location = New System.Drawing.Point(114, 99)
        Me.CB_weapenType.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_weapenType.Name = "CB_weapenType"
        Me.CB_weapenType.Size = New System.Drawing.Size(79, 32)
        Me.CB_weapenType.TabIndex = 9
        '
        'CB_useSkill
        '
        Me.CB_useSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_useSkill.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_useSkill.FormattingEnabled = True
        Me.CB_useSkill.Items.AddRange(New Object() {"无", "阿尔泰语言翻译", "采集", "测量", "筹集", "船帆操作", "船员状态恢复", "大低音诗琴演奏", "笛子演奏", "钓鱼", "东方语言翻译", "东欧语言翻译", "防御", "非洲语言翻译", "风笛演奏", "孤立语言翻译", "恢复行动力", "回避", "吉他演奏", "绞弦琴演奏", "解消思乡情绪", "警戒", "酒宴", "凯尔特语翻译", "控制漏水", "罗曼斯语言翻译", "美洲语言翻译", "南方语言翻译", "疲劳度恢复", "疲劳度完全恢复（复数）", "清扫甲板", "驱逐", "日耳曼语言翻译", "闪含语语言翻译", "射击", "生态调查", "视认", "手鼓演奏", "搜索", "所有状态恢复（复数）", "提高烹饪技能", "提高探听技能", "提高正装度", "提高忠诚度", "统率", "突击", "外科医术", "瘟疫康复", "消除失眠", "消灭老鼠", "小提琴演奏", "印度洋语言翻译", "圆号演奏", "战术", "咒术", "咒术（冰雪）", "咒术（火焰）", "咒术（雷击）", "咒术（旋风）", "灼热攻击（所有敌人）"})
        Me.CB_useSkill.Location = New System.Drawing.Point(304, 138)
        Me.CB_useSkill.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_useSkill.Name = "CB_useSkill"
        Me.CB_useSkill.Size = New System.Drawing.Size(241, 32)
        Me.CB_useSkill.TabIndex = 9
        '
        'CB_addSkill
        '
        Me.CB_addSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_addSkill.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_addSkill.FormattingEnabled = True
        Me.CB_addSkill.Items.AddRange(New Object() {"无", "--【冒】--", "补给", "财宝鉴定", "采集", "测量", "筹集", "船帆操作", "打捞沉船", "地理学", "钓鱼", "航行技术", "酒宴", "救助", "开锁", "考古学", "美术", "生存", "生态调查", "生物学", "视认", "搜索", "探听", "天文学", "投掷术", "拖航", "陷阱", "语言学", "宗教学", "--【商】--", "宝石买卖", "保管", "纺织品买卖", "缝制", "工业制品买卖", "工艺", "工艺品买卖", "管理技术", "贵金属买卖", "会计", "火器买卖", "家畜买卖", "警戒", "酒类买卖", "矿石买卖", "炼金术", "美术品买卖", "烹饪", "染料买卖", "商品知识", "社交", "身体语言", "食品买卖", "嗜好品买卖", "调味品买卖", "武器买卖", "纤维买卖", "香料买卖", "香辛料买卖", "医药品买卖", "运用", "杂货买卖", "铸造", "--【战】--", "兵器技术", "布设水雷", "操舵", "弹道学", "道具强化", "发现水雷", "防御", "贯通", "行军", "划船", "回避", "剑术", "狙击术", "力量强化", "掠夺", "灭火", "敏捷强化", "炮术", "射击", "水平射击", "速射", "统率", "突击", "外科医术", "巡逻员", "陷阱强化", "修理", "佯攻强化", "应急处理", "应用剑术", "造船", "战术", "火药学"})
        Me.CB_addSkill.Location = New System.Drawing.Point(304, 60)
        Me.CB_addSkill.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_addSkill.Name = "CB_addSkill"
        Me.CB_addSkill.Size = New System.Drawing.Size(241, 32)
        Me.CB_addSkill.TabIndex = 9
        '
        'T_num
        '
        Me.T_num.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_num.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_num.Enabled = False
        Me.T_num.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_num.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.T_num.Location = New System.Drawing.Point(678, 58)
        Me.T_num.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_num.Name = "T_num"
        Me.T_num.Size = New System.Drawing.Size(58, 31)
        Me.T_num.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 182)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 24)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "性别限制"
        '
        'CB_sex
        '
        Me.CB_sex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_sex.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_sex.FormattingEnabled = True
        Me.CB_sex.Items.AddRange(New Object() {"无", "男", "女", "不限"})
        Me.CB_sex.Location = New System.Drawing.Point(114, 177)
        Me.CB_sex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_sex.Name = "CB_sex"
        Me.CB_sex.Size = New System.Drawing.Size(79, 32)
        Me.CB_sex.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 142)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "职业限制"
        '
        'CB_work
        '
        Me.CB_work.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_work.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_work.FormattingEnabled = True
        Me.CB_work.Items.AddRange(New Object() {"无", "探险", "交易", "战斗", "其他", "不限"})
        Me.CB_work.Location = New System.Drawing.Point(114, 138)
        Me.CB_work.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_work.Name = "CB_work"
        Me.CB_work.Size = New System.Drawing.Size(79, 32)
        Me.CB_work.TabIndex = 9
        '
        'DGV_source
        '
        Me.DGV_source.AllowUserToAddRows = False
        Me.DGV_source.AllowUserToDeleteRows = False
        Me.DGV_source.AutoGenerateColumns = False
        Me.DGV_source.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV_source.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_source.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_source.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_source.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_source.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.出处DataGridViewTextBoxColumn, Me.详细DataGridViewTextBoxColumn})
        Me.DGV_source.DataSource = Me.EquipSourceBindingSource
        Me.DGV_source.Location = New System.Drawing.Point(748, 18)
        Me.DGV_source.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DGV_source.MultiSelect = False
        Me.DGV_source.Name = "DGV_source"
        Me.DGV_source.ReadOnly = True
        Me.DGV_source.RowHeadersVisible = False
        Me.DGV_source.RowHeadersWidth = 62
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_source.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_source.RowTemplate.Height = 23
        Me.DGV_source.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_source.Size = New System.Drawing.Size(658, 189)
        Me.DGV_source.TabIndex = 11
        '
        '出处DataGridViewTextBoxColumn
        '
        Me.出处DataGridViewTextBoxColumn.DataPropertyName = "出处"
        Me.出处DataGridViewTextBoxColumn.HeaderText = "出处"
        Me.出处DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.出处DataGridViewTextBoxColumn.Name = "出处DataGridViewTextBoxColumn"
        Me.出处DataGridViewTextBoxColumn.ReadOnly = True
        Me.出处DataGridViewTextBoxColumn.Width = 82
        '
        '详细DataGridViewTextBoxColumn
        '
        Me.详细DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.详细DataGridViewTextBoxColumn.DataPropertyName = "详细"
        Me.详细DataGridViewTextBoxColumn.HeaderText = "详细"
        Me.详细DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.详细DataGridViewTextBoxColumn.Name = "详细DataGridViewTextBoxColumn"
        Me.详细DataGridViewTextBoxColumn.ReadOnly = True
        Me.详细DataGridViewTextBoxColumn.Width = 350
        '
        'EquipSourceBindingSource
        '
        Me.EquipSourceBindingSource.DataMember = "equipSource"
        Me.EquipSourceBindingSource.DataSource = Me.ShipDataSet
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(18, 22)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 24)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "名称搜索"
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(603, 132)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(75, 75)
        Me.PB1.TabIndex = 12
        Me.PB1.TabStop = False
        '
        'EquipTableAdapter
        '
        Me.EquipTableAdapter.ClearBeforeFill = True
        '
        'EquipSourceTableAdapter
        '
        Me.EquipSourceTableAdapter.ClearBeforeFill = True
        '
        'L_net
        '
        Me.L_net.AutoSize = True
        Me.L_net.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_net.Location = New System.Drawing.Point(609, 162)
        Me.L_net.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_net.Name = "L_net"
        Me.L_net.Size = New System.Drawing.Size(64, 24)
        Me.L_net.TabIndex = 6
        Me.L_net.Text = "未联网"
        '
        'CB_addSkill2
        '
        Me.CB_addSkill2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_addSkill2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_addSkill2.FormattingEnabled = True
        Me.CB_addSkill2.Items.AddRange(New Object() {"无", "--【冒】--", "补给", "财宝鉴定", "采集", "测量", "筹集", "船帆操作", "打捞沉船", "地理学", "钓鱼", "航行技术", "酒宴", "救助", "开锁", "考古学", "美术", "生存", "生态调查", "生物学", "视认", "搜索", "探听", "天文学", "投掷术", "拖航", "陷阱", "语言学", "宗教学", "--【商】--", "宝石买卖", "保管", "纺织品买卖", "缝制", "工业制品买卖", "工艺", "工艺品买卖", "管理技术", "贵金属买卖", "会计", "火器买卖", "家畜买卖", "警戒", "酒类买卖", "矿石买卖", "炼金术", "美术品买卖", "烹饪", "染料买卖", "商品知识", "社交", "身体语言", "食品买卖", "嗜好品买卖", "调味品买卖", "武器买卖", "纤维买卖", "香料买卖", "香辛料买卖", "医药品买卖", "运用", "杂货买卖", "铸造", "--【战】--", "兵器技术", "布设水雷", "操舵", "弹道学", "道具强化", "发现水雷", "防御", "贯通", "行军", "划船", "回避", "剑术", "狙击术", "力量强化", "掠夺", "灭火", "敏捷强化", "炮术", "射击", "水平射击", "速射", "统率", "突击", "外科医术", "巡逻员", "陷阱强化", "修理", "佯攻强化", "应急处理", "应用剑术", "造船", "战术", "火药学"})
        Me.CB_addSkill2.Location = New System.Drawing.Point(304, 99)
        Me.CB_addSkill2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_addSkill2.Name = "CB_addSkill2"
        Me.CB_addSkill2.Size = New System.Drawing.Size(241, 32)
        Me.CB_addSkill2.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(208, 104)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 24)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "技能效果2"
        '
        'CB_fuzzy
        '
        Me.CB_fuzzy.AutoSize = True
        Me.CB_fuzzy.Checked = True
        Me.CB_fuzzy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_fuzzy.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_fuzzy.Location = New System.Drawing.Point(273, 22)
        Me.CB_fuzzy.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_fuzzy.Name = "CB_fuzzy"
        Me.CB_fuzzy.Size = New System.Drawing.Size(108, 28)
        Me.CB_fuzzy.TabIndex = 15
        Me.CB_fuzzy.Text = "模糊搜索"
        Me.CB_fuzzy.UseVisualStyleBackColor = True
        '
        'CB_EX
        '
        Me.CB_EX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_EX.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_EX.FormattingEnabled = True
        Me.CB_EX.Items.AddRange(New Object() {"无", "时代效果", "航行速度上升", "陆地移动速度上升", "突袭与强攻率减少", "抑制物资减少", "抑制行动力减少", "灾害发生率减少", "灾害受损减低", "逸品获得率上升", "遗宝残片获得率上升", "技能效果时间延长", "交易购买量增加", "南蛮贸易交换率增加", "促进成长", "促进副官成长", "技能熟练促进", "技能熟练促进（工艺）", "技能熟练促进（美术）", "炼成技能促进", "抑制秘境体力减少", "近距战法", "特种弹药效果发生率上升", "掠夺率上升", "肉搏战斗力上升", "投锚技术提升", "提升水雷损伤", "专心一意(装填)", "专心一意(火灾・浸水)", "幻兽冲突时防火・防水对策", "抑制幻兽攻击时船员减少"})
        Me.CB_EX.Location = New System.Drawing.Point(304, 177)
        Me.CB_EX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_EX.Name = "CB_EX"
        Me.CB_EX.Size = New System.Drawing.Size(241, 32)
        Me.CB_EX.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(218, 182)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 24)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "EX 效果"
        '
        'F_equip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1425, 765)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CB_EX)
        Me.Controls.Add(Me.CB_fuzzy)
        Me.Controls.Add(Me.CB_addSkill2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DGV_source)
        Me.Controls.Add(Me.T_num)
        Me.Controls.Add(Me.CB_addSkill)
        Me.Controls.Add(Me.CB_work)
        Me.Controls.Add(Me.CB_sex)
        Me.Controls.Add(Me.CB_useSkill)
        Me.Controls.Add(Me.CB_weapenType)
        Me.Controls.Add(Me.CB_equipType)
        Me.Controls.Add(Me.T_search)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.L_net)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGV_equip)
        Me.Controls.Add(Me.PB1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "F_equip"
        Me.Text = "装备查询（数据截止到日服2025年12月17日，其他服数据可能有缺失）"
        CType(Me.DGV_equip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_source, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV_equip As DataGridView
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents EquipBindingSource As BindingSource
    Friend WithEvents EquipTableAdapter As shipDataSetTableAdapters.equipTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents T_search As TextBox
    Friend WithEvents CB_equipType As ComboBox
    Friend WithEvents CB_weapenType As ComboBox
    Friend WithEvents CB_useSkill As ComboBox
    Friend WithEvents CB_addSkill As ComboBox
    Friend WithEvents T_num As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CB_sex As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents CB_work As ComboBox
    Friend WithEvents DGV_source As DataGridView
    Friend WithEvents EquipSourceBindingSource As BindingSource
    Friend WithEvents EquipSourceTableAdapter As shipDataSetTableAdapters.equipSourceTableAdapter
    Friend WithEvents Label8 As Label
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PB1 As PictureBox
    Friend WithEvents L_net As Label
    Friend WithEvents 出处DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 详细DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CB_addSkill2 As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents CB_fuzzy As CheckBox
    Friend WithEvents CB_EX As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents 中文 As DataGridViewTextBoxColumn
    Friend WithEvents 装备种类DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 攻击DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 防御DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 正装DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 伪装DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 耐久DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 武器种类DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 使用效果DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EX效果 As DataGridViewTextBoxColumn
    Friend WithEvents 技能效果DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 性别限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 声望限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 爵位限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 职业限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 必要称号 As DataGridViewTextBoxColumn
End Class
