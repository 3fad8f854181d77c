Imports System.Reflection
Imports DOL_ShipMaker

' The look-up forms F_Goods, F_cityShop, F_NPC, F_trans, F_NT, F_land, F_album and F_book, opened from F_menu.
Public Class LookupATests
    ' Raises a grid or control event the way a click or key does (the On… methods are protected).
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Shared Function Col(g As DataGridView, i As Integer) As String
        Return String.Join(",", Enumerable.Range(0, g.RowCount).Where(Function(r) Not g.Rows(r).IsNewRow).Select(Function(r) CStr(g.Item(i, r).FormattedValue)).OrderBy(Function(s) s, StringComparer.Ordinal))
    End Function

    <Fact>
    Sub GoodsByRankCategoryNameMarketAndTheirCities()
        UI.Run(Sub()
                   UI.Menu().B_Goods.PerformClick()
                   Dim f = UI.Forms.F_Goods
                   f.LB_type1.SelectedIndex = 1
                   Assert.Equal(2, f.LB_type2.Items.Count)
                   f.LB_type2.SelectedValue = 2
                   f.CB_goodsfliter.Checked = False
                   Assert.Equal("啤酒,朗姆酒,葡萄酒", Col(f.DGV_goods, 0))
                   f.CB_goodsfliter.Checked = True
                   Assert.Equal("啤酒,葡萄酒", Col(f.DGV_goods, 0))
                   f.DGV_goods.CurrentCell = f.DGV_goods.Item(0, Enumerable.Range(0, 2).First(Function(r) f.DGV_goods.Item(0, r).Value = "葡萄酒"))
                   Raise(f.DGV_goods, "OnKeyUp", New KeyEventArgs(Keys.Down))
                   Assert.Equal("塞维利亚,里斯本", Col(f.DGV_city, 0))
                   f.T_search.Text = "啤"
                   Assert.Equal("伦敦,阿姆斯特丹", Col(f.DGV_city, 0))
                   f.DGV_city.CurrentCell = f.DGV_city.Item(0, 1)
                   Raise(f.DGV_city, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
                   Assert.Equal(f.DGV_city.Item(0, 1).Value, UI.Forms.F_world.TB_search.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub CityShopItemsFindCityFindItemAndOpenEquip()
        UI.Run(Sub()
                   UI.Menu().B_cityShop.PerformClick()
                   Dim f = UI.Forms.F_cityShop
                   Assert.Equal(6, f.LB_city.Items.Count)
                   f.T_city.Text = "LD"
                   f.LB_city.SelectedIndex = 0
                   Raise(f.LB_city, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal("皮甲,细剑", Col(f.DGV_items, 0))
                   f.T_item.Text = "细"
                   Assert.Equal("伦敦,里斯本", Col(f.DGV_items, 2))
                   f.DGV_items.CurrentCell = f.DGV_items.Item(0, 0)
                   Raise(f.DGV_items, "OnCellContentDoubleClick", New DataGridViewCellEventArgs(0, 0))
                   Assert.Equal("细剑", UI.Forms.F_equip.T_search.Text)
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
                   Assert.Equal("ビール,ワイン", Col(f.DGV_trans, 2))
                   f.Close()
               End Sub)
    End Sub
End Class
