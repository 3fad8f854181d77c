''' <summary>
''' Lists hulls and shows the rows of the selected hull in the chosen language column, letting a
''' double-click pass the shown text to F_maker's search box.
''' </summary>
Public Class F_hull
    Private Lang As String
    Private Sub F_hull_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Hull查询TableAdapter.Fill(Me.ShipDataSet.hull查询)
        ' Runs before the selection below, so the filter built when the selection changes already
        ' has a language column.
        changeLang(F_menu.CB_Lang.Text)
        LB_hull.SelectedIndex = 0
    End Sub
    Private Sub LB_hull_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LB_hull.SelectedIndexChanged
        ' Rows whose language column holds '※' are left out.
        Hull查询BindingSource.Filter = "船体='" & LB_hull.Text & "' and " & Lang & "<>'※'"
    End Sub
    Sub changeLang(str As String)
        Lang = str
        LB_ship.DisplayMember = Lang
    End Sub
    Private Sub LB_ship_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles LB_ship.MouseDoubleClick
        If F_maker.Visible Then F_maker.TB_search.Text = LB_ship.Text
    End Sub
End Class
