Public Class F_cityShop
    Dim Lang As String
    Public Sub changeLang(str As String)
        Lang = str
        LB_city.DisplayMember = Lang
        ' Lang is a column suffix, e.g. "中文" binds "items_中文".
        DGV_items.Columns(0).DataPropertyName = "items_" + Lang
        DGV_items.Columns(1).DataPropertyName = "itemType_" + Lang
        DGV_items.Columns(2).DataPropertyName = "city_" + Lang
        For i As Integer = 0 To 2
            reloadColumn(DGV_items.Columns(i))
        Next
    End Sub

    Private Sub F_cityShop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ItemShop_查询TableAdapter.Fill(ShipDataSet.itemShop_查询)
        CityTableAdapter.Fill(ShipDataSet.city)

        changeLang(F_menu.CB_Lang.Text)

        CityBindingSource.Filter = "type<6"
        ' The current city's ID, here and below, not LB_city.SelectedValue: under Mono the list box
        ' drops its selection when the city list is filled or refiltered.
        ItemShop查询BindingSource.Filter = "cityID=" & CityBindingSource.Current.row("ID")

    End Sub


    Private Sub CityBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles CityBindingSource.CurrentChanged
        If CityBindingSource.Count >= 1 Then
            ItemShop查询BindingSource.Filter = "cityID=" & CityBindingSource.Current.row("ID")
        Else
            ItemShop查询BindingSource.Filter = "cityID=0"
        End If
    End Sub

    Sub changeCityFilter()
        ' Clearing the box leaves the last city filter in place.
        If T_city.Text <> "" Then
            Dim cityText As String = EscapeLike(T_city.Text)
            ' Single quotes are doubled to stay literal in the filter. type<6 limits both the initials
            ' and the name match.
            setFilter(CityBindingSource, " (type<6 and (缩写 like '" & UCase(cityText) & "%' OR " & Lang & " like '%" & cityText & "%'))")

        End If
    End Sub

    Sub changeItemFilter()
        If T_item.Text <> "" Then
            ' This replaces the city filter, so matches come from every city, not the selected
            ' one.
            ItemShop查询BindingSource.Filter = "items_" & Lang & " like '%" & EscapeLike(T_item.Text) & "%'"

        Else
            ' The current city's items, or none when no city is listed.
            CityBindingSource_CurrentChanged(CityBindingSource, EventArgs.Empty)
        End If
    End Sub

    Private Sub T_city_TextChanged(sender As Object, e As EventArgs) Handles T_city.TextChanged
        changeCityFilter()
    End Sub

    Private Sub T_item_TextChanged(sender As Object, e As EventArgs) Handles T_item.TextChanged
        changeItemFilter()
    End Sub

    Private Sub LB_city_MouseClick(sender As Object, e As MouseEventArgs) Handles LB_city.MouseClick
        If CityBindingSource.Count >= 1 Then
            ItemShop查询BindingSource.Filter = "cityID=" & CityBindingSource.Current.row("ID")
        End If
    End Sub

    ' Handles CellDoubleClick: Mono's grid never raises CellContentDoubleClick.
    Private Sub DGV_items_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_items.CellDoubleClick
        If ItemShop查询BindingSource.Count >= 1 Then
            ' Only the name column, index 0, opens the equipment search.
            If e.ColumnIndex <= 0 Then
                ' Rows with type below 6 are treated as equipment.
                If ItemShop查询BindingSource.Current.row("type") < 6 Then
                    If F_equip.Visible = False Then
                        F_equip.Visible = True
                    End If
                    F_equip.T_search.Text = ItemShop查询BindingSource.Current.row("items_" & Lang)
                End If
            End If
        End If
    End Sub
End Class
