Partial Class F_maker
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_maker))
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_formula = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMS_formula = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.剪切ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.复制ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.查询配方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.操作说明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DG_Pro = New System.Windows.Forms.DataGridView()
        Me.属性DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.标准DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.强化DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.上限DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.结果DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.惩罚 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修正DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New shipDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_paneling = New System.Windows.Forms.ComboBox()
        Me.PanelingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_GLV = New System.Windows.Forms.ComboBox()
        Me.CB_GSkill2 = New System.Windows.Forms.ComboBox()
        Me.GlistBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NUD_LV1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_LV2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_LV3 = New System.Windows.Forms.NumericUpDown()
        Me.CB_isLight = New System.Windows.Forms.CheckBox()
        Me.CB_isStandard = New System.Windows.Forms.CheckBox()
        Me.CB_isHeavy = New System.Windows.Forms.CheckBox()
        Me.CB_isAdventure = New System.Windows.Forms.CheckBox()
        Me.CB_isTrade = New System.Windows.Forms.CheckBox()
        Me.CB_isBattle = New System.Windows.Forms.CheckBox()
        Me.CB_isSail = New System.Windows.Forms.CheckBox()
        Me.CB_isCombined = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_findSkill1 = New System.Windows.Forms.ComboBox()
        Me.OrigBS1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TB_search = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CB_order = New System.Windows.Forms.ComboBox()
        Me.LB_shiplist = New System.Windows.Forms.ListBox()
        Me.ShipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CB_shiptype = New System.Windows.Forms.ComboBox()
        Me.ShipTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_GSkill1 = New System.Windows.Forms.ComboBox()
        Me.GlistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_GSkill3 = New System.Windows.Forms.ComboBox()
        Me.GlistBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipSkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GB_main = New System.Windows.Forms.GroupBox()
        Me.L_uper = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CB_fs4 = New System.Windows.Forms.ComboBox()
        Me.CB_fs1 = New System.Windows.Forms.ComboBox()
        Me.CB_fs3 = New System.Windows.Forms.ComboBox()
        Me.CB_fs2 = New System.Windows.Forms.ComboBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.B_orgSkill = New System.Windows.Forms.Button()
        Me.CB_origSkill = New System.Windows.Forms.ComboBox()
        Me.OrigBS_zy = New System.Windows.Forms.BindingSource(Me.components)
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.NUD_changeRow = New System.Windows.Forms.NumericUpDown()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.L_range = New System.Windows.Forms.Label()
        Me.NUD_makeShipLV = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NUD_cabinNUM = New System.Windows.Forms.NumericUpDown()
        Me.NUD_cannonNUM = New System.Windows.Forms.NumericUpDown()
        Me.L_cabin = New System.Windows.Forms.Label()
        Me.NUD_rangeNUM = New System.Windows.Forms.NumericUpDown()
        Me.CB_rangePer = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.L_cannon = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CB_hull = New System.Windows.Forms.ComboBox()
        Me.FsShipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Check_hull = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CB_GSkill4 = New System.Windows.Forms.ComboBox()
        Me.OrigBS_jc = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CB_OR = New System.Windows.Forms.CheckBox()
        Me.CB_viewLimit = New System.Windows.Forms.CheckBox()
        Me.CB_isPunish = New System.Windows.Forms.CheckBox()
        Me.CB_isG = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.B_partCount = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CB_arm25 = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.CB_arm2 = New System.Windows.Forms.ComboBox()
        Me.ArmBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_arm3 = New System.Windows.Forms.ComboBox()
        Me.ArmBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.L_armData = New System.Windows.Forms.Label()
        Me.CB_isAddArm = New System.Windows.Forms.CheckBox()
        Me.CB_arm1 = New System.Windows.Forms.ComboBox()
        Me.ArmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.B_copyBackSail = New System.Windows.Forms.Button()
        Me.B_copySail = New System.Windows.Forms.Button()
        Me.L_sailData = New System.Windows.Forms.Label()
        Me.CB_backSail1 = New System.Windows.Forms.ComboBox()
        Me.BackSailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_backSail2 = New System.Windows.Forms.ComboBox()
        Me.BackSailBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_sail1 = New System.Windows.Forms.ComboBox()
        Me.SailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_isAddSail = New System.Windows.Forms.CheckBox()
        Me.CB_sail5 = New System.Windows.Forms.ComboBox()
        Me.SailBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_sail2 = New System.Windows.Forms.ComboBox()
        Me.SailBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_sail3 = New System.Windows.Forms.ComboBox()
        Me.SailBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_sail4 = New System.Windows.Forms.ComboBox()
        Me.SailBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_sail6 = New System.Windows.Forms.ComboBox()
        Me.SailBindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DG_contrast = New System.Windows.Forms.DataGridView()
        Me.属性 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B_AddB = New System.Windows.Forms.Button()
        Me.B_AddA = New System.Windows.Forms.Button()
        Me.TC_fsShip = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.T_name = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.B_viewPic = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.L_ID = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.L_armNUM = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.L_backsailNUM = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.L_shiptype = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.L_streLimit = New System.Windows.Forms.Label()
        Me.L_NC = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.CB_culture = New System.Windows.Forms.ComboBox()
        Me.LB_city = New System.Windows.Forms.ListBox()
        Me.CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.L_nm_HB = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.CB_fsPaneling = New System.Windows.Forms.ComboBox()
        Me.LB_fsCity = New System.Windows.Forms.ListBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GB_list = New System.Windows.Forms.GroupBox()
        Me.CB_noNC = New System.Windows.Forms.CheckBox()
        Me.L_cap = New System.Windows.Forms.Label()
        Me.CB_findSkill2 = New System.Windows.Forms.ComboBox()
        Me.OrigBS2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label52 = New System.Windows.Forms.Label()
        Me.CB_isNC = New System.Windows.Forms.CheckBox()
        Me.DG_Part = New System.Windows.Forms.DataGridView()
        Me.名称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.耐 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.纵 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.横 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.划 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.转 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.抗 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.甲 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.员 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.炮 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.仓 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.分类 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.图 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DG_part3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DG_part2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.另存为AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.filelgoTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.船材编辑EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.撤消ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.重做ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.剪切TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.复制CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.工具TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.截图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.截图并保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.辅助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.船体查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用说明MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新履历LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.webClient = New System.Net.WebClient()
        Me.PB3 = New System.Windows.Forms.PictureBox()
        Me.B_getPic = New System.Windows.Forms.Button()
        Me.FormulaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProListTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.proListTableAdapter()
        Me.ShipTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.shipTableAdapter()
        Me.FormulaTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.formulaTableAdapter()
        Me.ShipTypeTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.shipTypeTableAdapter()
        Me.ProLimitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProLimitTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.proLimitTableAdapter()
        Me.GlimitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GlimitTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.GlimitTableAdapter()
        Me.PanelingTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.panelingTableAdapter()
        Me.GlistTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.GlistTableAdapter()
        Me.GdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GdataTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.GdataTableAdapter()
        Me.PartTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.partTableAdapter()
        Me.PunishBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NCshipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NCshipTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.NCshipTableAdapter()
        Me.OrigSkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.origSkillTableAdapter()
        Me.HullBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HullTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.hullTableAdapter()
        Me.FsShipTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.fsShipTableAdapter()
        Me.PunishTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.punishTableAdapter()
        Me.ArmTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.armTableAdapter()
        Me.SailTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.sailTableAdapter()
        Me.BackSailTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.backSailTableAdapter()
        Me.ShipSkillTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.shipSkillTableAdapter()
        Me.UperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UperTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.uperTableAdapter()
        Me.RegionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegionTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.regionTableAdapter()
        Me.CityTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter()
        Me.CB_autoDLpic = New System.Windows.Forms.CheckBox()
        Me.proLimit2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProLimit2TableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.proLimit2TableAdapter()
        Me.PartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DG_partCount = New System.Windows.Forms.DataGridView()
        CType(Me.DG_formula, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_formula.SuspendLayout()
        CType(Me.DG_Pro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GlistBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_LV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_LV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_LV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrigBS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GlistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GlistBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipSkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_main.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.OrigBS_zy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_changeRow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NUD_makeShipLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_cabinNUM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_cannonNUM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_rangeNUM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FsShipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.OrigBS_jc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.DG_partCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.ArmBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArmBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.BackSailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackSailBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SailBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SailBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SailBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SailBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SailBindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DG_contrast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC_fsShip.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GB_list.SuspendLayout()
        CType(Me.OrigBS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Part, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_part3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_part2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormulaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProLimitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GlimitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PunishBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCshipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HullBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.proLimit2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Column1
        '
        Me.Column1.HeaderText = "名称"
        Me.Column1.MinimumWidth = 8
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 110
        '
        'Column2
        '
        Me.Column2.HeaderText = "数量"
        Me.Column2.MinimumWidth = 8
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 40
        '
        'DG_formula
        '
        Me.DG_formula.AllowDrop = True
        Me.DG_formula.AllowUserToAddRows = False
        Me.DG_formula.AllowUserToDeleteRows = False
        Me.DG_formula.AllowUserToResizeRows = False
        Me.DG_formula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DG_formula.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_formula.ColumnHeadersHeight = 34
        Me.DG_formula.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_formula.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9})
        Me.DG_formula.ContextMenuStrip = Me.CMS_formula
        Me.DG_formula.Location = New System.Drawing.Point(198, 411)
        Me.DG_formula.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_formula.MultiSelect = False
        Me.DG_formula.Name = "DG_formula"
        Me.DG_formula.RowHeadersVisible = False
        Me.DG_formula.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DG_formula.RowTemplate.Height = 23
        Me.DG_formula.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DG_formula.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_formula.Size = New System.Drawing.Size(825, 342)
        Me.DG_formula.TabIndex = 7
        '
        'Column3
        '
        Me.Column3.HeaderText = "ID"
        Me.Column3.MinimumWidth = 8
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 26
        '
        'Column4
        '
        Me.Column4.HeaderText = "有效"
        Me.Column4.MinimumWidth = 8
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.Width = 40
        '
        'Column5
        '
        Me.Column5.HeaderText = "技能"
        Me.Column5.MinimumWidth = 8
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Visible = False
        Me.Column5.Width = 110
        '
        'Column6
        '
        Me.Column6.HeaderText = "主帆"
        Me.Column6.MinimumWidth = 8
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 130
        '
        'Column7
        '
        Me.Column7.HeaderText = "炮门"
        Me.Column7.MinimumWidth = 8
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 95
        '
        'Column8
        '
        Me.Column8.HeaderText = "兵装1"
        Me.Column8.MinimumWidth = 8
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 120
        '
        'Column9
        '
        Me.Column9.HeaderText = "兵装2"
        Me.Column9.MinimumWidth = 8
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 120
        '
        'CMS_formula
        '
        Me.CMS_formula.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.CMS_formula.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.剪切ToolStripMenuItem, Me.复制ToolStripMenuItem, Me.粘贴ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.ToolStripSeparator3, Me.查询配方ToolStripMenuItem, Me.操作说明ToolStripMenuItem})
        Me.CMS_formula.Name = "ContextMenuStrip1"
        Me.CMS_formula.Size = New System.Drawing.Size(179, 190)
        '
        '剪切ToolStripMenuItem
        '
        Me.剪切ToolStripMenuItem.Name = "剪切ToolStripMenuItem"
        Me.剪切ToolStripMenuItem.Size = New System.Drawing.Size(178, 30)
        Me.剪切ToolStripMenuItem.Text = "剪切(&T)"
        '
        '复制ToolStripMenuItem
        '
        Me.复制ToolStripMenuItem.Name = "复制ToolStripMenuItem"
        Me.复制ToolStripMenuItem.Size = New System.Drawing.Size(178, 30)
        Me.复制ToolStripMenuItem.Text = "复制(&C)"
        '
        '粘贴ToolStripMenuItem
        '
        Me.粘贴ToolStripMenuItem.Name = "粘贴ToolStripMenuItem"
        Me.粘贴ToolStripMenuItem.Size = New System.Drawing.Size(178, 30)
        Me.粘贴ToolStripMenuItem.Text = "粘贴(&P)"
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Size = New System.Drawing.Size(178, 30)
        Me.删除ToolStripMenuItem.Text = "删除(&D)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(175, 6)
        '
        '查询配方ToolStripMenuItem
        '
        Me.查询配方ToolStripMenuItem.Name = "查询配方ToolStripMenuItem"
        Me.查询配方ToolStripMenuItem.Size = New System.Drawing.Size(178, 30)
        Me.查询配方ToolStripMenuItem.Text = "查询配方(&S)"
        '
        '操作说明ToolStripMenuItem
        '
        Me.操作说明ToolStripMenuItem.Name = "操作说明ToolStripMenuItem"
        Me.操作说明ToolStripMenuItem.Size = New System.Drawing.Size(178, 30)
        Me.操作说明ToolStripMenuItem.Text = "操作说明(&M)"
        '
        'DG_Pro
        '
        Me.DG_Pro.AllowUserToAddRows = False
        Me.DG_Pro.AllowUserToDeleteRows = False
        Me.DG_Pro.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.DG_Pro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Pro.AutoGenerateColumns = False
        Me.DG_Pro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Pro.ColumnHeadersHeight = 22
        Me.DG_Pro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_Pro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.属性DataGridViewTextBoxColumn, Me.标准DataGridViewTextBoxColumn, Me.GDataGridViewTextBoxColumn, Me.强化DataGridViewTextBoxColumn, Me.上限DataGridViewTextBoxColumn, Me.结果DataGridViewTextBoxColumn, Me.惩罚, Me.修正DataGridViewTextBoxColumn})
        Me.DG_Pro.DataSource = Me.ProListBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Pro.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Pro.Location = New System.Drawing.Point(316, 18)
        Me.DG_Pro.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_Pro.MultiSelect = False
        Me.DG_Pro.Name = "DG_Pro"
        Me.DG_Pro.RowHeadersVisible = False
        Me.DG_Pro.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DG_Pro.RowTemplate.Height = 23
        Me.DG_Pro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DG_Pro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_Pro.Size = New System.Drawing.Size(706, 384)
        Me.DG_Pro.TabIndex = 0
        '
        '属性DataGridViewTextBoxColumn
        '
        Me.属性DataGridViewTextBoxColumn.DataPropertyName = "属性"
        Me.属性DataGridViewTextBoxColumn.HeaderText = "属性"
        Me.属性DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.属性DataGridViewTextBoxColumn.Name = "属性DataGridViewTextBoxColumn"
        Me.属性DataGridViewTextBoxColumn.ReadOnly = True
        Me.属性DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.属性DataGridViewTextBoxColumn.Width = 40
        '
        '标准DataGridViewTextBoxColumn
        '
        Me.标准DataGridViewTextBoxColumn.DataPropertyName = "标准"
        Me.标准DataGridViewTextBoxColumn.HeaderText = "标准"
        Me.标准DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.标准DataGridViewTextBoxColumn.Name = "标准DataGridViewTextBoxColumn"
        Me.标准DataGridViewTextBoxColumn.ReadOnly = True
        Me.标准DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.标准DataGridViewTextBoxColumn.Width = 45
        '
        'GDataGridViewTextBoxColumn
        '
        Me.GDataGridViewTextBoxColumn.DataPropertyName = "G"
        Me.GDataGridViewTextBoxColumn.HeaderText = "G"
        Me.GDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.GDataGridViewTextBoxColumn.Name = "GDataGridViewTextBoxColumn"
        Me.GDataGridViewTextBoxColumn.ReadOnly = True
        Me.GDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GDataGridViewTextBoxColumn.Width = 35
        '
        '强化DataGridViewTextBoxColumn
        '
        Me.强化DataGridViewTextBoxColumn.DataPropertyName = "强化"
        Me.强化DataGridViewTextBoxColumn.HeaderText = "强化"
        Me.强化DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.强化DataGridViewTextBoxColumn.Name = "强化DataGridViewTextBoxColumn"
        Me.强化DataGridViewTextBoxColumn.ReadOnly = True
        Me.强化DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.强化DataGridViewTextBoxColumn.Width = 150
        '
        '上限DataGridViewTextBoxColumn
        '
        Me.上限DataGridViewTextBoxColumn.DataPropertyName = "上限"
        Me.上限DataGridViewTextBoxColumn.HeaderText = "上限"
        Me.上限DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.上限DataGridViewTextBoxColumn.Name = "上限DataGridViewTextBoxColumn"
        Me.上限DataGridViewTextBoxColumn.ReadOnly = True
        Me.上限DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.上限DataGridViewTextBoxColumn.Width = 40
        '
        '结果DataGridViewTextBoxColumn
        '
        Me.结果DataGridViewTextBoxColumn.DataPropertyName = "结果"
        Me.结果DataGridViewTextBoxColumn.HeaderText = "结果"
        Me.结果DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.结果DataGridViewTextBoxColumn.Name = "结果DataGridViewTextBoxColumn"
        Me.结果DataGridViewTextBoxColumn.ReadOnly = True
        Me.结果DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.结果DataGridViewTextBoxColumn.Width = 70
        '
        '惩罚
        '
        Me.惩罚.DataPropertyName = "惩罚"
        Me.惩罚.HeaderText = "惩罚"
        Me.惩罚.MinimumWidth = 8
        Me.惩罚.Name = "惩罚"
        Me.惩罚.ReadOnly = True
        Me.惩罚.Width = 40
        '
        '修正DataGridViewTextBoxColumn
        '
        Me.修正DataGridViewTextBoxColumn.DataPropertyName = "修正"
        Me.修正DataGridViewTextBoxColumn.HeaderText = "修正"
        Me.修正DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.修正DataGridViewTextBoxColumn.Name = "修正DataGridViewTextBoxColumn"
        Me.修正DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.修正DataGridViewTextBoxColumn.Width = 50
        '
        'ProListBindingSource
        '
        Me.ProListBindingSource.DataMember = "proList"
        Me.ProListBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 69)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "等级"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "技能1"
        '
        'CB_paneling
        '
        Me.CB_paneling.DataSource = Me.PanelingBindingSource
        Me.CB_paneling.DisplayMember = "名称"
        Me.CB_paneling.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.CB_paneling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_paneling.FormattingEnabled = True
        Me.CB_paneling.Location = New System.Drawing.Point(12, 32)
        Me.CB_paneling.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_paneling.Name = "CB_paneling"
        Me.CB_paneling.Size = New System.Drawing.Size(240, 32)
        Me.CB_paneling.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.CB_paneling, "蓝色字体为有效果图的装材。需开启自动下载效果图才能显示。")
        Me.CB_paneling.ValueMember = "ID"
        '
        'PanelingBindingSource
        '
        Me.PanelingBindingSource.DataMember = "paneling"
        Me.PanelingBindingSource.DataSource = Me.ShipDataSet
        '
        'CB_GLV
        '
        Me.CB_GLV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_GLV.FormattingEnabled = True
        Me.CB_GLV.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CB_GLV.Location = New System.Drawing.Point(74, 64)
        Me.CB_GLV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_GLV.Name = "CB_GLV"
        Me.CB_GLV.Size = New System.Drawing.Size(174, 32)
        Me.CB_GLV.TabIndex = 2
        '
        'CB_GSkill2
        '
        Me.CB_GSkill2.DataSource = Me.GlistBindingSource1
        Me.CB_GSkill2.DisplayMember = "名字"
        Me.CB_GSkill2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_GSkill2.FormattingEnabled = True
        Me.CB_GSkill2.Location = New System.Drawing.Point(74, 136)
        Me.CB_GSkill2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_GSkill2.Name = "CB_GSkill2"
        Me.CB_GSkill2.Size = New System.Drawing.Size(174, 32)
        Me.CB_GSkill2.TabIndex = 4
        Me.CB_GSkill2.ValueMember = "ID"
        '
        'GlistBindingSource1
        '
        Me.GlistBindingSource1.DataMember = "Glist"
        Me.GlistBindingSource1.DataSource = Me.ShipDataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 27)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "冒险 LV<"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 68)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "交易 LV<"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 108)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "战斗 LV<"
        '
        'NUD_LV1
        '
        Me.NUD_LV1.Location = New System.Drawing.Point(93, 22)
        Me.NUD_LV1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_LV1.Name = "NUD_LV1"
        Me.NUD_LV1.Size = New System.Drawing.Size(69, 31)
        Me.NUD_LV1.TabIndex = 1
        Me.NUD_LV1.Value = New Decimal(New Integer() {97, 0, 0, 0})
        '
        'NUD_LV2
        '
        Me.NUD_LV2.Location = New System.Drawing.Point(93, 63)
        Me.NUD_LV2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_LV2.Name = "NUD_LV2"
        Me.NUD_LV2.Size = New System.Drawing.Size(69, 31)
        Me.NUD_LV2.TabIndex = 2
        Me.NUD_LV2.Value = New Decimal(New Integer() {97, 0, 0, 0})
        '
        'NUD_LV3
        '
        Me.NUD_LV3.Location = New System.Drawing.Point(93, 104)
        Me.NUD_LV3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_LV3.Name = "NUD_LV3"
        Me.NUD_LV3.Size = New System.Drawing.Size(69, 31)
        Me.NUD_LV3.TabIndex = 3
        Me.NUD_LV3.Value = New Decimal(New Integer() {97, 0, 0, 0})
        '
        'CB_isLight
        '
        Me.CB_isLight.AutoSize = True
        Me.CB_isLight.Checked = True
        Me.CB_isLight.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isLight.Location = New System.Drawing.Point(12, 148)
        Me.CB_isLight.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isLight.Name = "CB_isLight"
        Me.CB_isLight.Size = New System.Drawing.Size(72, 28)
        Me.CB_isLight.TabIndex = 6
        Me.CB_isLight.Text = "小型"
        Me.CB_isLight.UseVisualStyleBackColor = True
        '
        'CB_isStandard
        '
        Me.CB_isStandard.AutoSize = True
        Me.CB_isStandard.Checked = True
        Me.CB_isStandard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isStandard.Location = New System.Drawing.Point(98, 148)
        Me.CB_isStandard.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isStandard.Name = "CB_isStandard"
        Me.CB_isStandard.Size = New System.Drawing.Size(72, 28)
        Me.CB_isStandard.TabIndex = 6
        Me.CB_isStandard.Text = "中型"
        Me.CB_isStandard.UseVisualStyleBackColor = True
        '
        'CB_isHeavy
        '
        Me.CB_isHeavy.AutoSize = True
        Me.CB_isHeavy.Checked = True
        Me.CB_isHeavy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isHeavy.Location = New System.Drawing.Point(186, 148)
        Me.CB_isHeavy.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isHeavy.Name = "CB_isHeavy"
        Me.CB_isHeavy.Size = New System.Drawing.Size(72, 28)
        Me.CB_isHeavy.TabIndex = 6
        Me.CB_isHeavy.Text = "大型"
        Me.CB_isHeavy.UseVisualStyleBackColor = True
        '
        'CB_isAdventure
        '
        Me.CB_isAdventure.AutoSize = True
        Me.CB_isAdventure.Checked = True
        Me.CB_isAdventure.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isAdventure.Location = New System.Drawing.Point(12, 182)
        Me.CB_isAdventure.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isAdventure.Name = "CB_isAdventure"
        Me.CB_isAdventure.Size = New System.Drawing.Size(72, 28)
        Me.CB_isAdventure.TabIndex = 7
        Me.CB_isAdventure.Text = "冒船"
        Me.CB_isAdventure.UseVisualStyleBackColor = True
        '
        'CB_isTrade
        '
        Me.CB_isTrade.AutoSize = True
        Me.CB_isTrade.Checked = True
        Me.CB_isTrade.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isTrade.Location = New System.Drawing.Point(98, 182)
        Me.CB_isTrade.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isTrade.Name = "CB_isTrade"
        Me.CB_isTrade.Size = New System.Drawing.Size(72, 28)
        Me.CB_isTrade.TabIndex = 7
        Me.CB_isTrade.Text = "商船"
        Me.CB_isTrade.UseVisualStyleBackColor = True
        '
        'CB_isBattle
        '
        Me.CB_isBattle.AutoSize = True
        Me.CB_isBattle.Checked = True
        Me.CB_isBattle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isBattle.Location = New System.Drawing.Point(186, 182)
        Me.CB_isBattle.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isBattle.Name = "CB_isBattle"
        Me.CB_isBattle.Size = New System.Drawing.Size(72, 28)
        Me.CB_isBattle.TabIndex = 7
        Me.CB_isBattle.Text = "战船"
        Me.CB_isBattle.UseVisualStyleBackColor = True
        '
        'CB_isSail
        '
        Me.CB_isSail.AutoSize = True
        Me.CB_isSail.Checked = True
        Me.CB_isSail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isSail.Location = New System.Drawing.Point(186, 27)
        Me.CB_isSail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isSail.Name = "CB_isSail"
        Me.CB_isSail.Size = New System.Drawing.Size(72, 28)
        Me.CB_isSail.TabIndex = 4
        Me.CB_isSail.Text = "帆船"
        Me.CB_isSail.UseVisualStyleBackColor = True
        '
        'CB_isCombined
        '
        Me.CB_isCombined.AutoSize = True
        Me.CB_isCombined.Checked = True
        Me.CB_isCombined.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isCombined.Location = New System.Drawing.Point(186, 54)
        Me.CB_isCombined.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isCombined.Name = "CB_isCombined"
        Me.CB_isCombined.Size = New System.Drawing.Size(72, 28)
        Me.CB_isCombined.TabIndex = 4
        Me.CB_isCombined.Text = "排船"
        Me.CB_isCombined.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 219)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "技能1"
        '
        'CB_findSkill1
        '
        Me.CB_findSkill1.DataSource = Me.OrigBS1
        Me.CB_findSkill1.DisplayMember = "名称"
        Me.CB_findSkill1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_findSkill1.FormattingEnabled = True
        Me.CB_findSkill1.Location = New System.Drawing.Point(86, 214)
        Me.CB_findSkill1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_findSkill1.Name = "CB_findSkill1"
        Me.CB_findSkill1.Size = New System.Drawing.Size(172, 32)
        Me.CB_findSkill1.TabIndex = 8
        Me.CB_findSkill1.ValueMember = "ID"
        '
        'OrigBS1
        '
        Me.OrigBS1.DataMember = "origSkill"
        Me.OrigBS1.DataSource = Me.ShipDataSet
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 333)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 24)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "船名搜索"
        '
        'TB_search
        '
        Me.TB_search.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TB_search.Location = New System.Drawing.Point(86, 327)
        Me.TB_search.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TB_search.Name = "TB_search"
        Me.TB_search.Size = New System.Drawing.Size(174, 31)
        Me.TB_search.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.TB_search, "船名关键字检索 或者抽奖NO检索，支持简拼。比如DXFC=大型福船，188=改良太阳王号。")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 292)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 24)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "排序"
        '
        'CB_order
        '
        Me.CB_order.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_order.FormattingEnabled = True
        Me.CB_order.Items.AddRange(New Object() {"名称", "冒", "商", "战", "耐", "纵", "横", "转", "抗", "甲", "初始船员", "初始炮仓", "初始仓库", "总仓", "抽奖NO"})
        Me.CB_order.Location = New System.Drawing.Point(86, 288)
        Me.CB_order.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_order.Name = "CB_order"
        Me.CB_order.Size = New System.Drawing.Size(172, 32)
        Me.CB_order.TabIndex = 9
        '
        'LB_shiplist
        '
        Me.LB_shiplist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_shiplist.DataSource = Me.ShipBindingSource
        Me.LB_shiplist.DisplayMember = "中文"
        Me.LB_shiplist.FormattingEnabled = True
        Me.LB_shiplist.ItemHeight = 24
        Me.LB_shiplist.Location = New System.Drawing.Point(9, 387)
        Me.LB_shiplist.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LB_shiplist.Name = "LB_shiplist"
        Me.LB_shiplist.Size = New System.Drawing.Size(254, 460)
        Me.LB_shiplist.TabIndex = 12
        Me.LB_shiplist.ValueMember = "NO"
        '
        'ShipBindingSource
        '
        Me.ShipBindingSource.DataMember = "ship"
        Me.ShipBindingSource.DataSource = Me.ShipDataSet
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 33)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 24)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "船型"
        '
        'CB_shiptype
        '
        Me.CB_shiptype.DataSource = Me.ShipTypeBindingSource
        Me.CB_shiptype.DisplayMember = "船型"
        Me.CB_shiptype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_shiptype.FormattingEnabled = True
        Me.CB_shiptype.Location = New System.Drawing.Point(74, 28)
        Me.CB_shiptype.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_shiptype.Name = "CB_shiptype"
        Me.CB_shiptype.Size = New System.Drawing.Size(174, 32)
        Me.CB_shiptype.TabIndex = 1
        Me.CB_shiptype.ValueMember = "ID"
        '
        'ShipTypeBindingSource
        '
        Me.ShipTypeBindingSource.DataMember = "shipType"
        Me.ShipTypeBindingSource.DataSource = Me.ShipDataSet
        '
        'CB_GSkill1
        '
        Me.CB_GSkill1.DataSource = Me.GlistBindingSource
        Me.CB_GSkill1.DisplayMember = "名字"
        Me.CB_GSkill1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_GSkill1.FormattingEnabled = True
        Me.CB_GSkill1.Location = New System.Drawing.Point(74, 100)
        Me.CB_GSkill1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_GSkill1.Name = "CB_GSkill1"
        Me.CB_GSkill1.Size = New System.Drawing.Size(174, 32)
        Me.CB_GSkill1.TabIndex = 3
        Me.CB_GSkill1.ValueMember = "ID"
        '
        'GlistBindingSource
        '
        Me.GlistBindingSource.DataMember = "Glist"
        Me.GlistBindingSource.DataSource = Me.ShipDataSet
        '
        'CB_GSkill3
        '
        Me.CB_GSkill3.DataSource = Me.GlistBindingSource2
        Me.CB_GSkill3.DisplayMember = "名字"
        Me.CB_GSkill3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_GSkill3.FormattingEnabled = True
        Me.CB_GSkill3.Location = New System.Drawing.Point(74, 172)
        Me.CB_GSkill3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_GSkill3.Name = "CB_GSkill3"
        Me.CB_GSkill3.Size = New System.Drawing.Size(174, 32)
        Me.CB_GSkill3.TabIndex = 5
        Me.CB_GSkill3.ValueMember = "ID"
        '
        'GlistBindingSource2
        '
        Me.GlistBindingSource2.DataMember = "Glist"
        Me.GlistBindingSource2.DataSource = Me.ShipDataSet
        '
        'ShipSkillBindingSource
        '
        Me.ShipSkillBindingSource.DataMember = "shipSkill"
        Me.ShipSkillBindingSource.DataSource = Me.ShipDataSet
        '
        'GB_main
        '
        Me.GB_main.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GB_main.Controls.Add(Me.L_uper)
        Me.GB_main.Controls.Add(Me.GroupBox2)
        Me.GB_main.Controls.Add(Me.PB2)
        Me.GB_main.Controls.Add(Me.GroupBox6)
        Me.GB_main.Controls.Add(Me.PB1)
        Me.GB_main.Controls.Add(Me.NUD_changeRow)
        Me.GB_main.Controls.Add(Me.TabControl1)
        Me.GB_main.Controls.Add(Me.TC_fsShip)
        Me.GB_main.Controls.Add(Me.DG_formula)
        Me.GB_main.Controls.Add(Me.DG_Pro)
        Me.GB_main.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GB_main.Location = New System.Drawing.Point(288, 34)
        Me.GB_main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GB_main.Name = "GB_main"
        Me.GB_main.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GB_main.Size = New System.Drawing.Size(1354, 759)
        Me.GB_main.TabIndex = 12
        Me.GB_main.TabStop = False
        '
        'L_uper
        '
        Me.L_uper.AutoSize = True
        Me.L_uper.BackColor = System.Drawing.Color.DarkBlue
        Me.L_uper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_uper.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_uper.Location = New System.Drawing.Point(384, 272)
        Me.L_uper.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_uper.Name = "L_uper"
        Me.L_uper.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.L_uper.Size = New System.Drawing.Size(234, 34)
        Me.L_uper.TabIndex = 22
        Me.L_uper.Text = "上传者：示例服-示例玩家"
        Me.L_uper.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CB_fs4)
        Me.GroupBox2.Controls.Add(Me.CB_fs1)
        Me.GroupBox2.Controls.Add(Me.CB_fs3)
        Me.GroupBox2.Controls.Add(Me.CB_fs2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 530)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(183, 188)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "可选船技能"
        '
        'CB_fs4
        '
        Me.CB_fs4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.CB_fs4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_fs4.FormattingEnabled = True
        Me.CB_fs4.Location = New System.Drawing.Point(9, 147)
        Me.CB_fs4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_fs4.Name = "CB_fs4"
        Me.CB_fs4.Size = New System.Drawing.Size(163, 32)
        Me.CB_fs4.TabIndex = 23
        '
        'CB_fs1
        '
        Me.CB_fs1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.CB_fs1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_fs1.FormattingEnabled = True
        Me.CB_fs1.Location = New System.Drawing.Point(9, 30)
        Me.CB_fs1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_fs1.Name = "CB_fs1"
        Me.CB_fs1.Size = New System.Drawing.Size(163, 32)
        Me.CB_fs1.TabIndex = 23
        '
        'CB_fs3
        '
        Me.CB_fs3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.CB_fs3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_fs3.FormattingEnabled = True
        Me.CB_fs3.Location = New System.Drawing.Point(9, 108)
        Me.CB_fs3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_fs3.Name = "CB_fs3"
        Me.CB_fs3.Size = New System.Drawing.Size(163, 32)
        Me.CB_fs3.TabIndex = 23
        '
        'CB_fs2
        '
        Me.CB_fs2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.CB_fs2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_fs2.FormattingEnabled = True
        Me.CB_fs2.Location = New System.Drawing.Point(9, 69)
        Me.CB_fs2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_fs2.Name = "CB_fs2"
        Me.CB_fs2.Size = New System.Drawing.Size(163, 32)
        Me.CB_fs2.TabIndex = 23
        '
        'PB2
        '
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Location = New System.Drawing.Point(384, 272)
        Me.PB2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(534, 430)
        Me.PB2.TabIndex = 21
        Me.PB2.TabStop = False
        Me.PB2.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.B_orgSkill)
        Me.GroupBox6.Controls.Add(Me.CB_origSkill)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 404)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(180, 117)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "专用技能"
        '
        'B_orgSkill
        '
        Me.B_orgSkill.Location = New System.Drawing.Point(9, 66)
        Me.B_orgSkill.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_orgSkill.Name = "B_orgSkill"
        Me.B_orgSkill.Size = New System.Drawing.Size(69, 38)
        Me.B_orgSkill.TabIndex = 3
        Me.B_orgSkill.Text = "配方"
        Me.ToolTip1.SetToolTip(Me.B_orgSkill, "查看当前专用技能配方。")
        Me.B_orgSkill.UseVisualStyleBackColor = True
        '
        'CB_origSkill
        '
        Me.CB_origSkill.DataSource = Me.OrigBS_zy
        Me.CB_origSkill.DisplayMember = "名称"
        Me.CB_origSkill.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.CB_origSkill.DropDownHeight = 156
        Me.CB_origSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_origSkill.FormattingEnabled = True
        Me.CB_origSkill.IntegralHeight = False
        Me.CB_origSkill.Location = New System.Drawing.Point(9, 27)
        Me.CB_origSkill.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_origSkill.MaxDropDownItems = 15
        Me.CB_origSkill.Name = "CB_origSkill"
        Me.CB_origSkill.Size = New System.Drawing.Size(160, 32)
        Me.CB_origSkill.TabIndex = 1
        Me.CB_origSkill.ValueMember = "ID"
        '
        'OrigBS_zy
        '
        Me.OrigBS_zy.DataMember = "origSkill"
        Me.OrigBS_zy.DataSource = Me.ShipDataSet
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Location = New System.Drawing.Point(302, 338)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(72, 72)
        Me.PB1.TabIndex = 20
        Me.PB1.TabStop = False
        Me.PB1.Visible = False
        '
        'NUD_changeRow
        '
        Me.NUD_changeRow.Location = New System.Drawing.Point(992, 477)
        Me.NUD_changeRow.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_changeRow.Name = "NUD_changeRow"
        Me.NUD_changeRow.Size = New System.Drawing.Size(26, 31)
        Me.NUD_changeRow.TabIndex = 18
        Me.NUD_changeRow.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(1048, 20)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(296, 726)
        Me.TabControl1.TabIndex = 17
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 33)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(288, 689)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "设定"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.L_range)
        Me.GroupBox1.Controls.Add(Me.NUD_makeShipLV)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.NUD_cabinNUM)
        Me.GroupBox1.Controls.Add(Me.NUD_cannonNUM)
        Me.GroupBox1.Controls.Add(Me.L_cabin)
        Me.GroupBox1.Controls.Add(Me.NUD_rangeNUM)
        Me.GroupBox1.Controls.Add(Me.CB_rangePer)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.L_cannon)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(264, 207)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "仓位调整"
        '
        'L_range
        '
        Me.L_range.AutoSize = True
        Me.L_range.Location = New System.Drawing.Point(9, 132)
        Me.L_range.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_range.Name = "L_range"
        Me.L_range.Size = New System.Drawing.Size(138, 24)
        Me.L_range.TabIndex = 1
        Me.L_range.Text = "总仓 (000-0000)"
        '
        'NUD_makeShipLV
        '
        Me.NUD_makeShipLV.Location = New System.Drawing.Point(171, 18)
        Me.NUD_makeShipLV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_makeShipLV.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_makeShipLV.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_makeShipLV.Name = "NUD_makeShipLV"
        Me.NUD_makeShipLV.Size = New System.Drawing.Size(76, 31)
        Me.NUD_makeShipLV.TabIndex = 1
        Me.NUD_makeShipLV.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(9, 21)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(57, 24)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "造船R"
        '
        'NUD_cabinNUM
        '
        Me.NUD_cabinNUM.Location = New System.Drawing.Point(171, 54)
        Me.NUD_cabinNUM.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_cabinNUM.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NUD_cabinNUM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_cabinNUM.Name = "NUD_cabinNUM"
        Me.NUD_cabinNUM.Size = New System.Drawing.Size(76, 31)
        Me.NUD_cabinNUM.TabIndex = 2
        Me.NUD_cabinNUM.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'NUD_cannonNUM
        '
        Me.NUD_cannonNUM.Location = New System.Drawing.Point(171, 90)
        Me.NUD_cannonNUM.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_cannonNUM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_cannonNUM.Name = "NUD_cannonNUM"
        Me.NUD_cannonNUM.Size = New System.Drawing.Size(76, 31)
        Me.NUD_cannonNUM.TabIndex = 3
        Me.NUD_cannonNUM.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'L_cabin
        '
        Me.L_cabin.AutoSize = True
        Me.L_cabin.Location = New System.Drawing.Point(9, 57)
        Me.L_cabin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_cabin.Name = "L_cabin"
        Me.L_cabin.Size = New System.Drawing.Size(128, 24)
        Me.L_cabin.TabIndex = 1
        Me.L_cabin.Text = "船仓 (000-000)"
        '
        'NUD_rangeNUM
        '
        Me.NUD_rangeNUM.Location = New System.Drawing.Point(171, 126)
        Me.NUD_rangeNUM.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NUD_rangeNUM.Maximum = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.NUD_rangeNUM.Name = "NUD_rangeNUM"
        Me.NUD_rangeNUM.Size = New System.Drawing.Size(76, 31)
        Me.NUD_rangeNUM.TabIndex = 4
        Me.NUD_rangeNUM.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'CB_rangePer
        '
        Me.CB_rangePer.DisplayMember = "1"
        Me.CB_rangePer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_rangePer.FormattingEnabled = True
        Me.CB_rangePer.Items.AddRange(New Object() {"减仓惩罚L6", "减仓惩罚L5", "减仓惩罚L4", "减仓惩罚L3", "减仓惩罚L2", "减仓惩罚L1", "减仓无惩罚", "初始总仓", "加仓无惩罚", "加仓惩罚L1", "加仓惩罚L2", "加仓惩罚L3", "加仓惩罚L4", "加仓惩罚L5"})
        Me.CB_rangePer.Location = New System.Drawing.Point(96, 165)
        Me.CB_rangePer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_rangePer.Name = "CB_rangePer"
        Me.CB_rangePer.Size = New System.Drawing.Size(151, 32)
        Me.CB_rangePer.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.CB_rangePer, "仅提供快速调节总仓的功能。实际以总仓为准。")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(9, 170)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(82, 24)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "快捷调仓"
        '
        'L_cannon
        '
        Me.L_cannon.AutoSize = True
        Me.L_cannon.Location = New System.Drawing.Point(9, 94)
        Me.L_cannon.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_cannon.Name = "L_cannon"
        Me.L_cannon.Size = New System.Drawing.Size(108, 24)
        Me.L_cannon.TabIndex = 1
        Me.L_cannon.Text = "炮仓 (00-00)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CB_hull)
        Me.GroupBox3.Controls.Add(Me.CB_paneling)
        Me.GroupBox3.Controls.Add(Me.Check_hull)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 466)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(268, 110)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "装材/船体"
        '
        'CB_hull
        '
        Me.CB_hull.DataSource = Me.FsShipBindingSource
        Me.CB_hull.DisplayMember = "船体"
        Me.CB_hull.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_hull.FormattingEnabled = True
        Me.CB_hull.Location = New System.Drawing.Point(12, 70)
        Me.CB_hull.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_hull.MaxDropDownItems = 4
        Me.CB_hull.Name = "CB_hull"
        Me.CB_hull.Size = New System.Drawing.Size(178, 32)
        Me.CB_hull.TabIndex = 1
        Me.CB_hull.ValueMember = "船ID"
        '
        'FsShipBindingSource
        '
        Me.FsShipBindingSource.DataMember = "fsShip"
        Me.FsShipBindingSource.DataSource = Me.ShipDataSet
        '
        'Check_hull
        '
        Me.Check_hull.AutoSize = True
        Me.Check_hull.Checked = True
        Me.Check_hull.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_hull.Location = New System.Drawing.Point(208, 76)
        Me.Check_hull.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Check_hull.Name = "Check_hull"
        Me.Check_hull.Size = New System.Drawing.Size(22, 21)
        Me.Check_hull.TabIndex = 2
        Me.Check_hull.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CB_GLV)
        Me.GroupBox4.Controls.Add(Me.CB_shiptype)
        Me.GroupBox4.Controls.Add(Me.CB_GSkill1)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.CB_GSkill4)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.CB_GSkill3)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.CB_GSkill2)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 216)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(264, 246)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "G强化调整"
        '
        'CB_GSkill4
        '
        Me.CB_GSkill4.DataSource = Me.OrigBS_jc
        Me.CB_GSkill4.DisplayMember = "名称"
        Me.CB_GSkill4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_GSkill4.FormattingEnabled = True
        Me.CB_GSkill4.IntegralHeight = False
        Me.CB_GSkill4.ItemHeight = 24
        Me.CB_GSkill4.Location = New System.Drawing.Point(74, 207)
        Me.CB_GSkill4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_GSkill4.MaxDropDownItems = 9
        Me.CB_GSkill4.Name = "CB_GSkill4"
        Me.CB_GSkill4.Size = New System.Drawing.Size(174, 32)
        Me.CB_GSkill4.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CB_GSkill4, "阻止直击和肉搏战回避无法继承哦！")
        Me.CB_GSkill4.ValueMember = "ID"
        '
        'OrigBS_jc
        '
        Me.OrigBS_jc.DataMember = "origSkill"
        Me.OrigBS_jc.DataSource = Me.ShipDataSet
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 213)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 24)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "继承"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(12, 177)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(56, 24)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "技能3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 141)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 24)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "技能2"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CB_OR)
        Me.GroupBox7.Controls.Add(Me.CB_viewLimit)
        Me.GroupBox7.Controls.Add(Me.CB_isPunish)
        Me.GroupBox7.Controls.Add(Me.CB_isG)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 576)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(268, 102)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "有效性"
        '
        'CB_OR
        '
        Me.CB_OR.AutoSize = True
        Me.CB_OR.Checked = True
        Me.CB_OR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_OR.Location = New System.Drawing.Point(156, 60)
        Me.CB_OR.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_OR.Name = "CB_OR"
        Me.CB_OR.Size = New System.Drawing.Size(108, 28)
        Me.CB_OR.TabIndex = 22
        Me.CB_OR.Text = "超限强化"
        Me.CB_OR.UseVisualStyleBackColor = True
        '
        'CB_viewLimit
        '
        Me.CB_viewLimit.AutoSize = True
        Me.CB_viewLimit.Checked = True
        Me.CB_viewLimit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_viewLimit.Location = New System.Drawing.Point(27, 60)
        Me.CB_viewLimit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_viewLimit.Name = "CB_viewLimit"
        Me.CB_viewLimit.Size = New System.Drawing.Size(126, 28)
        Me.CB_viewLimit.TabIndex = 21
        Me.CB_viewLimit.Text = "强化上下限"
        Me.CB_viewLimit.UseVisualStyleBackColor = True
        '
        'CB_isPunish
        '
        Me.CB_isPunish.AutoSize = True
        Me.CB_isPunish.Checked = True
        Me.CB_isPunish.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isPunish.Location = New System.Drawing.Point(27, 27)
        Me.CB_isPunish.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isPunish.Name = "CB_isPunish"
        Me.CB_isPunish.Size = New System.Drawing.Size(90, 28)
        Me.CB_isPunish.TabIndex = 6
        Me.CB_isPunish.Text = "仓惩罚"
        Me.CB_isPunish.UseVisualStyleBackColor = True
        '
        'CB_isG
        '
        Me.CB_isG.AutoSize = True
        Me.CB_isG.Checked = True
        Me.CB_isG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isG.Location = New System.Drawing.Point(156, 27)
        Me.CB_isG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isG.Name = "CB_isG"
        Me.CB_isG.Size = New System.Drawing.Size(84, 28)
        Me.CB_isG.TabIndex = 6
        Me.CB_isG.Text = "G加成"
        Me.CB_isG.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.B_partCount)
        Me.TabPage5.Controls.Add(Me.DG_partCount)
        Me.TabPage5.Location = New System.Drawing.Point(4, 33)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(288, 689)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "船材统计"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'B_partCount
        '
        Me.B_partCount.Location = New System.Drawing.Point(12, 6)
        Me.B_partCount.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_partCount.Name = "B_partCount"
        Me.B_partCount.Size = New System.Drawing.Size(234, 34)
        Me.B_partCount.TabIndex = 1
        Me.B_partCount.Text = "统计"
        Me.B_partCount.UseVisualStyleBackColor = True
        '
        'DG_partCount
        '
        Me.DG_partCount.AllowUserToAddRows = False
        Me.DG_partCount.AllowUserToDeleteRows = False
        Me.DG_partCount.AllowUserToResizeRows = False
        Me.DG_partCount.ColumnHeadersHeight = 22
        Me.DG_partCount.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_partCount.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DG_partCount.Location = New System.Drawing.Point(4, 45)
        Me.DG_partCount.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_partCount.MultiSelect = False
        Me.DG_partCount.Name = "DG_partCount"
        Me.DG_partCount.ReadOnly = True
        Me.DG_partCount.RowHeadersVisible = False
        Me.DG_partCount.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DG_partCount.RowTemplate.Height = 23
        Me.DG_partCount.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_partCount.Size = New System.Drawing.Size(262, 615)
        Me.DG_partCount.TabIndex = 0
        AddHandler Me.DG_partCount.CellDoubleClick, AddressOf Me.DG_partCount_CellDoubleClick
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 33)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Size = New System.Drawing.Size(288, 689)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "装备预览"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CB_arm25)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.CB_arm2)
        Me.GroupBox8.Controls.Add(Me.CB_arm3)
        Me.GroupBox8.Controls.Add(Me.L_armData)
        Me.GroupBox8.Controls.Add(Me.CB_isAddArm)
        Me.GroupBox8.Controls.Add(Me.CB_arm1)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 442)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(266, 213)
        Me.GroupBox8.TabIndex = 25
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "装甲"
        '
        'CB_arm25
        '
        Me.CB_arm25.AutoSize = True
        Me.CB_arm25.Location = New System.Drawing.Point(188, 33)
        Me.CB_arm25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_arm25.Name = "CB_arm25"
        Me.CB_arm25.Size = New System.Drawing.Size(54, 28)
        Me.CB_arm25.TabIndex = 26
        Me.CB_arm25.Text = "神"
        Me.ToolTip1.SetToolTip(Me.CB_arm25, "神板。勾选后装甲25。")
        Me.CB_arm25.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(4, 154)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(82, 24)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "甲速纵横"
        '
        'CB_arm2
        '
        Me.CB_arm2.DataSource = Me.ArmBindingSource1
        Me.CB_arm2.DisplayMember = "名称"
        Me.CB_arm2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_arm2.FormattingEnabled = True
        Me.CB_arm2.Location = New System.Drawing.Point(12, 69)
        Me.CB_arm2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_arm2.Name = "CB_arm2"
        Me.CB_arm2.Size = New System.Drawing.Size(164, 32)
        Me.CB_arm2.TabIndex = 2
        Me.CB_arm2.Tag = "9"
        Me.CB_arm2.ValueMember = "id"
        '
        'ArmBindingSource1
        '
        Me.ArmBindingSource1.DataMember = "arm"
        Me.ArmBindingSource1.DataSource = Me.ShipDataSet
        '
        'CB_arm3
        '
        Me.CB_arm3.DataSource = Me.ArmBindingSource2
        Me.CB_arm3.DisplayMember = "名称"
        Me.CB_arm3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_arm3.FormattingEnabled = True
        Me.CB_arm3.Location = New System.Drawing.Point(12, 108)
        Me.CB_arm3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_arm3.Name = "CB_arm3"
        Me.CB_arm3.Size = New System.Drawing.Size(164, 32)
        Me.CB_arm3.TabIndex = 3
        Me.CB_arm3.Tag = "10"
        Me.CB_arm3.ValueMember = "id"
        '
        'ArmBindingSource2
        '
        Me.ArmBindingSource2.DataMember = "arm"
        Me.ArmBindingSource2.DataSource = Me.ShipDataSet
        '
        'L_armData
        '
        Me.L_armData.BackColor = System.Drawing.Color.White
        Me.L_armData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_armData.Location = New System.Drawing.Point(90, 153)
        Me.L_armData.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_armData.Name = "L_armData"
        Me.L_armData.Size = New System.Drawing.Size(142, 26)
        Me.L_armData.TabIndex = 25
        '
        'CB_isAddArm
        '
        Me.CB_isAddArm.AutoSize = True
        Me.CB_isAddArm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_isAddArm.Location = New System.Drawing.Point(124, 180)
        Me.CB_isAddArm.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isAddArm.Name = "CB_isAddArm"
        Me.CB_isAddArm.Size = New System.Drawing.Size(108, 28)
        Me.CB_isAddArm.TabIndex = 23
        Me.CB_isAddArm.Tag = "12"
        Me.CB_isAddArm.Text = "显示结果"
        Me.ToolTip1.SetToolTip(Me.CB_isAddArm, "将数据体现在属性表的结果栏里。")
        Me.CB_isAddArm.UseVisualStyleBackColor = True
        '
        'CB_arm1
        '
        Me.CB_arm1.DataSource = Me.ArmBindingSource
        Me.CB_arm1.DisplayMember = "名称"
        Me.CB_arm1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_arm1.FormattingEnabled = True
        Me.CB_arm1.Location = New System.Drawing.Point(12, 30)
        Me.CB_arm1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_arm1.Name = "CB_arm1"
        Me.CB_arm1.Size = New System.Drawing.Size(164, 32)
        Me.CB_arm1.TabIndex = 1
        Me.CB_arm1.Tag = "8"
        Me.CB_arm1.ValueMember = "id"
        '
        'ArmBindingSource
        '
        Me.ArmBindingSource.DataMember = "arm"
        Me.ArmBindingSource.DataSource = Me.ShipDataSet
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.B_copyBackSail)
        Me.GroupBox5.Controls.Add(Me.B_copySail)
        Me.GroupBox5.Controls.Add(Me.L_sailData)
        Me.GroupBox5.Controls.Add(Me.CB_backSail1)
        Me.GroupBox5.Controls.Add(Me.CB_backSail2)
        Me.GroupBox5.Controls.Add(Me.CB_sail1)
        Me.GroupBox5.Controls.Add(Me.CB_isAddSail)
        Me.GroupBox5.Controls.Add(Me.CB_sail5)
        Me.GroupBox5.Controls.Add(Me.CB_sail2)
        Me.GroupBox5.Controls.Add(Me.CB_sail3)
        Me.GroupBox5.Controls.Add(Me.CB_sail4)
        Me.GroupBox5.Controls.Add(Me.CB_sail6)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(266, 423)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "主帆/尾帆"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(4, 362)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 24)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "纵横转"
        '
        'B_copyBackSail
        '
        Me.B_copyBackSail.Location = New System.Drawing.Point(188, 272)
        Me.B_copyBackSail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_copyBackSail.Name = "B_copyBackSail"
        Me.B_copyBackSail.Size = New System.Drawing.Size(48, 45)
        Me.B_copyBackSail.TabIndex = 3
        Me.B_copyBackSail.Text = "填"
        Me.ToolTip1.SetToolTip(Me.B_copyBackSail, "向下填充同样的帆。")
        Me.B_copyBackSail.UseVisualStyleBackColor = True
        '
        'B_copySail
        '
        Me.B_copySail.Location = New System.Drawing.Point(188, 28)
        Me.B_copySail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_copySail.Name = "B_copySail"
        Me.B_copySail.Size = New System.Drawing.Size(45, 45)
        Me.B_copySail.TabIndex = 7
        Me.B_copySail.Text = "填"
        Me.ToolTip1.SetToolTip(Me.B_copySail, "向下填充同样的帆。")
        Me.B_copySail.UseVisualStyleBackColor = True
        '
        'L_sailData
        '
        Me.L_sailData.BackColor = System.Drawing.Color.White
        Me.L_sailData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_sailData.Location = New System.Drawing.Point(75, 360)
        Me.L_sailData.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_sailData.Name = "L_sailData"
        Me.L_sailData.Size = New System.Drawing.Size(156, 26)
        Me.L_sailData.TabIndex = 25
        '
        'CB_backSail1
        '
        Me.CB_backSail1.DataSource = Me.BackSailBindingSource
        Me.CB_backSail1.DisplayMember = "名称"
        Me.CB_backSail1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_backSail1.FormattingEnabled = True
        Me.CB_backSail1.Location = New System.Drawing.Point(12, 273)
        Me.CB_backSail1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_backSail1.Name = "CB_backSail1"
        Me.CB_backSail1.Size = New System.Drawing.Size(164, 32)
        Me.CB_backSail1.TabIndex = 1
        Me.CB_backSail1.Tag = "6"
        Me.CB_backSail1.ValueMember = "ID"
        '
        'BackSailBindingSource
        '
        Me.BackSailBindingSource.DataMember = "backSail"
        Me.BackSailBindingSource.DataSource = Me.ShipDataSet
        '
        'CB_backSail2
        '
        Me.CB_backSail2.DataSource = Me.BackSailBindingSource1
        Me.CB_backSail2.DisplayMember = "名称"
        Me.CB_backSail2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_backSail2.FormattingEnabled = True
        Me.CB_backSail2.Location = New System.Drawing.Point(12, 312)
        Me.CB_backSail2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_backSail2.Name = "CB_backSail2"
        Me.CB_backSail2.Size = New System.Drawing.Size(164, 32)
        Me.CB_backSail2.TabIndex = 2
        Me.CB_backSail2.Tag = "7"
        Me.CB_backSail2.ValueMember = "ID"
        '
        'BackSailBindingSource1
        '
        Me.BackSailBindingSource1.DataMember = "backSail"
        Me.BackSailBindingSource1.DataSource = Me.ShipDataSet
        '
        'CB_sail1
        '
        Me.CB_sail1.DataSource = Me.SailBindingSource
        Me.CB_sail1.DisplayMember = "名称"
        Me.CB_sail1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_sail1.FormattingEnabled = True
        Me.CB_sail1.Location = New System.Drawing.Point(12, 28)
        Me.CB_sail1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_sail1.Name = "CB_sail1"
        Me.CB_sail1.Size = New System.Drawing.Size(164, 32)
        Me.CB_sail1.TabIndex = 1
        Me.CB_sail1.Tag = "0"
        Me.CB_sail1.ValueMember = "id"
        '
        'SailBindingSource
        '
        Me.SailBindingSource.DataMember = "sail"
        Me.SailBindingSource.DataSource = Me.ShipDataSet
        '
        'CB_isAddSail
        '
        Me.CB_isAddSail.AutoSize = True
        Me.CB_isAddSail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_isAddSail.Location = New System.Drawing.Point(124, 387)
        Me.CB_isAddSail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isAddSail.Name = "CB_isAddSail"
        Me.CB_isAddSail.Size = New System.Drawing.Size(108, 28)
        Me.CB_isAddSail.TabIndex = 23
        Me.CB_isAddSail.Tag = "11"
        Me.CB_isAddSail.Text = "显示结果"
        Me.ToolTip1.SetToolTip(Me.CB_isAddSail, "将数据体现在属性表的结果栏里。")
        Me.CB_isAddSail.UseVisualStyleBackColor = True
        '
        'CB_sail5
        '
        Me.CB_sail5.DataSource = Me.SailBindingSource4
        Me.CB_sail5.DisplayMember = "名称"
        Me.CB_sail5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_sail5.FormattingEnabled = True
        Me.CB_sail5.Location = New System.Drawing.Point(12, 195)
        Me.CB_sail5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_sail5.Name = "CB_sail5"
        Me.CB_sail5.Size = New System.Drawing.Size(164, 32)
        Me.CB_sail5.TabIndex = 5
        Me.CB_sail5.Tag = "4"
        Me.CB_sail5.ValueMember = "id"
        '
        'SailBindingSource4
        '
        Me.SailBindingSource4.DataMember = "sail"
        Me.SailBindingSource4.DataSource = Me.ShipDataSet
        '
        'CB_sail2
        '
        Me.CB_sail2.DataSource = Me.SailBindingSource1
        Me.CB_sail2.DisplayMember = "名称"
        Me.CB_sail2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_sail2.FormattingEnabled = True
        Me.CB_sail2.Location = New System.Drawing.Point(12, 70)
        Me.CB_sail2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_sail2.Name = "CB_sail2"
        Me.CB_sail2.Size = New System.Drawing.Size(164, 32)
        Me.CB_sail2.TabIndex = 2
        Me.CB_sail2.Tag = "1"
        Me.CB_sail2.ValueMember = "id"
        '
        'SailBindingSource1
        '
        Me.SailBindingSource1.DataMember = "sail"
        Me.SailBindingSource1.DataSource = Me.ShipDataSet
        '
        'CB_sail3
        '
        Me.CB_sail3.DataSource = Me.SailBindingSource2
        Me.CB_sail3.DisplayMember = "名称"
        Me.CB_sail3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_sail3.FormattingEnabled = True
        Me.CB_sail3.Location = New System.Drawing.Point(12, 114)
        Me.CB_sail3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_sail3.Name = "CB_sail3"
        Me.CB_sail3.Size = New System.Drawing.Size(164, 32)
        Me.CB_sail3.TabIndex = 3
        Me.CB_sail3.Tag = "2"
        Me.CB_sail3.ValueMember = "id"
        '
        'SailBindingSource2
        '
        Me.SailBindingSource2.DataMember = "sail"
        Me.SailBindingSource2.DataSource = Me.ShipDataSet
        '
        'CB_sail4
        '
        Me.CB_sail4.DataSource = Me.SailBindingSource3
        Me.CB_sail4.DisplayMember = "名称"
        Me.CB_sail4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_sail4.FormattingEnabled = True
        Me.CB_sail4.Location = New System.Drawing.Point(12, 156)
        Me.CB_sail4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_sail4.Name = "CB_sail4"
        Me.CB_sail4.Size = New System.Drawing.Size(164, 32)
        Me.CB_sail4.TabIndex = 4
        Me.CB_sail4.Tag = "3"
        Me.CB_sail4.ValueMember = "id"
        '
        'SailBindingSource3
        '
        Me.SailBindingSource3.DataMember = "sail"
        Me.SailBindingSource3.DataSource = Me.ShipDataSet
        '
        'CB_sail6
        '
        Me.CB_sail6.DataSource = Me.SailBindingSource5
        Me.CB_sail6.DisplayMember = "名称"
        Me.CB_sail6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_sail6.FormattingEnabled = True
        Me.CB_sail6.Location = New System.Drawing.Point(12, 234)
        Me.CB_sail6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_sail6.Name = "CB_sail6"
        Me.CB_sail6.Size = New System.Drawing.Size(164, 32)
        Me.CB_sail6.TabIndex = 6
        Me.CB_sail6.Tag = "5"
        Me.CB_sail6.ValueMember = "id"
        '
        'SailBindingSource5
        '
        Me.SailBindingSource5.DataMember = "sail"
        Me.SailBindingSource5.DataSource = Me.ShipDataSet
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DG_contrast)
        Me.TabPage6.Controls.Add(Me.B_AddB)
        Me.TabPage6.Controls.Add(Me.B_AddA)
        Me.TabPage6.Location = New System.Drawing.Point(4, 33)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage6.Size = New System.Drawing.Size(288, 689)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "船只对比"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DG_contrast
        '
        Me.DG_contrast.AllowUserToAddRows = False
        Me.DG_contrast.AllowUserToDeleteRows = False
        Me.DG_contrast.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DG_contrast.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DG_contrast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_contrast.ColumnHeadersHeight = 20
        Me.DG_contrast.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_contrast.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.属性, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle14.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_contrast.DefaultCellStyle = DataGridViewCellStyle14
        Me.DG_contrast.Location = New System.Drawing.Point(2, 51)
        Me.DG_contrast.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_contrast.Name = "DG_contrast"
        Me.DG_contrast.RowHeadersVisible = False
        Me.DG_contrast.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DG_contrast.RowTemplate.Height = 23
        Me.DG_contrast.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_contrast.Size = New System.Drawing.Size(250, 609)
        Me.DG_contrast.TabIndex = 30
        '
        '属性
        '
        Me.属性.HeaderText = "对比"
        Me.属性.MinimumWidth = 8
        Me.属性.Name = "属性"
        Me.属性.ReadOnly = True
        Me.属性.Width = 60
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "船A"
        Me.DataGridViewTextBoxColumn27.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "船B"
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'B_AddB
        '
        Me.B_AddB.Location = New System.Drawing.Point(128, 14)
        Me.B_AddB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_AddB.Name = "B_AddB"
        Me.B_AddB.Size = New System.Drawing.Size(112, 34)
        Me.B_AddB.TabIndex = 28
        Me.B_AddB.Tag = "2"
        Me.B_AddB.Text = "添加船B"
        Me.B_AddB.UseVisualStyleBackColor = True
        '
        'B_AddA
        '
        Me.B_AddA.Location = New System.Drawing.Point(6, 14)
        Me.B_AddA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_AddA.Name = "B_AddA"
        Me.B_AddA.Size = New System.Drawing.Size(112, 34)
        Me.B_AddA.TabIndex = 27
        Me.B_AddA.Tag = "1"
        Me.B_AddA.Text = "添加船A"
        Me.B_AddA.UseVisualStyleBackColor = True
        '
        'TC_fsShip
        '
        Me.TC_fsShip.Controls.Add(Me.TabPage1)
        Me.TC_fsShip.Controls.Add(Me.TabPage7)
        Me.TC_fsShip.Controls.Add(Me.TabPage2)
        Me.TC_fsShip.Location = New System.Drawing.Point(6, 14)
        Me.TC_fsShip.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC_fsShip.Name = "TC_fsShip"
        Me.TC_fsShip.SelectedIndex = 0
        Me.TC_fsShip.Size = New System.Drawing.Size(302, 393)
        Me.TC_fsShip.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.T_name)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.B_viewPic)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.L_ID)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.L_armNUM)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.L_backsailNUM)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.L_shiptype)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.L_streLimit)
        Me.TabPage1.Controls.Add(Me.L_NC)
        Me.TabPage1.Location = New System.Drawing.Point(4, 33)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(294, 356)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本信息"
        '
        'T_name
        '
        Me.T_name.BackColor = System.Drawing.Color.White
        Me.T_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "中文", True))
        Me.T_name.Location = New System.Drawing.Point(92, 9)
        Me.T_name.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_name.Multiline = True
        Me.T_name.Name = "T_name"
        Me.T_name.ReadOnly = True
        Me.T_name.Size = New System.Drawing.Size(188, 53)
        Me.T_name.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 16)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 24)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "船名"
        '
        'B_viewPic
        '
        Me.B_viewPic.Location = New System.Drawing.Point(240, 310)
        Me.B_viewPic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_viewPic.Name = "B_viewPic"
        Me.B_viewPic.Size = New System.Drawing.Size(42, 34)
        Me.B_viewPic.TabIndex = 19
        Me.B_viewPic.Tag = "点击查看，鼠标离开隐藏"
        Me.B_viewPic.Text = "图"
        Me.B_viewPic.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(166, 220)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(46, 24)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "天数"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(3, 318)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(46, 24)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "船型"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 252)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 24)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "出处"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "船尾炮", True))
        Me.Label30.Location = New System.Drawing.Point(232, 182)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 26)
        Me.Label30.TabIndex = 2
        '
        'L_ID
        '
        Me.L_ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "NO", True))
        Me.L_ID.Location = New System.Drawing.Point(102, 28)
        Me.L_ID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_ID.Name = "L_ID"
        Me.L_ID.Size = New System.Drawing.Size(70, 20)
        Me.L_ID.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 105)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 24)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "辅助帆"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "船首炮", True))
        Me.Label29.Location = New System.Drawing.Point(232, 144)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 26)
        Me.Label29.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 144)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 24)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "特殊装备"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "造船天数", True))
        Me.Label31.Location = New System.Drawing.Point(232, 219)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 26)
        Me.Label31.TabIndex = 2
        '
        'L_armNUM
        '
        Me.L_armNUM.BackColor = System.Drawing.Color.White
        Me.L_armNUM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_armNUM.Location = New System.Drawing.Point(92, 182)
        Me.L_armNUM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_armNUM.Name = "L_armNUM"
        Me.L_armNUM.Size = New System.Drawing.Size(47, 26)
        Me.L_armNUM.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 182)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 24)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "追加装甲"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "船身炮", True))
        Me.Label28.Location = New System.Drawing.Point(232, 105)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 26)
        Me.Label28.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 220)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 24)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "强化次数"
        '
        'L_backsailNUM
        '
        Me.L_backsailNUM.BackColor = System.Drawing.Color.White
        Me.L_backsailNUM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_backsailNUM.Location = New System.Drawing.Point(92, 144)
        Me.L_backsailNUM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_backsailNUM.Name = "L_backsailNUM"
        Me.L_backsailNUM.Size = New System.Drawing.Size(47, 26)
        Me.L_backsailNUM.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "辅助帆", True))
        Me.Label24.Location = New System.Drawing.Point(92, 105)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 26)
        Me.Label24.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(166, 105)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 24)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "船身炮"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "战", True))
        Me.Label33.Location = New System.Drawing.Point(232, 69)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 26)
        Me.Label33.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(166, 144)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 24)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "船首炮"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "商", True))
        Me.Label32.Location = New System.Drawing.Point(165, 69)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 26)
        Me.Label32.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(166, 182)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 24)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "船尾炮"
        '
        'L_shiptype
        '
        Me.L_shiptype.BackColor = System.Drawing.Color.White
        Me.L_shiptype.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_shiptype.Location = New System.Drawing.Point(92, 315)
        Me.L_shiptype.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_shiptype.Name = "L_shiptype"
        Me.L_shiptype.Size = New System.Drawing.Size(101, 28)
        Me.L_shiptype.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 70)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 24)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "级别"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "冒", True))
        Me.Label21.Location = New System.Drawing.Point(92, 69)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 26)
        Me.Label21.TabIndex = 2
        '
        'L_streLimit
        '
        Me.L_streLimit.BackColor = System.Drawing.Color.White
        Me.L_streLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_streLimit.Location = New System.Drawing.Point(92, 219)
        Me.L_streLimit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_streLimit.Name = "L_streLimit"
        Me.L_streLimit.Size = New System.Drawing.Size(59, 26)
        Me.L_streLimit.TabIndex = 2
        Me.L_streLimit.Text = "10+2"
        '
        'L_NC
        '
        Me.L_NC.BackColor = System.Drawing.Color.White
        Me.L_NC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_NC.Location = New System.Drawing.Point(92, 250)
        Me.L_NC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_NC.Name = "L_NC"
        Me.L_NC.Size = New System.Drawing.Size(188, 58)
        Me.L_NC.TabIndex = 2
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.Label58)
        Me.TabPage7.Controls.Add(Me.CB_culture)
        Me.TabPage7.Controls.Add(Me.LB_city)
        Me.TabPage7.Controls.Add(Me.Label42)
        Me.TabPage7.Controls.Add(Me.Label60)
        Me.TabPage7.Controls.Add(Me.Label45)
        Me.TabPage7.Controls.Add(Me.Label48)
        Me.TabPage7.Controls.Add(Me.Label49)
        Me.TabPage7.Controls.Add(Me.Label51)
        Me.TabPage7.Controls.Add(Me.Label59)
        Me.TabPage7.Controls.Add(Me.L_nm_HB)
        Me.TabPage7.Location = New System.Drawing.Point(4, 33)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage7.Size = New System.Drawing.Size(294, 356)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "普通造船"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(30, 320)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(226, 24)
        Me.Label58.TabIndex = 21
        Me.Label58.Text = "※双击城市名打开地图定位"
        '
        'CB_culture
        '
        Me.CB_culture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_culture.FormattingEnabled = True
        Me.CB_culture.Location = New System.Drawing.Point(94, 100)
        Me.CB_culture.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_culture.Name = "CB_culture"
        Me.CB_culture.Size = New System.Drawing.Size(152, 32)
        Me.CB_culture.TabIndex = 20
        '
        'LB_city
        '
        Me.LB_city.DataSource = Me.CityBindingSource
        Me.LB_city.DisplayMember = "中文"
        Me.LB_city.FormattingEnabled = True
        Me.LB_city.ItemHeight = 24
        Me.LB_city.Location = New System.Drawing.Point(93, 142)
        Me.LB_city.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LB_city.Name = "LB_city"
        Me.LB_city.Size = New System.Drawing.Size(154, 52)
        Me.LB_city.TabIndex = 19
        '
        'CityBindingSource
        '
        Me.CityBindingSource.DataMember = "city"
        Me.CityBindingSource.DataSource = Me.ShipDataSet
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 150)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 24)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "城市"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 260)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(64, 24)
        Me.Label60.TabIndex = 12
        Me.Label60.Text = "发展度"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 58)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(82, 24)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "标准费用"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 106)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 24)
        Me.Label48.TabIndex = 13
        Me.Label48.Text = "文化圈"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 15)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(82, 24)
        Me.Label49.TabIndex = 14
        Me.Label49.Text = "造船级别"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "造船技能", True))
        Me.Label51.Location = New System.Drawing.Point(94, 15)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(152, 26)
        Me.Label51.TabIndex = 17
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "发展度", True))
        Me.Label59.Location = New System.Drawing.Point(93, 258)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(154, 26)
        Me.Label59.TabIndex = 18
        '
        'L_nm_HB
        '
        Me.L_nm_HB.BackColor = System.Drawing.Color.White
        Me.L_nm_HB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_nm_HB.Location = New System.Drawing.Point(94, 57)
        Me.L_nm_HB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_nm_HB.Name = "L_nm_HB"
        Me.L_nm_HB.Size = New System.Drawing.Size(154, 26)
        Me.L_nm_HB.TabIndex = 18
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.CB_fsPaneling)
        Me.TabPage2.Controls.Add(Me.LB_fsCity)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Location = New System.Drawing.Point(4, 33)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(294, 356)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "FS造船"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(30, 320)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(226, 24)
        Me.Label50.TabIndex = 22
        Me.Label50.Text = "※双击城市名打开地图定位"
        '
        'CB_fsPaneling
        '
        Me.CB_fsPaneling.DataSource = Me.FsShipBindingSource
        Me.CB_fsPaneling.DisplayMember = "材质"
        Me.CB_fsPaneling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_fsPaneling.FormattingEnabled = True
        Me.CB_fsPaneling.Location = New System.Drawing.Point(93, 94)
        Me.CB_fsPaneling.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_fsPaneling.Name = "CB_fsPaneling"
        Me.CB_fsPaneling.Size = New System.Drawing.Size(186, 32)
        Me.CB_fsPaneling.TabIndex = 10
        Me.CB_fsPaneling.ValueMember = "ID"
        '
        'LB_fsCity
        '
        Me.LB_fsCity.FormattingEnabled = True
        Me.LB_fsCity.ItemHeight = 24
        Me.LB_fsCity.Location = New System.Drawing.Point(93, 184)
        Me.LB_fsCity.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LB_fsCity.Name = "LB_fsCity"
        Me.LB_fsCity.Size = New System.Drawing.Size(186, 52)
        Me.LB_fsCity.TabIndex = 9
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(4, 189)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 24)
        Me.Label46.TabIndex = 3
        Me.Label46.Text = "地点"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(4, 136)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(46, 24)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "船体"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(4, 57)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(82, 24)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "标准费用"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 100)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 24)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "材质选择"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(129, 18)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 24)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "投资"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(4, 290)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 24)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "发展度"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 18)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(82, 24)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "造船级别"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FsShipBindingSource, "投资", True))
        Me.Label26.Location = New System.Drawing.Point(178, 15)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(101, 26)
        Me.Label26.TabIndex = 7
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FsShipBindingSource, "造船R", True))
        Me.Label40.Location = New System.Drawing.Point(93, 15)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 26)
        Me.Label40.TabIndex = 7
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FsShipBindingSource, "船体", True))
        Me.Label54.Font = New System.Drawing.Font("微软雅黑", 8.0!)
        Me.Label54.Location = New System.Drawing.Point(93, 132)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(186, 44)
        Me.Label54.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FsShipBindingSource, "发展度", True))
        Me.Label1.Location = New System.Drawing.Point(93, 285)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 26)
        Me.Label1.TabIndex = 8
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FsShipBindingSource, "价格", True))
        Me.Label43.Location = New System.Drawing.Point(93, 54)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(186, 26)
        Me.Label43.TabIndex = 8
        '
        'GB_list
        '
        Me.GB_list.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GB_list.Controls.Add(Me.CB_noNC)
        Me.GB_list.Controls.Add(Me.LB_shiplist)
        Me.GB_list.Controls.Add(Me.Label4)
        Me.GB_list.Controls.Add(Me.Label5)
        Me.GB_list.Controls.Add(Me.TB_search)
        Me.GB_list.Controls.Add(Me.L_cap)
        Me.GB_list.Controls.Add(Me.Label6)
        Me.GB_list.Controls.Add(Me.CB_order)
        Me.GB_list.Controls.Add(Me.NUD_LV1)
        Me.GB_list.Controls.Add(Me.CB_findSkill2)
        Me.GB_list.Controls.Add(Me.CB_findSkill1)
        Me.GB_list.Controls.Add(Me.NUD_LV2)
        Me.GB_list.Controls.Add(Me.Label9)
        Me.GB_list.Controls.Add(Me.NUD_LV3)
        Me.GB_list.Controls.Add(Me.Label8)
        Me.GB_list.Controls.Add(Me.Label52)
        Me.GB_list.Controls.Add(Me.CB_isLight)
        Me.GB_list.Controls.Add(Me.Label7)
        Me.GB_list.Controls.Add(Me.CB_isAdventure)
        Me.GB_list.Controls.Add(Me.CB_isNC)
        Me.GB_list.Controls.Add(Me.CB_isCombined)
        Me.GB_list.Controls.Add(Me.CB_isStandard)
        Me.GB_list.Controls.Add(Me.CB_isSail)
        Me.GB_list.Controls.Add(Me.CB_isTrade)
        Me.GB_list.Controls.Add(Me.CB_isBattle)
        Me.GB_list.Controls.Add(Me.CB_isHeavy)
        Me.GB_list.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GB_list.Location = New System.Drawing.Point(8, 34)
        Me.GB_list.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GB_list.Name = "GB_list"
        Me.GB_list.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GB_list.Size = New System.Drawing.Size(274, 1005)
        Me.GB_list.TabIndex = 1
        Me.GB_list.TabStop = False
        Me.GB_list.Text = "检索"
        '
        'CB_noNC
        '
        Me.CB_noNC.AutoSize = True
        Me.CB_noNC.Checked = True
        Me.CB_noNC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_noNC.Location = New System.Drawing.Point(186, 108)
        Me.CB_noNC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_noNC.Name = "CB_noNC"
        Me.CB_noNC.Size = New System.Drawing.Size(72, 28)
        Me.CB_noNC.TabIndex = 13
        Me.CB_noNC.Text = "野生"
        Me.CB_noNC.UseVisualStyleBackColor = True
        '
        'L_cap
        '
        Me.L_cap.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_cap.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipBindingSource, "说明", True))
        Me.L_cap.Location = New System.Drawing.Point(10, 912)
        Me.L_cap.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_cap.Name = "L_cap"
        Me.L_cap.Size = New System.Drawing.Size(255, 76)
        Me.L_cap.TabIndex = 1
        Me.L_cap.Text = "初级学校结业纪念赠送的适合探险的卡拉维尔帆船。缺乏扩张性，但基本性能较高。"
        '
        'CB_findSkill2
        '
        Me.CB_findSkill2.DataSource = Me.OrigBS2
        Me.CB_findSkill2.DisplayMember = "名称"
        Me.CB_findSkill2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_findSkill2.FormattingEnabled = True
        Me.CB_findSkill2.Location = New System.Drawing.Point(86, 250)
        Me.CB_findSkill2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_findSkill2.Name = "CB_findSkill2"
        Me.CB_findSkill2.Size = New System.Drawing.Size(172, 32)
        Me.CB_findSkill2.TabIndex = 8
        Me.CB_findSkill2.ValueMember = "ID"
        '
        'OrigBS2
        '
        Me.OrigBS2.DataMember = "origSkill"
        Me.OrigBS2.DataSource = Me.ShipDataSet
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(4, 255)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 24)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "技能2"
        '
        'CB_isNC
        '
        Me.CB_isNC.AutoSize = True
        Me.CB_isNC.Checked = True
        Me.CB_isNC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_isNC.Location = New System.Drawing.Point(186, 81)
        Me.CB_isNC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_isNC.Name = "CB_isNC"
        Me.CB_isNC.Size = New System.Drawing.Size(72, 28)
        Me.CB_isNC.TabIndex = 5
        Me.CB_isNC.Text = "抽奖"
        Me.CB_isNC.UseVisualStyleBackColor = True
        '
        'DG_Part
        '
        Me.DG_Part.AllowUserToAddRows = False
        Me.DG_Part.AllowUserToDeleteRows = False
        Me.DG_Part.AllowUserToResizeRows = False
        Me.DG_Part.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DG_Part.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Part.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG_Part.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Part.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.名称, Me.耐, Me.纵, Me.横, Me.划, Me.转, Me.抗, Me.甲, Me.员, Me.炮, Me.仓, Me.ID, Me.分类, Me.图})
        Me.DG_Part.Location = New System.Drawing.Point(288, 795)
        Me.DG_Part.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_Part.MultiSelect = False
        Me.DG_Part.Name = "DG_Part"
        Me.DG_Part.ReadOnly = True
        Me.DG_Part.RowHeadersVisible = False
        Me.DG_Part.RowHeadersWidth = 62
        DataGridViewCellStyle16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DG_Part.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DG_Part.RowTemplate.Height = 23
        Me.DG_Part.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Part.Size = New System.Drawing.Size(1023, 242)
        Me.DG_Part.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.DG_Part, "双击横列任意位置添加船材")
        '
        '名称
        '
        Me.名称.HeaderText = "名称"
        Me.名称.MinimumWidth = 8
        Me.名称.Name = "名称"
        Me.名称.ReadOnly = True
        Me.名称.Width = 168
        '
        '耐
        '
        Me.耐.HeaderText = "耐"
        Me.耐.MinimumWidth = 8
        Me.耐.Name = "耐"
        Me.耐.ReadOnly = True
        Me.耐.Width = 50
        '
        '纵
        '
        Me.纵.HeaderText = "纵"
        Me.纵.MinimumWidth = 8
        Me.纵.Name = "纵"
        Me.纵.ReadOnly = True
        Me.纵.Width = 50
        '
        '横
        '
        Me.横.HeaderText = "横"
        Me.横.MinimumWidth = 8
        Me.横.Name = "横"
        Me.横.ReadOnly = True
        Me.横.Width = 50
        '
        '划
        '
        Me.划.HeaderText = "划"
        Me.划.MinimumWidth = 8
        Me.划.Name = "划"
        Me.划.ReadOnly = True
        Me.划.Width = 50
        '
        '转
        '
        Me.转.HeaderText = "转"
        Me.转.MinimumWidth = 8
        Me.转.Name = "转"
        Me.转.ReadOnly = True
        Me.转.Width = 50
        '
        '抗
        '
        Me.抗.HeaderText = "抗"
        Me.抗.MinimumWidth = 8
        Me.抗.Name = "抗"
        Me.抗.ReadOnly = True
        Me.抗.Width = 50
        '
        '甲
        '
        Me.甲.HeaderText = "甲"
        Me.甲.MinimumWidth = 8
        Me.甲.Name = "甲"
        Me.甲.ReadOnly = True
        Me.甲.Width = 50
        '
        '员
        '
        Me.员.HeaderText = "员"
        Me.员.MinimumWidth = 8
        Me.员.Name = "员"
        Me.员.ReadOnly = True
        Me.员.Width = 50
        '
        '炮
        '
        Me.炮.HeaderText = "炮"
        Me.炮.MinimumWidth = 8
        Me.炮.Name = "炮"
        Me.炮.ReadOnly = True
        Me.炮.Width = 50
        '
        '仓
        '
        Me.仓.HeaderText = "仓"
        Me.仓.MinimumWidth = 8
        Me.仓.Name = "仓"
        Me.仓.ReadOnly = True
        Me.仓.Width = 50
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 8
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        Me.ID.Width = 10
        '
        '分类
        '
        Me.分类.HeaderText = "分类"
        Me.分类.MinimumWidth = 8
        Me.分类.Name = "分类"
        Me.分类.ReadOnly = True
        Me.分类.Visible = False
        Me.分类.Width = 150
        '
        '图
        '
        Me.图.HeaderText = "图"
        Me.图.MinimumWidth = 8
        Me.图.Name = "图"
        Me.图.ReadOnly = True
        Me.图.Visible = False
        Me.图.Width = 25
        '
        'DG_part3
        '
        Me.DG_part3.AllowUserToAddRows = False
        Me.DG_part3.AllowUserToDeleteRows = False
        Me.DG_part3.AllowUserToResizeRows = False
        Me.DG_part3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DG_part3.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_part3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DG_part3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_part3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.Column11})
        Me.DG_part3.Location = New System.Drawing.Point(288, 795)
        Me.DG_part3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_part3.MultiSelect = False
        Me.DG_part3.Name = "DG_part3"
        Me.DG_part3.ReadOnly = True
        Me.DG_part3.RowHeadersVisible = False
        Me.DG_part3.RowHeadersWidth = 62
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DG_part3.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DG_part3.RowTemplate.Height = 23
        Me.DG_part3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_part3.Size = New System.Drawing.Size(1023, 240)
        Me.DG_part3.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.DG_part3, "双击横列任意位置添加船材")
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 168
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "耐"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "纵"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "横"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "划"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "转"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "抗"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "甲"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "员"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "炮"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "仓"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 10
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "分类"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'Column11
        '
        Me.Column11.HeaderText = "图"
        Me.Column11.MinimumWidth = 8
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column11.Visible = False
        Me.Column11.Width = 25
        '
        'DG_part2
        '
        Me.DG_part2.AllowUserToAddRows = False
        Me.DG_part2.AllowUserToDeleteRows = False
        Me.DG_part2.AllowUserToResizeRows = False
        Me.DG_part2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DG_part2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_part2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DG_part2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_part2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.Column10})
        Me.DG_part2.Location = New System.Drawing.Point(288, 795)
        Me.DG_part2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_part2.MultiSelect = False
        Me.DG_part2.Name = "DG_part2"
        Me.DG_part2.ReadOnly = True
        Me.DG_part2.RowHeadersVisible = False
        Me.DG_part2.RowHeadersWidth = 62
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DG_part2.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DG_part2.RowTemplate.Height = 23
        Me.DG_part2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_part2.Size = New System.Drawing.Size(1023, 240)
        Me.DG_part2.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.DG_part2, "双击横列任意位置添加船材")
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 168
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "耐"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 50
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "纵"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "横"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 50
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "划"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "转"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 50
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "抗"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "甲"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "员"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "炮"
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "仓"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 10
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "分类"
        Me.DataGridViewTextBoxColumn26.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 150
        '
        'Column10
        '
        Me.Column10.HeaderText = "图"
        Me.Column10.MinimumWidth = 8
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Visible = False
        Me.Column10.Width = 25
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.船材编辑EToolStripMenuItem, Me.工具TToolStripMenuItem, Me.辅助ToolStripMenuItem, Me.帮助HToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1682, 32)
        Me.MenuStrip1.TabIndex = 30
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '文件FToolStripMenuItem
        '
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.toolStripSeparator, Me.保存SToolStripMenuItem, Me.另存为AToolStripMenuItem, Me.toolStripSeparator1, Me.filelgoTSMI, Me.ToolStripSeparator6, Me.退出XToolStripMenuItem})
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        Me.文件FToolStripMenuItem.Size = New System.Drawing.Size(81, 28)
        Me.文件FToolStripMenuItem.Text = "文件(&F)"
        '
        '新建NToolStripMenuItem
        '
        Me.新建NToolStripMenuItem.Image = CType(resources.GetObject("新建NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        Me.新建NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新建NToolStripMenuItem.Size = New System.Drawing.Size(269, 34)
        Me.新建NToolStripMenuItem.Text = "新建配方(&N)"
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.Image = CType(resources.GetObject("打开OToolStripMenuItem.Image"), System.Drawing.Image)
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        Me.打开OToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.打开OToolStripMenuItem.Size = New System.Drawing.Size(269, 34)
        Me.打开OToolStripMenuItem.Text = "打开配方(&O)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(266, 6)
        '
        '保存SToolStripMenuItem
        '
        Me.保存SToolStripMenuItem.Image = CType(resources.GetObject("保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        Me.保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.保存SToolStripMenuItem.Size = New System.Drawing.Size(269, 34)
        Me.保存SToolStripMenuItem.Text = "保存(&S)"
        '
        '另存为AToolStripMenuItem
        '
        Me.另存为AToolStripMenuItem.Name = "另存为AToolStripMenuItem"
        Me.另存为AToolStripMenuItem.Size = New System.Drawing.Size(269, 34)
        Me.另存为AToolStripMenuItem.Text = "另存为(&A)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(266, 6)
        '
        'filelgoTSMI
        '
        Me.filelgoTSMI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10})
        Me.filelgoTSMI.Name = "filelgoTSMI"
        Me.filelgoTSMI.Size = New System.Drawing.Size(269, 34)
        Me.filelgoTSMI.Text = "最近的文件"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(100, 34)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(266, 6)
        '
        '退出XToolStripMenuItem
        '
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        Me.退出XToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.退出XToolStripMenuItem.Size = New System.Drawing.Size(269, 34)
        Me.退出XToolStripMenuItem.Text = "退出(&X)"
        '
        '船材编辑EToolStripMenuItem
        '
        Me.船材编辑EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.撤消ToolStripMenuItem, Me.重做ToolStripMenuItem, Me.ToolStripSeparator4, Me.剪切TToolStripMenuItem, Me.复制CToolStripMenuItem, Me.粘贴PToolStripMenuItem, Me.删除DToolStripMenuItem})
        Me.船材编辑EToolStripMenuItem.Name = "船材编辑EToolStripMenuItem"
        Me.船材编辑EToolStripMenuItem.Size = New System.Drawing.Size(81, 28)
        Me.船材编辑EToolStripMenuItem.Text = "编辑(&E)"
        '
        '撤消ToolStripMenuItem
        '
        Me.撤消ToolStripMenuItem.Name = "撤消ToolStripMenuItem"
        Me.撤消ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.撤消ToolStripMenuItem.ShowShortcutKeys = False
        Me.撤消ToolStripMenuItem.Size = New System.Drawing.Size(229, 34)
        Me.撤消ToolStripMenuItem.Text = "撤消(&U)    Ctrl+Z"
        '
        '重做ToolStripMenuItem
        '
        Me.重做ToolStripMenuItem.Name = "重做ToolStripMenuItem"
        Me.重做ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.重做ToolStripMenuItem.ShowShortcutKeys = False
        Me.重做ToolStripMenuItem.Size = New System.Drawing.Size(229, 34)
        Me.重做ToolStripMenuItem.Text = "重做(&R)    Ctrl+Y"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(226, 6)
        '
        '剪切TToolStripMenuItem
        '
        Me.剪切TToolStripMenuItem.Name = "剪切TToolStripMenuItem"
        Me.剪切TToolStripMenuItem.ShowShortcutKeys = False
        Me.剪切TToolStripMenuItem.Size = New System.Drawing.Size(229, 34)
        Me.剪切TToolStripMenuItem.Text = "剪切(&T)    Ctrl+X"
        '
        '复制CToolStripMenuItem
        '
        Me.复制CToolStripMenuItem.Name = "复制CToolStripMenuItem"
        Me.复制CToolStripMenuItem.ShowShortcutKeys = False
        Me.复制CToolStripMenuItem.Size = New System.Drawing.Size(229, 34)
        Me.复制CToolStripMenuItem.Text = "复制(&C)    Ctrl+C"
        '
        '粘贴PToolStripMenuItem
        '
        Me.粘贴PToolStripMenuItem.Name = "粘贴PToolStripMenuItem"
        Me.粘贴PToolStripMenuItem.ShowShortcutKeys = False
        Me.粘贴PToolStripMenuItem.Size = New System.Drawing.Size(229, 34)
        Me.粘贴PToolStripMenuItem.Text = "粘贴(&P)    Ctrl+V"
        '
        '删除DToolStripMenuItem
        '
        Me.删除DToolStripMenuItem.Name = "删除DToolStripMenuItem"
        Me.删除DToolStripMenuItem.ShowShortcutKeys = False
        Me.删除DToolStripMenuItem.Size = New System.Drawing.Size(229, 34)
        Me.删除DToolStripMenuItem.Text = "删除(&D)    Delete"
        '
        '工具TToolStripMenuItem
        '
        Me.工具TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.截图ToolStripMenuItem, Me.截图并保存ToolStripMenuItem})
        Me.工具TToolStripMenuItem.Name = "工具TToolStripMenuItem"
        Me.工具TToolStripMenuItem.Size = New System.Drawing.Size(81, 28)
        Me.工具TToolStripMenuItem.Text = "截图(&T)"
        '
        '截图ToolStripMenuItem
        '
        Me.截图ToolStripMenuItem.Name = "截图ToolStripMenuItem"
        Me.截图ToolStripMenuItem.Size = New System.Drawing.Size(274, 34)
        Me.截图ToolStripMenuItem.Text = "截图(&P)          Shift+P"
        '
        '截图并保存ToolStripMenuItem
        '
        Me.截图并保存ToolStripMenuItem.Name = "截图并保存ToolStripMenuItem"
        Me.截图并保存ToolStripMenuItem.Size = New System.Drawing.Size(274, 34)
        Me.截图并保存ToolStripMenuItem.Text = "截图保存(&S)    Ctrl+P"
        '
        '辅助ToolStripMenuItem
        '
        Me.辅助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.船体查询ToolStripMenuItem})
        Me.辅助ToolStripMenuItem.Name = "辅助ToolStripMenuItem"
        Me.辅助ToolStripMenuItem.Size = New System.Drawing.Size(86, 28)
        Me.辅助ToolStripMenuItem.Text = "其他(&O)"
        '
        '船体查询ToolStripMenuItem
        '
        Me.船体查询ToolStripMenuItem.Name = "船体查询ToolStripMenuItem"
        Me.船体查询ToolStripMenuItem.Size = New System.Drawing.Size(182, 34)
        Me.船体查询ToolStripMenuItem.Text = "船体查询"
        '
        '帮助HToolStripMenuItem
        '
        Me.帮助HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使用说明MToolStripMenuItem, Me.更新履历LToolStripMenuItem})
        Me.帮助HToolStripMenuItem.Name = "帮助HToolStripMenuItem"
        Me.帮助HToolStripMenuItem.Size = New System.Drawing.Size(85, 28)
        Me.帮助HToolStripMenuItem.Text = "帮助(&H)"
        '
        '使用说明MToolStripMenuItem
        '
        Me.使用说明MToolStripMenuItem.Name = "使用说明MToolStripMenuItem"
        Me.使用说明MToolStripMenuItem.Size = New System.Drawing.Size(208, 34)
        Me.使用说明MToolStripMenuItem.Text = "使用说明(&M)"
        '
        '更新履历LToolStripMenuItem
        '
        Me.更新履历LToolStripMenuItem.Name = "更新履历LToolStripMenuItem"
        Me.更新履历LToolStripMenuItem.Size = New System.Drawing.Size(208, 34)
        Me.更新履历LToolStripMenuItem.Text = "更新履历(&L)"
        '
        'Timer2
        '
        Me.Timer2.Interval = 800
        '
        'webClient
        '
        Me.webClient.BaseAddress = ""
        Me.webClient.CachePolicy = Nothing
        Me.webClient.Credentials = Nothing
        Me.webClient.Encoding = CType(resources.GetObject("webClient.Encoding"), System.Text.Encoding)
        Me.webClient.Headers = CType(resources.GetObject("webClient.Headers"), System.Net.WebHeaderCollection)
        Me.webClient.QueryString = CType(resources.GetObject("webClient.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.webClient.UseDefaultCredentials = False
        '
        'PB3
        '
        Me.PB3.Location = New System.Drawing.Point(1341, 808)
        Me.PB3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(303, 230)
        Me.PB3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB3.TabIndex = 22
        Me.PB3.TabStop = False
        Me.PB3.Visible = False
        '
        'B_getPic
        '
        Me.B_getPic.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_getPic.Location = New System.Drawing.Point(1341, 808)
        Me.B_getPic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_getPic.Name = "B_getPic"
        Me.B_getPic.Size = New System.Drawing.Size(303, 230)
        Me.B_getPic.TabIndex = 32
        Me.B_getPic.Text = "无装材效果图" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "点击提供图片"
        Me.B_getPic.UseVisualStyleBackColor = True
        '
        'FormulaBindingSource
        '
        Me.FormulaBindingSource.DataMember = "formula"
        Me.FormulaBindingSource.DataSource = Me.ShipDataSet
        '
        'ProListTableAdapter
        '
        Me.ProListTableAdapter.ClearBeforeFill = True
        '
        'ShipTableAdapter
        '
        Me.ShipTableAdapter.ClearBeforeFill = True
        '
        'FormulaTableAdapter
        '
        Me.FormulaTableAdapter.ClearBeforeFill = True
        '
        'ShipTypeTableAdapter
        '
        Me.ShipTypeTableAdapter.ClearBeforeFill = True
        '
        'ProLimitBindingSource
        '
        Me.ProLimitBindingSource.DataMember = "proLimit"
        Me.ProLimitBindingSource.DataSource = Me.ShipDataSet
        '
        'ProLimitTableAdapter
        '
        Me.ProLimitTableAdapter.ClearBeforeFill = True
        '
        'GlimitBindingSource
        '
        Me.GlimitBindingSource.DataMember = "Glimit"
        Me.GlimitBindingSource.DataSource = Me.ShipDataSet
        '
        'GlimitTableAdapter
        '
        Me.GlimitTableAdapter.ClearBeforeFill = True
        '
        'PanelingTableAdapter
        '
        Me.PanelingTableAdapter.ClearBeforeFill = True
        '
        'GlistTableAdapter
        '
        Me.GlistTableAdapter.ClearBeforeFill = True
        '
        'GdataBindingSource
        '
        Me.GdataBindingSource.DataMember = "Gdata"
        Me.GdataBindingSource.DataSource = Me.ShipDataSet
        '
        'GdataTableAdapter
        '
        Me.GdataTableAdapter.ClearBeforeFill = True
        '
        'PartTableAdapter
        '
        Me.PartTableAdapter.ClearBeforeFill = True
        '
        'PunishBindingSource
        '
        Me.PunishBindingSource.DataMember = "punish"
        Me.PunishBindingSource.DataSource = Me.ShipDataSet
        '
        'NCshipBindingSource
        '
        Me.NCshipBindingSource.DataMember = "NCship"
        Me.NCshipBindingSource.DataSource = Me.ShipDataSet
        '
        'NCshipTableAdapter
        '
        Me.NCshipTableAdapter.ClearBeforeFill = True
        '
        'OrigSkillTableAdapter
        '
        Me.OrigSkillTableAdapter.ClearBeforeFill = True
        '
        'HullBindingSource
        '
        Me.HullBindingSource.DataMember = "hull"
        Me.HullBindingSource.DataSource = Me.ShipDataSet
        '
        'HullTableAdapter
        '
        Me.HullTableAdapter.ClearBeforeFill = True
        '
        'FsShipTableAdapter
        '
        Me.FsShipTableAdapter.ClearBeforeFill = True
        '
        'PunishTableAdapter
        '
        Me.PunishTableAdapter.ClearBeforeFill = True
        '
        'ArmTableAdapter
        '
        Me.ArmTableAdapter.ClearBeforeFill = True
        '
        'SailTableAdapter
        '
        Me.SailTableAdapter.ClearBeforeFill = True
        '
        'BackSailTableAdapter
        '
        Me.BackSailTableAdapter.ClearBeforeFill = True
        '
        'ShipSkillTableAdapter
        '
        Me.ShipSkillTableAdapter.ClearBeforeFill = True
        '
        'UperBindingSource
        '
        Me.UperBindingSource.DataMember = "uper"
        Me.UperBindingSource.DataSource = Me.ShipDataSet
        '
        'UperTableAdapter
        '
        Me.UperTableAdapter.ClearBeforeFill = True
        '
        'RegionBindingSource
        '
        Me.RegionBindingSource.DataMember = "region"
        Me.RegionBindingSource.DataSource = Me.ShipDataSet
        '
        'RegionTableAdapter
        '
        Me.RegionTableAdapter.ClearBeforeFill = True
        '
        'CityTableAdapter
        '
        Me.CityTableAdapter.ClearBeforeFill = True
        '
        'CB_autoDLpic
        '
        Me.CB_autoDLpic.Checked = True
        Me.CB_autoDLpic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_autoDLpic.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CB_autoDLpic.Location = New System.Drawing.Point(1347, 780)
        Me.CB_autoDLpic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_autoDLpic.Name = "CB_autoDLpic"
        Me.CB_autoDLpic.Size = New System.Drawing.Size(168, 27)
        Me.CB_autoDLpic.TabIndex = 33
        Me.CB_autoDLpic.Text = "自动下载效果图"
        Me.CB_autoDLpic.UseVisualStyleBackColor = True
        '
        'proLimit2BindingSource
        '
        Me.proLimit2BindingSource.DataMember = "proLimit2"
        Me.proLimit2BindingSource.DataSource = Me.ShipDataSet
        '
        'ProLimit2TableAdapter
        '
        Me.ProLimit2TableAdapter.ClearBeforeFill = True
        '
        'PartBindingSource
        '
        Me.PartBindingSource.DataMember = "part"
        Me.PartBindingSource.DataSource = Me.ShipDataSet
        '
        'F_maker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1682, 1050)
        Me.Controls.Add(Me.CB_autoDLpic)
        Me.Controls.Add(Me.B_getPic)
        Me.Controls.Add(Me.PB3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GB_list)
        Me.Controls.Add(Me.DG_Part)
        Me.Controls.Add(Me.DG_part2)
        Me.Controls.Add(Me.DG_part3)
        Me.Controls.Add(Me.GB_main)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "F_maker"
        Me.Text = "DOL_ShipMaker"
        Me.TransparencyKey = System.Drawing.Color.Red
        CType(Me.DG_formula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_formula.ResumeLayout(False)
        CType(Me.DG_Pro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlistBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_LV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_LV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_LV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrigBS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlistBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipSkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_main.ResumeLayout(False)
        Me.GB_main.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.OrigBS_zy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_changeRow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NUD_makeShipLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_cabinNUM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_cannonNUM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_rangeNUM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.FsShipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.OrigBS_jc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DG_partCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.ArmBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArmBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.BackSailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackSailBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SailBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SailBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SailBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SailBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SailBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DG_contrast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC_fsShip.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GB_list.ResumeLayout(False)
        Me.GB_list.PerformLayout()
        CType(Me.OrigBS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Part, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_part3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_part2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormulaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProLimitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlimitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PunishBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCshipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HullBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.proLimit2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Pro As System.Windows.Forms.DataGridView
    Friend WithEvents DG_formula As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CB_paneling As System.Windows.Forms.ComboBox
    Friend WithEvents CB_GLV As System.Windows.Forms.ComboBox
    Friend WithEvents CB_GSkill2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NUD_LV1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_LV2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_LV3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_isLight As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isStandard As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isHeavy As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isAdventure As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isTrade As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isBattle As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isSail As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isCombined As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CB_findSkill1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_search As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CB_order As System.Windows.Forms.ComboBox
    Friend WithEvents LB_shiplist As System.Windows.Forms.ListBox
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents ProListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProListTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.proListTableAdapter
    Friend WithEvents ShipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.shipTableAdapter
    Friend WithEvents FormulaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FormulaTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.formulaTableAdapter
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CB_shiptype As System.Windows.Forms.ComboBox
    Friend WithEvents ShipTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipTypeTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.shipTypeTableAdapter
    Friend WithEvents ProLimitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProLimitTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.proLimitTableAdapter
    Friend WithEvents GlimitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GlimitTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.GlimitTableAdapter
    Friend WithEvents PanelingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelingTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.panelingTableAdapter
    Friend WithEvents GlistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GlistTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.GlistTableAdapter
    Friend WithEvents CB_GSkill1 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_GSkill3 As System.Windows.Forms.ComboBox
    Friend WithEvents GlistBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GlistBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents GdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GdataTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.GdataTableAdapter
    Friend WithEvents SkillTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.shipSkillTableAdapter
    Friend WithEvents PartTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.partTableAdapter
    Friend WithEvents CMS_formula As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GB_main As System.Windows.Forms.GroupBox
    Friend WithEvents GB_list As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents L_range As System.Windows.Forms.Label
    Friend WithEvents L_cannon As System.Windows.Forms.Label
    Friend WithEvents L_cabin As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CB_rangePer As System.Windows.Forms.ComboBox
    Friend WithEvents NUD_rangeNUM As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_cannonNUM As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_makeShipLV As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_cabinNUM As System.Windows.Forms.NumericUpDown
    Friend WithEvents NCshipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NCshipTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.NCshipTableAdapter
    Friend WithEvents OrigBS1 As System.Windows.Forms.BindingSource
    Friend WithEvents OrigSkillTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.origSkillTableAdapter
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_origSkill As System.Windows.Forms.ComboBox
    Friend WithEvents CB_isNC As System.Windows.Forms.CheckBox
    Friend WithEvents B_orgSkill As System.Windows.Forms.Button
    Friend WithEvents DG_Part As System.Windows.Forms.DataGridView
    Friend WithEvents CB_hull As System.Windows.Forms.ComboBox
    Friend WithEvents HullBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HullTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.hullTableAdapter
    Friend WithEvents DG_part3 As System.Windows.Forms.DataGridView
    Friend WithEvents DG_part2 As System.Windows.Forms.DataGridView
    Friend WithEvents FsShipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FsShipTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.fsShipTableAdapter
    Friend WithEvents TC_fsShip As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents L_armNUM As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents L_backsailNUM As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents L_streLimit As System.Windows.Forms.Label
    Friend WithEvents L_NC As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CB_fsPaneling As ComboBox
    Friend WithEvents LB_fsCity As ListBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents PunishBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PunishTableAdapter As shipDataSetTableAdapters.punishTableAdapter
    Friend WithEvents Check_hull As CheckBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents OrigBS_zy As BindingSource
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents CB_arm3 As ComboBox
    Friend WithEvents CB_sail1 As ComboBox
    Friend WithEvents CB_isAddArm As CheckBox
    Friend WithEvents CB_sail2 As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CB_arm2 As ComboBox
    Friend WithEvents CB_backSail2 As ComboBox
    Friend WithEvents CB_arm1 As ComboBox
    Friend WithEvents CB_backSail1 As ComboBox
    Friend WithEvents CB_sail6 As ComboBox
    Friend WithEvents CB_sail4 As ComboBox
    Friend WithEvents CB_sail3 As ComboBox
    Friend WithEvents CB_sail5 As ComboBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents B_copyBackSail As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents B_copySail As Button
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents ArmBindingSource As BindingSource
    Friend WithEvents ArmTableAdapter As shipDataSetTableAdapters.armTableAdapter
    Friend WithEvents SailBindingSource As BindingSource
    Friend WithEvents SailTableAdapter As shipDataSetTableAdapters.sailTableAdapter
    Friend WithEvents BackSailBindingSource As BindingSource
    Friend WithEvents BackSailTableAdapter As shipDataSetTableAdapters.backSailTableAdapter
    Friend WithEvents ArmBindingSource1 As BindingSource
    Friend WithEvents ArmBindingSource2 As BindingSource
    Friend WithEvents BackSailBindingSource1 As BindingSource
    Friend WithEvents SailBindingSource4 As BindingSource
    Friend WithEvents SailBindingSource1 As BindingSource
    Friend WithEvents SailBindingSource2 As BindingSource
    Friend WithEvents SailBindingSource3 As BindingSource
    Friend WithEvents SailBindingSource5 As BindingSource
    Friend WithEvents CB_isAddSail As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents L_armData As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents DG_partCount As System.Windows.Forms.DataGridView
    Friend WithEvents L_sailData As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_partCount As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NUD_changeRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents 操作说明ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents L_ID As System.Windows.Forms.Label
    Friend WithEvents B_viewPic As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents B_AddB As System.Windows.Forms.Button
    Friend WithEvents B_AddA As System.Windows.Forms.Button
    Friend WithEvents 属性 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents T_name As System.Windows.Forms.TextBox
    Friend WithEvents CB_viewLimit As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isPunish As System.Windows.Forms.CheckBox
    Friend WithEvents 查询配方ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CB_isG As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents CB_culture As System.Windows.Forms.ComboBox
    Friend WithEvents LB_city As System.Windows.Forms.ListBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents L_nm_HB As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents L_shiptype As System.Windows.Forms.Label
    Private WithEvents DG_contrast As DataGridView
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 新建NToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator As ToolStripSeparator
    Friend WithEvents 保存SToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 另存为AToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 退出XToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 船材编辑EToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 删除DToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 复制CToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 粘贴PToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 工具TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使用说明MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更新履历LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 截图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 截图并保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 剪切ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 撤消ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重做ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 剪切TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents filelgoTSMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents webClient As System.Net.WebClient
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents B_getPic As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ShipSkillBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipSkillTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.shipSkillTableAdapter
    Friend WithEvents 辅助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 船体查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents L_uper As System.Windows.Forms.Label
    Friend WithEvents UperBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UperTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.uperTableAdapter
    Friend WithEvents CB_GSkill4 As System.Windows.Forms.ComboBox
    Friend WithEvents OrigBS_jc As System.Windows.Forms.BindingSource
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CB_arm25 As System.Windows.Forms.CheckBox
    Friend WithEvents RegionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RegionTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.regionTableAdapter
    Friend WithEvents CityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.cityTableAdapter
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents CB_autoDLpic As System.Windows.Forms.CheckBox
    Friend WithEvents L_cap As System.Windows.Forms.Label
    Friend WithEvents CB_findSkill2 As ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents OrigBS2 As System.Windows.Forms.BindingSource
    Friend WithEvents proLimit2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProLimit2TableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.proLimit2TableAdapter
    Friend WithEvents CB_fs1 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_fs4 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_fs3 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_fs2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents 属性DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 标准DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 强化DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 上限DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 结果DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 惩罚 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修正DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CB_OR As System.Windows.Forms.CheckBox
    Friend WithEvents CB_noNC As System.Windows.Forms.CheckBox
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewCheckBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents 名称 As DataGridViewTextBoxColumn
    Friend WithEvents 耐 As DataGridViewTextBoxColumn
    Friend WithEvents 纵 As DataGridViewTextBoxColumn
    Friend WithEvents 横 As DataGridViewTextBoxColumn
    Friend WithEvents 划 As DataGridViewTextBoxColumn
    Friend WithEvents 转 As DataGridViewTextBoxColumn
    Friend WithEvents 抗 As DataGridViewTextBoxColumn
    Friend WithEvents 甲 As DataGridViewTextBoxColumn
    Friend WithEvents 员 As DataGridViewTextBoxColumn
    Friend WithEvents 炮 As DataGridViewTextBoxColumn
    Friend WithEvents 仓 As DataGridViewTextBoxColumn
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents 分类 As DataGridViewTextBoxColumn
    Friend WithEvents 图 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewImageColumn
End Class
