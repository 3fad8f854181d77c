' Manages the recipe grid DG_formula and the three part tables that parts are picked from. Each
' grid row is one enhancement, and columns 3 to 6 hold part IDs mirrored in partIDs. Every part
' edit goes through recPart, which logs an undo step with addRec before changePart updates the
' stat totals; row swaps and 有效 toggles are logged the same way. Rec holds one column per step and
' recLocation points at the last applied step, so doRec replays the old value for undo and the new
' value for redo. isChecked records which rows' parts are currently counted, so checkRow and
' swapRow keep the totals in step with the grid.
Imports System.Data

Partial Public Class F_maker
    Inherits System.Windows.Forms.Form

    '按分类填充三个配件表:1主帆,2炮门,3兵装;各属性列显示下限~上限
    Sub fillParts()
        Dim grids() As DataGridView = {DG_Part, DG_part2, DG_part3}
        For Each grid As DataGridView In grids
            grid.Rows.Clear()
        Next
        Dim k As Integer
        For Each row As DataRow In ShipDataSet.part.Rows
            ' Columns: 名称, the 10 stats in DG_Pro order, hidden ID, 分类 and 图.
            Dim cells(13) As Object
            cells(0) = row(Lang)
            For k = 1 To 3
                ' Each of a part's up to three 部位 numbers is the grid column for that stat, so 部位
                ' 3 puts its range in cells(3). Stats the part lacks stay Nothing.
                If row("部位" & k) > 0 Then cells(row("部位" & k)) = row("下限" & k) & "~" & row("上限" & k)
            Next
            cells(11) = row("ID")
            cells(12) = row("分类")
            ' 分类 1, 2 and 3 select DG_Part, DG_part2 and DG_part3.
            grids(row("分类") - 1).Rows.Add(cells)
        Next
        ' While start is False, the recipe grid is left alone. Otherwise, the names of parts
        ' already placed are rewritten from the current Lang column.
        If start = False Then Return
        '配方表中的配件名换成当前语言
        Dim i As Integer
        For i = 0 To DG_formula.RowCount - 1
            For k = 0 To 3
                If partIDs(k, i) > 0 Then DG_formula.Item(k + 3, i).Value = ShipDataSet.part.Rows(partIDs(k, i) - 1).Item(Lang)
            Next
        Next
    End Sub

    '配方表的列对应的配件分类:3主帆,4炮门,5/6兵装
    Function partKind(ByVal col As Integer) As Integer
        ' Columns 3 and 4 give kinds 1 and 2. Columns 5 and 6 both give 3, the two 兵装 slots.
        Return Math.Min(col - 2, 3)
    End Function

    '双击配件,放入配方表当前行中该分类的格子
    Private Sub DG_Part_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Part.CellDoubleClick, DG_part2.CellDoubleClick, DG_part3.CellDoubleClick
        ' RowIndex -1 is the header row.
        If e.RowIndex < 0 Or DG_formula.CurrentCell Is Nothing Then Return
        Dim grid As DataGridView = sender
        Dim id As Int64 = grid.Item(11, e.RowIndex).Value
        Dim kind As Integer = grid.Item(12, e.RowIndex).Value
        Dim col As Integer = DG_formula.CurrentCell.ColumnIndex
        Dim row As Integer = DG_formula.CurrentCell.RowIndex
        ' 兵装 goes to the current 兵装 column, else to 兵装1.
        If kind < 3 Then
            ' Kind 1 goes to column 3 and kind 2 to column 4, whatever cell is current.
            col = kind + 2
        ElseIf col <> 6 Then
            col = 5
        End If
        recPart(id, col, row)
        '移到下一行
        If row < DG_formula.RowCount - 1 Then row += 1
        DG_formula.CurrentCell = DG_formula.Item(col, row)
    End Sub

    '选中配件格时显示该分类的配件表
    Private Sub DG_formula_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_formula.CellEnter
        ' CellContentClick does not fire on an empty cell, so the grid follows the current cell.
        If e.ColumnIndex < 3 Then Return
        Dim grids() As DataGridView = {DG_Part, DG_part2, DG_part3}
        grids(partKind(e.ColumnIndex) - 1).BringToFront()
    End Sub

    '勾选有效:加上或去掉该行所有配件
    Private Sub DG_formula_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_formula.CellContentClick
        ' checking blocks re-entry while the cell values below are being changed.
        If start = False Or checking = True Or e.ColumnIndex <> 1 Or e.RowIndex < 0 Then Return
        checking = True
        DG_formula.EndEdit()  ' Left in edit mode, the box would write its old value back when the current cell moves.
        Dim state As Boolean = DG_formula.Item(1, e.RowIndex).Value
        ' An undo step is logged only when the box really changed, with the old and new states
        ' stored as 1 or 0.
        If state <> isChecked(e.RowIndex) Then
            addRec(1, e.RowIndex, If(isChecked(e.RowIndex), 1, 0), If(state, 1, 0))
            checkRow(e.RowIndex, state)
        End If
        checking = False
    End Sub

    '设定某行有效;isChecked存放该行配件是否已计入
    Sub checkRow(ByVal row As Integer, ByVal state As Boolean)
        DG_formula.Item(1, row).Value = state
        ' Returning when the state already matches stops a row's parts from being added or removed
        ' twice.
        If isChecked(row) = state Then Return
        Dim k As Integer
        For k = 0 To 3
            If partIDs(k, row) > 0 Then
                If state = True Then
                    addPart(partIDs(k, row))
                Else
                    delPart(partIDs(k, row))
                End If
            End If
        Next
        isChecked(row) = state
        calculateResults()
    End Sub

    Private Sub DG_formula_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_formula.MouseLeave
        PB1.Visible = False
    End Sub

    '上下移动当前行,配件和有效一起移动
    Private Sub NUD_changeRow_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_changeRow.ValueChanged
        ' The spinner rests at 50, so any other value means an arrow was pressed.
        If start = False Or NUD_changeRow.Value = 50 Or DG_formula.CurrentCell Is Nothing Then Return
        ' The up arrow raises the value. Setting 50 back re-enters and returns above.
        Dim isUp As Boolean = NUD_changeRow.Value > 50
        NUD_changeRow.Value = 50
        Dim col As Integer = DG_formula.CurrentCell.ColumnIndex
        Dim row As Integer = DG_formula.CurrentCell.RowIndex
        ' row is the upper of the two rows to swap. Moving the first row up or the last row down
        ' returns without change.
        If isUp Then row -= 1
        If row < 0 Or row >= DG_formula.RowCount - 1 Then Return
        swapRow(row)
        ' A swap logs its row as both the old and the new value, since replaying it only needs the
        ' row.
        addRec(0, row, row, row)
        If isUp Then
            DG_formula.CurrentCell = DG_formula.Item(col, row)
        Else
            DG_formula.CurrentCell = DG_formula.Item(col, row + 1)
        End If
    End Sub

    '交换第row行和下一行;两行有效和配件一起交换,结果不变
    Sub swapRow(ByVal row As Integer)
        ' Swapping the IDs and isChecked together keeps the stat totals valid, so no part is added
        ' or removed. A second swap restores the rows, which is why undo and redo both use it.
        Dim k As Integer
        For k = 0 To 3
            Dim id As Int64 = partIDs(k, row)
            partIDs(k, row) = partIDs(k, row + 1)
            partIDs(k, row + 1) = id
        Next
        Dim checkedRow As Boolean = isChecked(row)
        isChecked(row) = isChecked(row + 1)
        isChecked(row + 1) = checkedRow
        ' Columns 1-6: 有效, 技能 and the four parts.
        For k = 1 To 6
            Dim value As Object = DG_formula.Item(k, row).Value
            Dim tip As String = DG_formula.Item(k, row).ToolTipText
            DG_formula.Item(k, row).Value = DG_formula.Item(k, row + 1).Value
            DG_formula.Item(k, row).ToolTipText = DG_formula.Item(k, row + 1).ToolTipText
            DG_formula.Item(k, row + 1).Value = value
            DG_formula.Item(k, row + 1).ToolTipText = tip
        Next
    End Sub

    '记录一步修改:col为0时与下一行交换,1为有效,3-6为配件;oldID/newID为修改前后的值
    Sub addRec(ByVal col As Integer, ByVal row As Integer, ByVal oldID As Int64, ByVal newID As Int64)
        ' ReDim Preserve resizes Rec to end at the new step, dropping any steps that could still
        ' have been redone.
        recLocation += 1
        ReDim Preserve Rec(4, recLocation)  '去掉可重做的步骤
        Rec(0, recLocation) = col
        Rec(1, recLocation) = row
        ' Rec row 2 is 1 for swaps, toggles and part replacements, 2 when an empty cell gets a
        ' part, and 3 when a part is removed. For example, old 0 and new 15 gives 2.
        If col < 3 Or (oldID > 0 And newID > 0) Then
            Rec(2, recLocation) = 1  '普通修改
        ElseIf oldID = 0 Then
            Rec(2, recLocation) = 2  '加入修改
        Else
            Rec(2, recLocation) = 3  '删除修改
        End If
        Rec(3, recLocation) = oldID
        Rec(4, recLocation) = newID
    End Sub

    '改变配件并记录
    Sub recPart(ByVal partID As Int64, ByVal col As Integer, ByVal row As Integer)
        ' Writing the same ID again records nothing.
        If partIDs(col - 3, row) = partID Then Return
        addRec(col, row, partIDs(col - 3, row), partID)
        changePart(partID, col, row)
    End Sub

    '按记录改回或重做一步
    Sub doRec(ByVal stp As Int64, ByVal id As Int64)
        Dim row As Integer = Rec(1, stp)
        Select Case Rec(0, stp)
            Case 0
                swapRow(row)
            Case 1
                ' For 有效 steps the stored value is 1 or 0, so id = 1 gives the state. checkRow
                ' logs nothing, so replays add no steps.
                checkRow(row, id = 1)
            Case Else
                ' Part steps pass the stored ID straight to changePart, bypassing recPart so that
                ' replaying does not log a step.
                changePart(id, Rec(0, stp), row)
        End Select
    End Sub

    Private Sub 撤消ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 撤消ToolStripMenuItem.Click
        If recLocation = 0 Then Return
        ' Undo applies the step's old value and then moves back. With steps 1 to 3 and recLocation
        ' 3, it replays Rec(3, 3) and leaves recLocation at 2.
        doRec(recLocation, Rec(3, recLocation))
        recLocation -= 1
    End Sub

    Private Sub 重做ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重做ToolStripMenuItem.Click
        ' Redo stops when recLocation is at Rec's last column, since no later step exists.
        If recLocation = Rec.GetUpperBound(1) Then Return
        recLocation += 1
        doRec(recLocation, Rec(4, recLocation))
    End Sub

    '复制
    Private Sub 复制_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制CToolStripMenuItem.Click, 复制ToolStripMenuItem.Click
        If DG_formula.CurrentCell Is Nothing OrElse DG_formula.CurrentCell.ColumnIndex < 3 Then Return
        copyIndex = New Point(DG_formula.CurrentCell.ColumnIndex, DG_formula.CurrentCell.RowIndex)
        ' The ID is captured now, so later changes to the source cell do not change what is
        ' pasted.
        copyID = partIDs(copyIndex.X - 3, copyIndex.Y)
        isCopy = True
        isCut = False
    End Sub

    '剪切:粘贴时才从原格子移走
    Private Sub 剪切_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 剪切TToolStripMenuItem.Click, 剪切ToolStripMenuItem.Click
        If DG_formula.CurrentCell Is Nothing OrElse DG_formula.CurrentCell.ColumnIndex < 3 Then Return
        复制_Click(sender, e)
        ' Cut only marks the copy for removal; the source keeps its part until a paste.
        isCut = True
    End Sub

    '粘贴到同分类的格子
    Private Sub 粘贴_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 粘贴PToolStripMenuItem.Click, 粘贴ToolStripMenuItem.Click
        If isCopy = False Or DG_formula.CurrentCell Is Nothing Then Return
        Dim col As Integer = DG_formula.CurrentCell.ColumnIndex
        Dim row As Integer = DG_formula.CurrentCell.RowIndex
        ' Pasting works only into a cell of the same kind, so a 兵装 may go to either 兵装 column.
        If col < 3 Or partKind(col) <> partKind(copyIndex.X) Then Return
        If isCut = True Then
            If col = copyIndex.X And row = copyIndex.Y Then Return
            ' A cut clears its source first and resets both flags, so it pastes once; a copy may
            ' be pasted repeatedly. The source and the target each log their own undo step.
            recPart(0, copyIndex.X, copyIndex.Y)
            isCut = False
            isCopy = False
        End If
        recPart(copyID, col, row)
    End Sub

    '删除
    Private Sub 删除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除DToolStripMenuItem.Click, 删除ToolStripMenuItem.Click
        If DG_formula.CurrentCell Is Nothing OrElse DG_formula.CurrentCell.ColumnIndex < 3 Then Return
        recPart(0, DG_formula.CurrentCell.ColumnIndex, DG_formula.CurrentCell.RowIndex)
    End Sub

    '配方表中的快捷键;撤消和重做由菜单的快捷键处理
    Private Sub F_maker_PlanKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If ActiveControl IsNot DG_formula Then Return
        Select Case e.KeyData
            Case Keys.Control Or Keys.X
                剪切_Click(sender, e)
            Case Keys.Control Or Keys.C
                复制_Click(sender, e)
            Case Keys.Control Or Keys.V
                粘贴_Click(sender, e)
            Case Keys.Delete
                删除_Click(sender, e)
            ' Other keys return before Handled is set and keep the grid's own handling.
            Case Else
                Return
        End Select
        e.Handled = True
    End Sub

    '统计有效行的配件数量
    Private Sub B_partCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_partCount.Click
        ' Counts are indexed by part ID minus 1, and only rows with 有效 ticked are counted. Each
        ' result row's Tag keeps the part ID.
        Dim count(ShipDataSet.part.Rows.Count - 1) As Int64
        Dim i, k As Integer
        For i = 0 To DG_formula.RowCount - 1
            If DG_formula.Item(1, i).Value = True Then
                For k = 0 To 3
                    If partIDs(k, i) > 0 Then count(partIDs(k, i) - 1) += 1
                Next
            End If
        Next
        DG_partCount.Rows.Clear()
        For i = 0 To count.Length - 1
            If count(i) > 0 Then DG_partCount.Rows(DG_partCount.Rows.Add(ShipDataSet.part.Rows(i).Item(Lang), count(i))).Tag = i + 1
        Next
    End Sub

    '查询当前格子配件的配方
    Private Sub 查询配方ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 查询配方ToolStripMenuItem.Click
        If DG_formula.CurrentCell Is Nothing OrElse DG_formula.CurrentCell.ColumnIndex < 3 Then Return
        Dim id As Int64 = partIDs(DG_formula.CurrentCell.ColumnIndex - 3, DG_formula.CurrentCell.RowIndex)
        If id > 0 Then showRecipe(id)
    End Sub

    '显示配件的配方
    Sub showRecipe(ByVal id As Int64)
        ' Only the first formula row for the part is shown; a part without one shows nothing.
        Dim rows() As DataRow = ShipDataSet.formula.Select("partID=" & id)
        If rows.Length = 0 Then Return
        Dim row As DataRow = rows(0)
        Dim str As String = ShipDataSet.part.Rows(id - 1).Item(Lang) & "：" & row("材料名字1") & row("材料数量1") & " + " & row("材料名字2") & row("材料数量2") & " + " & row("材料名字3") & row("材料数量3")
        If IsDBNull(row("材料名字4")) = False Then
            str &= " + " & row("材料名字4") & row("材料数量4")
        End If
        MsgBox(str, , "船材配方")
    End Sub

    Private Sub 操作说明ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 操作说明ToolStripMenuItem.Click
        MsgBox("一行为一次强化，勾选""有效""才计入结果。" & vbCrLf & _
               "选中主帆/炮门/兵装格子后，在下方船材表中双击船材放入该行。" & vbCrLf & _
               "右键菜单或 Ctrl+X/C/V、Delete 剪切、复制、粘贴、删除格子，只能粘贴到同类格子。" & vbCrLf & _
               "Ctrl+Z 撤消，Ctrl+Y 重做。" & vbCrLf & _
               "表格右侧的上下箭头把当前行上移或下移。", , "操作说明")
    End Sub

    '船只对比:Tag 1为船A,2为船B
    Private Sub B_AddA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AddA.Click, B_AddB.Click
        Dim n As Integer = DG_Pro.RowCount
        ' data(0) is the ship name and data(1) to data(n) are column 5 of each DG_Pro row.
        Dim data(n) As Object  '船名和各项结果
        data(0) = T_name.Text
        Dim i As Integer
        For i = 0 To n - 1
            data(i + 1) = DG_Pro.Item(5, i).Value
        Next
        If sender.Tag = "1" Then
            shipA = data
        Else
            shipB = data
        End If
        DG_contrast.RowCount = n + 1
        DG_contrast.Item(0, 0).Value = "船名"
        For i = 0 To n
            If i > 0 Then DG_contrast.Item(0, i).Value = DG_Pro.Item(0, i - 1).Value
            ' A ship not yet added leaves its column untouched.
            If shipA IsNot Nothing Then DG_contrast.Item(1, i).Value = shipA(i)
            If shipB IsNot Nothing Then DG_contrast.Item(2, i).Value = shipB(i)
        Next
    End Sub

End Class
