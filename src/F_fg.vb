' Mirrors a seven-row grid into arrays: column 1 edits go to occ_old and column 2 edits go to inv.
' The button derives fz_new from T_fzOld and total investment, computes each row's share increment
' from fz_new, and writes the new shares to column 3. Edits are captured only once Load has filled
' the grid and set isStart.
Imports System.Windows.Forms

Public Class F_fg
    Dim countryName() As String = {"西班牙", "葡萄牙", "威尼斯", "法国", "荷兰", "英国", "土豆"}
    '投资额
    Dim inv(7) As Long
    Dim inv_all As Long
    Dim occ_old(7) As Long '旧占有率
    Dim occ_add(7) As Long '占有率增量
    Dim occ_addAll As Long
    Dim occ_new(7) As Long '新占有率
    Dim occ_newAll As Long
    Dim fz_old As Long
    Dim fz_new As Long
    ''' <summary>
    ''' Stays False while Load fills the grid, so the zeros written there do not reach the arrays
    ''' through CellValueChanged.
    ''' </summary>
    Dim isStart As Boolean
    Private Sub F_fg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '把初始内容填好
        For i = 0 To 6
            Me.DGV.Rows.Add()
            Me.DGV.Item(0, i).Value = Me.countryName(i)
            Me.DGV.Item(1, i).Value = 0
            Me.DGV.Item(2, i).Value = 0
            Me.DGV.Item(3, i).Value = 0
        Next
        '结束初始内容的初始化
        isStart = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.inv_all = 0
        Me.occ_addAll = 0
        Me.occ_newAll = 0
        If Not IsNumeric(Me.T_fzOld.Text) Then
            Me.T_fzOld.Text = 0
        End If
        Me.fz_old = Int(Me.T_fzOld.Text)
        For i = 0 To 6
            inv_all += inv(i)
        Next
        ' Total investment counts at most 100000000; e.g. fz_old 0 and inv_all 50000 give 50000 /
        ' 10000 = 5.
        If inv_all > 100000000 Then
            fz_new = Int(100000000 / (5 * fz_old + 10000) + fz_old)
        Else
            fz_new = Int(inv_all / (5 * fz_old + 10000) + fz_old)
        End If
        Me.T_fzNew.Text = Me.fz_new
        For i = 0 To 6
            ' E.g. fz_new 0 and inv 1000000 give 1000000 / 500000 = 2.
            occ_add(i) = Int(inv(i) / (500 * (fz_new + 1000)))
            occ_addAll += occ_add(i)
            occ_newAll += occ_old(i) + occ_add(i)
        Next
        For i = 0 To 6
            ' Shares totalling under 100 are kept as summed; otherwise each is scaled by 100 /
            ' (100 + occ_addAll) and truncated.
            If occ_newAll < 100 Then
                occ_new(i) = occ_old(i) + occ_add(i)
            Else
                occ_new(i) = Int((occ_old(i) + occ_add(i)) / (100 + occ_addAll) * 100)
            End If
            Me.DGV.Item(3, i).Value = Me.occ_new(i)
        Next
    End Sub

    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick

    End Sub

    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        If Not isStart Then Exit Sub
        Dim ColumnNum, RowNum As Integer
        ' Row and column come from CurrentCell, not from e.
        ColumnNum = Me.DGV.CurrentCell.ColumnIndex
        RowNum = Me.DGV.CurrentCell.RowIndex
        If ColumnNum < 1 Or ColumnNum > 2 Then Exit Sub
        '检查填入的表格内容
        If Not IsNumeric(Me.DGV.CurrentCell.Value) Then
            ' Writing 0 raises this event again, which then stores 0 in the array.
            Me.DGV.CurrentCell.Value = 0
        End If
        If ColumnNum = 1 Then
            Me.occ_old(RowNum) = Me.DGV.CurrentCell.Value
        Else
            Me.inv(RowNum) = Me.DGV.CurrentCell.Value
        End If
    End Sub
End Class
