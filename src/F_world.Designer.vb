<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_world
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_world))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TB_search = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L_size = New System.Windows.Forms.Label()
        Me.LB_name = New System.Windows.Forms.ListBox()
        Me.CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Timer_up = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.中文DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.坐标DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.偏移XDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.偏移YDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CityTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.夏风 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.冬风 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeaAreaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeaAreaTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.seaAreaTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CB_checkSea = New System.Windows.Forms.CheckBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.CB_wind = New System.Windows.Forms.CheckBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.B_dh = New System.Windows.Forms.Button()
        Me.Timer_check = New System.Windows.Forms.Timer(Me.components)
        Me.L_speed = New System.Windows.Forms.Label()
        Me.MastronomyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M_astronomyTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.m_astronomyTableAdapter()
        Me.MfishingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M_fishingTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.m_fishingTableAdapter()
        Me.MresearchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M_researchTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.m_researchTableAdapter()
        Me.MsalvageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M_salvageTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.m_salvageTableAdapter()
        Me.MweatherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M_weatherTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.m_weatherTableAdapter()
        Me.CB_salvage = New System.Windows.Forms.CheckBox()
        Me.CB_research = New System.Windows.Forms.CheckBox()
        Me.CB_weather = New System.Windows.Forms.CheckBox()
        Me.CB_astronomy = New System.Windows.Forms.CheckBox()
        Me.CB_fishing = New System.Windows.Forms.CheckBox()
        Me.CB_city = New System.Windows.Forms.CheckBox()
        Me.CB_city2 = New System.Windows.Forms.CheckBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColorTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.colorTableAdapter()
        Me.B_gps = New System.Windows.Forms.Button()
        Me.B_help = New System.Windows.Forms.Button()
        Me.RB_help = New System.Windows.Forms.RichTextBox()
        Me.B_shift = New System.Windows.Forms.Button()
        Me.B_clear = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeaAreaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MastronomyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MfishingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MresearchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsalvageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MweatherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.LightGreen
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(20, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 16)
        Me.TextBox1.TabIndex = 1
        '
        'TB_search
        '
        Me.TB_search.BackColor = System.Drawing.Color.LightGreen
        Me.TB_search.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_search.Location = New System.Drawing.Point(20, 19)
        Me.TB_search.Name = "TB_search"
        Me.TB_search.Size = New System.Drawing.Size(88, 16)
        Me.TB_search.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ImageKey = "(无)"
        Me.Label1.Location = New System.Drawing.Point(0, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "查"
        '
        'L_size
        '
        Me.L_size.AutoSize = True
        Me.L_size.BackColor = System.Drawing.Color.Transparent
        Me.L_size.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_size.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_size.Location = New System.Drawing.Point(0, 1)
        Me.L_size.Name = "L_size"
        Me.L_size.Size = New System.Drawing.Size(21, 17)
        Me.L_size.TabIndex = 3
        Me.L_size.Text = "▼"
        '
        'LB_name
        '
        Me.LB_name.BackColor = System.Drawing.Color.LightGreen
        Me.LB_name.DataSource = Me.CityBindingSource
        Me.LB_name.DisplayMember = "中文"
        Me.LB_name.FormattingEnabled = True
        Me.LB_name.ItemHeight = 15
        Me.LB_name.Location = New System.Drawing.Point(0, 37)
        Me.LB_name.Name = "LB_name"
        Me.LB_name.Size = New System.Drawing.Size(110, 94)
        Me.LB_name.TabIndex = 4
        Me.LB_name.ValueMember = "坐标"
        '
        'CityBindingSource
        '
        Me.CityBindingSource.DataMember = "city"
        Me.CityBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LB_name)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.L_size)
        Me.Panel1.Controls.Add(Me.TB_search)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel1.Location = New System.Drawing.Point(823, 387)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(113, 135)
        Me.Panel1.TabIndex = 5
        '
        'Timer_up
        '
        Me.Timer_up.Interval = 600
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.中文DataGridViewTextBoxColumn, Me.坐标DataGridViewTextBoxColumn, Me.偏移XDataGridViewTextBoxColumn, Me.偏移YDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.CityBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(272, 20)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(339, 263)
        Me.DataGridView1.TabIndex = 6
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Width = 40
        '
        '中文DataGridViewTextBoxColumn
        '
        Me.中文DataGridViewTextBoxColumn.DataPropertyName = "中文"
        Me.中文DataGridViewTextBoxColumn.HeaderText = "中文"
        Me.中文DataGridViewTextBoxColumn.Name = "中文DataGridViewTextBoxColumn"
        '
        '坐标DataGridViewTextBoxColumn
        '
        Me.坐标DataGridViewTextBoxColumn.DataPropertyName = "坐标"
        Me.坐标DataGridViewTextBoxColumn.HeaderText = "坐标"
        Me.坐标DataGridViewTextBoxColumn.Name = "坐标DataGridViewTextBoxColumn"
        '
        '偏移XDataGridViewTextBoxColumn
        '
        Me.偏移XDataGridViewTextBoxColumn.DataPropertyName = "偏移X"
        Me.偏移XDataGridViewTextBoxColumn.HeaderText = "偏移X"
        Me.偏移XDataGridViewTextBoxColumn.Name = "偏移XDataGridViewTextBoxColumn"
        Me.偏移XDataGridViewTextBoxColumn.Width = 40
        '
        '偏移YDataGridViewTextBoxColumn
        '
        Me.偏移YDataGridViewTextBoxColumn.DataPropertyName = "偏移Y"
        Me.偏移YDataGridViewTextBoxColumn.HeaderText = "偏移Y"
        Me.偏移YDataGridViewTextBoxColumn.Name = "偏移YDataGridViewTextBoxColumn"
        Me.偏移YDataGridViewTextBoxColumn.Width = 40
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(522, 289)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "重画"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CityTableAdapter
        '
        Me.CityTableAdapter.ClearBeforeFill = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.夏风, Me.冬风})
        Me.DataGridView2.DataSource = Me.SeaAreaBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(6, 20)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(260, 263)
        Me.DataGridView2.TabIndex = 8
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "中文"
        Me.DataGridViewTextBoxColumn2.HeaderText = "中文"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "坐标"
        Me.DataGridViewTextBoxColumn3.HeaderText = "坐标"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        '夏风
        '
        Me.夏风.DataPropertyName = "夏风"
        Me.夏风.HeaderText = "夏风"
        Me.夏风.Name = "夏风"
        Me.夏风.Width = 40
        '
        '冬风
        '
        Me.冬风.DataPropertyName = "冬风"
        Me.冬风.HeaderText = "冬风"
        Me.冬风.Name = "冬风"
        Me.冬风.Width = 40
        '
        'SeaAreaBindingSource
        '
        Me.SeaAreaBindingSource.DataMember = "seaArea"
        Me.SeaAreaBindingSource.DataSource = Me.ShipDataSet
        '
        'SeaAreaTableAdapter
        '
        Me.SeaAreaTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(100, 289)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "鼠标定位"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(298, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(623, 323)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 22)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "截图"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(191, 289)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "直接更新"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CB_checkSea
        '
        Me.CB_checkSea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_checkSea.AutoSize = True
        Me.CB_checkSea.Checked = True
        Me.CB_checkSea.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_checkSea.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_checkSea.Location = New System.Drawing.Point(730, 0)
        Me.CB_checkSea.Name = "CB_checkSea"
        Me.CB_checkSea.Size = New System.Drawing.Size(50, 19)
        Me.CB_checkSea.TabIndex = 0
        Me.CB_checkSea.Text = "海域"
        Me.CB_checkSea.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(591, 0)
        Me.TrackBar1.Maximum = 8
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(128, 15)
        Me.TrackBar1.TabIndex = 12
        Me.TrackBar1.Value = 4
        '
        'CB_wind
        '
        Me.CB_wind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_wind.AutoSize = True
        Me.CB_wind.Checked = True
        Me.CB_wind.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_wind.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_wind.Location = New System.Drawing.Point(780, 0)
        Me.CB_wind.Name = "CB_wind"
        Me.CB_wind.Size = New System.Drawing.Size(50, 19)
        Me.CB_wind.TabIndex = 13
        Me.CB_wind.Text = "风向"
        Me.CB_wind.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(1, 52)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(121, 64)
        Me.ListBox1.TabIndex = 14
        Me.ListBox1.Visible = False
        '
        'B_dh
        '
        Me.B_dh.BackColor = System.Drawing.Color.MediumAquamarine
        Me.B_dh.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_dh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_dh.Location = New System.Drawing.Point(1, 2)
        Me.B_dh.Name = "B_dh"
        Me.B_dh.Size = New System.Drawing.Size(75, 23)
        Me.B_dh.TabIndex = 15
        Me.B_dh.Text = "开启导向"
        Me.B_dh.UseVisualStyleBackColor = False
        '
        'Timer_check
        '
        Me.Timer_check.Interval = 500
        '
        'L_speed
        '
        Me.L_speed.BackColor = System.Drawing.Color.White
        Me.L_speed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_speed.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_speed.Location = New System.Drawing.Point(1, 29)
        Me.L_speed.Name = "L_speed"
        Me.L_speed.Size = New System.Drawing.Size(121, 20)
        Me.L_speed.TabIndex = 18
        Me.L_speed.Text = "0"
        '
        'MastronomyBindingSource
        '
        Me.MastronomyBindingSource.DataMember = "m_astronomy"
        Me.MastronomyBindingSource.DataSource = Me.ShipDataSet
        '
        'M_astronomyTableAdapter
        '
        Me.M_astronomyTableAdapter.ClearBeforeFill = True
        '
        'MfishingBindingSource
        '
        Me.MfishingBindingSource.DataMember = "m_fishing"
        Me.MfishingBindingSource.DataSource = Me.ShipDataSet
        '
        'M_fishingTableAdapter
        '
        Me.M_fishingTableAdapter.ClearBeforeFill = True
        '
        'MresearchBindingSource
        '
        Me.MresearchBindingSource.DataMember = "m_research"
        Me.MresearchBindingSource.DataSource = Me.ShipDataSet
        '
        'M_researchTableAdapter
        '
        Me.M_researchTableAdapter.ClearBeforeFill = True
        '
        'MsalvageBindingSource
        '
        Me.MsalvageBindingSource.DataMember = "m_salvage"
        Me.MsalvageBindingSource.DataSource = Me.ShipDataSet
        '
        'M_salvageTableAdapter
        '
        Me.M_salvageTableAdapter.ClearBeforeFill = True
        '
        'MweatherBindingSource
        '
        Me.MweatherBindingSource.DataMember = "m_weather"
        Me.MweatherBindingSource.DataSource = Me.ShipDataSet
        '
        'M_weatherTableAdapter
        '
        Me.M_weatherTableAdapter.ClearBeforeFill = True
        '
        'CB_salvage
        '
        Me.CB_salvage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_salvage.AutoSize = True
        Me.CB_salvage.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_salvage.Location = New System.Drawing.Point(880, 19)
        Me.CB_salvage.Name = "CB_salvage"
        Me.CB_salvage.Size = New System.Drawing.Size(50, 19)
        Me.CB_salvage.TabIndex = 21
        Me.CB_salvage.Text = "沉船"
        Me.CB_salvage.UseVisualStyleBackColor = True
        '
        'CB_research
        '
        Me.CB_research.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_research.AutoSize = True
        Me.CB_research.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_research.Location = New System.Drawing.Point(780, 19)
        Me.CB_research.Name = "CB_research"
        Me.CB_research.Size = New System.Drawing.Size(50, 19)
        Me.CB_research.TabIndex = 22
        Me.CB_research.Text = "调查"
        Me.CB_research.UseVisualStyleBackColor = True
        '
        'CB_weather
        '
        Me.CB_weather.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_weather.AutoSize = True
        Me.CB_weather.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_weather.Location = New System.Drawing.Point(880, 38)
        Me.CB_weather.Name = "CB_weather"
        Me.CB_weather.Size = New System.Drawing.Size(50, 19)
        Me.CB_weather.TabIndex = 23
        Me.CB_weather.Text = "气象"
        Me.CB_weather.UseVisualStyleBackColor = True
        '
        'CB_astronomy
        '
        Me.CB_astronomy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_astronomy.AutoSize = True
        Me.CB_astronomy.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_astronomy.Location = New System.Drawing.Point(830, 38)
        Me.CB_astronomy.Name = "CB_astronomy"
        Me.CB_astronomy.Size = New System.Drawing.Size(50, 19)
        Me.CB_astronomy.TabIndex = 24
        Me.CB_astronomy.Text = "天文"
        Me.CB_astronomy.UseVisualStyleBackColor = True
        '
        'CB_fishing
        '
        Me.CB_fishing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_fishing.AutoSize = True
        Me.CB_fishing.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_fishing.Location = New System.Drawing.Point(830, 19)
        Me.CB_fishing.Name = "CB_fishing"
        Me.CB_fishing.Size = New System.Drawing.Size(50, 19)
        Me.CB_fishing.TabIndex = 25
        Me.CB_fishing.Text = "钓鱼"
        Me.CB_fishing.UseVisualStyleBackColor = True
        '
        'CB_city
        '
        Me.CB_city.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_city.AutoSize = True
        Me.CB_city.Checked = True
        Me.CB_city.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_city.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_city.Location = New System.Drawing.Point(830, 0)
        Me.CB_city.Name = "CB_city"
        Me.CB_city.Size = New System.Drawing.Size(50, 19)
        Me.CB_city.TabIndex = 26
        Me.CB_city.Text = "城市"
        Me.CB_city.UseVisualStyleBackColor = True
        '
        'CB_city2
        '
        Me.CB_city2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_city2.AutoSize = True
        Me.CB_city2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_city2.Location = New System.Drawing.Point(880, 0)
        Me.CB_city2.Name = "CB_city2"
        Me.CB_city2.Size = New System.Drawing.Size(50, 19)
        Me.CB_city2.TabIndex = 27
        Me.CB_city2.Text = "二层"
        Me.CB_city2.UseVisualStyleBackColor = True
        '
        'ColorBindingSource
        '
        Me.ColorBindingSource.DataMember = "color"
        Me.ColorBindingSource.DataSource = Me.ShipDataSet
        '
        'ColorTableAdapter
        '
        Me.ColorTableAdapter.ClearBeforeFill = True
        '
        'B_gps
        '
        Me.B_gps.BackColor = System.Drawing.Color.MediumAquamarine
        Me.B_gps.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_gps.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_gps.Location = New System.Drawing.Point(200, 2)
        Me.B_gps.Name = "B_gps"
        Me.B_gps.Size = New System.Drawing.Size(75, 23)
        Me.B_gps.TabIndex = 28
        Me.B_gps.Text = "直线定位"
        Me.B_gps.UseVisualStyleBackColor = False
        '
        'B_help
        '
        Me.B_help.AutoSize = True
        Me.B_help.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B_help.BackColor = System.Drawing.Color.MediumAquamarine
        Me.B_help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B_help.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_help.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_help.Location = New System.Drawing.Point(0, 0)
        Me.B_help.Name = "B_help"
        Me.B_help.Size = New System.Drawing.Size(41, 25)
        Me.B_help.TabIndex = 29
        Me.B_help.Text = "帮助"
        Me.B_help.UseVisualStyleBackColor = False
        '
        'RB_help
        '
        Me.RB_help.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RB_help.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB_help.Enabled = False
        Me.RB_help.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RB_help.Location = New System.Drawing.Point(304, 320)
        Me.RB_help.Name = "RB_help"
        Me.RB_help.ReadOnly = True
        Me.RB_help.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RB_help.Size = New System.Drawing.Size(462, 198)
        Me.RB_help.TabIndex = 30
        Me.RB_help.Text = resources.GetString("RB_help.Text")
        Me.RB_help.Visible = False
        '
        'B_shift
        '
        Me.B_shift.BackColor = System.Drawing.Color.MediumAquamarine
        Me.B_shift.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_shift.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_shift.Location = New System.Drawing.Point(128, 27)
        Me.B_shift.Name = "B_shift"
        Me.B_shift.Size = New System.Drawing.Size(75, 23)
        Me.B_shift.TabIndex = 31
        Me.B_shift.Text = "切换成公里"
        Me.B_shift.UseVisualStyleBackColor = False
        '
        'B_clear
        '
        Me.B_clear.BackColor = System.Drawing.Color.MediumAquamarine
        Me.B_clear.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_clear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_clear.Location = New System.Drawing.Point(128, 2)
        Me.B_clear.Name = "B_clear"
        Me.B_clear.Size = New System.Drawing.Size(75, 23)
        Me.B_clear.TabIndex = 32
        Me.B_clear.Text = "清除航线"
        Me.B_clear.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.B_help)
        Me.Panel2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.Location = New System.Drawing.Point(775, 495)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(41, 23)
        Me.Panel2.TabIndex = 6
        '
        'F_world
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 519)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.B_clear)
        Me.Controls.Add(Me.B_shift)
        Me.Controls.Add(Me.RB_help)
        Me.Controls.Add(Me.B_gps)
        Me.Controls.Add(Me.CB_city2)
        Me.Controls.Add(Me.CB_city)
        Me.Controls.Add(Me.CB_fishing)
        Me.Controls.Add(Me.CB_astronomy)
        Me.Controls.Add(Me.CB_weather)
        Me.Controls.Add(Me.CB_research)
        Me.Controls.Add(Me.CB_salvage)
        Me.Controls.Add(Me.L_speed)
        Me.Controls.Add(Me.B_dh)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.CB_wind)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.CB_checkSea)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "F_world"
        Me.Text = "世界地图(支持非中文的城市查询，查询坐标用半角逗号区分，比如 5000,5000)"
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeaAreaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MastronomyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MfishingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MresearchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsalvageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MweatherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_search As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L_size As System.Windows.Forms.Label
    Friend WithEvents LB_name As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents Timer_up As System.Windows.Forms.Timer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents SeaAreaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeaAreaTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.seaAreaTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 中文DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 坐标DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 偏移XDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 偏移YDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_checkSea As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 夏风 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 冬风 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents CB_wind As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents B_dh As System.Windows.Forms.Button
    Friend WithEvents Timer_check As System.Windows.Forms.Timer
    Friend WithEvents L_speed As System.Windows.Forms.Label
    Friend WithEvents MastronomyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents M_astronomyTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.m_astronomyTableAdapter
    Friend WithEvents MfishingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents M_fishingTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.m_fishingTableAdapter
    Friend WithEvents MresearchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents M_researchTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.m_researchTableAdapter
    Friend WithEvents MsalvageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents M_salvageTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.m_salvageTableAdapter
    Friend WithEvents MweatherBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents M_weatherTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.m_weatherTableAdapter
    Friend WithEvents CB_salvage As System.Windows.Forms.CheckBox
    Friend WithEvents CB_research As System.Windows.Forms.CheckBox
    Friend WithEvents CB_weather As System.Windows.Forms.CheckBox
    Friend WithEvents CB_astronomy As System.Windows.Forms.CheckBox
    Friend WithEvents CB_fishing As System.Windows.Forms.CheckBox
    Friend WithEvents CB_city As System.Windows.Forms.CheckBox
    Friend WithEvents CB_city2 As System.Windows.Forms.CheckBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColorTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.colorTableAdapter
    Friend WithEvents B_gps As System.Windows.Forms.Button
    Friend WithEvents B_help As System.Windows.Forms.Button
    Friend WithEvents RB_help As System.Windows.Forms.RichTextBox
    Friend WithEvents B_shift As System.Windows.Forms.Button
    Friend WithEvents B_clear As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
