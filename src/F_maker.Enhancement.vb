' Works out the stat bonuses from G enhancement, the exclusive skill and fitted equipment, and
' passes each change on to calculateResults. setG fills Gdata and GskillData, setEquip fills
' armData and armIndex, and origSkillData reads the skill placed in the recipe grid. skillValue
' maps a stat index to a skill-table column for both skill paths. Each change handler first checks
' start, so nothing is computed while the form's controls are still being set up.
Imports System.Data

Partial Public Class F_maker
    Inherits System.Windows.Forms.Form

    'G强化:船型和等级的加成,加上G技能和继承技能的加成,合计不超过G上限
    Sub setG()
        ' Gdata holds 耐…仓 from column 3 (after 船型, 等级), Glimit and Glist from column 2.
        Dim g As DataRow = ShipDataSet.Gdata.Select("船型=" & CB_shiptype.SelectedValue & " and 等级=" & CB_GLV.SelectedIndex)(0)
        ' Stat i is read by offset: column i+3 in Gdata, and column i+2 in Glimit and the three G
        ' skill tables.
        Dim limit As DataRow = ShipDataSet.Glimit.Select("船型=" & CB_shiptype.SelectedValue)(0)
        Dim i As Integer
        For i = 0 To Gdata.Length - 1
            Dim skill As Int64 = GlistBindingSource.Current.row(i + 2) + GlistBindingSource1.Current.row(i + 2) + GlistBindingSource2.Current.row(i + 2) + skillValue(OrigBS_jc.Current.row, i)
            Dim max As Int64 = limit(i + 2)
            ' The base is clamped to the limit and the skill bonus may only fill what is left.
            ' With base 30, limit 50 and skills adding 25, Gdata gets 30 and GskillData gets 20,
            ' so the two never sum above 50.
            Gdata(i) = Math.Min(Convert.ToInt64(g(i + 3)), max)
            GskillData(i) = Math.Min(skill, max - Gdata(i))
        Next
    End Sub

    '专用技能表的属性列:耐纵横转抗甲
    Function skillValue(ByVal skill As DataRow, ByVal i As Integer) As Int64
        ' Index order matches the stat arrays: 0 耐, 1 纵, 2 横, 4 转, 5 抗, 6 甲. Indexes 3, 7, 8 and 9
        ' have no skill column and give 0.
        Dim col() As String = {"耐", "纵", "横", "", "转", "抗", "甲", "", "", ""}
        If col(i) = "" Then Return 0
        Return skill(col(i))
    End Function

    Private Sub CB_G_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_shiptype.SelectedIndexChanged, CB_GLV.SelectedIndexChanged, CB_GSkill1.SelectedIndexChanged, CB_GSkill2.SelectedIndexChanged, CB_GSkill3.SelectedIndexChanged, CB_GSkill4.SelectedIndexChanged
        If start = True Then
            setG()
            calculateResults()
        End If
    End Sub

    '专用技能:占配方当前行的一次强化,记在隐藏的技能列(技能ID)
    Private Sub CB_origSkill_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_origSkill.SelectedIndexChanged
        If start = False Then Return
        ' Without a current cell the skill goes to row 0.
        Dim row As Integer = 0
        If DG_formula.CurrentCell IsNot Nothing Then row = DG_formula.CurrentCell.RowIndex
        Dim i As Integer
        For i = 0 To DG_formula.RowCount - 1  '只有一个专用技能
            DG_formula.Item(2, i).Value = ""
        Next
        ' Index 0 is the no-skill entry, so choosing it leaves every row cleared.
        If CB_origSkill.SelectedIndex > 0 Then DG_formula.Item(2, row).Value = CB_origSkill.SelectedValue
        calculateResults()
    End Sub

    '配方中专用技能的属性,所在行启用时计入结果
    Function origSkillData(ByVal i As Integer) As Int64
        Dim row As Integer
        For row = 0 To DG_formula.RowCount - 1
            ' Appending an empty string lets Val turn a null cell into 0. The first row with an ID
            ' and a ticked 有效 box wins, and a skill on a disabled row counts as 0.
            Dim id As Int64 = Val(DG_formula.Item(2, row).Value & "")
            If id > 0 And DG_formula.Item(1, row).Value = True Then Return skillValue(ShipDataSet.origSkill.Select("ID=" & id)(0), i)
        Next
        Return 0
    End Function

    '装备预览:可装的主帆和尾帆合计纵横转,可装的装甲合计甲速纵横
    Sub setEquip()
        Dim n As Integer = DG_Pro.RowCount
        Dim speed As Int64 = 0  '速度不在属性表里,只显示
        ' armData is rebuilt from zero on every call. Sail stats go to slots 1, 2 and 4, matching
        ' the skill stat order. Armour stats go to the same slots shifted by n, the DG_Pro row
        ' count.
        Array.Clear(armData, 0, armData.Length)
        For Each cb As ComboBox In cb_sails.Concat(cb_backSails)
            ' armIndex records every combo's selection by its Tag, even when the combo is disabled
            ' and adds nothing.
            armIndex(cb.Tag) = cb.SelectedIndex
            ' loadShip enables only the ship's main sails and backsailNUM stern sails.
            If cb.Enabled = True Then
                armData(1) += cb.SelectedItem("纵")
                armData(2) += cb.SelectedItem("横")
                armData(4) += cb.SelectedItem("转")
            End If
        Next
        For Each cb As ComboBox In cb_arms
            armIndex(cb.Tag) = cb.SelectedIndex
            If cb.Enabled = True Then  '追加装甲数armNUM
                armData(n + 6) += cb.SelectedItem("甲")
                speed += cb.SelectedItem("速")
                armData(n + 1) += cb.SelectedItem("纵")
                armData(n + 2) += cb.SelectedItem("横")
            End If
        Next
        ' The 25 option replaces the summed armour value instead of adding to it.
        If CB_arm25.Checked = True Then armData(n + 6) = 25  '神板装甲25
        L_sailData.Text = armData(1) & "/" & armData(2) & "/" & armData(4)
        L_armData.Text = armData(n + 6) & "/" & speed & "/" & armData(n + 1) & "/" & armData(n + 2)
    End Sub

    Private Sub CB_equip_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_sail1.SelectedIndexChanged, CB_sail2.SelectedIndexChanged, CB_sail3.SelectedIndexChanged, CB_sail4.SelectedIndexChanged, CB_sail5.SelectedIndexChanged, CB_sail6.SelectedIndexChanged, CB_backSail1.SelectedIndexChanged, CB_backSail2.SelectedIndexChanged, CB_arm1.SelectedIndexChanged, CB_arm2.SelectedIndexChanged, CB_arm3.SelectedIndexChanged, CB_arm25.CheckedChanged
        If start = True Then
            setEquip()
            calculateResults()
        End If
    End Sub

    '向下填充同样的帆
    Private Sub B_copySail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_copySail.Click, B_copyBackSail.Click
        Dim cbs() As ComboBox = If(sender Is B_copySail, cb_sails, cb_backSails)
        Dim i As Integer
        For i = 1 To cbs.Length - 1
            ' Each assignment fires CB_equip_Changed, so the totals are recomputed once for each
            ' copied sail.
            If cbs(i).Enabled = True Then cbs(i).SelectedIndex = cbs(0).SelectedIndex
        Next
    End Sub

    '装备数据计入结果
    Private Sub CB_isAdd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_isAddSail.CheckedChanged, CB_isAddArm.CheckedChanged
        If start = True Then
            ' Shares armIndex with the equipment combos through the Tag, storing 1 or 0 for the
            ' checkbox.
            armIndex(sender.Tag) = If(sender.Checked, 1, 0)
            calculateResults()
        End If
    End Sub

End Class
