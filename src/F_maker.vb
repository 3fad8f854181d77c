' Plans a ship build on a form. On load it fills the ShipDataSet tables, sizes the per-stat arrays
' from proList, then lists ships through a filtered BindingSource and loads the selected one.
' loadShip copies the ship's base stats into hullData, sets slot counts, cabin and cannon ranges
' and the formula grid size, then runs the paneling, hull, penalty and equipment steps.
' calculateResults then adds all sources into DG_Pro. The change handlers check the shared start
' flag: code that sets many controls at once clears it so their events do not recalculate
' half-updated state. oldShipNO records the loaded ship so that repeated selection events do not
' reload it.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_maker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load and loadShip clear this flag while they set controls, and changeLang clears it while it
    ''' re-sorts the list. Change handlers that see False do nothing.
    ''' </summary>
    Dim start As Boolean                                                                  '主窗口开始初始化
    ''' <summary>
    ''' Holds four part IDs per formula row, indexed (slot 0-3, row). loadShip resizes the row
    ''' dimension to streLimit with ReDim Preserve, so the rows it keeps hold their parts.
    ''' </summary>
    Dim partIDs(,) As Int64                                                               '存放部件ID信息
    Dim fsSkill() As Int64                                                                '横帆船限定的舰长技能范围
    ''' <summary>
    ''' streFixData holds the user's correction from DG_Pro column 7 for each stat. strePunishData
    ''' gives the penalty only for stats 1, 2, 3 and 5 in calculateResults.
    ''' </summary>
    Dim streData(,), streFixData(), strePunishData(), hullData(,) As Int64                '存放船体/耐久/惩罚修正
    ''' <summary>
    ''' For each stat these two are added into DG_Pro column 2. They count in the result only while
    ''' CB_isG is checked.
    ''' </summary>
    Dim GskillData(),Gdata() As Int64                                                     '存放强化内容
    ''' <summary>
    ''' Cabin and Cannon hold (minimum, current, maximum). loadShip sets current and maximum to the
    ''' ship's initial values, so both boxes start at their upper bound. Range(1) takes 总仓.
    ''' </summary>
    Dim Cabin(),Cannon(),Range() As Int32                                                 '存放报错数值
    ''' <summary>
    ''' After each calculation, hold is read from DG_Pro row 9, column 1. reqCabin keeps 必要船员 as
    ''' stored, while Cabin(0) takes it through toIntUp.
    ''' </summary>
    Dim hold,reqCabin As Int64                                                            '存放控件引用数值
    Dim Lang As String
    Dim copyIndex As Point                                                                '用作格子拷贝的行列坐标
    Dim isCopy,isCut As Boolean                                                           '标记是否复制
    Dim copyID As Int64                                                                   '被复制的部件ID
    Dim isDrag As Boolean                                                                 '标记是否用拖拽移动数据
    ''' <summary>
    ''' calculateResults uses this as the penalty of stat 4 instead of strePunishData(4).
    ''' </summary>
    Dim punishTurn As Int64                                                               '惩罚模式
    ''' <summary>
    ''' Built once in Load so that loadShip can enable each slot by its index.
    ''' </summary>
    Dim cb_sails(),cb_backSails(),cb_arms() As ComboBox
    Dim armData(),armIndex() As Int64                                                     '存放船炮和弹药
    Dim CR_H,CR_W,formW,formT,formL As Int64
    Const pIDoffset_X As Int64 = -3
    Const pIDoffset_Y As Int64 = 0
    Dim shipName As String                                                                '读取的文件名：船的名字 
    Dim shipData As Object                                                                '读取的数据   
    ''' <summary>
    ''' NO of the loaded ship. The selection handler compares against it, and changeLang uses it to
    ''' find the ship again after re-sorting.
    ''' </summary>
    Dim oldShipNO As Int64
    Dim forlumaPath As String

    Dim upFileName, upFilePath, upFileUrl, upFileVerNew, upFileMD5 As String
    Dim XmlFileName, XmlFilePath, XmlFileUrl As String
    Dim verNew As String
    Dim isNewVer As Boolean
    Dim dlStart As Int64
    Dim dlUrl, saveFileName As String

    Dim shipA, shipB As Object                                                            '存放历史记录的对比数据

    Dim partTooltips() As String
    Dim perList() As Double
    Dim isViewLimit As Boolean
    Dim streLimit As Int64
    Dim fileLog() As String
    Dim fTitle,verInto As String
    Dim Rec(,) As Int64                                                                   '历史记录数据，分两层，第一层存放各个步骤，第二层存放步骤的所有信息，第三个数据为修改类型：0.无改动，1.普通修改，2.加入修改，3.删除修改
    ''' <summary>
    ''' Set back to 0 whenever a new ship loads, together with Rec.
    ''' </summary>
    Dim recLocation As Int64
    ''' <summary>
    ''' Runs parallel to DG_formula column 1, one entry per row. loadShip keeps its length equal to
    ''' streLimit.
    ''' </summary>
    Dim isChecked() As Boolean
    Dim checking As Boolean
    ''' <summary>
    ''' Both are set from the ship's 大小 in loadShip and bound how many combos in cb_arms and
    ''' cb_backSails are enabled.
    ''' </summary>
    Dim backsailNUM,armNUM As Int64
    Dim online As Boolean
    Dim checkState() As Boolean
    Dim regionList() As String
    Dim panelPicState() As Boolean
    Dim fsCBTooltip As String

    Private components As System.ComponentModel.IContainer

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Declares the ANSI PathFileExistsA entry of shlwapi; it returns nonzero when the path exists.
    ''' </summary>
    Private Declare Function PathFileExists Lib "shlwapi.dll" Alias "PathFileExistsA" (ByVal pszPath As String) As Integer


    ''' <summary>
    ''' Order matters here. Tables fill first, arrays are sized from proList and part, and controls
    ''' get defaults while start is still False, so their handlers do nothing. Only then does start
    ''' turn True and loadShip run for the current ship.
    ''' </summary>
    Private Sub F_maker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lang is a column name of the data tables. It serves as DisplayMember, as the binding
        ' column of T_name and inside the filter and sort strings.
        Lang = F_menu.CB_Lang.Text
        '读取数据,船只放在最后,因为填充船只会移动当前行
        Me.ProListTableAdapter.Fill(Me.ShipDataSet.proList)
        Me.FormulaTableAdapter.Fill(Me.ShipDataSet.formula)
        Me.ShipTypeTableAdapter.Fill(Me.ShipDataSet.shipType)
        Me.ProLimitTableAdapter.Fill(Me.ShipDataSet.proLimit)
        Me.ProLimit2TableAdapter.Fill(Me.ShipDataSet.proLimit2)
        Me.GlimitTableAdapter.Fill(Me.ShipDataSet.Glimit)
        Me.GlistTableAdapter.Fill(Me.ShipDataSet.Glist)
        Me.GdataTableAdapter.Fill(Me.ShipDataSet.Gdata)
        Me.PanelingTableAdapter.Fill(Me.ShipDataSet.paneling)
        Me.PartTableAdapter.Fill(Me.ShipDataSet.part)
        Me.NCshipTableAdapter.Fill(Me.ShipDataSet.NCship)
        Me.OrigSkillTableAdapter.Fill(Me.ShipDataSet.origSkill)
        Me.HullTableAdapter.Fill(Me.ShipDataSet.hull)
        Me.FsShipTableAdapter.Fill(Me.ShipDataSet.fsShip)
        Me.PunishTableAdapter.Fill(Me.ShipDataSet.punish)
        Me.ArmTableAdapter.Fill(Me.ShipDataSet.arm)
        Me.SailTableAdapter.Fill(Me.ShipDataSet.sail)
        Me.BackSailTableAdapter.Fill(Me.ShipDataSet.backSail)
        Me.ShipSkillTableAdapter.Fill(Me.ShipDataSet.shipSkill)
        Me.UperTableAdapter.Fill(Me.ShipDataSet.uper)
        Me.RegionTableAdapter.Fill(Me.ShipDataSet._region)
        Me.CityTableAdapter.Fill(Me.ShipDataSet.city)
        Me.ShipTableAdapter.Fill(Me.ShipDataSet.ship)
        ' Row 0 of origSkill is the no-skill entry, flagged both 专用 and 继承 so every list keeps it.
        OrigBS_zy.Filter = "专用=True"  '专用技能
        OrigBS_jc.Filter = "继承=True"  '可继承技能

        ' One entry per DG_Pro row, in stat order 耐 纵 横 划 转 抗 甲 员 炮 仓.
        Dim n As Integer = ShipDataSet.proList.Rows.Count
        ' Range, Cabin and Cannon each get three entries, indexes 0 to 2.
        ReDim perList(13), Range(2), Cabin(2), Cannon(2)
        ' streData(i,0/1/2) = lower sum, upper sum, mean sum; hullData(i,0/1/2) = ship, plating, hull.
        ReDim streData(n - 1, 2), streFixData(n - 1), strePunishData(n - 1), hullData(n - 1, 2)
        ReDim Gdata(n - 1), GskillData(n - 1)
        ' armData(i) is the sail preview and armData(n+i) the armour preview of stat i.
        ReDim armData(2 * n - 1), armIndex(12)
        ' Rec starts with one empty step of five fields.
        ReDim fileLog(9), Rec(4, 0)
        cb_sails = New ComboBox() {CB_sail1, CB_sail2, CB_sail3, CB_sail4, CB_sail5, CB_sail6}
        cb_backSails = New ComboBox() {CB_backSail1, CB_backSail2}
        cb_arms = New ComboBox() {CB_arm1, CB_arm2, CB_arm3}

        '配件说明,按ID-1存放
        ReDim partTooltips(ShipDataSet.part.Rows.Count - 1)
        Dim i, k As Integer
        For i = 0 To ShipDataSet.part.Rows.Count - 1
            Dim str As String = ""
            With ShipDataSet.part.Rows(i)
                For k = 1 To 3
                    If .Item("部位" & k) > 0 Then
                        ' The line break goes only between entries, so a part with one entry gets
                        ' no trailing break.
                        If str <> "" Then str &= vbCrLf
                        str &= ShipDataSet.proList.Rows(.Item("部位" & k) - 1).Item("属性") & " " & .Item("下限" & k) & "~" & .Item("上限" & k)
                    End If
                Next
            End With
            partTooltips(i) = str
        Next
        '有效果图的装材
        ReDim panelPicState(ShipDataSet.paneling.Rows.Count - 1)
        For i = 0 To ShipDataSet.paneling.Rows.Count - 1
            ' CB_DrawItem looks this array up by item index, so it relies on CB_paneling listing
            ' the paneling rows in table order.
            panelPicState(i) = IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & "\panelpic\" & ShipDataSet.paneling.Rows(i).Item("pic") & ".jpg")
        Next

        ' start is still False here, so changeLang skips its block that re-sorts the list and
        ' reselects the ship.
        changeLang(Lang)
        CB_order.SelectedIndex = 0
        CB_GLV.SelectedIndex = 0
        CB_GSkill1.SelectedIndex = 0
        CB_GSkill2.SelectedIndex = 0
        CB_GSkill3.SelectedIndex = 0
        CB_GSkill4.SelectedIndex = 0
        CB_findSkill1.SelectedIndex = 0
        CB_findSkill2.SelectedIndex = 0
        CB_origSkill.SelectedIndex = 0
        For Each cb As ComboBox In cb_sails
            cb.SelectedIndex = 0
        Next
        For Each cb As ComboBox In cb_backSails
            cb.SelectedIndex = 0
        Next
        For Each cb As ComboBox In cb_arms
            cb.SelectedIndex = 0
        Next
        isViewLimit = CB_viewLimit.Checked
        '配方文件夹,最近的文件,标题,更新检查
        forlumaPath = AppDomain.CurrentDomain.BaseDirectory & "\formula\"
        CreateDirtory(forlumaPath)
        fTitle = Me.Text
        readFileLog()
        Timer1.Enabled = True
        ' The filter applies now, before start is True, so loadShip below takes whichever ship is
        ' current after filtering and sorting.
        shipFilter()
        start = True
        loadShip()
    End Sub

    '切换语言
    Public Sub changeLang(ByVal str As String)
        Lang = str
        LB_shiplist.DisplayMember = Lang
        LB_city.DisplayMember = Lang
        ' The old binding is cleared first because adding a second binding for Text on the same
        ' control throws.
        T_name.DataBindings.Clear()
        T_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", ShipBindingSource, Lang, True))
        ' fillParts runs on every call, including the first call from Load.
        fillParts()  '配件表
        If start = True Then
            ' The new language sorts the list anew; the ship being edited stays loaded and selected,
            ' unless the search hides it in the new language: then the listed ship loads.
            start = False
            shipFilter()
            ' Find looks up the row whose NO equals oldShipNO in the filtered, re-sorted list.
            ShipBindingSource.Position = ShipBindingSource.Find("NO", CDbl(oldShipNO))
            start = True
            ' The arguments are ignored. The handler reloads only when the current ship's NO
            ' differs from oldShipNO.
            LB_shiplist_SelectedIndexChanged(Nothing, Nothing)
            fsCity()
        End If
    End Sub

    '检索船只
    Sub shipFilter()
        ' With level boxes at 10, 20 and 30 this starts as "有效性=True and 冒<=10 and 商<=20 and
        ' 战<=30".
        Dim str As String = "有效性=True and 冒<=" & NUD_LV1.Value & " and 商<=" & NUD_LV2.Value & " and 战<=" & NUD_LV3.Value
        ' A leading value no ship has keeps each list valid when no box is checked.
        Dim list As String = "0"  '大小
        If CB_isLight.Checked Then list &= ",1"
        If CB_isStandard.Checked Then list &= ",2"
        If CB_isHeavy.Checked Then list &= ",3"
        ' With only the light and heavy boxes checked, this adds " and 大小 in (0,1,3)".
        str &= " and 大小 in (" & list & ")"
        list = "0"  '类型
        If CB_isAdventure.Checked Then list &= ",1"
        If CB_isTrade.Checked Then list &= ",2"
        If CB_isBattle.Checked Then list &= ",3"
        str &= " and 类型 in (" & list & ")"
        list = "-1"  '动力:0帆船,1排船
        If CB_isSail.Checked Then list &= ",0"
        If CB_isCombined.Checked Then list &= ",1"
        str &= " and 动力 in (" & list & ")"
        ' With both boxes off the two clauses exclude each other, so no ship is left.
        If CB_isNC.Checked = False Then str &= " and 抽奖NO=0"  '不要抽奖船
        If CB_noNC.Checked = False Then str &= " and 抽奖NO>0"  '不要野生船
        ' 技能 holds skill IDs between commas (",1,3,"), so one ID cannot match inside another.
        If CB_findSkill1.SelectedIndex > 0 Then str &= " and 技能 like '%," & CB_findSkill1.SelectedValue & ",%'"
        If CB_findSkill2.SelectedIndex > 0 Then str &= " and 技能 like '%," & CB_findSkill2.SelectedValue & ",%'"
        If TB_search.Text <> "" Then
            Dim text As String = EscapeLike(TB_search.Text)
            Dim find As String = Lang & " like '%" & text & "%' or 缩写 like '%" & text & "%'"  '船名或简拼
            ' A numeric search such as 12 also matches ships whose 抽奖NO is 12, besides name and
            ' abbreviation text.
            If IsNumeric(TB_search.Text) Then find &= " or 抽奖NO=" & Val(TB_search.Text)  '抽奖NO
            str &= " and (" & find & ")"
        End If
        ' The combo text is the column name; 名称 is the name in the current language. Stats sort
        ' from the largest.
        Dim sort As String = CB_order.Text & " ASC"
        ' Index 0, or -1 with nothing selected, sorts by the current language name. Indexes 4 to
        ' 13 sort descending by the named column, and any other index sorts ascending. For
        ' example, index 5 gives "<combo text> DESC".
        If CB_order.SelectedIndex <= 0 Then
            sort = Lang & " ASC"
        ElseIf CB_order.SelectedIndex >= 4 And CB_order.SelectedIndex <= 13 Then
            sort = CB_order.Text & " DESC"
        End If
        setFilter(ShipBindingSource, str, sort)
    End Sub

    ''' <summary>
    ''' Every list filter control is routed here. Nothing is refiltered while start is False, so
    ''' loadShip and changeLang can set these controls freely.
    ''' </summary>
    Private Sub shipFilter_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_LV1.ValueChanged, NUD_LV2.ValueChanged, NUD_LV3.ValueChanged, CB_isLight.CheckedChanged, CB_isStandard.CheckedChanged, CB_isHeavy.CheckedChanged, CB_isAdventure.CheckedChanged, CB_isTrade.CheckedChanged, CB_isBattle.CheckedChanged, CB_isSail.CheckedChanged, CB_isCombined.CheckedChanged, CB_isNC.CheckedChanged, CB_noNC.CheckedChanged, CB_findSkill1.SelectedIndexChanged, CB_findSkill2.SelectedIndexChanged, CB_order.SelectedIndexChanged, TB_search.TextChanged
        If start = True Then shipFilter()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        NUD_LV1.Focus()
        ' Focuses the first level box and selects up to four characters of its text, so typing
        ' replaces the value.
        NUD_LV1.Select(0, 4)
    End Sub

    '选择船只
    Private Sub LB_shiplist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_shiplist.SelectedIndexChanged, L_ID.TextChanged
        ' Both fire for one change of ship; oldShipNO lets only the first load it.
        If start = False Or ShipBindingSource.Current Is Nothing Then Return
        If ShipBindingSource.Current.row("NO") <> oldShipNO Then loadShip()
    End Sub

    '读取船只数据
    Sub loadShip()
        ' start stays False for most of this method, so the combo and numeric values set below do
        ' not trigger their handlers. It turns True again just before the culture combo, whose
        ' handler must run.
        Dim row As DataRow = ShipBindingSource.Current.row
        start = False
        oldShipNO = row("NO")
        Dim i As Integer
        Dim proName() As String = {"耐", "纵", "横", "划", "转", "抗", "甲"}
        ' Rows 0-6 take the seven stat columns. Rows 7-9 take initial crew, cannon and cargo, and
        ' only rows 0-6 are added up in calculateResults.
        For i = 0 To 6
            hullData(i, 0) = row(proName(i))  '船只标准值
        Next
        hullData(7, 0) = row("初始船员")
        hullData(8, 0) = row("初始炮仓")
        hullData(9, 0) = row("初始仓库")

        ' Slots follow the size: 1/2/2 special equipment and 1/2/3 extra armour.
        armNUM = row("大小")  '追加装甲
        backsailNUM = Math.Min(armNUM, 2)  '特殊装备
        L_backsailNUM.Text = backsailNUM
        L_armNUM.Text = armNUM
        For i = 0 To cb_sails.Length - 1
            ' Main sail slots enable in order up to 主纵+主横. For example, 2+1 enables CB_sail1 to
            ' CB_sail3 and disables the other three.
            cb_sails(i).Enabled = i < row("主纵") + row("主横")  '主帆数
        Next
        For i = 0 To cb_backSails.Length - 1
            cb_backSails(i).Enabled = i < backsailNUM
        Next
        For i = 0 To cb_arms.Length - 1
            cb_arms(i).Enabled = i < armNUM
        Next
        '出处
        Dim nc() As DataRow = ShipDataSet.NCship.Select("NO=" & row("NO"))
        If nc.Length > 0 Then
            L_NC.Text = nc(0).Item("出处")
        Else
            L_NC.Text = "造船"
        End If

        '仓位:初始船员和初始炮仓为上限,必要船员为船仓下限
        Range(1) = row("总仓")
        setMakeShipLV()
        reqCabin = row("必要船员")
        Cabin(0) = toIntUp(row("必要船员"))
        Cabin(1) = row("初始船员")
        Cabin(2) = Cabin(1)
        Cannon(0) = 1
        Cannon(1) = row("初始炮仓")
        Cannon(2) = Cannon(1)
        ' Bounds are set before Value because NumericUpDown throws on a Value outside
        ' Minimum..Maximum.
        NUD_cabinNUM.Minimum = Cabin(0)
        NUD_cabinNUM.Maximum = Cabin(2)
        NUD_cabinNUM.Value = Cabin(1)
        L_cabin.Text = "船仓 (" & Cabin(0) & "-" & Cabin(2) & ")"
        NUD_cannonNUM.Minimum = Cannon(0)
        NUD_cannonNUM.Maximum = Cannon(2)
        NUD_cannonNUM.Value = Cannon(1)
        L_cannon.Text = "炮仓 (" & Cannon(0) & "-" & Cannon(2) & ")"
        NUD_rangeNUM.Value = Range(1)
        CB_rangePer.SelectedIndex = 7

        '强化次数:配方表一行一次强化
        streLimit = row("强化上限")
        ' Rows at or beyond the new limit are dropped. Their parts are first handed to delPart,
        ' but only in rows whose column 1 box is checked. Going from 10 rows to 6 handles rows 6
        ' to 9.
        Dim oldRows As Integer = DG_formula.RowCount
        For i = streLimit To oldRows - 1  '去掉多出行的配件
            If DG_formula.Item(1, i).Value = True Then
                For k As Integer = 0 To 3
                    If partIDs(k, i) > 0 Then delPart(partIDs(k, i))
                Next
            End If
        Next
        ' The grid row count, partIDs and isChecked are all sized to streLimit here, so a row
        ' index in one is valid in the others.
        DG_formula.RowCount = streLimit
        ReDim Preserve partIDs(3, streLimit - 1)
        ReDim Preserve isChecked(streLimit - 1)
        ' History and the clipboard flags refer to the previous ship's rows, so both are dropped.
        ReDim Rec(4, 0)  '换船后重新记录,复制剪切作废
        recLocation = 0
        isCopy = False
        isCut = False
        ' Only rows added by growth get numbers and a checked box. Growing from 6 rows to 10 fills
        ' rows 6 to 9, labelled 7 to 10.
        For i = oldRows To streLimit - 1
            DG_formula.Item(0, i).Value = i + 1
            DG_formula.Item(1, i).Value = True
            isChecked(i) = True
        Next

        '装材,FS造船,船体
        setFilter(FsShipBindingSource, "船ID=" & row("ID"))
        ' start is False, so setting the combo does not run its handler. setPaneling is called
        ' directly instead.
        CB_paneling.SelectedValue = row("初始材质")
        setPaneling()
        setHull()
        fsCity()
        '文化圈,造船费用
        regionList = Split(row("文化圈"), ",")
        CB_culture.Items.Clear()
        For Each str As String In regionList
            If str <> "" Then CB_culture.Items.Add(str)
        Next
        L_nm_HB.Text = row("标准价格")
        '可选船技能
        For Each cb As ComboBox In New ComboBox() {CB_fs1, CB_fs2, CB_fs3, CB_fs4}
            cb.Items.Clear()
            cb.Items.Add("")
            For Each skill As DataRow In ShipDataSet.shipSkill.Select("船ID=" & row("ID"), "ID")
                cb.Items.Add(skill.Item("技能"))
            Next
            cb.SelectedIndex = 0
        Next

        start = True
        If CB_culture.Items.Count > 0 Then
            CB_culture.SelectedIndex = 0
        Else
            ' No row has a negative ID, so this filter empties the city list.
            CityBindingSource.Filter = "ID<0"  '不能普通造船
        End If
        ' calculateResults runs last because it reads the penalty, hold and equipment values these
        ' calls set.
        setPunish()
        upRange()
        CB_shiptype.SelectedValue = row("船型")
        L_shiptype.Text = CB_shiptype.Text
        setEquip()
        calculateResults()
    End Sub

    '计算结果
    Sub calculateResults()
        If ShipBindingSource.Current Is Nothing Then Return  ' no ship listed
        Dim n As Integer = DG_Pro.RowCount
        ' proLimit, proLimit2 and hull hold 耐…仓 from column 2, in DG_Pro row order.
        Dim limit As DataRow
        ' The cap row is chosen by the ship's 大小 from proLimit2 when CB_OR is checked, otherwise
        ' from proLimit, and its first match is used.
        If CB_OR.Checked = True Then  '超限强化
            limit = ShipDataSet.proLimit2.Select("大小=" & ShipBindingSource.Current.row("大小"))(0)
        Else
            limit = ShipDataSet.proLimit.Select("大小=" & ShipBindingSource.Current.row("大小"))(0)
        End If
        Dim i As Integer
        For i = 0 To n - 1
            Dim std, G, stre, punish, result As Int64
            ' Rows 7-9 (cabin, cannon, cargo) are set by upRange from the hold boxes.
            If i < 7 Then
                ' Base value = ship + paneling + hull. The hull term is 0 unless Check_hull is on
                ' and a hull row matched.
                std = hullData(i, 0) + hullData(i, 1) + hullData(i, 2)
                DG_Pro.Item(1, i).Value = std
            Else
                std = DG_Pro.Item(1, i).Value
            End If
            G = Gdata(i) + GskillData(i)
            DG_Pro.Item(2, i).Value = G
            ' Column 3 shows either the range "lower~upper" or the mean sum. Only the mean feeds
            ' the result.
            If isViewLimit = True Then
                DG_Pro.Item(3, i).Value = streData(i, 0) & "~" & streData(i, 1)
            Else
                DG_Pro.Item(3, i).Value = streData(i, 2)
            End If
            DG_Pro.Item(4, i).Value = limit.Item(i + 2)
            ' The mean enhancement counts up to the cap shown.
            stre = Math.Min(streData(i, 2), Convert.ToInt64(limit.Item(i + 2)))
            ' Only stats 1 to 5 carry a penalty. Stat 4 takes it from punishTurn and the others
            ' from strePunishData.
            Select Case i
                Case 1, 2, 3, 5
                    punish = strePunishData(i)
                Case 4
                    punish = punishTurn
                Case Else
                    punish = 0
            End Select
            DG_Pro.Item(6, i).Value = punish

            ' For example, base 100, mean enhancement 30 capped at 25, correction 2 and original
            ' skill 0 give 127 before the optional terms below.
            result = std + stre + streFixData(i) + origSkillData(i)
            If CB_isG.Checked = True Then result += G
            If CB_isPunish.Checked = True Then result += punish
            If CB_isAddSail.Checked = True Then result += armData(i)
            If CB_isAddArm.Checked = True Then result += armData(n + i)
            DG_Pro.Item(5, i).Value = result
        Next
        ' Read after the loop: row 9 column 1 holds the value upRange placed there.
        hold = DG_Pro.Item(1, 9).Value

        '已用强化次数/强化上限
        Dim used As Integer = 0
        For i = 0 To DG_formula.RowCount - 1
            ' A row counts as used when its box is checked and it has any part ID or a positive
            ' column 2 value. Appending "" lets Val read an empty cell as 0.
            If DG_formula.Item(1, i).Value = True And (partIDs(0, i) > 0 Or partIDs(1, i) > 0 Or partIDs(2, i) > 0 Or partIDs(3, i) > 0 Or Val(DG_formula.Item(2, i).Value & "") > 0) Then used += 1
        Next
        L_streLimit.Text = used & "/" & streLimit
    End Sub

    Private Sub CB_isPunish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_isPunish.CheckedChanged
        ' The penalty depends on this box, so setPunish runs before the results are recomputed.
        If start = True Then
            setPunish()
            calculateResults()
        End If
    End Sub

    Private Sub CB_isG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_isG.CheckedChanged
        If start = True Then calculateResults()
    End Sub

    Private Sub CB_viewLimit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_viewLimit.CheckedChanged
        ' The flag is updated even while start is False, so the chosen display holds for the next
        ' calculation.
        isViewLimit = CB_viewLimit.Checked
        If start = True Then calculateResults()
    End Sub

    '输入修正值
    Private Sub DG_Pro_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Pro.CellValueChanged
        ' calculateResults writes columns 1-6 only, so this does not re-enter.
        If start = False Or e.ColumnIndex <> 7 Or e.RowIndex < 0 Then Return
        ' Appending "" lets an empty cell read as 0.
        streFixData(e.RowIndex) = Val(DG_Pro.Item(7, e.RowIndex).Value & "")
        calculateResults()
    End Sub

    '装材数值
    Sub setPaneling()
        Dim i As Integer
        For i = 0 To 6
            ' Paneling columns 2 to 8 hold the seven stats in DG_Pro row order.
            hullData(i, 1) = PanelingBindingSource.Current.row(i + 2)
        Next
        setPanelPic()
    End Sub

    '船体数值,只在勾选船体时计算
    Sub setHull()
        Dim i As Integer
        For i = 0 To 6
            ' Reset first, so an unchecked box or a hull name with no match contributes 0 to every
            ' stat.
            hullData(i, 2) = 0
        Next
        If Check_hull.Checked = False Or FsShipBindingSource.Current Is Nothing Then Return
        ' Single quotes in the name are doubled so that the text stays one filter literal.
        Dim rows() As DataRow = ShipDataSet.hull.Select("船体='" & FsShipBindingSource.Current.row("船体").Replace("'", "''") & "'")
        If rows.Length = 0 Then Return
        For i = 0 To 6
            hullData(i, 2) = rows(0).Item(i + 2)
        Next
    End Sub

    Private Sub CB_paneling_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_paneling.SelectedIndexChanged
        If start = True Then
            setPaneling()
            calculateResults()
        End If
    End Sub

    Private Sub CB_hull_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_hull.SelectedValueChanged, Check_hull.CheckedChanged
        If start = True Then
            setHull()
            calculateResults()
        End If
    End Sub

    'FS造船:材质即装材,地点
    Private Sub CB_fsPaneling_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_fsPaneling.SelectedValueChanged, CB_fsPaneling.TextChanged
        If start = False Or FsShipBindingSource.Current Is Nothing Then Return
        FsShipBindingSource.Position = CB_fsPaneling.SelectedIndex  ' the combo moves it only after this event
        fsCity()
        ' The paneling is found by the FS row's 材质 name. Setting CB_paneling with start True runs
        ' its own handler, which reloads the paneling stats and recalculates. setHull and the last
        ' calculateResults then add the hull.
        Dim rows() As DataRow = ShipDataSet.paneling.Select("名称='" & FsShipBindingSource.Current.row("材质").Replace("'", "''") & "'")
        If rows.Length > 0 Then CB_paneling.SelectedValue = rows(0).Item("ID")
        setHull()
        calculateResults()
    End Sub

    'FS造船地点,按当前语言显示
    Sub fsCity()
        LB_fsCity.Items.Clear()
        If FsShipBindingSource.Current Is Nothing Then Return
        ' 地点 lists Chinese city names separated by commas. Each name is shown in the current
        ' language column, or as stored when the city table lacks it.
        For Each str As String In Split(FsShipBindingSource.Current.row("地点"), ",")
            Dim city() As DataRow = ShipDataSet.city.Select("中文='" & str.Replace("'", "''") & "'")
            If city.Length > 0 Then
                LB_fsCity.Items.Add(city(0).Item(Lang))
            Else
                LB_fsCity.Items.Add(str)
            End If
        Next
    End Sub

    '文化圈内可造船的城市
    Private Sub CB_culture_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_culture.SelectedIndexChanged, CB_culture.TextChanged
        If start = False Or CB_culture.SelectedIndex < 0 Or ShipBindingSource.Current Is Nothing Then Return
        ' Lists the cities of the chosen culture whose 发展度 is at least the ship's own value.
        CityBindingSource.Filter = "文化圈='" & CB_culture.Text.Replace("'", "''") & "' and 发展度>=" & ShipBindingSource.Current.row("发展度")
    End Sub

    '地图定位
    Private Sub LB_city_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LB_city.MouseDoubleClick, LB_fsCity.MouseDoubleClick
        ' The ListBox Text is the selected item's text, and it is empty when nothing is selected.
        Dim city As String = sender.Text
        If city = "" Then Return
        F_world.Visible = True
        F_world.TB_search.Text = city
    End Sub

    '自绘下拉框:有效果图的装材用蓝色
    Private Sub CB_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles CB_paneling.DrawItem, CB_origSkill.DrawItem, CB_fs1.DrawItem, CB_fs2.DrawItem, CB_fs3.DrawItem, CB_fs4.DrawItem
        ' An index of -1 means there is no item to draw, such as an empty edit area.
        If e.Index < 0 Then Return
        Dim cb As ComboBox = sender
        Dim textColor As Color = e.ForeColor
        ' A selected item, drawn on the highlight, keeps e.ForeColor so that it can be read.
        If cb Is CB_paneling AndAlso panelPicState(e.Index) = True AndAlso (e.State And DrawItemState.Selected) = 0 Then textColor = Color.Blue
        e.DrawBackground()
        TextRenderer.DrawText(e.Graphics, cb.GetItemText(cb.Items(e.Index)), e.Font, e.Bounds, textColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        e.DrawFocusRectangle()
    End Sub

    Private Sub CB_MeasureItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs) Handles CB_paneling.MeasureItem, CB_origSkill.MeasureItem, CB_fs1.MeasureItem, CB_fs2.MeasureItem, CB_fs3.MeasureItem, CB_fs4.MeasureItem
        ' Each owner-drawn item is four pixels taller than the combo's font.
        e.ItemHeight = sender.Font.Height + 4
    End Sub

    '船材统计中双击查看配方
    Private Sub DG_partCount_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        ' Each tallied row keeps its part ID in Tag.
        If e.RowIndex < 0 Then Return
        ' Passes the row's Tag unchanged to showRecipe.
        showRecipe(DG_partCount.Rows(e.RowIndex).Tag)
    End Sub

End Class
