Imports System.Reflection
Imports DOL_ShipMaker

Public Class QuestTests
    ' Raises a control's protected OnXxx method, as the mouse would.
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Shared Sub DoubleClick(g As DataGridView, row As Integer, Optional col As String = Nothing)
        Dim c = If(col Is Nothing, g.Columns.Cast(Of DataGridViewColumn).First(Function(x) x.Visible).Index, g.Columns(col).Index)
        g.CurrentCell = g.Rows(row).Cells(c)
        Raise(g, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(c, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
    End Sub

    ' A click on a piece's 有效 box.
    Private Shared Sub Tick(g As DataGridView, row As Integer)
        g.CurrentCell = g.Rows(row).Cells("有效")
        Raise(g, "OnCellContentClick", New DataGridViewCellEventArgs(g.CurrentCell.ColumnIndex, row))
    End Sub

    Private Shared Function Cell(g As DataGridView, row As Integer, Optional col As Integer = 0) As String
        Return g.Rows(row).Cells(col).FormattedValue.ToString()
    End Function

    ' The quest names F_quest lists after a caller set its search.
    Private Shared Function Quests(f As F_quest) As String
        Dim c = f.DGV_quest.Columns.Cast(Of DataGridViewColumn).First(Function(x) x.Visible).Index
        Dim r = String.Join(",", f.DGV_quest.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(c).FormattedValue))
        f.Close()
        Return r
    End Function

    <Fact>
    Sub QuestFiltersAndShowsDetails()
        UI.Run(Sub()
                   UI.Menu().B_quest.PerformClick()
                   Dim f = UI.Forms.F_quest
                   f.T_searchName.Text = "探寻河口的白塔"
                   Assert.Equal(1, f.DGV_quest.RowCount)
                   Assert.Equal("里斯本", f.L_place.Text)
                   Assert.Equal("贝伦塔", f.L_finding.Text)
                   Assert.Contains("国籍条件：葡萄牙", f.L_condition.Text)
                   f.T_searchName.Text = ""
                   f.CB_type.SelectedIndex = 1
                   f.CB_skill.Text = "考古学"
                   f.CB_skillLV.Text = "3"
                   Assert.Equal("古塔的传说", Quests(f))
               End Sub)
    End Sub

    <Fact>
    Sub LanguageChangeReachesQuestMapAndLegacy()
        UI.Run(Sub()
                   Dim m = UI.Menu()
                   m.B_quest.PerformClick()
                   m.B_map.PerformClick()
                   m.B_legacy.PerformClick()
                   m.CB_Lang.SelectedIndex = 3
                   Assert.Equal("Legacy of Atlantis", UI.Forms.F_legacy.DGV_LegacyTheme.Rows(0).Cells("名称").FormattedValue)
                   UI.Forms.F_legacy.Close()
                   Dim f = UI.Forms.F_quest
                   f.T_searchName.Text = "极光之下"
                   Assert.Equal("Aurora", f.L_finding.Text)
                   Dim mf = UI.Forms.F_map
                   mf.T_discovery.Text = "Polaris"
                   Assert.Equal("羊皮纸星图", Cell(mf.DGV_map, 0))
                   mf.Close()
                   Assert.Equal("Under the Aurora", Quests(f))
                   m.CB_Lang.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Sub MapShowsTheMapsOfADiscovery()
        UI.Run(Sub()
                   UI.Menu().B_map.PerformClick()
                   Dim f = UI.Forms.F_map
                   f.T_discovery.Text = "北海的沉船宝藏"
                   Assert.Equal(1, f.DGV_map.RowCount)
                   Assert.Equal("打捞沉船:北海", Cell(f.DGV_map, 0, 1))
                   f.T_discovery.Text = "极光"
                   Assert.Equal(0, f.DGV_map.RowCount)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub DiscoveryFiltersShowsDetailsAndOpensQuestAndMap()
        UI.Run(Sub()
                   UI.Menu().B_discovery.PerformClick()
                   Dim f = UI.Forms.F_discovery
                   Assert.Equal("查询结果:9", f.GB_nameList.Text)
                   f.CB_Type.SelectedIndex = 6
                   f.CB_lv.SelectedIndex = 4
                   Assert.Equal("查询结果:1", f.GB_nameList.Text)
                   Assert.Equal("财宝", f.Label43.Text)
                   Assert.Equal("★★★★", f.L_LV.Text)
                   Raise(f.L_map, "OnClick", EventArgs.Empty)
                   Dim mf = Application.OpenForms.OfType(Of F_map).Single()
                   Assert.Equal("古老的航海图", Cell(mf.DGV_map, 0))
                   mf.Close()
                   f.CB_Type.SelectedIndex = 0
                   f.CB_lv.SelectedIndex = 0
                   f.T_search.Text = "贝伦塔"
                   f.LB_quest.SelectedIndex = 1
                   Raise(f.LB_quest, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.Equal("古塔的传说", Quests(Application.OpenForms.OfType(Of F_quest).Single()))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub DiscoverySearchThatFindsNothingClearsTheDetails()
        UI.Run(Sub()
                   UI.Menu().B_discovery.PerformClick()
                   Dim f = UI.Forms.F_discovery
                   f.LB_list.Text = "海盗的金币"
                   Assert.NotEqual("", f.L_map.Text)
                   f.T_search.Text = "zzz"
                   Assert.Equal("查询结果:0", f.GB_nameList.Text)
                   Assert.Equal("", f.L_name.Text)
                   Assert.Equal("", f.L_map.Text)
                   Assert.Equal("", f.L_LV.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub DiscoveryTypesAfter15SkipId16()
        UI.Run(Sub()
                   UI.Menu().B_discovery.PerformClick()
                   Dim f = UI.Forms.F_discovery
                   f.CB_Type.SelectedIndex = 17
                   Assert.Equal("北极星", f.LB_list.Text)
                   Assert.Equal("天文", f.Label43.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub LegacyOddsOfTickedPieces()
        UI.Run(Sub()
                   UI.Menu().B_legacy.PerformClick()
                   Dim f = UI.Forms.F_legacy
                   Dim d = f.DGV_LegacyDetail
                   Assert.Equal("石板碎片", f.DGV_LegacyPieces.Rows(0).Cells("名称1").FormattedValue)
                   Tick(f.DGV_LegacyPieces, 0)
                   Tick(f.DGV_LegacyPieces, 1)
                   Assert.StartsWith("18.75", d.Rows(1).Cells("概率").Value)
                   Assert.StartsWith("12.50", d.Rows(3).Cells("概率").Value)
                   Assert.True(d.Rows(2).DefaultCellStyle.Font.Bold)
                   Assert.False(d.Rows(3).DefaultCellStyle.Font.Bold)
                   For i = 2 To 6
                       Tick(f.DGV_LegacyPieces, i)
                   Next
                   Assert.True(f.DGV_LegacyPieces.Rows(7).Cells("有效").ReadOnly)
                   f.Close()
               End Sub)
    End Sub

    ' The 有效 ticks as ship.db holds them, read by a fresh adapter as a restarted program would.
    Private Shared Function Saved(id As Integer) As Boolean
        Dim t As DataTable = New shipDataSet().Tables("LegacyPieces")
        CallByName(New shipDataSetTableAdapters.LegacyPiecesTableAdapter(), "Fill", CallType.Method, t)
        Return CBool(t.Select("ID=" & id)(0)("有效"))
    End Function

    ' Closes the message box the next click shows.
    Private Shared Sub CloseNextMessageBox()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each b In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                   b.Close()
                                   t.Stop()
                               Next
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Sub LegacyTicksSavedAndCleared()
        UI.Run(Sub()
                   UI.Menu().B_legacy.PerformClick()
                   Dim f = UI.Forms.F_legacy
                   f.CB_SaveToDB.Checked = True
                   For Each theme In {1, 0}
                       f.LegacyThemeBindingSource.Position = theme
                       Tick(f.DGV_LegacyPieces, 0)
                       CloseNextMessageBox()
                       f.BtnSaveCurrentTheme.PerformClick()
                       f.DGV_LegacyPieces.EndEdit() ' as a click on the theme list does
                   Next
                   f.Close()
                   UI.Menu().B_legacy.PerformClick()
                   f = UI.Forms.F_legacy
                   Assert.True(CBool(f.DGV_LegacyPieces.Rows(0).Cells("有效").Value))
                   f.BtnClearCurrentTheme.PerformClick()
                   Assert.False(Saved(1))
                   Assert.True(Saved(9))
                   f.BtnClearAllThemes.PerformClick()
                   Assert.False(Saved(9))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub LegacyOpensQuestAndEquip()
        UI.Run(Sub()
                   UI.Menu().B_legacy.PerformClick()
                   Dim f = UI.Forms.F_legacy
                   DoubleClick(f.DGV_LegacyTheme, 0)
                   Assert.Equal("失落的古代遗产", Quests(UI.Forms.F_quest))
                   DoubleClick(f.DGV_LegacyDetail, 0, "前提条件")
                   Assert.Equal("极光之下", Quests(UI.Forms.F_quest))
                   DoubleClick(f.DGV_LegacyDetail, 0, "成品")
                   Assert.Equal("0512345", UI.Forms.F_equip.T_search.Text)
                   UI.Forms.F_equip.Close()
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub PetSkillsSearchAndLinks()
        UI.Run(Sub()
                   UI.Menu().B_pet.PerformClick()
                   Dim f = UI.Forms.F_pet
                   f.T_assName.Text = "鹦鹉"
                   Assert.Equal(1, f.DGV_pet.RowCount)
                   Assert.Equal("模仿,侦察", String.Join(",", f.DGV_PetSkill.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells("技能名DataGridViewTextBoxColumn").Value)))
                   Assert.StartsWith("宠物模仿人声", f.L_disc.Text)
                   f.T_skill.Text = "捕鼠 捕鱼"
                   Assert.Equal(2, f.DataGridView1.RowCount)
                   DoubleClick(f.DataGridView1, 1)
                   Assert.Equal("猫", Cell(f.DGV_pet, 0))
                   f.T_assName.Text = "海鸥"
                   Raise(f.Label6, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.Equal("烤沙丁鱼", UI.Forms.F_book.T_product.Text)
                   UI.Forms.F_book.Close()
                   DoubleClick(f.DGV_pet, 0)
                   Assert.Equal("驯服海鸟", Quests(UI.Forms.F_quest))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub LinksIntoAnOpenQuestFormFindTheirQuestWhateverCameBefore()
        UI.Run(Sub()
                   UI.Menu().B_pet.PerformClick()
                   UI.Menu().B_work.PerformClick()
                   Dim p = UI.Forms.F_pet, w = UI.Forms.F_work
                   ' F_quest stays open from link to link, as a user leaves it: 海鸥's quest by name, then 考古学者's by tool.
                   DoubleClick(p.DGV_pet, 0)
                   DoubleClick(w.DGV_work, 0)
                   Assert.Equal("查询结果:1", UI.Forms.F_quest.GB_list.Text)
                   Assert.Equal("考古学者的工具", Cell(UI.Forms.F_quest.DGV_quest, 0))
                   DoubleClick(p.DGV_pet, 0)
                   Assert.Equal("驯服海鸟", Quests(UI.Forms.F_quest))
                   p.Close()
                   w.Close()
               End Sub)
    End Sub

    <Fact>
    Sub StarSurveysOpenQuestOrMap()
        UI.Run(Sub()
                   UI.Menu().B_star.PerformClick()
                   Dim f = UI.Forms.F_star
                   f.CB_Area.SelectedIndex = 1
                   Assert.Equal(2, f.DGV_star.RowCount)
                   Assert.Equal(2, f.DGV_starSurvey.RowCount)
                   DoubleClick(f.DGV_starSurvey, 0)
                   Assert.Equal("星空的指引", Quests(UI.Forms.F_quest))
                   f.T_starName.Text = "小熊"
                   DoubleClick(f.DGV_starSurvey, 0)
                   Assert.Equal("羊皮纸星图", Cell(UI.Forms.F_map.DGV_map, 0))
                   UI.Forms.F_map.Close()
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub WorkFiltersAndFindsToolQuest()
        UI.Run(Sub()
                   UI.Menu().B_work.PerformClick()
                   Dim f = UI.Forms.F_work
                   Assert.Equal(4, f.DGV_work.RowCount)
                   f.CB_skill.Text = "开锁"
                   Assert.Equal("考古学者", Cell(f.DGV_work, 0, 1))
                   f.CB_skill.SelectedIndex = 0
                   f.CB_type.Text = "商"
                   f.CB_proSkill.Text = "会计"
                   Assert.Equal(1, f.DGV_work.RowCount)
                   DoubleClick(f.DGV_work, 0)
                   Assert.Equal("商会的账本", Quests(UI.Forms.F_quest))
                   f.Close()
               End Sub)
    End Sub
End Class
