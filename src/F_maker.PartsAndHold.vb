' Handles the ship's parts and its hold capacity on this form. addPart and delPart add or remove a
' part's lower, upper and rounded-mean values in the streData rows chosen by its up to three slot
' numbers. changePart swaps the part in a grid cell, so streData stays the sum of the parts in
' enabled rows. setMakeShipLV derives the allowed total and the percentage list from the base
' Range(1) and the shipmaking level. setPunish turns the chosen total's distance from the base
' into penalties in DG_Pro, and the value-change handlers run this work only while start is True.
Imports System.Data
Imports DOL_ShipMaker.pub

Partial Public Class F_maker
    Inherits System.Windows.Forms.Form

    '删除配件
    Sub delPart(ByVal id As Long)
        ' id is 1-based, so row id-1 is read; each slot number above zero is 1-based too and picks
        ' streData row slot-1, whose columns 0, 1 and 2 hold lower, upper and rounded-mean sums.
        ' The subtraction mirrors addPart, so adding then deleting the same id restores streData.
        With ShipDataSet.part.Rows(id - 1)
            If .Item("部位1") > 0 Then  '第一第二第三部位
                streData(.Item("部位1") - 1, 0) -= Convert.ToInt32(.Item("下限1"))  '相应位置减去该配件
                streData(.Item("部位1") - 1, 1) -= Convert.ToInt32(.Item("上限1"))
                streData(.Item("部位1") - 1, 2) -= Math.Round((Convert.ToInt32(.Item("下限1")) + Convert.ToInt32(.Item("上限1"))) / 2, MidpointRounding.AwayFromZero)
            End If
            If .Item("部位2") > 0 Then
                streData(.Item("部位2") - 1, 0) -= Convert.ToInt32(.Item("下限2"))
                streData(.Item("部位2") - 1, 1) -= Convert.ToInt32(.Item("上限2"))
                streData(.Item("部位2") - 1, 2) -= Math.Round((Convert.ToInt32(.Item("下限2")) + Convert.ToInt32(.Item("上限2"))) / 2, MidpointRounding.AwayFromZero)
            End If

            If .Item("部位3") > 0 Then
                streData(.Item("部位3") - 1, 0) -= Convert.ToInt32(.Item("下限3"))
                streData(.Item("部位3") - 1, 1) -= Convert.ToInt32(.Item("上限3"))
                streData(.Item("部位3") - 1, 2) -= Math.Round((Convert.ToInt32(.Item("下限3")) + Convert.ToInt32(.Item("上限3"))) / 2, MidpointRounding.AwayFromZero)
            End If
        End With
    End Sub

    '增加配件
    Sub addPart(ByVal id As Long)
        ' A part with slot numbers 2 and 5 changes streData rows 1 and 4; a slot number of 0
        ' leaves that slot out.
        With ShipDataSet.part.Rows(id - 1)
            If .Item("部位1") > 0 Then  '第一第二第三部位
                streData(.Item("部位1") - 1, 0) += Convert.ToInt32(.Item("下限1"))
                streData(.Item("部位1") - 1, 1) += Convert.ToInt32(.Item("上限1"))
                ' The mean is rounded half away from zero before it is added; lower 3 and
                ' upper 4 add 4.
                streData(.Item("部位1") - 1, 2) += Math.Round((Convert.ToInt32(.Item("下限1")) + Convert.ToInt32(.Item("上限1"))) / 2, MidpointRounding.AwayFromZero)
            End If
            If .Item("部位2") > 0 Then
                streData(.Item("部位2") - 1, 0) += Convert.ToInt32(.Item("下限2"))
                streData(.Item("部位2") - 1, 1) += Convert.ToInt32(.Item("上限2"))
                streData(.Item("部位2") - 1, 2) += Math.Round((Convert.ToInt32(.Item("下限2")) + Convert.ToInt32(.Item("上限2"))) / 2, MidpointRounding.AwayFromZero)
            End If
            If .Item("部位3") > 0 Then
                streData(.Item("部位3") - 1, 0) += Convert.ToInt32(.Item("下限3"))
                streData(.Item("部位3") - 1, 1) += Convert.ToInt32(.Item("上限3"))
                streData(.Item("部位3") - 1, 2) += Math.Round((Convert.ToInt32(.Item("下限3")) + Convert.ToInt32(.Item("上限3"))) / 2, MidpointRounding.AwayFromZero)
            End If
        End With
    End Sub

    '改变其中某个配件,col,row为列行 id号,isSkill为是否专用技能
    Sub changePart(ByVal partID As Long, ByVal col As Integer, ByVal row As Integer, Optional ByVal isSkill As Boolean = False)
        ' partIDs is indexed by grid column minus 3 and by grid row, so grid column 3 maps to
        ' index 0.
        Dim partCol As Long = col - 3  '按列行算上面的行数
        Dim partRow As Long = row + 0  '按列行算出部位序号
        Dim CBSelected As Boolean = DG_formula.Item(1, row).Value  '按行取得该行的启用状态
        ' The old part is subtracted only from an enabled row, because only then was it added; a
        ' disabled row leaves streData untouched.
        If partIDs(partCol, partRow) > 0 And CBSelected = True Then  '如果曾经有该配件,并且目前是启用状态
            delPart(partIDs(partCol, partRow)) '删除该配件
        End If
        If partID > 0 And CBSelected = True Then
            addPart(partID) '增加该配件
        End If

        If partID > 0 Then  '配件的id大于0才显示新配件
            DG_formula.Item(col, row).Value = ShipDataSet.part.Rows(partID - 1).Item(Lang)
            DG_formula.Item(col, row).ToolTipText = partTooltips(partID - 1)
        Else  '否则不显示
            DG_formula.Item(col, row).Value = ""
        End If

        ' The id is recorded even for a disabled row, so the next change knows which part to
        ' subtract.
        partIDs(partCol, partRow) = partID '记录这次更换的配件
        calculateResults()  '计算各种值
    End Sub

    '更新计算总仓值
    Sub upRange()
        '需输入值
        DG_Pro.Item(1, 7).Value = NUD_cabinNUM.Value  '船舱
        DG_Pro.Item(1, 8).Value = NUD_cannonNUM.Value  '火炮
        ' The remaining capacity is total minus cabin minus cannon; 120 total, 40 cabin and 30
        ' cannon leave 50.
        DG_Pro.Item(1, 9).Value = NUD_rangeNUM.Value - NUD_cabinNUM.Value - NUD_cannonNUM.Value  '总仓
    End Sub
    '计算制造船只对等级的影响
    Sub setMakeShipLV()
        ' The bounds widen by one percent per level; base 200 at level 2 gives 200*0.93=186 and
        ' 200*1.07=214 before toInt.
        Range(0) = toInt(Range(1) * (0.95 - NUD_makeShipLV.Value / 100))
        Range(2) = toInt(Range(1) * (1.05 + NUD_makeShipLV.Value / 100))
        ' Moving Minimum or Maximum past the current value makes the NumericUpDown pull its value
        ' into range, which raises its ValueChanged.
        NUD_rangeNUM.Minimum = Range(0)
        NUD_rangeNUM.Maximum = Range(2)
        L_range.Text = "总仓 (" & Range(0) & "-" & Range(2) & ")"
        Dim i As Integer
        ' perList(1) to perList(6) run from -5.01 to -0.01 at level 0, or from -7.01 to -2.01 at
        ' level 2; perList(7) is the base, and perList(8) to perList(12) run from 0.99 to 4.99
        ' plus the level.
        For i = 0 To 5
            perList(i + 1) = -5.01 + i - NUD_makeShipLV.Value
        Next
        perList(7) = 0
        For i = 0 To 4
            perList(i + 8) = 0.99 + i + NUD_makeShipLV.Value
        Next
    End Sub


    '计算总仓惩罚百分比
    Private Sub NUD_makeShipLV_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_makeShipLV.ValueChanged
        If start = True Then
            ' setMakeShipLV runs first, so the new bounds are set before setPunish reads them.
            setMakeShipLV()
            setPunish()
            calculateResults()
        End If
    End Sub

    '按键选择
    Private Sub NUD_cabinNUM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_cabinNUM.GotFocus, NUD_cabinNUM.Click, NUD_cannonNUM.Click, NUD_rangeNUM.Click, NUD_LV1.Click, NUD_LV2.Click, NUD_LV3.Click, NUD_cannonNUM.GotFocus, NUD_rangeNUM.GotFocus, NUD_LV1.GotFocus, NUD_LV2.GotFocus, NUD_LV3.GotFocus, NUD_makeShipLV.Click, NUD_makeShipLV.GotFocus
        ' A late-bound call that selects the control's first four characters, so typed digits
        ' replace the value.
        sender.Select(0, 4)
    End Sub


    Private Sub NUD_cabinAndCannon_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_cabinNUM.ValueChanged, NUD_cannonNUM.ValueChanged
        If start = True Then
            upRange()
            calculateResults()
        End If
    End Sub

    Sub setPunish() '计算惩罚数值 All
        If ShipBindingSource.Current Is Nothing Then Return  ' no ship listed
        Dim percent, num As Long
        ' The total's deviation from the base as a whole percent; base 200 and total 214 give 7.
        percent = toInt((NUD_rangeNUM.Value / Range(1) - 1) * 100)  '取得消耗的总仓百分比,总仓消耗百分比是被总仓初值为标准的
        ' The level is a free margin: percent 7 at level 2 gives num 5, and any result under 1
        ' becomes 0.
        num = Math.Abs(percent) - NUD_makeShipLV.Value  '取得消耗的总仓百分比减去当前制造船只的等级的值
        If num < 1 Then num = 0

        ' Each excess point costs 5 here, so num 5 gives -25; index 5 loses num itself.
        strePunishData(1) = -num * 5 '使用总仓产生惩罚(依据现在总仓当前百分比？)
        strePunishData(2) = -num * 5
        strePunishData(5) = -num '速度惩罚
        ' Index 3 is penalised only when the ship's 动力 column equals 1.
        If ShipBindingSource.Current.row("动力") = 1 Then
            strePunishData(3) = -num
        Else
            strePunishData(3) = 0
        End If

        '以下取得惩罚累计级数
        Dim str As String = percent
        If str < -25 Then str = -25  '保证不小于-25
        ' The table row is the ship's 转 value minus 5, floored at 0, so 转 3 and 转 5 both read row
        ' 0.
        Dim i As Long = ShipBindingSource.Current.row("转") - 5
        If i < 0 Then i = 0
        punishTurn = PunishBindingSource(i).row(str)  '惩罚回合数值
        DG_Pro.Item(6, 1).Value = strePunishData(1)  'DataGridView六列一行
        DG_Pro.Item(6, 2).Value = strePunishData(2)  'DataGridView六列二行
        DG_Pro.Item(6, 3).Value = strePunishData(3)  'DataGridView六列三行
        ' Row 4 shows punishTurn, since this method never sets strePunishData(4).
        DG_Pro.Item(6, 4).Value = punishTurn         'DataGridView六列四行
        DG_Pro.Item(6, 5).Value = strePunishData(5)  'DataGridView六列五行
    End Sub

    Private Sub NUD_rangeNUM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_rangeNUM.ValueChanged
        If start = True Then
            ' upRange refreshes the remaining capacity before setPunish reads the new total.
            upRange()
            setPunish()
            calculateResults()
        End If
    End Sub

    '选择总仓百分比，自动计算总仓值
    Private Sub CB_rangePer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_rangePer.SelectedIndexChanged
        If start = True Then
            ' Indexes 0 and 13 jump to the bounds set by setMakeShipLV; indexes 1 to 12 look up
            ' perList.
            If CB_rangePer.SelectedIndex = 0 Then
                NUD_rangeNUM.Value = NUD_rangeNUM.Minimum
                Return '到最小值等于最小值
            ElseIf CB_rangePer.SelectedIndex = 13 Then
                NUD_rangeNUM.Value = NUD_rangeNUM.Maximum
                Return '到最大值等于最大值
            End If

            Dim percent As Double = perList(CB_rangePer.SelectedIndex)
            ' Base 200 with percent -5.01 gives 189.98, which goes through toIntUp; positive
            ' percentages go through toInt.
            Dim num As Double = Range(1) * (100 + percent) / 100
            If percent <= 0 Then
                NUD_rangeNUM.Value = toIntUp(num)
            Else
                NUD_rangeNUM.Value = toInt(num)
            End If
        End If
    End Sub

    Private Sub B_orgSkill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_orgSkill.Click
        ' Nothing is shown for index 0 or when nothing is selected.
        If CB_origSkill.SelectedIndex < 1 Then Return
        Dim row As Object = OrigBS_zy.Current
        ' Columns are read by position: column 2 comes first, then pairs 9–10, 11–12 and 13–14,
        ' each joined without a separator; pair 15–16 is added only when 材料名字4 holds a value.
        Dim str As String = row.row(2) & "：" & row.row(9) & row.row(10) & " + " & row.row(11) & row.row(12) & " + " & row.row(13) & row.row(14)
        If IsDBNull(row.row("材料名字4")) = False Then
            str &= " + " & row.row(15) & row.row(16)
        End If
        MsgBox(str, , "专用技能材料")
    End Sub

End Class
