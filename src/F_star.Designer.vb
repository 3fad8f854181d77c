<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_star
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_star))
        Me.DGV_starSurvey = New System.Windows.Forms.DataGridView()
        Me.starSurveyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGV_star = New System.Windows.Forms.DataGridView()
        Me.starBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_starName = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_Area = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.starSurveyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.starTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.starTableAdapter()
        Me.starSurveyTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.starSurveyTableAdapter()
        Me.SkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.skillTableAdapter()
        Me.ShipDataSet1 = New DOL_ShipMaker.shipDataSet()
        Me.ShipDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.调查类型DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.调查内容DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.完成度DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.关联地图或任务DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.备注DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.繁体DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV_starSurvey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.starSurveyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_star, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.starBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.starSurveyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_starSurvey
        '
        Me.DGV_starSurvey.AllowUserToAddRows = False
        Me.DGV_starSurvey.AllowUserToDeleteRows = False
        Me.DGV_starSurvey.AllowUserToResizeRows = False
        Me.DGV_starSurvey.AutoGenerateColumns = False
        Me.DGV_starSurvey.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV_starSurvey.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_starSurvey.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV_starSurvey.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_starSurvey.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.调查类型DataGridViewTextBoxColumn, Me.调查内容DataGridViewTextBoxColumn, Me.完成度DataGridViewTextBoxColumn, Me.关联地图或任务DataGridViewTextBoxColumn, Me.备注DataGridViewTextBoxColumn})
        Me.DGV_starSurvey.DataSource = Me.starSurveyBindingSource
        Me.DGV_starSurvey.Location = New System.Drawing.Point(441, 63)
        Me.DGV_starSurvey.MultiSelect = False
        Me.DGV_starSurvey.Name = "DGV_starSurvey"
        Me.DGV_starSurvey.ReadOnly = True
        Me.DGV_starSurvey.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_starSurvey.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_starSurvey.RowTemplate.Height = 23
        Me.DGV_starSurvey.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_starSurvey.Size = New System.Drawing.Size(733, 281)
        Me.DGV_starSurvey.TabIndex = 16
        '
        'starSurveyBindingSource
        '
        Me.starSurveyBindingSource.DataMember = "starSurvey"
        Me.starSurveyBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(206, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "星座名称"
        '
        'DGV_star
        '
        Me.DGV_star.AllowUserToAddRows = False
        Me.DGV_star.AllowUserToDeleteRows = False
        Me.DGV_star.AllowUserToResizeRows = False
        Me.DGV_star.AutoGenerateColumns = False
        Me.DGV_star.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.DGV_star.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_star.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DGV_star.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_star.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.中文DataGridViewTextBoxColumn, Me.繁体DataGridViewTextBoxColumn, Me.日文DataGridViewTextBoxColumn, Me.ENDataGridViewTextBoxColumn})
        Me.DGV_star.DataSource = Me.starBindingSource
        Me.DGV_star.Location = New System.Drawing.Point(6, 63)
        Me.DGV_star.MultiSelect = False
        Me.DGV_star.Name = "DGV_star"
        Me.DGV_star.ReadOnly = True
        Me.DGV_star.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_star.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_star.RowTemplate.Height = 23
        Me.DGV_star.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_star.Size = New System.Drawing.Size(429, 436)
        Me.DGV_star.TabIndex = 15
        '
        'starBindingSource
        '
        Me.starBindingSource.DataMember = "star"
        Me.starBindingSource.DataSource = Me.ShipDataSet
        '
        'T_starName
        '
        Me.T_starName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_starName.Location = New System.Drawing.Point(267, 26)
        Me.T_starName.Name = "T_starName"
        Me.T_starName.Size = New System.Drawing.Size(121, 23)
        Me.T_starName.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CB_Area)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DGV_starSurvey)
        Me.GroupBox1.Controls.Add(Me.T_starName)
        Me.GroupBox1.Controls.Add(Me.DGV_star)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1180, 507)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "星空调查查询"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(613, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 15)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "中文"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(406, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(211, 15)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "支持多语言查询，当前选择的语言为："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "星座位置"
        '
        'CB_Area
        '
        Me.CB_Area.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Area.FormattingEnabled = True
        Me.CB_Area.Items.AddRange(New Object() {"全部", "北天", "南天", "黄道"})
        Me.CB_Area.Location = New System.Drawing.Point(68, 26)
        Me.CB_Area.Name = "CB_Area"
        Me.CB_Area.Size = New System.Drawing.Size(105, 23)
        Me.CB_Area.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(444, 456)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(541, 19)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "注意：部分观测对象只能独立完成，不可由队友带领发现！！！请注意调查时的提示。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(442, 478)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 19)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "提示：双击任务名称或地图名称，可以进行相应的查询。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(444, 402)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(703, 45)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "说明：星空调查的线索需要先发现对应的星座。一般都是通过航海、视认，以及发现星座和星座相关发现物来完成，其中涉及到任务" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "和地图的重复发现。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "海域固有的天文视认，如已经发现过，需要报告后再次视认才能完成调查项目，同时需要相应的时代称号和天文学等级。"
        '
        'starSurveyBindingSource1
        '
        Me.starSurveyBindingSource1.DataMember = "starSurvey"
        Me.starSurveyBindingSource1.DataSource = Me.ShipDataSet
        '
        'SkillBindingSource
        '
        Me.SkillBindingSource.DataMember = "skill"
        Me.SkillBindingSource.DataSource = Me.ShipDataSet
        '
        'starTableAdapter
        '
        Me.starTableAdapter.ClearBeforeFill = True
        '
        'starSurveyTableAdapter
        '
        Me.starSurveyTableAdapter.ClearBeforeFill = True
        '
        'SkillTableAdapter
        '
        Me.SkillTableAdapter.ClearBeforeFill = True
        '
        'ShipDataSet1
        '
        Me.ShipDataSet1.DataSetName = "shipDataSet"
        Me.ShipDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShipDataSet1BindingSource
        '
        Me.ShipDataSet1BindingSource.DataSource = Me.ShipDataSet1
        Me.ShipDataSet1BindingSource.Position = 0
        '
        '调查类型DataGridViewTextBoxColumn
        '
        Me.调查类型DataGridViewTextBoxColumn.DataPropertyName = "调查类型"
        Me.调查类型DataGridViewTextBoxColumn.Frozen = True
        Me.调查类型DataGridViewTextBoxColumn.HeaderText = "调查类型"
        Me.调查类型DataGridViewTextBoxColumn.Name = "调查类型DataGridViewTextBoxColumn"
        Me.调查类型DataGridViewTextBoxColumn.ReadOnly = True
        Me.调查类型DataGridViewTextBoxColumn.Width = 80
        '
        '调查内容DataGridViewTextBoxColumn
        '
        Me.调查内容DataGridViewTextBoxColumn.DataPropertyName = "调查内容"
        Me.调查内容DataGridViewTextBoxColumn.Frozen = True
        Me.调查内容DataGridViewTextBoxColumn.HeaderText = "调查内容"
        Me.调查内容DataGridViewTextBoxColumn.Name = "调查内容DataGridViewTextBoxColumn"
        Me.调查内容DataGridViewTextBoxColumn.ReadOnly = True
        Me.调查内容DataGridViewTextBoxColumn.Width = 140
        '
        '完成度DataGridViewTextBoxColumn
        '
        Me.完成度DataGridViewTextBoxColumn.DataPropertyName = "完成度"
        Me.完成度DataGridViewTextBoxColumn.Frozen = True
        Me.完成度DataGridViewTextBoxColumn.HeaderText = "完成度"
        Me.完成度DataGridViewTextBoxColumn.Name = "完成度DataGridViewTextBoxColumn"
        Me.完成度DataGridViewTextBoxColumn.ReadOnly = True
        Me.完成度DataGridViewTextBoxColumn.Width = 70
        '
        '关联地图或任务DataGridViewTextBoxColumn
        '
        Me.关联地图或任务DataGridViewTextBoxColumn.DataPropertyName = "关联地图或任务"
        Me.关联地图或任务DataGridViewTextBoxColumn.HeaderText = "关联地图或任务"
        Me.关联地图或任务DataGridViewTextBoxColumn.Name = "关联地图或任务DataGridViewTextBoxColumn"
        Me.关联地图或任务DataGridViewTextBoxColumn.ReadOnly = True
        Me.关联地图或任务DataGridViewTextBoxColumn.Width = 140
        '
        '备注DataGridViewTextBoxColumn
        '
        Me.备注DataGridViewTextBoxColumn.DataPropertyName = "备注"
        Me.备注DataGridViewTextBoxColumn.HeaderText = "备注"
        Me.备注DataGridViewTextBoxColumn.Name = "备注DataGridViewTextBoxColumn"
        Me.备注DataGridViewTextBoxColumn.ReadOnly = True
        Me.备注DataGridViewTextBoxColumn.Width = 295
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(445, 377)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(475, 15)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "开启星空调查需要先完成冒险任务""含有北极星的星座""后，到比萨的伽利处对话开启。"
        '
        '中文DataGridViewTextBoxColumn
        '
        Me.中文DataGridViewTextBoxColumn.DataPropertyName = "中文"
        Me.中文DataGridViewTextBoxColumn.HeaderText = "中文"
        Me.中文DataGridViewTextBoxColumn.Name = "中文DataGridViewTextBoxColumn"
        Me.中文DataGridViewTextBoxColumn.ReadOnly = True
        Me.中文DataGridViewTextBoxColumn.Width = 80
        '
        '繁体DataGridViewTextBoxColumn
        '
        Me.繁体DataGridViewTextBoxColumn.DataPropertyName = "繁体"
        Me.繁体DataGridViewTextBoxColumn.HeaderText = "繁体"
        Me.繁体DataGridViewTextBoxColumn.Name = "繁体DataGridViewTextBoxColumn"
        Me.繁体DataGridViewTextBoxColumn.ReadOnly = True
        Me.繁体DataGridViewTextBoxColumn.Width = 80
        '
        '日文DataGridViewTextBoxColumn
        '
        Me.日文DataGridViewTextBoxColumn.DataPropertyName = "日文"
        Me.日文DataGridViewTextBoxColumn.HeaderText = "日文"
        Me.日文DataGridViewTextBoxColumn.Name = "日文DataGridViewTextBoxColumn"
        Me.日文DataGridViewTextBoxColumn.ReadOnly = True
        Me.日文DataGridViewTextBoxColumn.Width = 110
        '
        'ENDataGridViewTextBoxColumn
        '
        Me.ENDataGridViewTextBoxColumn.DataPropertyName = "EN"
        Me.ENDataGridViewTextBoxColumn.HeaderText = "EN"
        Me.ENDataGridViewTextBoxColumn.Name = "ENDataGridViewTextBoxColumn"
        Me.ENDataGridViewTextBoxColumn.ReadOnly = True
        Me.ENDataGridViewTextBoxColumn.Width = 140
        '
        'F_star
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1192, 517)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_star"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "星空调查"
        CType(Me.DGV_starSurvey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.starSurveyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_star, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.starBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.starSurveyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents starBindingSource As BindingSource
    Friend WithEvents starTableAdapter As shipDataSetTableAdapters.starTableAdapter
    Friend WithEvents DGV_starSurvey As DataGridView
    Friend WithEvents starSurveyBindingSource As BindingSource
    Friend WithEvents starSurveyTableAdapter As shipDataSetTableAdapters.starSurveyTableAdapter
    Friend WithEvents starSurveyBindingSource1 As BindingSource
    Friend WithEvents SkillBindingSource As BindingSource
    Friend WithEvents SkillTableAdapter As shipDataSetTableAdapters.skillTableAdapter
    Friend WithEvents 技能类别DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 负责内容DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Label1 As Label
    Friend WithEvents DGV_star As DataGridView
    Friend WithEvents T_starName As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents 副官IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 副官名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 技能类别DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 技能名DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents 负责内容DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ShipDataSet1 As shipDataSet
    Friend WithEvents ShipDataSet1BindingSource As BindingSource
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents CB_Area As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents 调查类型DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 调查内容DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 完成度DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 关联地图或任务DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 备注DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Label8 As Label
    Friend WithEvents 中文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 繁体DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 日文DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ENDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
