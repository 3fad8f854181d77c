<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_discovery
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_discovery))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Type = New System.Windows.Forms.ComboBox()
        Me.T_search = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_lv = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_found = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CB_Ver = New System.Windows.Forms.ComboBox()
        Me.GB_nameList = New System.Windows.Forms.GroupBox()
        Me.LB_list = New System.Windows.Forms.ListBox()
        Me.DiscoveryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.L_name = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.L_LV = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.DisTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.L_map = New System.Windows.Forms.Label()
        Me.MapBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LB_quest = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DiscoveryTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.discoveryTableAdapter()
        Me.MapTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.mapTableAdapter()
        Me.DisTypeTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.disTypeTableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GB_nameList.SuspendLayout()
        CType(Me.DiscoveryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DisTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 150)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "出处"
        '
        'CB_Type
        '
        Me.CB_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Type.FormattingEnabled = True
        Me.CB_Type.Items.AddRange(New Object() {"无", "史迹", "宗教建筑", "历史遗迹", "宗教遗迹", "美术品", "财宝", "化石", "植物", "昆虫类", "鸟类", "小型生物", "中型生物", "大型生物", "海洋生物", "港口·村落", "地理", "天文", "气象与现象", "传说"})
        Me.CB_Type.Location = New System.Drawing.Point(102, 106)
        Me.CB_Type.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Type.Name = "CB_Type"
        Me.CB_Type.Size = New System.Drawing.Size(354, 32)
        Me.CB_Type.TabIndex = 2
        '
        'T_search
        '
        Me.T_search.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_search.Location = New System.Drawing.Point(102, 27)
        Me.T_search.Margin = New System.Windows.Forms.Padding(4)
        Me.T_search.Name = "T_search"
        Me.T_search.Size = New System.Drawing.Size(354, 31)
        Me.T_search.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "级别"
        '
        'CB_lv
        '
        Me.CB_lv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_lv.FormattingEnabled = True
        Me.CB_lv.Items.AddRange(New Object() {"无", "1", "2", "3", "4", "5"})
        Me.CB_lv.Location = New System.Drawing.Point(102, 68)
        Me.CB_lv.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_lv.Name = "CB_lv"
        Me.CB_lv.Size = New System.Drawing.Size(354, 32)
        Me.CB_lv.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 34)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "名称"
        '
        'CB_found
        '
        Me.CB_found.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_found.FormattingEnabled = True
        Me.CB_found.Items.AddRange(New Object() {"无", "任务", "地图", "钓鱼", "沉船", "港口", "地下城", "视认"})
        Me.CB_found.Location = New System.Drawing.Point(102, 146)
        Me.CB_found.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_found.Name = "CB_found"
        Me.CB_found.Size = New System.Drawing.Size(354, 32)
        Me.CB_found.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 111)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "分类"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.CB_Ver)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CB_lv)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CB_Type)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.T_search)
        Me.GroupBox1.Controls.Add(Me.CB_found)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 18)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(465, 240)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "查询"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 194)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 24)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "实装版本"
        '
        'CB_Ver
        '
        Me.CB_Ver.DropDownHeight = 237
        Me.CB_Ver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Ver.FormattingEnabled = True
        Me.CB_Ver.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CB_Ver.IntegralHeight = False
        Me.CB_Ver.Items.AddRange(New Object() {"无", "Lost Memories 以前", "Lost Memories", "Lost Memories+", "LM 2 Colossus 巨像", "LM 2 灼热的利维坦", "LM 3 Cetus 刻托斯", "LM 3 群青的刻托斯", "Seven Wonders 七大奇迹", "Seven Wonders 数的睿智・世界的计算机", "Seven Wonders 冰雪的利维坦", "Seven Wonders 香的睿智・魅惑的芳香", "SW 2 罗德岛和以弗所", "SW 2 奥林匹克", "SW 2 星的睿智・天测的仪器", "SW 3 睿智之灯", "SW 3 Espada", "SW 3 Black Bart", "SW 3 巴比伦", "SW 3 美的睿智・传说的王权", "SW 3 商的睿智・财货贸易路", "SW Ex Polaris 北极星", "SW Ex 乐的睿智・响彻心扉的乐器", "SW Ex Gemini 双子座", "SW Ex ShipMate 同行的伙伴", "SW Ex Summer Triangle 夏季大三角", "SW Ex Yggdrasill 世界树", "SW Ex Nelson 纳尔逊", "SW Ex Spica 角宿一", "SW Ex Caravan 陆地商队", "SW Ex Eastern trade 东方贸易", "SW Ex Two Decades 廿年", "SW Ex Midgard 米德加尔特", "SW Ex 丝绸之路", "SW Ex 法的睿智・正义的象征"})
        Me.CB_Ver.Location = New System.Drawing.Point(102, 189)
        Me.CB_Ver.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Ver.Name = "CB_Ver"
        Me.CB_Ver.Size = New System.Drawing.Size(354, 32)
        Me.CB_Ver.TabIndex = 3
        '
        'GB_nameList
        '
        Me.GB_nameList.Controls.Add(Me.LB_list)
        Me.GB_nameList.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GB_nameList.Location = New System.Drawing.Point(4, 268)
        Me.GB_nameList.Margin = New System.Windows.Forms.Padding(4)
        Me.GB_nameList.Name = "GB_nameList"
        Me.GB_nameList.Padding = New System.Windows.Forms.Padding(4)
        Me.GB_nameList.Size = New System.Drawing.Size(465, 324)
        Me.GB_nameList.TabIndex = 7
        Me.GB_nameList.TabStop = False
        Me.GB_nameList.Text = "查询结果"
        '
        'LB_list
        '
        Me.LB_list.DataSource = Me.DiscoveryBindingSource
        Me.LB_list.DisplayMember = "中文"
        Me.LB_list.FormattingEnabled = True
        Me.LB_list.ItemHeight = 24
        Me.LB_list.Location = New System.Drawing.Point(9, 33)
        Me.LB_list.Margin = New System.Windows.Forms.Padding(4)
        Me.LB_list.Name = "LB_list"
        Me.LB_list.Size = New System.Drawing.Size(446, 220)
        Me.LB_list.TabIndex = 0
        Me.LB_list.ValueMember = "NO"
        '
        'DiscoveryBindingSource
        '
        Me.DiscoveryBindingSource.DataMember = "discovery"
        Me.DiscoveryBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(478, 18)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(860, 574)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "详细"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 490)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(244, 24)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "双击任务名称查询相关任务。"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.25249!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.74751!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 484.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label38, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.L_name, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label41, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.L_LV, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label39, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label43, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label40, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label46, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label31, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.L_map, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.LB_quest, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 3, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(9, 24)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(838, 450)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(5, 12)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 24)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "名称"
        '
        'L_name
        '
        Me.L_name.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.SetColumnSpan(Me.L_name, 3)
        Me.L_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscoveryBindingSource, "中文", True))
        Me.L_name.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_name.Location = New System.Drawing.Point(75, 1)
        Me.L_name.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_name.Name = "L_name"
        Me.L_name.Size = New System.Drawing.Size(758, 46)
        Me.L_name.TabIndex = 0
        Me.L_name.Text = "名称"
        Me.L_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(293, 54)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "奖励"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscoveryBindingSource, "获得道具", True))
        Me.Label9.Location = New System.Drawing.Point(356, 54)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 24)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "获得物品"
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 54)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 24)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "级别"
        '
        'L_LV
        '
        Me.L_LV.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.L_LV.AutoSize = True
        Me.L_LV.Location = New System.Drawing.Point(75, 54)
        Me.L_LV.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_LV.Name = "L_LV"
        Me.L_LV.Size = New System.Drawing.Size(100, 24)
        Me.L_LV.TabIndex = 0
        Me.L_LV.Text = "★★★★★"
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(5, 88)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 24)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "分类"
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label43.AutoSize = True
        Me.Label43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DisTypeBindingSource, "名称", True))
        Me.Label43.Location = New System.Drawing.Point(75, 88)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(46, 24)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "分类"
        '
        'DisTypeBindingSource
        '
        Me.DisTypeBindingSource.DataMember = "disType"
        Me.DisTypeBindingSource.DataSource = Me.ShipDataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 151)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "地图"
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(5, 119)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 24)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "出处"
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label46.AutoSize = True
        Me.Label46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscoveryBindingSource, "出处", True))
        Me.Label46.Location = New System.Drawing.Point(75, 119)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 24)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "出处"
        '
        'Label31
        '
        Me.Label31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.Location = New System.Drawing.Point(289, 85)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label31, 3)
        Me.Label31.Size = New System.Drawing.Size(62, 95)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "任务"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_map
        '
        Me.L_map.AutoSize = True
        Me.L_map.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_map.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MapBindingSource, "名称", True))
        Me.L_map.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_map.ForeColor = System.Drawing.Color.Blue
        Me.L_map.Location = New System.Drawing.Point(75, 151)
        Me.L_map.Margin = New System.Windows.Forms.Padding(4)
        Me.L_map.Name = "L_map"
        Me.L_map.Size = New System.Drawing.Size(190, 24)
        Me.L_map.TabIndex = 0
        Me.L_map.Text = "阻断水流的生物的地图"
        '
        'MapBindingSource
        '
        Me.MapBindingSource.DataMember = "map"
        Me.MapBindingSource.DataSource = Me.ShipDataSet
        '
        'LB_quest
        '
        Me.LB_quest.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_quest.FormattingEnabled = True
        Me.LB_quest.ItemHeight = 24
        Me.LB_quest.Location = New System.Drawing.Point(352, 85)
        Me.LB_quest.Margin = New System.Windows.Forms.Padding(0)
        Me.LB_quest.Name = "LB_quest"
        Me.TableLayoutPanel2.SetRowSpan(Me.LB_quest, 3)
        Me.LB_quest.Size = New System.Drawing.Size(485, 76)
        Me.LB_quest.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label12, 3)
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscoveryBindingSource, "说明", True))
        Me.Label12.Location = New System.Drawing.Point(75, 271)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(3)
        Me.Label12.Size = New System.Drawing.Size(758, 178)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "栖息于南非干燥地区。身体前半部有类似斑马的花纹，后半部由腹部开始为褐色，四肢为白色。其啼叫声独特，人们模仿它的叫声，又将其称为""夸嘎""。据说" &
    "从前它的数量众多，遍布在萨瓦纳地区，但自从开拓者迁入后，数量正在不断减少。"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label10, 3)
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscoveryBindingSource, "遗迹", True))
        Me.Label10.Location = New System.Drawing.Point(75, 222)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(758, 48)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "遗迹"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 275)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 24)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "说明"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 234)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "遗迹"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 189)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "功绩"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(293, 189)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 24)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "牌点"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscoveryBindingSource, "功绩", True))
        Me.Label14.Location = New System.Drawing.Point(75, 189)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "功绩"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscoveryBindingSource, "牌点", True))
        Me.Label15.Location = New System.Drawing.Point(356, 189)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 24)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "牌点"
        '
        'DiscoveryTableAdapter
        '
        Me.DiscoveryTableAdapter.ClearBeforeFill = True
        '
        'MapTableAdapter
        '
        Me.MapTableAdapter.ClearBeforeFill = True
        '
        'DisTypeTableAdapter
        '
        Me.DisTypeTableAdapter.ClearBeforeFill = True
        '
        'F_discovery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1346, 598)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GB_nameList)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_discovery"
        Me.Text = "发现物查询(更新至SW Ex 法的睿智・正义的象征 版本)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GB_nameList.ResumeLayout(False)
        CType(Me.DiscoveryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.DisTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents CB_Type As ComboBox
    Friend WithEvents T_search As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents CB_lv As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CB_found As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GB_nameList As GroupBox
    Friend WithEvents LB_list As ListBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents L_name As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents L_LV As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents DiscoveryBindingSource As BindingSource
    Friend WithEvents DiscoveryTableAdapter As shipDataSetTableAdapters.discoveryTableAdapter
    Friend WithEvents LB_quest As ListBox
    Friend WithEvents L_map As Label
    Friend WithEvents MapBindingSource As BindingSource
    Friend WithEvents MapTableAdapter As shipDataSetTableAdapters.mapTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents DisTypeBindingSource As BindingSource
    Friend WithEvents DisTypeTableAdapter As shipDataSetTableAdapters.disTypeTableAdapter
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents CB_Ver As ComboBox
End Class
