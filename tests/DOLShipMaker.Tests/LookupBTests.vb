' Drives the lookup forms through the menu form inside UI.Run. Each test types into search boxes
' and combo boxes as a user would, then checks the grid rows, labels and pictures that each filter
' gives. Names joins one grid column into a comma-separated string, so a whole filtered list is
' compared in one assertion. DoubleClick reaches the grid's protected event raisers by reflection.
' The constructor points both picture hosts at an unreachable local port, so only a test that sets
' the hosts itself inside UI.WithHost loads real images.
Imports System.Reflection
Imports DOL_ShipMaker

' F_ass, F_crewequip, F_equip, F_fg and F_Alchemy, opened from F_menu on the rows of ship.db.
Public Class LookupBTests
    ' Pictures come from a closed local port unless a test starts the stand-in, so no test waits on
    ' look-ups of the real hosts' names (the forms then show their offline label).
    Sub New()
        ' xUnit builds a new instance of the class for each test, so these settings are reset
        ' before every test. The settings object itself is shared, so a host a test sets stays in
        ' force until the next constructor runs.
        With DOL_ShipMaker.My.MySettings.Default
            .assetsHost = "http://127.0.0.1:1/"
            ' gamedataHost copies assetsHost instead of taking its own literal, so both hosts stay
            ' on the same port.
            .gamedataHost = .assetsHost
        End With
    End Sub
    ''' <summary>
    ''' Returns the values of one column in row order, joined with commas. An empty grid gives an
    ''' empty string, and a Nothing cell becomes an empty item between commas. col defaults to the
    ''' first column.
    ''' </summary>
    Private Shared Function Names(g As DataGridView, Optional col As Integer = 0) As String
        Return String.Join(",", g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(col).Value))
    End Function

    ' A user's double-click on a grid row: the row becomes current, then the grid raises the event.
    Private Shared Sub DoubleClick(g As DataGridView, row As Integer, onEvent As String, e As EventArgs)
        ' The current cell is set first, so a handler that reads the current row, not the event
        ' args, sees the clicked row.
        g.CurrentCell = g(0, row)
        ' OnCellMouseDoubleClick and OnCellDoubleClick are protected members of DataGridView, so
        ' they are found by name with NonPublic and Instance. A misspelt name makes GetMethod
        ' return Nothing, and the Invoke call then throws.
        GetType(DataGridView).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {e})
    End Sub

    <Fact>
    Sub AssistantsByNameAndCityWithSkillsAndSkillSearch()
        UI.Run(Sub()
                   UI.Menu().B_ass.PerformClick()
                   Dim f = UI.Forms.F_ass
                   ' Both assistants whose names hold 卡 remain in the grid.
                   f.T_assName.Text = "卡"
                   Assert.Equal("卡特琳娜·罗萨,卡洛·费拉里", Names(f.DGV_ass))
                   ' The city filter combines with the name filter and leaves the one assistant in
                   ' 威尼斯. The skill grid and the description label then follow that row.
                   f.CB_city.Text = "威尼斯"
                   Assert.Equal("卡洛·费拉里", Names(f.DGV_ass))
                   Assert.Equal("操舵", Names(f.DGV_assSkill, 1))
                   Assert.Equal("提高船的转向能力。", f.L_disc.Text)
                   ' Two skills, either one: the rows of both.
                   f.T_skill.Text = "测量 炮术"
                   Assert.Equal("阿尔瓦罗·科斯塔,约翰·霍克伍德,玛丽亚·贝林", Names(f.DataGridView1))
                   ' The args name row 1, column 0, two clicks. Double-clicking the second result
                   ' row (约翰·霍克伍德) resets the city to 无 and shows that assistant alone, with both
                   ' skills.
                   DoubleClick(f.DataGridView1, 1, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
                   Assert.Equal("无", f.CB_city.Text)
                   Assert.Equal("约翰·霍克伍德", Names(f.DGV_ass))
                   Assert.Equal("炮术,速射", Names(f.DGV_assSkill, 1))
                   ' A trailing space adds no second, empty term that matches every skill.
                   f.T_skill.Text = "测量 "
                   Assert.Equal("阿尔瓦罗·科斯塔,玛丽亚·贝林", Names(f.DataGridView1))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub PicturesComeFromThePictureHost()
        Dim s = DOL_ShipMaker.My.MySettings.Default
        ' UI.WithHost hands its lambda a host address h. The settings point at h before UI.Run, so
        ' the forms opened inside read the new host.
        UI.WithHost(Sub(h)
                        s.assetsHost = h
                        s.gamedataHost = s.assetsHost
                        UI.Run(Sub()
                                   UI.Menu().B_ass.PerformClick()
                                   Dim a = UI.Forms.F_ass
                                   a.T_assName.Text = "阿尔瓦罗"
                                   ' The expected location is assetsHost joined directly to the
                                   ' relative path, so the form is expected to add no separator of
                                   ' its own.
                                   Assert.Equal(s.assetsHost & "DOL_ShipMaker/asspic/ass001.png", a.PB1.ImageLocation)
                                   ' Width 96 confirms that the picture was downloaded and
                                   ' decoded, not only that its location was set.
                                   Assert.Equal(96, a.PB1.Image.Width)
                                   Assert.False(a.L_net.Visible)
                                   a.T_assName.Text = "玛丽亚"   ' her portrait is not on the host
                                   Assert.True(a.L_net.Visible)
                                   a.Close()
                                   ' The equipment form follows the same pattern: a 64-pixel
                                   ' picture for 圆盾, and the offline label for an item the host
                                   ' lacks.
                                   UI.Menu().B_equip.PerformClick()
                                   Dim e = UI.Forms.F_equip
                                   e.T_search.Text = "圆盾"
                                   Assert.Equal(64, e.PB1.Image.Width)
                                   Assert.False(e.L_net.Visible)
                                   e.T_search.Text = "护身符"
                                   Assert.True(e.L_net.Visible)
                                   e.Close()
                               End Sub)
                    End Sub)
    End Sub

    <Fact>
    Sub CrewEquipmentByTextCategoryTypesAndSkill()
        UI.Run(Sub()
                   UI.Menu().B_crewequip.PerformClick()
                   Dim f = UI.Forms.F_crewequip
                   ' From the start, rows marked invalid (旧式炮架) or '※' in the language are hidden.
                   Assert.Equal("望远镜台,快速帆索,暗格仓库,重型炮架,白兵护网", Names(f.DGV_crewEquip))
                   ' CB_Type narrows by main category. The three sub-type boxes then narrow
                   ' further, and all conditions combine.
                   f.CB_Type.Text = "战斗"
                   Assert.Equal("重型炮架,白兵护网", Names(f.DGV_crewEquip))
                   f.CB_Type2.Text = "甲板战"
                   f.CB_Type3.Text = "收夺"
                   f.CB_Type1.Text = "白兵战"
                   Assert.Equal("白兵护网", Names(f.DGV_crewEquip))
                   ' With one row left, the description, effect and source labels show that row.
                   ' Joining them with | checks all three in one assertion.
                   Assert.Equal("挂在舷侧的防护网。|白兵战受到的伤害减少|威尼斯 造船厂", f.L_disc.Text & "|" & f.effect.Text & "|" & f.Source.Text)
                   ' Index 0 removes each category condition: 快速帆索, which the 战斗 filter hid,
                   ' returns under the skill and text search.
                   f.CB_Type.SelectedIndex = 0
                   f.CB_Type1.SelectedIndex = 0
                   f.CB_Type2.SelectedIndex = 0
                   f.CB_Type3.SelectedIndex = 0
                   f.CB_crewEquipSkill.Text = "急加速"
                   f.T_search.Text = "帆索"
                   Assert.Equal("快速帆索", Names(f.DGV_crewEquip))
                   ' Another language keeps the conditions and hides only its own '※' names.
                   f.T_search.Text = ""
                   ' The count is read in EN before switching back, so the form returns to 中文 even
                   ' when the assertion below fails. The skill condition 急加速 is still set while EN
                   ' is shown.
                   UI.Menu().CB_Lang.Text = "EN"
                   Dim n = f.DGV_crewEquip.Rows.Count
                   UI.Menu().CB_Lang.Text = "中文"
                   Assert.Equal(2, n)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub EquipmentByNameIdAndEveryFilterWithSources()
        UI.Run(Sub()
                   UI.Menu().B_equip.PerformClick()
                   Dim f = UI.Forms.F_equip
                   f.T_search.Text = "剑"
                   Assert.Equal("长剑,细剑", Names(f.DGV_equip))
                   ' T_num shows the number of rows in the filtered grid.
                   Assert.Equal("2", f.T_num.Text)
                   ' The source grid follows the current equipment row. Column 0 holds the kinds,
                   ' and column 1, checked below, the details.
                   Assert.Equal("商店,任务", Names(f.DGV_source))
                   ' Seven digits look up one ID, even one the list hides.
                   f.T_search.Text = "0512347"
                   Assert.Equal("旧长剑", Names(f.DGV_equip))
                   ' The alchemy test shows that 0300001 opens 圆盾. Its two sources appear in
                   ' column 1.
                   f.T_search.Text = "0300001"
                   Assert.Equal("伦敦 武器店,铸造 3", Names(f.DGV_source, 1))
                   f.T_search.Text = "没有这件"
                   ' A search with no match empties the grid and sets the count to 0.
                   Assert.Equal("0", f.T_num.Text)
                   f.T_search.Text = ""
                   f.CB_equipType.Text = "身体"
                   f.CB_sex.Text = "女"
                   Assert.Equal("贵妇礼服", Names(f.DGV_equip))
                   ' Index 0 removes the sex condition before the next set of filters is applied.
                   f.CB_sex.SelectedIndex = 0
                   f.CB_EX.Text = "航行速度上升"
                   f.CB_addSkill.Text = "测量"
                   f.CB_addSkill2.Text = "航行技术"
                   f.CB_work.Text = "探险"
                   Assert.Equal("航海士外套", Names(f.DGV_equip))
                   ' Resetting each box to index 0 clears its condition, so the weapon filters
                   ' below act alone.
                   For Each c In {f.CB_equipType, f.CB_EX, f.CB_addSkill, f.CB_addSkill2, f.CB_work}
                       c.SelectedIndex = 0
                   Next
                   f.CB_weapenType.Text = "火枪"
                   f.CB_useSkill.Text = "射击"
                   Assert.Equal("火绳枪", Names(f.DGV_equip))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub PortShareFromSharesInvestmentAndOldDevelopment()
        UI.Run(Sub()
                   UI.Menu().B_fg.PerformClick()
                   Dim f = UI.Forms.F_fg
                   ' Each triple is column, row and value, written through the current cell as a
                   ' user's edit. Row 0 gets 60 in column 1 and 30000000 in column 2; row 1 gets
                   ' 30 in column 1.
                   For Each c As Integer() In {({1, 0, 60}), ({2, 0, 30000000}), ({1, 1, 30})}
                       f.DGV.CurrentCell = f.DGV(c(0), c(1))
                       f.DGV.CurrentCell.Value = c(2)
                   Next
                   f.T_fzOld.Text = "1000"
                   f.Button1.PerformClick()
                   ' 30000000 / (5 * 1000 + 10000) + 1000 = 3000; Spain gains 30000000 / (500 * 4000) = 15,
                   ' and the total 105 is scaled: 75 * 100 / 115 = 65, 30 * 100 / 115 = 26.
                   Assert.Equal("3000", f.T_fzNew.Text)
                   ' Column 3 holds the new share of all seven rows, and rows with no input stay
                   ' 0.
                   Assert.Equal("65,26,0,0,0,0,0", Names(f.DGV, 3))
                   ' An empty old development counts as 0: 30000000 / 10000 = 3000.
                   f.T_fzOld.Text = ""
                   f.Button1.PerformClick()
                   Assert.Equal("3000", f.T_fzNew.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub AlchemyRecipesAndProductOpensEquipment()
        UI.Run(Sub()
                   UI.Menu().B_Alchemy.PerformClick()
                   Dim f = UI.Forms.F_Alchemy
                   ' Without a filter, the recipe grid shows five rows.
                   Assert.Equal(5, f.DGV_Alchemy.Rows.Count)
                   f.CB_Alchemy.Text = "变异"
                   ' Choosing a recipe shows its description in Label4 and its source in Label2.
                   Assert.Equal("把矿石变成别的矿石。|任务「变化的金属」", f.Label4.Text & "|" & f.Label2.Text)
                   ' A product that is not equipment opens nothing.
                   DoubleClick(f.DGV_Alchemy, 0, "OnCellDoubleClick", New DataGridViewCellEventArgs(9, 0))
                   Assert.False(UI.Forms.F_equip.Visible)
                   f.CB_Alchemy.SelectedIndex = 0
                   ' T_Msearch and T_search filter on different fields. Each search leaves one
                   ' recipe, identified by column 0.
                   f.T_Msearch.Text = "长剑"
                   Assert.Equal("1", Names(f.DGV_Alchemy))
                   f.T_Msearch.Text = ""
                   f.T_search.Text = "圆盾"
                   Assert.Equal("2", Names(f.DGV_Alchemy))
                   ' Column 9 of the first row now holds 圆盾. The double-click opens F_equip with
                   ' the product's ID in the search box, and the ID lookup there finds the one
                   ' item.
                   DoubleClick(f.DGV_Alchemy, 0, "OnCellDoubleClick", New DataGridViewCellEventArgs(9, 0))
                   Assert.Equal("0300001", UI.Forms.F_equip.T_search.Text)
                   Assert.Equal("圆盾", Names(UI.Forms.F_equip.DGV_equip))
                   UI.Forms.F_equip.Close()
                   f.Close()
               End Sub)
    End Sub
End Class
