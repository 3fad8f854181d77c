' Tests for the ship maker form, driven through its combos and check boxes, with results read back
' from the DG_Pro grid and the summary labels. Judging by the cells asserted, row 0 holds 耐, row 1
' the sail figure, row 4 转 and row 6 甲. Column 2 holds the G share and column 5 the result. Each
' test records a column 5 cell before a change and asserts the exact amount added afterwards, so
' it does not depend on the ship's base stats.
Imports DOL_ShipMaker

Public Class GEquipTests
    <Fact>
    Sub GLevelAndSkillRaiseTheGColumnUpToGlimit()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔") ' 卡拉维尔型
                   Dim r6 = CInt(f.DG_Pro.Item(5, 6).Value)
                   f.CB_GLV.SelectedIndex = 8 ' 耐 32, 甲 8
                   f.CB_GSkill1.Text = "船体强化" ' 耐 +10, 甲 +2
                   ' Worked: level 8 gives 耐 32, and 船体强化 adds 10 for 42, which is above this
                   ' ship's limit of 37, so 37 is shown. 甲 is 8 + 2 = 10 and is not capped.
                   Assert.Equal(37, CInt(f.DG_Pro.Item(2, 0).Value)) ' 42 capped at Glimit 37
                   Assert.Equal(10, CInt(f.DG_Pro.Item(2, 6).Value))
                   ' The result column rises by exactly the G column's 10.
                   Assert.Equal(r6 + 10, CInt(f.DG_Pro.Item(5, 6).Value))
                   f.CB_GSkill4.Text = "急速回头" ' inherited: 转 +2, capped at 5
                   Assert.Equal(2, CInt(f.DG_Pro.Item(2, 4).Value))
                   ' The fourth slot's items are DataRowViews read by 名称. 阻止直击 must not be offered
                   ' there because it is set as an exclusive skill in the last test.
                   Assert.DoesNotContain("阻止直击", From r As DataRowView In f.CB_GSkill4.Items Select CStr(r("名称")))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub TwoSailsSumIntoSailDataAndTheResult()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔") ' 2 main sails, 1 stern sail
                   Dim r1 = CInt(f.DG_Pro.Item(5, 1).Value)
                   f.TabControl1.SelectedTab = f.TabPage4
                   f.CB_sail1.Text = "改良纵帆" ' 8/2/1
                   f.B_copySail.PerformClick()
                   Assert.Equal("改良纵帆", f.CB_sail2.Text)
                   Assert.Equal("无", f.CB_sail3.Text) ' not enabled
                   f.CB_backSail2.Text = "三角尾帆" ' the second stern sail does not count
                   ' Each main sail gives 8/2/1, so two give 16/4/2. The third main slot stays 无
                   ' and the second stern sail adds nothing, because this hull has two main sails
                   ' and one stern sail.
                   Assert.Equal("16/4/2", f.L_sailData.Text)
                   Assert.Equal(r1, CInt(f.DG_Pro.Item(5, 1).Value))
                   f.CB_isAddSail.Checked = True
                   ' The sail total appears in the label at once, but it enters row 1 of the
                   ' result only after CB_isAddSail is ticked: r1 + 16.
                   Assert.Equal(r1 + 16, CInt(f.DG_Pro.Item(5, 1).Value))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub ArmourCountsTheShipsPlatesAndGodPlateIs25()
        UI.Run(Sub()
                   Dim f = UI.Maker("大型福船") ' 3 plates
                   Dim r6 = CInt(f.DG_Pro.Item(5, 6).Value)
                   f.CB_arm1.Text = "铁装甲" ' 4/-1/-2/-2
                   f.CB_arm3.Text = "铜装甲" ' 3/0/-1/-1
                   ' Worked: 4 + 3 = 7, -1 + 0 = -1, -2 - 1 = -3 and -2 - 1 = -3. Slot 3 counts
                   ' because this ship has three plates.
                   Assert.Equal("7/-1/-3/-3", f.L_armData.Text)
                   f.CB_arm25.Checked = True
                   f.CB_isAddArm.Checked = True
                   ' CB_arm25 replaces only the first figure with 25 and keeps the others.
                   ' CB_isAddArm then adds that 25 to 甲.
                   Assert.Equal("25/-1/-3/-3", f.L_armData.Text)
                   Assert.Equal(r6 + 25, CInt(f.DG_Pro.Item(5, 6).Value))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub ExclusiveSkillTakesAPlanRowAndAddsItsStats()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   Dim r6 = CInt(f.DG_Pro.Item(5, 6).Value)
                   ' The current cell must be on plan row 2 before the skill is chosen, because
                   ' that is the row the skill takes. Its column 2 then reads 1 and L_streLimit
                   ' reads 1/5.
                   f.DG_formula.CurrentCell = f.DG_formula.Item(3, 2)
                   f.CB_origSkill.Text = "阻止直击" ' 甲 +5
                   Assert.Equal(1, CInt(f.DG_formula.Item(2, 2).Value))
                   Assert.Equal("1/5", f.L_streLimit.Text)
                   Assert.Equal(r6 + 5, CInt(f.DG_Pro.Item(5, 6).Value))
                   f.Close()
               End Sub)
    End Sub
End Class
