''' <summary>
''' Loads the work table into the grid and narrows it by the choices in three combo boxes, with
''' changeFilter rebuilding the whole filter on each selection change. Double-clicking a row sends
''' that row's tool text to F_quest and shows that form.
''' </summary>
Public Class F_work
    Private Sub F_work_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WorkTableAdapter.Fill(Me.ShipDataSet.work)
        ' The starting filter hides rows with an empty 分类, the same base condition changeFilter
        ' always keeps.
        WorkBindingSource.Filter = "分类<>''"
    End Sub

    Private Sub CB_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_type.SelectedIndexChanged, CB_proSkill.SelectedIndexChanged, CB_skill.SelectedIndexChanged
        changeFilter()
    End Sub

    Public Sub changeFilter()
        Dim filtertext As String = "分类<>''"
        ' Index 0 counts as no selection, so only a later entry appends a condition.
        If CB_type.SelectedIndex > 0 Then
            filtertext = filtertext + " and 分类='" + CB_type.Text + "'"
        End If
        If CB_proSkill.SelectedIndex > 0 Then
            filtertext = filtertext + " and 专业='" + CB_proSkill.Text + "'"
        End If
        If CB_skill.SelectedIndex > 0 Then
            ' The like pattern matches the chosen text anywhere inside 优待.
            filtertext = filtertext + " and 优待 like '%" + CB_skill.Text + "%'"
        End If
        WorkBindingSource.Filter = filtertext
    End Sub

    Private Sub DGV_work_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_work.CellContentClick

    End Sub

    'When user double clicks on which tool they would like to see.
    Private Sub DGV_work_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_work.CellMouseDoubleClick
        'Return if no rows present.
        If DGV_work.RowCount < 1 Then
            Return
        End If
        ' The tool is read from the binding source's current row, not from the clicked cell's
        ' coordinates.
        Dim tooltext As String = WorkBindingSource.Current.row("转职道具").ToString() 'get 1st tool
        If tooltext = "" Then
            Return 'return silently if no tool name(not their job)
        End If
        F_quest.Visible = True
        F_quest.T_getTool.Text = tooltext
    End Sub
End Class
