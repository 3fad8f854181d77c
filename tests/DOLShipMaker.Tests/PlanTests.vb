' Drives F_maker's plan grid DG_formula on a chosen ship: parts are double-clicked from the part
' grids into the current plan row, and each check reads DG_Pro to see ranges added or taken off.
' Protected On handlers are invoked through reflection, so clicks and key presses pass through the
' form's own handlers. Every test opens the form through UI.Maker, which selects the ship in the
' list, and closes it at the end.
Imports System.Reflection
Imports DOL_ShipMaker

Public Class PlanTests
    ' Raises a control's event as a click or a key press does.
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        ' The handler is looked up on Control for a form and on DataGridView for anything else, so
        ' only forms and grids can be passed here.
        Dim t As Type = If(TypeOf c Is Form, GetType(Control), GetType(DataGridView))
        t.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' Double-clicks the part named name in grid g, into the plan row of DG_formula's current cell.
    Private Shared Sub Fit(f As F_maker, g As DataGridView, name As String, row As Integer)
        ' The current cell chooses the plan row; the form then places the part there, in column 3
        ' or in another column for other families (see the 防浪板 test).
        f.DG_formula.CurrentCell = f.DG_formula.Item(3, row)
        For r = 0 To g.RowCount - 1
            ' Every row whose first cell equals name is double-clicked, so a name listed twice
            ' would be fitted twice.
            If CStr(g.Item(0, r).Value) = name Then Raise(g, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, r))
        Next
    End Sub

    ''' <summary>
    ''' Columns 1 to 6 of every plan row are joined with a bar after each cell, so two plans compare
    ''' equal only if every tick and part cell matches; an empty cell adds just the bar.
    ''' </summary>
    Private Shared Function Plan(f As F_maker) As String
        Dim s = ""
        For r = 0 To f.DG_formula.RowCount - 1
            For c = 1 To 6
                s &= f.DG_formula.Item(c, r).Value & "|"
            Next
        Next
        Return s
    End Function

    <Fact>
    Sub FittingAPartAddsItsRangeAndUntickingTakesItOff()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   Assert.Equal("3~5", f.DG_Part.Item(2, 0).Value) ' 纵帆帆布: 纵 3~5
                   Assert.Equal(2, f.DG_part2.RowCount) ' 炮门 family
                   Dim r0 = CInt(f.DG_Pro.Item(5, 1).Value)
                   Fit(f, f.DG_Part, "纵帆帆布", 0)
                   Assert.Equal("纵帆帆布", f.DG_formula.Item(3, 0).Value)
                   Assert.Equal("3~5", f.DG_Pro.Item(3, 1).Value)
                   Assert.Equal(r0 + 4, CInt(f.DG_Pro.Item(5, 1).Value)) ' mean of 3 and 5
                   Assert.Equal(1, f.DG_formula.CurrentCell.RowIndex) ' on to the next row
                   ' Setting the value alone raises no content click, so the click is raised by
                   ' hand after the box is unticked.
                   f.DG_formula.Item(1, 0).Value = False
                   Raise(f.DG_formula, "OnCellContentClick", New DataGridViewCellEventArgs(1, 0))
                   ' Unticking takes off exactly the 4 the fit added.
                   Assert.Equal(r0, CInt(f.DG_Pro.Item(5, 1).Value))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub MovingARowDownTakesItsPartsAndTick()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   Fit(f, f.DG_Part, "纵帆帆布", 0)
                   ' Row 1 starts empty and unticked; after the move, its part and tick must have
                   ' swapped with row 0's.
                   f.DG_formula.Item(1, 1).Value = False
                   Raise(f.DG_formula, "OnCellContentClick", New DataGridViewCellEventArgs(1, 1))
                   Dim r1 = f.DG_Pro.Item(5, 1).Value
                   f.DG_formula.CurrentCell = f.DG_formula.Item(3, 0)
                   ' The test expects that stepping the spinner to 49 moves the current row down
                   ' one place and leaves the spinner back at 50.
                   f.NUD_changeRow.Value = 49
                   Assert.Equal(50D, f.NUD_changeRow.Value)
                   Assert.Equal("纵帆帆布", f.DG_formula.Item(3, 1).Value)
                   Assert.True(CBool(f.DG_formula.Item(1, 1).Value))
                   Assert.Equal("", f.DG_formula.Item(3, 0).Value & "")
                   Assert.False(CBool(f.DG_formula.Item(1, 0).Value))
                   ' The same parts stay ticked, so the move leaves DG_Pro unchanged.
                   Assert.Equal(r1, f.DG_Pro.Item(5, 1).Value)
                   Assert.Equal(1, f.DG_formula.CurrentCell.RowIndex)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub CutThenPasteKeyMovesAPartWithinItsFamily()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   Fit(f, f.DG_part2, "防浪板", 0)
                   ' Row 5 is read before the cut, so the check after the paste shows that the
                   ' move left it unchanged.
                   Dim r5 = f.DG_Pro.Item(5, 5).Value
                   ' The fitted 防浪板 sits in column 4 of row 0, not in column 3 where Fit set the
                   ' cell.
                   f.DG_formula.CurrentCell = f.DG_formula.Item(4, 0)
                   Assert.Equal(0, f.Controls.GetChildIndex(f.DG_part2)) ' 炮门 parts in front
                   f.剪切ToolStripMenuItem.PerformClick()
                   ' The plan grid is made the active control before Ctrl+V is raised on the form
                   ' itself.
                   f.ActiveControl = f.DG_formula
                   f.DG_formula.CurrentCell = f.DG_formula.Item(3, 2) ' 主帆: not its family
                   Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
                   ' A refused paste leaves the cell empty and still holds the cut part, which the
                   ' next paste uses.
                   Assert.Equal("", f.DG_formula.Item(3, 2).Value & "")
                   f.DG_formula.CurrentCell = f.DG_formula.Item(4, 2)
                   Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
                   Assert.Equal("防浪板", f.DG_formula.Item(4, 2).Value)
                   Assert.Equal("", f.DG_formula.Item(4, 0).Value & "")
                   Assert.Equal(r5, f.DG_Pro.Item(5, 5).Value)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub UndoThenRedoReturnsToTheSamePlan()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   ' The empty plan is captured first, so three undos (two fits and one delete)
                   ' must return to it exactly.
                   Dim empty = Plan(f)
                   Fit(f, f.DG_Part, "纵帆帆布", 0)
                   Fit(f, f.DG_part3, "装甲板", 0)
                   f.DG_formula.CurrentCell = f.DG_formula.Item(3, 0)
                   ' Deleting the part in row 0, column 3 is the third undoable step.
                   f.删除DToolStripMenuItem.PerformClick()
                   Dim done = Plan(f)
                   Dim r6 = f.DG_Pro.Item(5, 6).Value
                   For i = 1 To 3
                       f.撤消ToolStripMenuItem.PerformClick()
                   Next
                   Assert.Equal(empty, Plan(f))
                   For i = 1 To 3
                       f.重做ToolStripMenuItem.PerformClick()
                   Next
                   Assert.Equal(done, Plan(f))
                   ' Redo restores DG_Pro as well as the plan grid.
                   Assert.Equal(r6, f.DG_Pro.Item(5, 6).Value)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub NewPlanLeavesNoEnhancement()
        UI.Run(Sub()
                   Dim f = UI.Maker("大型福船")
                   Dim r0 = f.DG_Pro.Item(5, 0).Value
                   Fit(f, f.DG_part2, "炮门加固", 0)
                   Fit(f, f.DG_part2, "炮门加固", 1)
                   Fit(f, f.DG_part3, "船舱扩建", 2)
                   ' After three fits across two families, New must bring row 0 of DG_Pro back to
                   ' its value before any fit.
                   f.新建NToolStripMenuItem.PerformClick()
                   Assert.Equal(r0, f.DG_Pro.Item(5, 0).Value)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub TallyCountsAPartUsedTwiceAsTwo()
        UI.Run(Sub()
                   Dim f = UI.Maker("大型福船")
                   Fit(f, f.DG_Part, "纵帆帆布", 0)
                   Fit(f, f.DG_Part, "纵帆帆布", 1)
                   Fit(f, f.DG_part2, "防浪板", 1)
                   f.TabControl1.SelectedTab = f.TabPage5 ' a button clicks only when shown
                   f.B_partCount.PerformClick()
                   ' Parts are grouped by name: 纵帆帆布 in two rows counts 2 and 防浪板 makes the second
                   ' row.
                   Assert.Equal(2, f.DG_partCount.RowCount)
                   Assert.Equal("纵帆帆布", f.DG_partCount.Item(0, 0).Value)
                   ' The count cell holds a Long, so the expected value is written 2L; a boxed
                   ' Integer 2 would not compare equal.
                   Assert.Equal(2L, f.DG_partCount.Item(1, 0).Value)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub TwoShipsSideBySide()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   Dim a = f.DG_Pro.Item(5, 0).Value
                   f.TabControl1.SelectedTab = f.TabPage6
                   f.B_AddA.PerformClick()
                   ' UI.Maker returns the same open default instance and selects the second ship
                   ' on it, so ship A's value is read before the switch.
                   f = UI.Maker("大型福船")
                   f.B_AddB.PerformClick()
                   ' Find with True searches child controls too, so the grid is found wherever it
                   ' sits inside the form.
                   Dim c = CType(f.Controls.Find("DG_contrast", True)(0), DataGridView)
                   ' Row 0 holds the two ship names in columns 1 and 2; the rows below pair
                   ' DG_Pro's label in column 0 with each ship's value.
                   Assert.Equal("轻型卡拉维尔", c.Item(1, 0).Value)
                   Assert.Equal("大型福船", c.Item(2, 0).Value)
                   Assert.Equal(f.DG_Pro.Item(0, 0).Value, c.Item(0, 1).Value)
                   Assert.Equal(a, c.Item(1, 1).Value)
                   Assert.Equal(f.DG_Pro.Item(5, 0).Value, c.Item(2, 1).Value)
                   f.Close()
               End Sub)
    End Sub
End Class
