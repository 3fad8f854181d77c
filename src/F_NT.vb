''' <summary>
''' A form that totals the selected buildings into five values, filters the goods table against
''' those totals, and ranks nine goods categories by weighted scores. Load fills both tables, gives
''' every building a count of 1 and copies the counts and ticks into arrays indexed by building ID.
''' After load, edits to a count, clicks on a tick box and changes of town each lead to
''' getDataTotal, which does the whole recalculation. The start flag keeps the handlers from
''' recalculating until Load has finished.
''' </summary>
Public Class F_NT
    ''' <summary>
    ''' buildTotalNUM is the sum of the counts of ticked buildings; the two limits are set by
    ''' getLimit from the first total.
    ''' </summary>
    Dim buildTotalNUM, goodNUM, buildNUM_limit, goodNUM_limit As Long
    Dim start As Boolean
    ''' <summary>
    ''' builtState and builtNUM are indexed by building ID, so every ID must lie in 0..100;
    ''' dataTotal uses only indexes 0..4.
    ''' </summary>
    Dim builtState(100) As Boolean, builtNUM(100), dataTotal(5), sortData(8) As Long
    ''' <summary>
    ''' goodEnable decides which of the nine sortData scores are computed; per holds each score's
    ''' share in percent.
    ''' </summary>
    Dim goodEnable(8) As Boolean, per(10) As Double

    Private Sub F_NT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NT_goodTableAdapter.Fill(ShipDataSet.NT_good)
        NT_buildTableAdapter.Fill(ShipDataSet.NT_build)
        NTbuildBindingSource.Sort = "类型,中文 asc"

        ' This may raise CB_town_SelectedIndexChanged, but start is still False, so nothing is
        ' recalculated.
        CB_town.SelectedIndex = 0
        ' DGV_total has a single row; DGV_sort has nine rows whose first column numbers the
        ' categories 1 to 9.
        DGV_total.Rows.Add()
        DGV_total.ClearSelection()
        For i = 0 To 8
            DGV_sort.Rows.Add()
            DGV_sort.Item(0, i).Value = i + 1
        Next
        DGV_sort.ClearSelection()

        ' Every building starts with a count of 1, mirrored into builtNUM by ID, and its tick from
        ' 有效 into builtState. start is set only afterwards so these edits do not trigger
        ' recalculation during load.
        For i = 0 To DGV_build.Rows.Count - 1
            DGV_build.Item(3, i).Value = 1
            builtNUM(DGV_build.Item(0, i).Value) = 1
            builtState(DGV_build.Item(0, i).Value) = DGV_build.Item(2, i).Value
        Next
        start = True
    End Sub
    ''' <summary>
    ''' There are two separate tier tables driven by the same value, with boundaries that differ by
    ''' one: p = 250 gives 20 builds (not below 250) but 5 goods (below 251). A negative p falls
    ''' into the lowest tiers.
    ''' </summary>
    Sub getLimit(p As Long)
        Select Case p
            Case < 100
                buildNUM_limit = 10
            Case < 250
                buildNUM_limit = 15
            Case < 400
                buildNUM_limit = 20
            Case < 600
                buildNUM_limit = 25
            Case < 900
                buildNUM_limit = 30
            Case < 1300
                buildNUM_limit = 35
            Case < 1800
                buildNUM_limit = 40
            Case < 2400
                buildNUM_limit = 45
            Case Else
                buildNUM_limit = 50
        End Select
        Select Case p
            Case < 251
                goodNUM_limit = 5
            Case < 475
                goodNUM_limit = 7
            Case < 1001
                goodNUM_limit = 8
            Case < 1301
                goodNUM_limit = 9
            Case Else
                goodNUM_limit = 10
        End Select
    End Sub
    ''' <summary>
    ''' Reads the counts straight from the grid rather than from builtNUM.
    ''' </summary>
    Sub getBuildTotalNUM()
        buildTotalNUM = 0
        For i = 0 To DGV_build.Rows.Count - 1
            If DGV_build.Item(2, i).Value = True Then
                buildTotalNUM += DGV_build.Item(3, i).Value
            End If
        Next
    End Sub
    ''' <summary>
    ''' This is the single recalculation path used by every handler; all later steps depend on the
    ''' sums built here.
    ''' </summary>
    Sub getDataTotal()
        For i = 0 To 4
            dataTotal(i) = 0
        Next
        For i = 0 To DGV_build.Rows.Count - 1
            ' Each ticked row adds its count times its per-unit values. For example, count 2 with
            ' 3 in column 5 adds 6 to dataTotal(1).
            If DGV_build.Item(2, i).Value Then
                dataTotal(0) += DGV_build.Item(3, i).Value * DGV_build.Item(9, i).Value '所需人口
                dataTotal(1) += DGV_build.Item(3, i).Value * DGV_build.Item(5, i).Value '农业值
                dataTotal(2) += DGV_build.Item(3, i).Value * DGV_build.Item(6, i).Value '生产值
                dataTotal(3) += DGV_build.Item(3, i).Value * DGV_build.Item(7, i).Value '技术值
                dataTotal(4) += DGV_build.Item(3, i).Value * DGV_build.Item(8, i).Value '文明值

            End If
        Next
        For i = 0 To 4
            DGV_total.Item(i + 2, 0).Value = dataTotal(i)
        Next
        ' Keeps goods whose five requirements are all within the totals and whose town flag column
        ' is set; town index 0 selects column c1.
        NTgoodBindingSource.Filter = "所需人口<=" & dataTotal(0) & " and 农业值<=" & dataTotal(1) & " and 生产值<=" & dataTotal(2) & " and 技术值<=" & dataTotal(3) & " and 文明值<=" & dataTotal(4) & " and c" & CB_town.SelectedIndex + 1 & "=true"
        getBuildTotalNUM()
        ' Both limits follow the column 9 total, dataTotal(0).
        getLimit(dataTotal(0))

        DGV_total.Item(0, 0).Value = buildTotalNUM & "/" & buildNUM_limit
        ' Counts the goods that remain after the filter above.
        DGV_total.Item(1, 0).Value = NTgoodBindingSource.Count & "/" & goodNUM_limit

        ' These are reset on every pass, so a category that becomes disabled shows a score of 0.
        For i = 0 To 8
            sortData(i) = 0
            goodEnable(i) = False
        Next

        ' A building counts only if it is ticked and its count is above 0; the two handlers keep
        ' these arrays in step with the grid.
        If (builtState(17) And builtNUM(17) > 0) Or (builtState(63) And builtNUM(63) > 0) Then
            goodEnable(0) = True
            goodEnable(1) = True
            goodEnable(3) = True
            '烤烟弗 烟草
            '小麦 小麦荞麦
            '苹果 苹果 葡萄 葡萄
        End If
        If builtState(19) And builtNUM(19) > 0 Then
            goodEnable(2) = True
            '羊毛 布料
        End If
        If (builtState(20) And builtNUM(20) > 0) Or (builtState(64) And builtNUM(64) > 0) Then
            goodEnable(4) = True
            '铁 铁匠 有铁
        End If
        ' Categories 5 to 7 need the same condition as category 4, plus building 18.
        If ((builtState(20) And builtNUM(20) > 0) Or (builtState(64) And builtNUM(64) > 0)) And (builtState(18) And builtNUM(18) > 0) Then
            goodEnable(5) = True
            goodEnable(6) = True
            goodEnable(7) = True
            '铁 铁匠 铁 矿山 有铁
        End If
        ' Category 8 needs 45 or 55, plus 46, plus at least one of 48 to 53.
        If (((builtState(45) And builtNUM(45) > 0) Or (builtState(55) And builtNUM(55) > 0)) And
          (builtState(46) And builtNUM(46) > 0) And
          ((builtState(48) And builtNUM(48) > 0) Or (builtState(49) And builtNUM(49) > 0) Or (builtState(50) And builtNUM(50) > 0) Or (builtState(51) And builtNUM(51) > 0) Or (builtState(52) And builtNUM(52) > 0) Or (builtState(53) And builtNUM(53) > 0))) Then
            goodEnable(8) = True
            '船厂 船厂 银行 银行 书库
        End If

        Dim sumALL As Long = 0
        ' Each score is a weighted sum of totals. For example, dataTotal(1) = 10 and dataTotal(3)
        ' = 4 give sortData(1) = 24.
        If goodEnable(0) Then sortData(0) = dataTotal(1) * 3
        If (goodEnable(1)) Then sortData(1) = dataTotal(1) * 2 + dataTotal(3)
        If (goodEnable(2)) Then sortData(2) = dataTotal(1) * 2 + dataTotal(4)
        If (goodEnable(3)) Then sortData(3) = dataTotal(1) + dataTotal(3) + dataTotal(4)
        If (goodEnable(4)) Then sortData(4) = dataTotal(2) * 3
        If (goodEnable(5)) Then sortData(5) = dataTotal(2) * 2 + dataTotal(3)
        If (goodEnable(6)) Then sortData(6) = dataTotal(2) * 2 + dataTotal(4)
        If (goodEnable(7)) Then sortData(7) = dataTotal(2) + dataTotal(3) + dataTotal(4)
        ' CLng rounds half to even, so (3 + 4) * 1.5 = 10.5 becomes 10.
        If (goodEnable(8)) Then sortData(8) = CLng((dataTotal(3) + dataTotal(4)) * 1.5)

        For i = 0 To 8
            sumALL += sortData(i)
        Next

        For i = 0 To 8
            ' The number is rewritten on every pass because the sort below reorders the rows.
            DGV_sort.Item(0, i).Value = i + 1
            DGV_sort.Item(1, i).Value = sortData(i)
            ' If no category is enabled, or all scores are 0, this avoids dividing by zero.
            If sumALL > 0 Then
                ' Format yields text that is converted back to Double. For example, 24 / 80 gives
                ' "30.00", which becomes 30.
                per(i) = Format(sortData(i) / sumALL * 100, "0.00")
            Else
                per(i) = 0
            End If
            DGV_sort.Item(2, i).Value = per(i) & "%"
        Next

        DGV_sort.Sort(DGV_sort.Columns(1), System.ComponentModel.ListSortDirection.Descending)

    End Sub

    ''' <summary>
    ''' Clearing the selection keeps these grids display-only.
    ''' </summary>
    Private Sub DGV_total_SelectionChanged(sender As Object, e As EventArgs) Handles DGV_total.SelectionChanged
        DGV_total.ClearSelection()
    End Sub

    Private Sub DGV_sort_SelectionChanged(sender As Object, e As EventArgs) Handles DGV_sort.SelectionChanged
        DGV_sort.ClearSelection()
    End Sub

    Private Sub DGV_build_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_build.CellValueChanged
        If (start) Then
            If (DGV_build.CurrentCell.ColumnIndex = 3) Then
                Dim ID As Object
                ' The ID is taken from the binding source's current row, which is taken to be the
                ' row being edited.
                ID = NTbuildBindingSource.Current.row("ID")
                If (Not IsNumeric(DGV_build.CurrentCell.Value)) Then
                    ' This assignment raises CellValueChanged again; the nested call stores 0, so
                    ' the outer call then finds no change.
                    DGV_build.CurrentCell.Value = 0
                End If
                Dim d As Long
                d = DGV_build.CurrentCell.Value
                ' A recalculation happens only when the count really changes and the building is
                ' ticked, since unticked rows add nothing.
                If (builtNUM(ID) <> d) Then
                    builtNUM(ID) = d
                    If builtState(ID) Then getDataTotal()
                End If
            End If
        End If
    End Sub

    Private Sub DGV_build_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_build.CellContentClick


        ' Only the tick-box column is handled; header clicks have RowIndex -1.
        If (e.ColumnIndex = 2 And e.RowIndex >= 0) Then
            ' EndEdit commits the click, so CurrentCell.Value holds the new state rather than the
            ' old one.
            DGV_build.EndEdit()
            Dim state As Boolean = DGV_build.CurrentCell.Value
            Dim row As Long = e.RowIndex
            Dim col As Long = e.ColumnIndex

            Dim ID As Object
            ID = NTbuildBindingSource.Current.row("ID")
            If (builtState(ID) <> state) Then
                builtState(ID) = state
                getDataTotal()
            End If

        End If
    End Sub

    Private Sub DGV_good_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_good.CellContentClick

    End Sub

    ''' <summary>
    ''' Double-clicking toggles a highlight that only marks a row and is used in no calculation.
    ''' </summary>
    Private Sub DGV_good_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_good.CellDoubleClick
        If (DGV_good.CurrentRow.DefaultCellStyle.BackColor = Color.GreenYellow) Then
            DGV_good.CurrentRow.DefaultCellStyle.BackColor = Color.White
        Else
            DGV_good.CurrentRow.DefaultCellStyle.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub CB_town_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_town.SelectedIndexChanged
        ' A town change alters only the town column used by the goods filter, but the whole
        ' recalculation is rerun.
        If (start) Then
            getDataTotal()
        End If

    End Sub
End Class
