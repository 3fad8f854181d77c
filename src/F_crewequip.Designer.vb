<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_crewequip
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_crewequip))
        Me.DGV_crewEquip = New System.Windows.Forms.DataGridView()
        Me.中文 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分类 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.横帆 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.纵帆 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.转向 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.抗浪 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.装甲 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.耐久度DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.所需技能DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.类型1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COST值1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.类型2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cost值2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.类型3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cost值3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.crewEquipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_search = New System.Windows.Forms.TextBox()
        Me.CB_crewEquipSkill = New System.Windows.Forms.ComboBox()
        Me.CB_Type3 = New System.Windows.Forms.ComboBox()
        Me.CB_Type1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.crewEquipTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.crewEquipTableAdapter()
        Me.CB_Type2 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.L_disc = New System.Windows.Forms.Label()
        Me.effect = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Source = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_Type = New System.Windows.Forms.ComboBox()
        Me.CrewTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CrewTypeTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.crewTypeTableAdapter()
        CType(Me.DGV_crewEquip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.crewEquipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrewTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_crewEquip
        '
        Me.DGV_crewEquip.AllowUserToAddRows = False
        Me.DGV_crewEquip.AllowUserToDeleteRows = False
        Me.DGV_crewEquip.AllowUserToResizeRows = False
        Me.DGV_crewEquip.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_crewEquip.AutoGenerateColumns = False
        Me.DGV_crewEquip.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_crewEquip.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_crewEquip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_crewEquip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_crewEquip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.中文, Me.分类, Me.横帆, Me.纵帆, Me.转向, Me.抗浪, Me.装甲, Me.耐久度DataGridViewTextBoxColumn, Me.所需技能DataGridViewTextBoxColumn, Me.类型1DataGridViewTextBoxColumn, Me.COST值1, Me.类型2DataGridViewTextBoxColumn, Me.cost值2, Me.类型3DataGridViewTextBoxColumn, Me.cost值3})
        Me.DGV_crewEquip.DataSource = Me.crewEquipBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_crewEquip.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_crewEquip.Location = New System.Drawing.Point(12, 130)
        Me.DGV_crewEquip.MultiSelect = False
        Me.DGV_crewEquip.Name = "DGV_crewEquip"
        Me.DGV_crewEquip.ReadOnly = True
        Me.DGV_crewEquip.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_crewEquip.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_crewEquip.RowTemplate.Height = 23
        Me.DGV_crewEquip.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_crewEquip.Size = New System.Drawing.Size(1011, 424)
        Me.DGV_crewEquip.TabIndex = 5
        '
        '中文
        '
        Me.中文.DataPropertyName = "中文"
        Me.中文.HeaderText = "名称"
        Me.中文.Name = "中文"
        Me.中文.ReadOnly = True
        Me.中文.Width = 160
        '
        '分类
        '
        Me.分类.DataPropertyName = "分类"
        Me.分类.FillWeight = 50.0!
        Me.分类.HeaderText = "分类"
        Me.分类.Name = "分类"
        Me.分类.ReadOnly = True
        Me.分类.Width = 60
        '
        '横帆
        '
        Me.横帆.DataPropertyName = "横帆"
        Me.横帆.HeaderText = "横帆"
        Me.横帆.Name = "横帆"
        Me.横帆.ReadOnly = True
        Me.横帆.Width = 40
        '
        '纵帆
        '
        Me.纵帆.DataPropertyName = "纵帆"
        Me.纵帆.HeaderText = "纵帆"
        Me.纵帆.Name = "纵帆"
        Me.纵帆.ReadOnly = True
        Me.纵帆.Width = 40
        '
        '转向
        '
        Me.转向.DataPropertyName = "转向"
        Me.转向.HeaderText = "转向"
        Me.转向.Name = "转向"
        Me.转向.ReadOnly = True
        Me.转向.Width = 40
        '
        '抗浪
        '
        Me.抗浪.DataPropertyName = "抗浪"
        Me.抗浪.HeaderText = "抗浪"
        Me.抗浪.Name = "抗浪"
        Me.抗浪.ReadOnly = True
        Me.抗浪.Width = 40
        '
        '装甲
        '
        Me.装甲.DataPropertyName = "装甲"
        Me.装甲.HeaderText = "装甲"
        Me.装甲.Name = "装甲"
        Me.装甲.ReadOnly = True
        Me.装甲.Width = 40
        '
        '耐久度DataGridViewTextBoxColumn
        '
        Me.耐久度DataGridViewTextBoxColumn.DataPropertyName = "耐久度"
        Me.耐久度DataGridViewTextBoxColumn.HeaderText = "耐久度"
        Me.耐久度DataGridViewTextBoxColumn.Name = "耐久度DataGridViewTextBoxColumn"
        Me.耐久度DataGridViewTextBoxColumn.ReadOnly = True
        Me.耐久度DataGridViewTextBoxColumn.Width = 70
        '
        '所需技能DataGridViewTextBoxColumn
        '
        Me.所需技能DataGridViewTextBoxColumn.DataPropertyName = "所需技能"
        Me.所需技能DataGridViewTextBoxColumn.HeaderText = "所需技能"
        Me.所需技能DataGridViewTextBoxColumn.Name = "所需技能DataGridViewTextBoxColumn"
        Me.所需技能DataGridViewTextBoxColumn.ReadOnly = True
        Me.所需技能DataGridViewTextBoxColumn.Width = 80
        '
        '类型1DataGridViewTextBoxColumn
        '
        Me.类型1DataGridViewTextBoxColumn.DataPropertyName = "类型1"
        Me.类型1DataGridViewTextBoxColumn.HeaderText = "类型1"
        Me.类型1DataGridViewTextBoxColumn.Name = "类型1DataGridViewTextBoxColumn"
        Me.类型1DataGridViewTextBoxColumn.ReadOnly = True
        Me.类型1DataGridViewTextBoxColumn.Width = 60
        '
        'COST值1
        '
        Me.COST值1.DataPropertyName = "COST值1"
        Me.COST值1.FillWeight = 70.0!
        Me.COST值1.HeaderText = "COST值1"
        Me.COST值1.Name = "COST值1"
        Me.COST值1.ReadOnly = True
        Me.COST值1.Width = 80
        '
        '类型2DataGridViewTextBoxColumn
        '
        Me.类型2DataGridViewTextBoxColumn.DataPropertyName = "类型2"
        Me.类型2DataGridViewTextBoxColumn.HeaderText = "类型2"
        Me.类型2DataGridViewTextBoxColumn.Name = "类型2DataGridViewTextBoxColumn"
        Me.类型2DataGridViewTextBoxColumn.ReadOnly = True
        Me.类型2DataGridViewTextBoxColumn.Width = 60
        '
        'cost值2
        '
        Me.cost值2.DataPropertyName = "COST值2"
        Me.cost值2.HeaderText = "COST值2"
        Me.cost值2.Name = "cost值2"
        Me.cost值2.ReadOnly = True
        Me.cost值2.Width = 80
        '
        '类型3DataGridViewTextBoxColumn
        '
        Me.类型3DataGridViewTextBoxColumn.DataPropertyName = "类型3"
        Me.类型3DataGridViewTextBoxColumn.HeaderText = "类型3"
        Me.类型3DataGridViewTextBoxColumn.Name = "类型3DataGridViewTextBoxColumn"
        Me.类型3DataGridViewTextBoxColumn.ReadOnly = True
        Me.类型3DataGridViewTextBoxColumn.Width = 60
        '
        'cost值3
        '
        Me.cost值3.DataPropertyName = "COST值3"
        Me.cost值3.HeaderText = "COST值3"
        Me.cost值3.Name = "cost值3"
        Me.cost值3.ReadOnly = True
        Me.cost值3.Width = 80
        '
        'crewEquipBindingSource
        '
        Me.crewEquipBindingSource.DataMember = "crewEquip"
        Me.crewEquipBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(692, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "所需技能"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(523, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "类型3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(212, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "类型1"
        '
        'T_search
        '
        Me.T_search.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_search.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_search.Location = New System.Drawing.Point(76, 12)
        Me.T_search.Name = "T_search"
        Me.T_search.Size = New System.Drawing.Size(115, 23)
        Me.T_search.TabIndex = 8
        '
        'CB_crewEquipSkill
        '
        Me.CB_crewEquipSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_crewEquipSkill.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_crewEquipSkill.FormattingEnabled = True
        Me.CB_crewEquipSkill.Items.AddRange(New Object() {"", "无", "高层监视台", "急加速", "蒸汽装置", "工作室", "伪装仓库", "重量炮击", "耐炮击装甲", "射击修练室", "强化舵", "缝帆技术", "医疗支援", "肉搏战回避", "装甲舰改装", "炸裂弹", "装甲劣化弹", "破甲弹", "特殊烟幕弹", "破坏工作", "装置炸弹", "集中装填", "撞角战术", "肉搏战修练室", "司令塔", "杀阵防护网", "水雷去除", "医疗支援"})
        Me.CB_crewEquipSkill.Location = New System.Drawing.Point(756, 12)
        Me.CB_crewEquipSkill.Name = "CB_crewEquipSkill"
        Me.CB_crewEquipSkill.Size = New System.Drawing.Size(137, 23)
        Me.CB_crewEquipSkill.TabIndex = 9
        '
        'CB_Type3
        '
        Me.CB_Type3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Type3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_Type3.FormattingEnabled = True
        Me.CB_Type3.Items.AddRange(New Object() {"", "无", "航行", "交易", "生产", "物品", "特殊弹", "炮击战", "白兵战", "甲板战", "陆地战", "冲角战", "水雷", "收夺"})
        Me.CB_Type3.Location = New System.Drawing.Point(567, 12)
        Me.CB_Type3.Name = "CB_Type3"
        Me.CB_Type3.Size = New System.Drawing.Size(100, 23)
        Me.CB_Type3.TabIndex = 9
        '
        'CB_Type1
        '
        Me.CB_Type1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Type1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_Type1.FormattingEnabled = True
        Me.CB_Type1.Items.AddRange(New Object() {"", "无", "航行", "交易", "生产", "物品", "特殊弹", "炮击战", "白兵战", "甲板战", "陆地战", "冲角战", "水雷", "收夺"})
        Me.CB_Type1.Location = New System.Drawing.Point(256, 12)
        Me.CB_Type1.Name = "CB_Type1"
        Me.CB_Type1.Size = New System.Drawing.Size(100, 23)
        Me.CB_Type1.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 15)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "名称搜索"
        '
        'crewEquipTableAdapter
        '
        Me.crewEquipTableAdapter.ClearBeforeFill = True
        '
        'CB_Type2
        '
        Me.CB_Type2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Type2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_Type2.FormattingEnabled = True
        Me.CB_Type2.Items.AddRange(New Object() {"", "无", "航行", "交易", "生产", "物品", "特殊弹", "炮击战", "白兵战", "甲板战", "陆地战", "冲角战", "水雷", "收夺"})
        Me.CB_Type2.Location = New System.Drawing.Point(409, 12)
        Me.CB_Type2.Name = "CB_Type2"
        Me.CB_Type2.Size = New System.Drawing.Size(100, 23)
        Me.CB_Type2.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(365, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "类型2"
        '
        'L_disc
        '
        Me.L_disc.AutoSize = True
        Me.L_disc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.crewEquipBindingSource, "说明", True))
        Me.L_disc.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_disc.Location = New System.Drawing.Point(83, 67)
        Me.L_disc.Name = "L_disc"
        Me.L_disc.Size = New System.Drawing.Size(31, 15)
        Me.L_disc.TabIndex = 17
        Me.L_disc.Text = "说明"
        '
        'effect
        '
        Me.effect.AutoSize = True
        Me.effect.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.crewEquipBindingSource, "效果", True))
        Me.effect.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.effect.Location = New System.Drawing.Point(83, 91)
        Me.effect.Name = "effect"
        Me.effect.Size = New System.Drawing.Size(55, 15)
        Me.effect.TabIndex = 18
        Me.effect.Text = "装备效果"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 15)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "道具说明："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 15)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "装备效果："
        '
        'Source
        '
        Me.Source.AutoSize = True
        Me.Source.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.crewEquipBindingSource, "来源", True))
        Me.Source.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Source.Location = New System.Drawing.Point(83, 44)
        Me.Source.Name = "Source"
        Me.Source.Size = New System.Drawing.Size(31, 15)
        Me.Source.TabIndex = 21
        Me.Source.Text = "来源"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "获取方式："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(909, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 15)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "分类"
        '
        'CB_Type
        '
        Me.CB_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Type.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_Type.FormattingEnabled = True
        Me.CB_Type.Items.AddRange(New Object() {"", "冒险", "交易", "战斗"})
        Me.CB_Type.Location = New System.Drawing.Point(949, 12)
        Me.CB_Type.Name = "CB_Type"
        Me.CB_Type.Size = New System.Drawing.Size(74, 23)
        Me.CB_Type.TabIndex = 17
        '
        'CrewTypeBindingSource
        '
        Me.CrewTypeBindingSource.DataMember = "crewType"
        Me.CrewTypeBindingSource.DataSource = Me.ShipDataSet
        '
        'CrewTypeTableAdapter
        '
        Me.CrewTypeTableAdapter.ClearBeforeFill = True
        '
        'F_crewequip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 566)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Source)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.effect)
        Me.Controls.Add(Me.L_disc)
        Me.Controls.Add(Me.CB_Type)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_Type2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CB_Type1)
        Me.Controls.Add(Me.CB_Type3)
        Me.Controls.Add(Me.CB_crewEquipSkill)
        Me.Controls.Add(Me.T_search)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DGV_crewEquip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_crewequip"
        Me.Text = "船员装备查询"
        CType(Me.DGV_crewEquip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.crewEquipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrewTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGV_crewEquip As DataGridView
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents crewEquipBindingSource As BindingSource
    Friend WithEvents crewEquipTableAdapter As shipDataSetTableAdapters.crewEquipTableAdapter
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents T_search As TextBox
    Friend WithEvents CB_crewEquipSkill As ComboBox
    Friend WithEvents CB_Type3 As ComboBox
    Friend WithEvents CB_Type1 As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CB_Type2 As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents 装备种类DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 攻击DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 防御DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 正装DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 伪装DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 耐久DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 武器种类DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 使用效果DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能效果DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 声望限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 性别限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 职业限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 爵位限制DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 横帆补正DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 纵帆补正DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 转向补正DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 抗浪补正DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 装甲补正DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents COST1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents COST2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents COST3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents L_disc As Label
    Friend WithEvents effect As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Source As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents 中文 As DataGridViewTextBoxColumn
    Friend WithEvents 分类 As DataGridViewTextBoxColumn
    Friend WithEvents 横帆 As DataGridViewTextBoxColumn
    Friend WithEvents 纵帆 As DataGridViewTextBoxColumn
    Friend WithEvents 转向 As DataGridViewTextBoxColumn
    Friend WithEvents 抗浪 As DataGridViewTextBoxColumn
    Friend WithEvents 装甲 As DataGridViewTextBoxColumn
    Friend WithEvents 耐久度DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 所需技能DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 类型1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents COST值1 As DataGridViewTextBoxColumn
    Friend WithEvents 类型2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents cost值2 As DataGridViewTextBoxColumn
    Friend WithEvents 类型3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents cost值3 As DataGridViewTextBoxColumn
    Friend WithEvents Label5 As Label
    Friend WithEvents CB_Type As ComboBox
    Friend WithEvents ShipDataSet1 As shipDataSet
    Friend WithEvents CrewTypeBindingSource As BindingSource
    Friend WithEvents CrewTypeTableAdapter As shipDataSetTableAdapters.crewTypeTableAdapter
End Class
