' UI tests for the look-up forms opened through the menu buttons. Each test sets control values or
' raises protected event methods, then compares the grid contents as comma-joined strings. A link
' to another form is checked by the text it leaves in that form's search box, and that form is
' closed afterwards so later tests start fresh. The land tests write a landmaps folder and change
' the map server host setting, then remove the folder or reload the settings in Finally blocks.
Imports System.Reflection
Imports DOL_ShipMaker

' The look-up forms F_Goods, F_cityShop, F_NPC, F_trans, F_NT, F_land, F_album and F_book, opened from F_menu.
Public Class LookupATests
    ' Raises a grid or control event the way a click or key does (the On… methods are protected).
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        ' Protected On… methods are inherited members, so the runtime type finds them with
        ' NonPublic and Instance. The single-element array matches their one EventArgs parameter.
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Shared Function Col(g As DataGridView, i As Integer) As String
        ' Reads column i of every row as displayed text and sorts the values ordinally, so
        ' assertions do not depend on grid order. For example, 葡萄酒 and 啤酒 give "啤酒,葡萄酒", because 啤
        ' has the lower code point.
        Return String.Join(",", Enumerable.Range(0, g.RowCount).Select(Function(r) CStr(g.Item(i, r).FormattedValue)).OrderBy(Function(s) s, StringComparer.Ordinal))
    End Function

    ' An unbound grid's rows in order, "cell0|cell1" each.
    Private Shared Function Lines(g As DataGridView) As String
        ' Unlike Col, this keeps row order and uses raw Value. String concatenation turns an empty
        ' cell into "".
        Return String.Join(",", Enumerable.Range(0, g.RowCount).Select(Function(r) g.Item(0, r).Value & "|" & g.Item(1, r).Value))
    End Function

    <Fact>
    Sub GoodsByRankCategoryNameMarketAndTheirCities()
        UI.Run(Sub()
                   UI.Menu().B_Goods.PerformClick()
                   Dim f = UI.Forms.F_Goods
                   f.LB_type1.SelectedIndex = 1
                   Assert.Equal(2, f.LB_type2.Items.Count)
                   f.LB_type2.SelectedValue = 2
                   ' Unticked, the goods grid shows all three drinks; ticked, it drops 朗姆酒.
                   f.CB_goodsfliter.Checked = False
                   Assert.Equal("啤酒,朗姆酒,葡萄酒", Col(f.DGV_goods, 0))
                   f.CB_goodsfliter.Checked = True
                   Assert.Equal("啤酒,葡萄酒", Col(f.DGV_goods, 0))
                   ' Picks whichever of the two rows holds 葡萄酒. A Down key-up then loads its
                   ' cities, as arrow navigation would.
                   f.DGV_goods.CurrentCell = f.DGV_goods.Item(0, Enumerable.Range(0, 2).First(Function(r) f.DGV_goods.Item(0, r).Value = "葡萄酒"))
                   Raise(f.DGV_goods, "OnKeyUp", New KeyEventArgs(Keys.Down))
                   Assert.Equal("塞维利亚,里斯本", Col(f.DGV_city, 0))
                   f.T_search.Text = "啤"
                   ' Typing in T_search replaces the city list without any new goods selection.
                   Assert.Equal("伦敦,阿姆斯特丹", Col(f.DGV_city, 0))
                   f.DGV_city.CurrentCell = f.DGV_city.Item(0, 1)
                   Raise(f.DGV_city, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
                   ' A double-click on a city passes that cell's text to F_world's search box.
                   Assert.Equal(f.DGV_city.Item(0, 1).Value, UI.Forms.F_world.TB_search.Text)
                   UI.Forms.F_world.Close()
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub CityShopItemsFindCityFindItemAndOpenEquip()
        UI.Run(Sub()
                   UI.Menu().B_cityShop.PerformClick()
                   Dim f = UI.Forms.F_cityShop
                   Assert.Equal(6, f.LB_city.Items.Count)
                   f.T_city.Text = "敦"   ' 开普敦 has no shops (type 6)
                   ' Only one city remains for "敦", because 开普敦 is left out of the list.
                   Assert.Equal(1, f.LB_city.Items.Count)
                   f.T_city.Text = "LD"
                   f.LB_city.SelectedIndex = 0
                   ' Setting SelectedIndex alone does not load items; the mouse click does.
                   Raise(f.LB_city, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal("皮甲,细剑", Col(f.DGV_items, 0))
                   f.T_item.Text = "细"
                   ' With an item search, column 2 lists the cities selling 细剑.
                   Assert.Equal("伦敦,里斯本", Col(f.DGV_items, 2))
                   f.DGV_items.CurrentCell = f.DGV_items.Item(0, 0)
                   Raise(f.DGV_items, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
                   ' A double-click on an item sends its name to F_equip's search box.
                   Assert.Equal("细剑", UI.Forms.F_equip.T_search.Text)
                   UI.Forms.F_equip.Close()
                   ' No city found: no items, also once the item box is cleared.
                   f.T_city.Text = "东京"
                   ' An unmatched city empties the items grid, and clearing the item box must not
                   ' refill it.
                   Assert.Equal(0, f.DGV_items.RowCount)
                   f.T_item.Text = ""
                   Assert.Equal(0, f.DGV_items.RowCount)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub NPCsByCityHobbyAndSkill()
        UI.Run(Sub()
                   UI.Menu().B_NPC.PerformClick()
                   Dim f = UI.Forms.F_NPC
                   f.CB_city.Text = "里斯本"
                   Assert.Equal("老修士 若昂,航海学者 佩德罗", Col(f.DGV_equip, 1))
                   f.CB_hobby.Text = "史迹"
                   Assert.Equal("航海学者 佩德罗", Col(f.DGV_equip, 1))
                   ' Index 0 of each combo removes that condition, so only the skill filter is
                   ' left.
                   f.CB_city.SelectedIndex = 0
                   f.CB_hobby.SelectedIndex = 0
                   f.CB_skill.Text = "会计"
                   Assert.Equal("宝石商 扬,画家 马可", Col(f.DGV_equip, 1))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub TransByCategoryAndPartOfName()
        UI.Run(Sub()
                   UI.Menu().B_trans.PerformClick()
                   Dim f = UI.Forms.F_trans
                   f.CB_type.Text = "船只名称"
                   Assert.Equal("Carrack,Galleon", Col(f.DGV_trans, 3))
                   f.CB_type.SelectedIndex = 0
                   f.T_starName.Text = "酒"
                   ' A search text after resetting the category matches names containing 酒. Column
                   ' 2 shows the matching names.
                   Assert.Equal("ビール,ワイン", Col(f.DGV_trans, 2))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub SettlementTotalsLimitsGoodsAndScoresFollowTheBuildings()
        UI.Run(Sub()
                   UI.Menu().B_NT.PerformClick()
                   Dim f = UI.Forms.F_NT
                   Dim g = f.DGV_build
                   ' row finds a building by its name in column 1. totals joins the seven cells of
                   ' DGV_total's first row, and top joins the first three cells of DGV_sort's
                   ' first row.
                   Dim row = Function(n As String) Enumerable.Range(0, g.RowCount).First(Function(r) g.Item(1, r).Value = n)
                   Dim totals = Function() String.Join("|", Enumerable.Range(0, 7).Select(Function(i) f.DGV_total.Item(i, 0).Value))
                   Dim top = Function() f.DGV_sort.Item(0, 0).Value & ":" & f.DGV_sort.Item(1, 0).Value & ":" & f.DGV_sort.Item(2, 0).Value
                   ' 开拓本部 and 农田 are ticked (有效) from the start.
                   g.CurrentCell = g.Item(3, row("农田"))
                   ' Column 3 holds the building count; 农田 is set to 2.
                   g.CurrentCell.Value = 2
                   Assert.Equal("3/10|2/5|50|20|0|0|5", totals())
                   Assert.Equal("小麦,羊毛", Col(f.DGV_good, 1))
                   Assert.Equal("1:60:48%", top())
                   g.CurrentCell = g.Item(2, row("牧场"))
                   Raise(g, "OnCellContentClick", New DataGridViewCellEventArgs(2, g.CurrentCell.RowIndex))
                   ' Ticking 牧场 through a content click raises the first total from 3/10 to 4/10
                   ' and the fourth from 20 to 28. The top line moves from 60 at 48% to 84 at
                   ' 35.9%.
                   Assert.Equal("4/10|2/5|50|28|0|0|5", totals())
                   Assert.Equal("1:84:35.9%", top())
                   f.CB_town.SelectedIndex = 1
                   ' CB_town index 1 adds 荞麦 to the goods.
                   Assert.Equal("小麦,羊毛,荞麦", Col(f.DGV_good, 1))
                   f.DGV_good.CurrentCell = f.DGV_good.Item(1, 0)
                   Raise(f.DGV_good, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                   ' A double-click marks the goods row GreenYellow.
                   Assert.Equal(Drawing.Color.GreenYellow, f.DGV_good.Rows(0).DefaultCellStyle.BackColor)
                   ' A count set while unticked holds once ticked again: 牧场 at 0 enables no wool.
                   Dim tick = Sub()
                                  g.CurrentCell = g.Item(2, row("牧场"))
                                  Raise(g, "OnCellContentClick", New DataGridViewCellEventArgs(2, g.CurrentCell.RowIndex))
                              End Sub
                   tick()
                   g.CurrentCell = g.Item(3, row("牧场"))
                   g.CurrentCell.Value = 0
                   tick()
                   ' Unticking 牧场, setting its count to 0 and ticking it again brings the top line
                   ' back to its value from before 牧场 was ticked.
                   Assert.Equal("1:60:48%", top())
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub AlbumItemsTheirSourcesCityAndReward()
        UI.Run(Sub()
                   UI.Menu().B_album.PerformClick()
                   Dim f = UI.Forms.F_album
                   Assert.Equal(2, f.LB_list1.Items.Count)
                   Assert.Equal("火腿,葡萄酒,软木塞", Col(f.DGV_iList, 0))
                   Assert.Equal("交易所|里斯本 塞维利亚(投资50000) ,生产|葡萄酒酿造(酿酒入门)", Lines(f.DGV_sList))
                   Raise(f.L_jl, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.L_jl.Links(0)))
                   ' The reward link passes this code string, not a name, to F_equip's search box.
                   Assert.Equal("0512346", UI.Forms.F_equip.T_search.Text)
                   UI.Forms.F_equip.Close()
                   Raise(f.L_city, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.L_city.Links(0)))
                   Assert.Equal("里斯本", UI.Forms.F_world.TB_search.Text)
                   UI.Forms.F_world.Close()
                   ' Moving the album position updates the city label and the source lines.
                   ' Choosing item row 1 then replaces the sources again.
                   f.AlbumBindingSource.Position = 1
                   Assert.Equal("伦敦", f.L_city.Text)
                   Assert.Equal("任务|里斯本酒馆「酿酒师的请求」,书库|里斯本王宫书库", Lines(f.DGV_sList))
                   f.DGV_iList.CurrentCell = f.DGV_iList.Item(0, 1)
                   Assert.Equal("生产|外科医疗器具制作(外科医学),商店|里斯本道具店（需投资）", Lines(f.DGV_sList))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub AlbumCityLinkFindsTheCityInEN()
        UI.Run(Sub()
                   UI.Menu().B_album.PerformClick()
                   Dim f = UI.Forms.F_album
                   ' Index 3 pushes EN to every open form through the menu's broadcast. The
                   ' Finally block restores index 0 so later tests run in Chinese.
                   UI.Menu().CB_Lang.SelectedIndex = 3
                   Try
                       ' The link sends the Chinese name whatever the language.
                       Raise(f.L_city, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.L_city.Links(0)))
                       Dim w = UI.Forms.F_world
                       ' Items are compared by their displayed text, so the EN list shows Lisbon
                       ' for the Chinese name the link sent.
                       Assert.Equal({"Lisbon"}, w.LB_name.Items.Cast(Of Object).Select(Function(i) w.LB_name.GetItemText(i)))
                   Finally
                       UI.Menu().CB_Lang.SelectedIndex = 0
                       UI.Forms.F_world.Close()
                       f.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Sub RecipesBySkillProductBookAndMaterialWithSources()
        UI.Run(Sub()
                   UI.Menu().B_book.PerformClick()
                   Dim f = UI.Forms.F_book
                   Assert.Equal(4, f.DGV_list.RowCount)
                   f.CB_skill.Text = "铸造"
                   Assert.Equal("细剑锻造", Col(f.DGV_list, 1))
                   f.CB_skill.SelectedIndex = 0
                   f.T_bookName.Text = "医学"
                   f.B_search.PerformClick()
                   ' The book name search takes effect only when B_search is clicked.
                   Assert.Equal("外科医疗器具制作", Col(f.DGV_list, 1))
                   f.T_bookName.Text = ""
                   f.T_material.Text = "葡萄"
                   f.B_search.PerformClick()
                   Assert.Equal("葡萄酒酿造", Col(f.DGV_list, 1))
                   Assert.Equal("书库,任务", Col(f.DGV_source, 0))
                   ' A wildcard character is searched as text: no recipe, and so no sources.
                   f.T_material.Text = "葡萄*"
                   f.B_search.PerformClick()
                   Assert.Equal(0, f.DGV_list.RowCount)
                   Assert.Equal(0, f.DGV_source.RowCount)
                   f.T_material.Text = ""
                   f.T_product.Text = "细剑"
                   ' With T_product set to 细剑, a double-click on row 0 sends the same code as the
                   ' album reward link.
                   Raise(f.DGV_list, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
                   Assert.Equal("0512346", UI.Forms.F_equip.T_search.Text)
                   UI.Forms.F_equip.Close()
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub LandAreasSearchAndPicturesFromLandmapsOrTheMapServer()
        ' The folder holds LAND002A as a picture 40 pixels wide. LAND001B is absent, so it must be
        ' fetched, and a width of 160 shows the fetched copy.
        Dim dir = Application.StartupPath & "/landmaps/"
        IO.Directory.CreateDirectory(dir)
        Using b As New Drawing.Bitmap(40, 30)
            b.Save(dir & "LAND002A.JPG", Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Try
            UI.WithHost(Sub(h)
                            ' The host is set before the menu click, so F_land reads the changed
                            ' value when it loads.
                            DOL_ShipMaker.My.MySettings.Default.mapserverHost = h
                            UI.Run(Sub()
                                       UI.Menu().B_land.PerformClick()
                                       Dim f = UI.Forms.F_land
                                       Assert.Equal(4, f.LB_list.Items.Count)
                                       ' Not in landmaps: downloaded into it, then shown.
                                       Assert.True(IO.File.Exists(dir & "LAND001B.JPG"))
                                       Assert.Equal(160, f.PB2.Image.Width)
                                       f.T_search.Text = "伦敦"
                                       Assert.Equal(1, f.LB_list.Items.Count)
                                       Assert.Equal(40, f.PB1.Image.Width)
                                       ' For 伦敦, the first picture comes from the folder. The
                                       ' second has no picture, so PB2 is empty and L_noPic2 is
                                       ' shown.
                                       Assert.Null(f.PB2.Image)
                                       Assert.True(f.L_noPic2.Visible)
                                       f.T_search.Text = "里斯本"
                                       Assert.False(f.L_noPic2.Visible)
                                       f.T_search.Text = "开普敦"
                                       ' For 开普敦, the first picture is a fetched one 160 pixels
                                       ' wide, and there is no second picture.
                                       Assert.Equal(160, f.PB1.Image.Width)
                                       Assert.True(f.L_noPic2.Visible)
                                       f.Close()
                                   End Sub)
                        End Sub)
        Finally
            ' The recursive delete also removes files fetched during the test.
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Sub LandSaysOfflineWhenTheMapServerIsOutOfReach()
        ' Nothing listens on loopback port 1, so the connection fails at once.
        DOL_ShipMaker.My.MySettings.Default.mapserverHost = "http://127.0.0.1:1/"   ' a closed port
        Try
            UI.Run(Sub()
                       Assert.Equal("您当前处于离线状态，无法下载查看图片。", UI.Message(Sub() UI.Menu().B_land.PerformClick()))
                       UI.Forms.F_land.Close()
                   End Sub)
        Finally
            ' Reload discards the unsaved host change and brings back the stored settings.
            DOL_ShipMaker.My.MySettings.Default.Reload()
        End Try
    End Sub
End Class
