''' <summary>
''' A form that shows legacy themes, each theme's pieces and a seven-row detail table. Selecting a
''' theme reloads pieces and detail and filters both to that theme's ID. Ticking 有效 on pieces
''' recolours the rows and recomputes the share of each of the seven direction columns in the detail
''' grid. The save and clear buttons write the 有效 flags back through LegacyPiecesTableAdapter and
''' then refill. Pieces live in ShipDataSet1 while detail and themes live in ShipDataSet.
''' Double-clicks open the quest and equipment forms with search text filled in.
''' </summary>
Public Class F_legacy
    Dim Lang As String

    Private Sub F_Legacy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The save checkbox starts unchecked so the save button starts disabled;
        ' CB_SaveToDB_CheckedChanged keeps the two in step from then on.
        CB_SaveToDB.Checked = False
        BtnSaveCurrentTheme.Enabled = False
        ChangeLang(F_menu.CB_Lang.Text)

        LegacyPiecesTableAdapter.Fill(ShipDataSet1.LegacyPieces)
        LegacyDetailTableAdapter.Fill(ShipDataSet.LegacyDetail)
        LegacyThemeTableAdapter.Fill(ShipDataSet.LegacyTheme)
        RefreshLegacyPiecesAndDetail()
    End Sub

    ' 切换语言时更新数据绑定
    Public Sub ChangeLang(str As String)
        ' 定义一个字典，映射语言文本到相应的列名
        Dim langColumnMap As New Dictionary(Of String, String) From {
            {"中文", "中文"},
            {"繁体", "繁体"},
            {"日文", "日文"},
            {"EN", "EN"}
        }

        ' 检查字典中是否存在该语言
        If langColumnMap.ContainsKey(str) Then
            ' 更新 DataGridView 列的 DataPropertyName
            DGV_LegacyTheme.Columns("名称").DataPropertyName = langColumnMap(str)
            ' The language text doubles as the column name, so both name columns bind to the
            ' column called after the chosen language; an unknown text leaves both bindings
            ' unchanged.
            DGV_LegacyPieces.Columns("名称1").DataPropertyName = langColumnMap(str)
            reloadColumn(DGV_LegacyTheme.Columns("名称"))
            reloadColumn(DGV_LegacyPieces.Columns("名称1"))
        End If
    End Sub

    Private Sub CB_SaveToDB_CheckedChanged(sender As Object, e As EventArgs) Handles CB_SaveToDB.CheckedChanged
        BtnSaveCurrentTheme.Enabled = CB_SaveToDB.Checked
    End Sub

    Private Sub DGV_LegacyPieces_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DGV_LegacyPieces.CurrentCellDirtyStateChanged
        ' A checkbox edit normally stays pending until the cell loses focus, so committing it here
        ' makes CellValueChanged fire as soon as the box toggles.
        If DGV_LegacyPieces.CurrentCell.OwningColumn.Name = "有效" AndAlso DGV_LegacyPieces.IsCurrentCellDirty Then
            DGV_LegacyPieces.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ' Mono's DataGridView never raises CurrentCellDirtyStateChanged, so a click on a 有效 box is also
    ' committed here, once the box has toggled.
    Private Sub DGV_LegacyPieces_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_LegacyPieces.CellContentClick
        If DGV_LegacyPieces.Columns(e.ColumnIndex).Name = "有效" Then DGV_LegacyPieces.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub DGV_LegacyPieces_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_LegacyPieces.CellValueChanged
        ' Only 有效 triggers a refresh, so edits to the direction columns do not recolour rows or
        ' change the probabilities until the next refresh.
        If DGV_LegacyPieces.Columns(e.ColumnIndex).Name = "有效" Then
            RefreshLegacyPiecesAndDetail()
        End If
    End Sub

    ''' <summary>
    ''' Lower direction sums get stronger green: a sum of 15 gives (50,205,50), 25 gives
    ''' (144,238,144), 35 gives (200,235,200), and anything above 40 stays white.
    ''' </summary>
    Private Function GetRowColor(sumVal As Double) As Color
        Select Case sumVal
            Case Is <= 20
                Return Color.FromArgb(50, 205, 50)
            Case Is <= 30
                Return Color.FromArgb(144, 238, 144)
            Case Is <= 40
                Return Color.FromArgb(200, 235, 200)
            Case Else
                Return Color.White
        End Select
    End Function

    Private Function CellToDouble(value As Object) As Double
        ' Empty or DBNull cells count as 0, so blank direction cells add nothing instead of making
        ' CDbl throw.
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Return CDbl(value)
    End Function

    Private Sub RefreshLegacyPiecesAndDetail()
        ' Seven slots, indexed 0 to 6 in the order 正中, 正上, 右上, 右下, 正下, 左下, 左上; detail rows 0 to 6
        ' are read in that same order.
        Dim total(6) As Double
        Dim validCount As Integer = 0

        For Each row As DataGridViewRow In DGV_LegacyPieces.Rows
            If Not row.IsNewRow Then
                Dim isValid = Convert.ToBoolean(If(row.Cells("有效").Value, False))
                Dim sumVal = CellToDouble(row.Cells("正中").Value) +
                            CellToDouble(row.Cells("正上").Value) +
                            CellToDouble(row.Cells("右上").Value) +
                            CellToDouble(row.Cells("右下").Value) +
                            CellToDouble(row.Cells("正下").Value) +
                            CellToDouble(row.Cells("左下").Value) +
                            CellToDouble(row.Cells("左上").Value)

                ' Row colour comes from every piece, ticked or not; only the totals are limited to
                ' ticked pieces.
                row.DefaultCellStyle.BackColor = GetRowColor(sumVal)

                If isValid Then
                    validCount += 1
                    total(0) += CellToDouble(row.Cells("正中").Value)
                    total(1) += CellToDouble(row.Cells("正上").Value)
                    total(2) += CellToDouble(row.Cells("右上").Value)
                    total(3) += CellToDouble(row.Cells("右下").Value)
                    total(4) += CellToDouble(row.Cells("正下").Value)
                    total(5) += CellToDouble(row.Cells("左下").Value)
                    total(6) += CellToDouble(row.Cells("左上").Value)
                End If
            End If
        Next

        ' A second pass is needed because the locking rule depends on validCount, which is only
        ' known once every row has been counted.
        For Each row As DataGridViewRow In DGV_LegacyPieces.Rows
            If Not row.IsNewRow Then
                Dim isValid = Convert.ToBoolean(If(row.Cells("有效").Value, False))
                ' This caps ticks at seven: once seven rows are ticked, every unticked box turns
                ' read-only and grey, while ticked boxes stay editable so they can be unticked.
                row.Cells("有效").ReadOnly = validCount >= 7 AndAlso Not isValid
                row.Cells("有效").Style.BackColor = If(row.Cells("有效").ReadOnly, Color.LightGray, Color.White)
            End If
        Next

        Dim sumSelected = total.Sum()

        ' This guards the division below; ticking no rows, or only rows whose direction cells are
        ' all zero, blanks the detail column instead.
        If validCount > 0 AndAlso sumSelected > 0 Then
            ' Worked example: totals 2,1,1,0,0,0,0 give a sum of 4, so the shares are 50.00%,
            ' 25.00%, 25.00% and 0.00% for the rest under the P2 format.
            Dim probabilities = total.Select(Function(s) s / sumSelected).ToArray()

            For i = 0 To 6
                ' This needs DGV_LegacyDetail to hold at least seven rows, one per direction in
                ' the totals order; fewer rows make Rows(i) throw.
                DGV_LegacyDetail.Rows(i).Cells("概率").Value = probabilities(i).ToString("P2")
            Next

            ' minIndexes holds the indexes of the three largest shares. OrderByDescending is
            ' stable, so ties keep the lower index; in the example above this gives 0, 1 and 2.
            Dim minIndexes = probabilities.Select(Function(val, idx) New With {.Value = val, .Index = idx}).OrderByDescending(Function(x) x.Value).Take(3).Select(Function(x) x.Index).ToList()

            For idx = 0 To 6
                Dim row = DGV_LegacyDetail.Rows(idx)
                If minIndexes.Contains(idx) Then
                    row.DefaultCellStyle.BackColor = Color.LightYellow
                    row.DefaultCellStyle.Font = New Font(DGV_LegacyDetail.Font, FontStyle.Bold)
                Else
                    row.DefaultCellStyle.BackColor = Color.White
                    row.DefaultCellStyle.Font = DGV_LegacyDetail.Font
                End If
            Next
        Else
            ' With nothing to show, all seven rows lose their text, highlight and bold font.
            For j = 0 To 6
                Dim row = DGV_LegacyDetail.Rows(j)
                row.Cells("概率").Value = ""
                row.DefaultCellStyle.BackColor = Color.White
                row.DefaultCellStyle.Font = DGV_LegacyDetail.Font
            Next
        End If

        ' Clearing the selection keeps the default selection colour from hiding the yellow
        ' highlight.
        DGV_LegacyDetail.ClearSelection()
    End Sub

    Private Sub LegacyThemeBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles LegacyThemeBindingSource.CurrentChanged
        Dim row = TryCast(LegacyThemeBindingSource.Current, DataRowView)

        If row IsNot Nothing Then
            ' CInt throws if the theme's ID is DBNull.
            Dim themeId As Integer = CInt(row("ID"))
            ' Both tables are reloaded from the database before the filter is applied, so the
            ' grids show stored flags for the newly selected theme.
            LegacyDetailTableAdapter.Fill(ShipDataSet.LegacyDetail)
            LegacyPiecesTableAdapter.Fill(ShipDataSet1.LegacyPieces)
            LegacyDetailBindingSource.Filter = $"主题ID={themeId}"
            LegacyPiecesBindingSource.Filter = $"主题ID={themeId}"
            ' ResetBindings(False) makes the bound grids reread their rows without rebuilding
            ' columns; the refresh afterwards recomputes colours and shares for the new row set.
            LegacyDetailBindingSource.ResetBindings(False)
            LegacyPiecesBindingSource.ResetBindings(False)

            DGV_LegacyDetail.ClearSelection()
            DGV_LegacyPieces.ClearSelection()
            RefreshLegacyPiecesAndDetail()
        End If
    End Sub

    Private Sub BtnSaveCurrentTheme_Click(sender As Object, e As EventArgs) Handles BtnSaveCurrentTheme.Click
        ' This repeats the check the disabled button already enforces, in case the click arrives
        ' while the box is unchecked.
        If CB_SaveToDB.Checked = False Then
            MessageBox.Show("请先勾选保存到数据库选项。", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim row = TryCast(LegacyThemeBindingSource.Current, DataRowView)
            If row IsNot Nothing Then
                Dim themeId As Integer = CInt(row("ID"))
                For Each gridRow As DataGridViewRow In DGV_LegacyPieces.Rows
                    If Not gridRow.IsNewRow AndAlso CInt(gridRow.Cells("主题ID").Value) = themeId Then
                        ' This copies each grid value into the underlying DataRow so the adapter
                        ' sees the change even if the grid edit was never pushed through.
                        CType(gridRow.DataBoundItem, DataRowView).Row("有效") = gridRow.Cells("有效").Value
                    End If
                Next

                ' Validate ends any open cell edit and EndEdit commits the binding source's
                ' pending row. Update then writes every changed row of LegacyPieces, not just this
                ' theme's rows.
                Me.Validate()
                LegacyPiecesBindingSource.EndEdit()
                LegacyPiecesTableAdapter.Update(ShipDataSet1.LegacyPieces)

                MessageBox.Show("当前主题碎片已保存到数据库。", "成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub BtnClearCurrentTheme_Click(sender As Object, e As EventArgs) Handles BtnClearCurrentTheme.Click
        Dim row = TryCast(LegacyThemeBindingSource.Current, DataRowView)
        If row IsNot Nothing Then
            Dim themeId As Integer = CInt(row("ID"))
            ' DataTable.Select matches against the whole table, independent of the grid's filter,
            ' so it finds all of this theme's rows.
            Dim dataRows = ShipDataSet1.LegacyPieces.Select($"主题ID={themeId}")

            For Each dr As DataRow In dataRows
                dr("有效") = False
            Next

            Me.Validate()
            LegacyPiecesBindingSource.EndEdit()
            LegacyPiecesTableAdapter.Update(ShipDataSet1.LegacyPieces)

            ' After saving, both tables are refilled and the same theme filter is reapplied so the
            ' grids show what the database now holds.
            LegacyDetailTableAdapter.Fill(ShipDataSet.LegacyDetail)
            LegacyPiecesTableAdapter.Fill(ShipDataSet1.LegacyPieces)
            LegacyDetailBindingSource.Filter = $"主题ID={themeId}"
            LegacyPiecesBindingSource.Filter = $"主题ID={themeId}"

            RefreshLegacyPiecesAndDetail()
        End If
    End Sub

    Private Sub BtnClearAllThemes_Click(sender As Object, e As EventArgs) Handles BtnClearAllThemes.Click
        ' Every piece of every theme is unticked and saved at once, with no confirmation prompt.
        For Each dr As DataRow In ShipDataSet1.LegacyPieces.Rows
            dr("有效") = False
        Next

        Me.Validate()
        LegacyPiecesBindingSource.EndEdit()
        LegacyPiecesTableAdapter.Update(ShipDataSet1.LegacyPieces)
        ' The existing binding filter is kept, so after the refill the grids still show the theme
        ' that was current before.
        LegacyPiecesTableAdapter.Fill(ShipDataSet1.LegacyPieces)
        LegacyDetailTableAdapter.Fill(ShipDataSet.LegacyDetail)

        RefreshLegacyPiecesAndDetail()
    End Sub

    ' 重置查询任务的表单
    Private Sub ResetQuestForm()
        ' Each combo box must hold at least one item, or setting SelectedIndex to 0 throws.
        With F_quest
            .CB_type.SelectedIndex = 0
            .CB_type2.SelectedIndex = 0
            .CB_city.SelectedIndex = 0
            .CB_star.SelectedIndex = 0
            .CB_findingType.SelectedIndex = 0
            .CB_skill.SelectedIndex = 0
            .CB_skillLV.SelectedIndex = 0
            .T_searchName.Text = ""
            .T_searchFinding.Text = ""
        End With
    End Sub

    ' 显示任务查询窗口
    Private Sub ShowQuestForm(Optional name As String = "", Optional finding As String = "")
        With F_quest
            If Not .Visible Then .Visible = True
            ' The reset has to come before the assignments below, or it would wipe the texts
            ' passed in.
            ResetQuestForm()
            .T_searchName.Text = name
            .T_searchFinding.Text = finding
        End With
    End Sub

    ' 主题表格双击事件，显示任务查询窗口
    Private Sub DGV_LegacyTheme_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_LegacyTheme.CellMouseDoubleClick
        ' This returns early on an empty grid so that Current is never read while there is no row.
        If DGV_LegacyTheme.RowCount < 1 Then Return
        Dim selectQuestName As String = LegacyThemeBindingSource.Current.row("解锁任务")
        ShowQuestForm(selectQuestName)
    End Sub

    ' 固有奖励表格双击事件，处理前提条件及成品列点击
    Private Sub DGV_LegacyDetail_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_LegacyDetail.CellMouseDoubleClick
        ' A double-click on a header gives a RowIndex of -1, which is ignored here.
        If DGV_LegacyDetail.RowCount < 1 OrElse e.RowIndex < 0 Then Return

        Select Case DGV_LegacyDetail.Columns(e.ColumnIndex).Name
            Case "前提条件"
                Dim selectRowName = Convert.ToString(DGV_LegacyDetail.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                ShowQuestForm("", selectRowName)
            Case "成品"
                ' The item ID is read from the binding source's current row rather than from
                ' e.RowIndex.
                Dim selectItemId = Convert.ToString(LegacyDetailBindingSource.Current.row("成品ID"))
                Dim categoryCode As Long

                ' The equipment form opens only for a non-blank ID other than "0" whose first two
                ' characters parse to a number below 6. For example, "0312" gives 3 and opens it,
                ' "0712" gives 7 and does not, and "5" is too short.
                If Not String.IsNullOrWhiteSpace(selectItemId) AndAlso selectItemId <> "0" AndAlso selectItemId.Length >= 2 AndAlso
                    Long.TryParse(selectItemId.Substring(0, 2), categoryCode) AndAlso categoryCode < 6 Then
                    If Not F_equip.Visible Then F_equip.Visible = True
                    F_equip.T_search.Text = selectItemId
                End If
        End Select
    End Sub
End Class
