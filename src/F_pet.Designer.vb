<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_pet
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_assName = New System.Windows.Forms.TextBox()
        Me.DGV_PetSkill = New System.Windows.Forms.DataGridView()
        Me.PetSkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.L_disc = New System.Windows.Forms.Label()
        Me.SkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.petBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DGV_pet = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PetSkillBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_skill = New System.Windows.Forms.TextBox()
        Me.PetTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.petTableAdapter()
        Me.PetSkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.petskillTableAdapter()
        Me.SkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.skillTableAdapter()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技能名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.驯养等级 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.亲密度 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.中文 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.可能颜色 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.任务 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.公寓等级 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.普通饲料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.喜爱饲料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV_PetSkill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PetSkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.petBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_pet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PetSkillBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 24)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "技能"
        '
        'T_assName
        '
        Me.T_assName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_assName.Location = New System.Drawing.Point(96, 38)
        Me.T_assName.Margin = New System.Windows.Forms.Padding(4)
        Me.T_assName.Name = "T_assName"
        Me.T_assName.Size = New System.Drawing.Size(198, 31)
        Me.T_assName.TabIndex = 1
        '
        'DGV_PetSkill
        '
        Me.DGV_PetSkill.AllowUserToAddRows = False
        Me.DGV_PetSkill.AllowUserToDeleteRows = False
        Me.DGV_PetSkill.AllowUserToResizeRows = False
        Me.DGV_PetSkill.AutoGenerateColumns = False
        Me.DGV_PetSkill.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_PetSkill.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_PetSkill.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGV_PetSkill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_PetSkill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.技能名DataGridViewTextBoxColumn, Me.驯养等级, Me.亲密度})
        Me.DGV_PetSkill.DataSource = Me.PetSkillBindingSource
        Me.DGV_PetSkill.Location = New System.Drawing.Point(9, 402)
        Me.DGV_PetSkill.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_PetSkill.MultiSelect = False
        Me.DGV_PetSkill.Name = "DGV_PetSkill"
        Me.DGV_PetSkill.ReadOnly = True
        Me.DGV_PetSkill.RowHeadersVisible = False
        Me.DGV_PetSkill.RowHeadersWidth = 62
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_PetSkill.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_PetSkill.RowTemplate.Height = 23
        Me.DGV_PetSkill.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_PetSkill.Size = New System.Drawing.Size(501, 126)
        Me.DGV_PetSkill.TabIndex = 16
        '
        'PetSkillBindingSource
        '
        Me.PetSkillBindingSource.DataMember = "PetSkill"
        Me.PetSkillBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'L_disc
        '
        Me.L_disc.AutoSize = True
        Me.L_disc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SkillBindingSource, "说明", True))
        Me.L_disc.Location = New System.Drawing.Point(9, 545)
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
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.DGV_PetSkill)
        Me.GroupBox1.Controls.Add(Me.L_disc)
        Me.GroupBox1.Controls.Add(Me.T_assName)
        Me.GroupBox1.Controls.Add(Me.DGV_pet)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 18)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(843, 591)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "宠物查询"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(519, 466)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(315, 87)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "注：双击任务名称，可跳转到相应任务；双击饲料名称，可跳转到对应配方。"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.47826!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.52174!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(519, 402)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(315, 60)
        Me.TableLayoutPanel1.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.petBindingSource, "喜爱饲料", True))
        Me.Label6.Location = New System.Drawing.Point(142, 31)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 24)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "2"
        '
        'petBindingSource
        '
        Me.petBindingSource.DataMember = "pet"
        Me.petBindingSource.DataSource = Me.ShipDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.petBindingSource, "普通饲料", True))
        Me.Label5.Location = New System.Drawing.Point(142, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 24)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "普通饲料："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 31)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 24)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "喜爱饲料："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_pet
        '
        Me.DGV_pet.AllowUserToAddRows = False
        Me.DGV_pet.AllowUserToDeleteRows = False
        Me.DGV_pet.AllowUserToResizeRows = False
        Me.DGV_pet.AutoGenerateColumns = False
        Me.DGV_pet.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_pet.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_pet.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGV_pet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_pet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.中文, Me.可能颜色, Me.任务, Me.公寓等级, Me.普通饲料DataGridViewTextBoxColumn, Me.喜爱饲料DataGridViewTextBoxColumn})
        Me.DGV_pet.DataSource = Me.petBindingSource
        Me.DGV_pet.Location = New System.Drawing.Point(9, 92)
        Me.DGV_pet.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV_pet.MultiSelect = False
        Me.DGV_pet.Name = "DGV_pet"
        Me.DGV_pet.ReadOnly = True
        Me.DGV_pet.RowHeadersVisible = False
        Me.DGV_pet.RowHeadersWidth = 62
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_pet.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_pet.RowTemplate.Height = 23
        Me.DGV_pet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_pet.Size = New System.Drawing.Size(825, 302)
        Me.DGV_pet.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 44)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "宠物名称"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.T_skill)
        Me.GroupBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(870, 18)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(358, 591)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "技能查询"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView1.DataSource = Me.PetSkillBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 62)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 62
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(338, 524)
        Me.DataGridView1.TabIndex = 17
        '
        'PetSkillBindingSource1
        '
        Me.PetSkillBindingSource1.DataMember = "PetSkill"
        Me.PetSkillBindingSource1.DataSource = Me.ShipDataSet
        '
        'T_skill
        '
        Me.T_skill.Location = New System.Drawing.Point(62, 21)
        Me.T_skill.Margin = New System.Windows.Forms.Padding(4)
        Me.T_skill.Name = "T_skill"
        Me.T_skill.Size = New System.Drawing.Size(190, 31)
        Me.T_skill.TabIndex = 19
        '
        'PetTableAdapter
        '
        Me.PetTableAdapter.ClearBeforeFill = True
        '
        'PetSkillTableAdapter
        '
        Me.PetSkillTableAdapter.ClearBeforeFill = True
        '
        'SkillTableAdapter
        '
        Me.SkillTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "中文"
        Me.DataGridViewTextBoxColumn2.HeaderText = "中文"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "技能名"
        Me.DataGridViewTextBoxColumn8.HeaderText = "技能名"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 120
        '
        '技能名DataGridViewTextBoxColumn
        '
        Me.技能名DataGridViewTextBoxColumn.DataPropertyName = "技能名"
        Me.技能名DataGridViewTextBoxColumn.HeaderText = "技能名"
        Me.技能名DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.技能名DataGridViewTextBoxColumn.Name = "技能名DataGridViewTextBoxColumn"
        Me.技能名DataGridViewTextBoxColumn.ReadOnly = True
        Me.技能名DataGridViewTextBoxColumn.Width = 150
        '
        '驯养等级
        '
        Me.驯养等级.DataPropertyName = "驯养等级"
        Me.驯养等级.HeaderText = "驯养等级"
        Me.驯养等级.MinimumWidth = 8
        Me.驯养等级.Name = "驯养等级"
        Me.驯养等级.ReadOnly = True
        Me.驯养等级.Width = 90
        '
        '亲密度
        '
        Me.亲密度.DataPropertyName = "亲密度"
        Me.亲密度.HeaderText = "亲密度"
        Me.亲密度.MinimumWidth = 8
        Me.亲密度.Name = "亲密度"
        Me.亲密度.ReadOnly = True
        Me.亲密度.Width = 90
        '
        '中文
        '
        Me.中文.DataPropertyName = "中文"
        Me.中文.HeaderText = "中文"
        Me.中文.MinimumWidth = 8
        Me.中文.Name = "中文"
        Me.中文.ReadOnly = True
        Me.中文.Width = 95
        '
        '可能颜色
        '
        Me.可能颜色.DataPropertyName = "可能颜色"
        Me.可能颜色.HeaderText = "可能颜色"
        Me.可能颜色.MinimumWidth = 8
        Me.可能颜色.Name = "可能颜色"
        Me.可能颜色.ReadOnly = True
        Me.可能颜色.Width = 160
        '
        '任务
        '
        Me.任务.DataPropertyName = "任务"
        Me.任务.HeaderText = "任务"
        Me.任务.MinimumWidth = 8
        Me.任务.Name = "任务"
        Me.任务.ReadOnly = True
        Me.任务.Width = 165
        '
        '公寓等级
        '
        Me.公寓等级.DataPropertyName = "公寓等级"
        Me.公寓等级.HeaderText = "公寓等级"
        Me.公寓等级.MinimumWidth = 8
        Me.公寓等级.Name = "公寓等级"
        Me.公寓等级.ReadOnly = True
        Me.公寓等级.Width = 80
        '
        '普通饲料DataGridViewTextBoxColumn
        '
        Me.普通饲料DataGridViewTextBoxColumn.DataPropertyName = "普通饲料"
        Me.普通饲料DataGridViewTextBoxColumn.HeaderText = "普通饲料"
        Me.普通饲料DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.普通饲料DataGridViewTextBoxColumn.Name = "普通饲料DataGridViewTextBoxColumn"
        Me.普通饲料DataGridViewTextBoxColumn.ReadOnly = True
        Me.普通饲料DataGridViewTextBoxColumn.Width = 110
        '
        '喜爱饲料DataGridViewTextBoxColumn
        '
        Me.喜爱饲料DataGridViewTextBoxColumn.DataPropertyName = "喜爱饲料"
        Me.喜爱饲料DataGridViewTextBoxColumn.HeaderText = "喜爱饲料"
        Me.喜爱饲料DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.喜爱饲料DataGridViewTextBoxColumn.Name = "喜爱饲料DataGridViewTextBoxColumn"
        Me.喜爱饲料DataGridViewTextBoxColumn.ReadOnly = True
        Me.喜爱饲料DataGridViewTextBoxColumn.Width = 110
        '
        'F_pet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1244, 622)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_pet"
        Me.Text = "宠物查询"
        CType(Me.DGV_PetSkill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PetSkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.petBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_pet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PetSkillBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents T_assName As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents PetSkillBindingSource1 As BindingSource
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents DGV_PetSkill As DataGridView
    Friend WithEvents 技能类别DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 负责内容DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 适应性值DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 冒DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 商DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 战DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PetSkillBindingSource As BindingSource
    Friend WithEvents L_disc As Label
    Friend WithEvents SkillBindingSource As BindingSource
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DGV_pet As DataGridView
    Friend WithEvents petBindingSource As BindingSource
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents T_skill As TextBox
    Friend WithEvents PetTableAdapter As shipDataSetTableAdapters.petTableAdapter
    Friend WithEvents PetSkillTableAdapter As shipDataSetTableAdapters.petskillTableAdapter
    Friend WithEvents SkillTableAdapter As shipDataSetTableAdapters.skillTableAdapter
    Friend WithEvents 国籍DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 性别DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 职业DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 城市DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 语言技能DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents 技能名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 驯养等级 As DataGridViewTextBoxColumn
    Friend WithEvents 亲密度 As DataGridViewTextBoxColumn
    Friend WithEvents 中文 As DataGridViewTextBoxColumn
    Friend WithEvents 可能颜色 As DataGridViewTextBoxColumn
    Friend WithEvents 任务 As DataGridViewTextBoxColumn
    Friend WithEvents 公寓等级 As DataGridViewTextBoxColumn
    Friend WithEvents 普通饲料DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 喜爱饲料DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
