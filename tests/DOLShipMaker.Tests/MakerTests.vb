' Checks F_maker's ship calculations and list behaviour against the ships of ship.db. The tests
' cover stats and hold bounds, list filters and search, the language switch, the hold penalty and
' manual correction, FS material, culture cities, plating drawing, the Shift+P copy and the hull
' lookup's link to the search. Each test opens the form through UI.Maker inside UI.Run, optionally
' choosing a ship by name, and reads DG_Pro cells by column and row. Protected raisers such as
' OnDrawItem, OnKeyDown and OnMouseDoubleClick are invoked by reflection to act as real input.
Imports System.Reflection
Imports DOL_ShipMaker

Public Class MakerTests
    <Fact>
    Sub ChosenShipShowsItsStatsAndHoldBounds()
        UI.Run(Sub()
                   Dim f = UI.Maker("大型福船")
                   Assert.Equal("大型福船", f.T_name.Text)
                   ' 耐 650 + default plating 柚木板 15 + FS hull 东亚大型船体 30.
                   Assert.Equal(695, CInt(f.DG_Pro.Item(1, 0).Value))
                   ' 总仓 900 at 造船R 20: 900*0.75 to 900*1.25; cabin 40 (必要船员) to 180, cargo 900-180-60.
                   Assert.Equal("总仓 (675-1125)", f.L_range.Text)
                   Assert.Equal(40D, f.NUD_cabinNUM.Minimum)
                   Assert.Equal(180D, f.NUD_cabinNUM.Value)
                   Assert.Equal(660, CInt(f.DG_Pro.Item(1, 9).Value))
                   Assert.Equal(10, f.DG_formula.RowCount)
                   Assert.Equal("中式帆船型", f.L_shiptype.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub FilterBoxesAndSearchRemoveShips()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   Assert.Equal(4, f.ShipBindingSource.Count) ' 有效性=0 is never listed
                   ' Unticking CB_isCombined drops one ship, and every ship left has 动力 0. So this
                   ' box governs the ships whose 动力 is not 0.
                   f.CB_isCombined.Checked = False
                   Assert.Equal(3, f.ShipBindingSource.Count)
                   For Each r As DataRowView In f.ShipBindingSource.List
                       Assert.Equal(0, CInt(r("动力")))
                   Next
                   ' The search also matches the lottery number. With one ship left, the form
                   ' selects it and fills T_name.
                   f.TB_search.Text = "188" ' lottery NO
                   Assert.Equal(1, f.ShipBindingSource.Count)
                   Assert.Equal("改良太阳王号", f.T_name.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub SearchTakesLikeCharactersAsText()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   ' [ and % are special in DataView LIKE patterns. A count of 0 shows that the
                   ' search takes them as literal text, which no ship holds. A % wildcard would
                   ' have matched all ships.
                   f.TB_search.Text = "["
                   Assert.Equal(0, f.ShipBindingSource.Count)
                   f.TB_search.Text = "%"
                   Assert.Equal(0, f.ShipBindingSource.Count)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub LanguageChangeKeepsTheShipBeingEdited()
        UI.Run(Sub()
                   Dim f = UI.Maker("大型福船") ' second in the list; Improved Soleil Royal is second in EN
                   f.NUD_rangeNUM.Value = 1000
                   ' The values are read in EN and the language is switched back before any
                   ' assertion, so a failure still leaves the form in 中文.
                   UI.Menu().CB_Lang.Text = "EN"
                   Dim name = f.T_name.Text, range = f.NUD_rangeNUM.Value, ship = f.LB_shiplist.Text
                   UI.Menu().CB_Lang.Text = "中文"
                   Assert.Equal("Large Fuchuan", name)
                   Assert.Equal("Large Fuchuan", ship)
                   Assert.Equal(1000D, range)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub SettingsChangeNoResultWithNoShipListed()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   ' Unticking both CB_isNC and CB_noNC below leaves no ship listed. The later
                   ' setting changes then have no ship to recompute, so row 1's result must stay
                   ' r.
                   Dim r = CInt(f.DG_Pro.Item(5, 1).Value)
                   f.CB_isNC.Checked = False
                   f.CB_noNC.Checked = False
                   f.CB_isG.Checked = Not f.CB_isG.Checked
                   f.CB_rangePer.SelectedIndex = 13
                   f.CB_isPunish.Checked = Not f.CB_isPunish.Checked
                   Assert.Equal(r, CInt(f.DG_Pro.Item(5, 1).Value))
                   ' Nor do the culture, the ship picture and saving.
                   f.CB_culture.SelectedIndex = f.CB_culture.Items.Count - 1
                   f.B_viewPic.PerformClick()
                   ' With no ship listed, savePlan writes nothing, so the file must not exist.
                   f.savePlan(IO.Path.Combine(IO.Path.GetTempPath(), "noship.txt"))
                   Assert.False(IO.File.Exists(IO.Path.Combine(IO.Path.GetTempPath(), "noship.txt")))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub SearchFromALowerShipShowsTheFoundShipsAndTheListWorks()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔") ' 4th of 4
                   ' DXFC leaves only 大型福船. Because the previously selected ship is filtered out,
                   ' the list selects index 0 and the form shows that ship.
                   f.TB_search.Text = "DXFC"
                   Assert.Equal(1, f.LB_shiplist.Items.Count)
                   Assert.Equal(0, f.LB_shiplist.SelectedIndex)
                   Assert.Equal("大型福船", f.T_name.Text)
                   f.TB_search.Text = ""
                   ' After the search is cleared, picking index 2 must still update T_name, which
                   ' shows the selection handler works after a search.
                   f.LB_shiplist.SelectedIndex = 2
                   Assert.Equal(f.LB_shiplist.Text, f.T_name.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub PenaltyAndCorrectionChangeTheResult()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   Dim r0 = CInt(f.DG_Pro.Item(5, 1).Value)
                   ' 125 of 100 is 25%, 5 over 造船R 20: 纵 -25, and 转 12 takes punish row 7, column 25.
                   f.NUD_rangeNUM.Value = f.NUD_rangeNUM.Maximum
                   Assert.Equal(-25, CInt(f.DG_Pro.Item(6, 1).Value))
                   Assert.Equal(r0 - 25, CInt(f.DG_Pro.Item(5, 1).Value))
                   Assert.Equal(-8, CInt(f.DG_Pro.Item(6, 4).Value))
                   ' Unticking CB_isPunish removes the penalty, bringing row 1's result back to
                   ' r0.
                   f.CB_isPunish.Checked = False
                   Assert.Equal(r0, CInt(f.DG_Pro.Item(5, 1).Value))
                   ' Column 7 is a correction added to the result, so 7 raises it to r0 + 7.
                   f.DG_Pro.Item(7, 1).Value = 7
                   Assert.Equal(r0 + 7, CInt(f.DG_Pro.Item(5, 1).Value))
                   ' 造船R redoes the penalty also when the hold stays within the bounds: 110 of 100
                   ' is 10%, 5 over 造船R 5 and 4 over 6.
                   f.NUD_makeShipLV.Value = 5
                   f.NUD_rangeNUM.Value = 110
                   Assert.Equal(-25, CInt(f.DG_Pro.Item(6, 1).Value))
                   ' One more level of 造船R lowers the penalty from -25 to -20 with the hold
                   ' unchanged.
                   f.NUD_makeShipLV.Value = 6
                   Assert.Equal(-20, CInt(f.DG_Pro.Item(6, 1).Value))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub FsMaterialSetsItsPlatingHullAndCities()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   f.CB_fsPaneling.SelectedIndex = 1 ' 铜板 on 通用小型船体, built in 里斯本 only
                   ' Choosing the FS material also sets the ordinary plating box to value 4 and
                   ' lists its one city.
                   Assert.Equal(4, f.CB_paneling.SelectedValue)
                   Assert.Equal(1, f.LB_fsCity.Items.Count)
                   Assert.Equal(140, CInt(f.DG_Pro.Item(1, 0).Value)) ' 耐 120 + 铜板 12 + hull 8
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub ChoicesInForceShowAndAHighlightedPicturePlatingCanBeRead()
        ' The 4x4 JPEG p1 is written to the base folder's panelpic before the form opens and
        ' deleted after UI.Run.
        Dim pics = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "panelpic")
        IO.Directory.CreateDirectory(pics)
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(IO.Path.Combine(pics, "p1.jpg"), Drawing.Imaging.ImageFormat.Jpeg) ' 橡木板 has a picture
        End Using
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   Assert.Equal(0, f.LB_shiplist.SelectedIndex)
                   ' Selecting the fourth ship resets the hull box and the FS plating box to index
                   ' 0.
                   f.LB_shiplist.SelectedIndex = 3
                   Assert.Equal(0, f.CB_hull.SelectedIndex)
                   Assert.Equal(0, f.CB_fsPaneling.SelectedIndex)
                   Using bmp As New Drawing.Bitmap(200, 30), g = Drawing.Graphics.FromImage(bmp)
                       ' Item 0 is drawn in the Selected state onto a 200x30 bitmap. For that
                       ' state the args' ForeColor is the system highlight-text colour, so a pixel
                       ' of that colour shows the highlighted entry is drawn readably.
                       Dim e As New DrawItemEventArgs(g, f.CB_paneling.Font, New Drawing.Rectangle(0, 0, 200, 30), 0, DrawItemState.Selected)
                       GetType(ComboBox).GetMethod("OnDrawItem", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.CB_paneling, {e})
                       Assert.Contains(e.ForeColor.ToArgb(), From x In Enumerable.Range(0, 200), y In Enumerable.Range(0, 30) Select bmp.GetPixel(x, y).ToArgb())
                   End Using
                   f.Close()
               End Sub)
        IO.Directory.Delete(pics, True)
    End Sub

    <Fact>
    Sub CultureListsTheCitiesDevelopedEnough()
        UI.Run(Sub()
                   Dim f = UI.Maker("加莱赛战船")
                   f.CB_culture.SelectedItem = "伊比利亚" ' 里斯本 1200 ≥ 1000; 塞维利亚 900 is not
                   Assert.Equal(1, f.LB_city.Items.Count)
                   Assert.Equal("里斯本", f.LB_city.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub ShiftPCopiesTheFormButNotWhileTyping()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   Dim shiftP = Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Shift Or Keys.P)})
                   ' Setting text replaces any image on the clipboard, so ContainsImage below
                   ' reflects only this key press.
                   Clipboard.SetText("-")
                   ' With the search box active, Shift+P counts as typing and copies nothing. With
                   ' the ship list active, it copies the form.
                   f.ActiveControl = f.TB_search
                   shiftP()
                   Assert.False(Clipboard.ContainsImage())
                   f.ActiveControl = f.LB_shiplist
                   shiftP()
                   Assert.True(Clipboard.ContainsImage())
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub HullMenuOpensTheLookupThatSearchesTheMakerList()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   f.船体查询ToolStripMenuItem.PerformClick()
                   Dim h = UI.Forms.F_hull
                   Assert.True(h.Visible)
                   h.LB_hull.SelectedItem = "大型二层桨船"
                   h.LB_ship.SelectedIndex = 0
                   ' Double-clicking the first ship listed for 大型二层桨船 writes its name into the
                   ' maker's search box, which leaves one ship.
                   GetType(ListBox).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(h.LB_ship, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
                   Assert.Equal("加莱赛战船", f.TB_search.Text)
                   Assert.Equal(1, f.ShipBindingSource.Count)
                   h.Close()
                   f.Close()
               End Sub)
    End Sub
End Class
