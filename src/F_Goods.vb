''' <summary>
''' Lists goods and the cities linked to the selected goods, using tables loaded from a typed
''' dataset. The goods list is narrowed in stages. A first list box filters the goods types. The
''' current goods type, the search text and a check box are combined into one goods filter. The
''' current goods row then filters the city-goods table. Every handler that rebuilds these filters
''' checks isStart, so none of them runs until loading has finished.
''' </summary>
Public Class F_Goods
    ''' <summary>
    ''' Stays False until the load handler has filled the tables and set the sort order, so change
    ''' events raised during startup don't build filters too early.
    ''' </summary>
    Private isStart As Boolean
    Private Lang As String

    ''' <summary>
    ''' The chosen language string is used as a column name: it binds the goods grid's first column
    ''' and is the field the load handler sorts on.
    ''' </summary>
    Public Sub changeLang(ByVal str As String)
        Lang = str
        DGV_goods.Columns(0).DataPropertyName = Lang
        reloadColumn(DGV_goods.Columns(0))
    End Sub

    Private Sub F_Goods_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.CityGoodsTableAdapter.Fill(Me.ShipDataSet.cityGoods)
        Me.CityTableAdapter.Fill(Me.ShipDataSet.city)
        Me.GoodsTableAdapter.Fill(Me.ShipDataSet.goods)
        Me.GoodsTypeTableAdapter.Fill(Me.ShipDataSet.goodsType)
        changeLang(F_menu.CB_Lang.Text)
        GoodsBindingSource.Sort = Lang + " ASC"
        CityBindingSource.Sort = Lang + " ASC"
        ' Set before SelectedIndex so that this change, and any type change it causes, already
        ' refilters the goods and cities.
        isStart = True
        LB_type1.SelectedIndex = 0

        updataGoods()
        reflashCity()
    End Sub

    Private Sub LB_type1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LB_type1.SelectedIndexChanged
        If LB_type1.SelectedIndex = 0 Then
            GoodsTypeBindingSource.Filter = ""
        Else
            ' The list index is used as the type code, so index 2 gives "type=2".
            GoodsTypeBindingSource.Filter = "type=" & LB_type1.SelectedIndex
        End If
    End Sub

    Private Sub LB_type2_SelectedValueChanged(sender As Object, e As EventArgs) Handles LB_type2.SelectedValueChanged
        If isStart = True Then
            updataGoods()
            reflashCity()
        End If
    End Sub

    Public Sub updataGoods()
        Dim str As String = ""
        ' The current type's ID, not LB_type2.SelectedValue: under Mono the list box drops its
        ' selection when the type list is refiltered.
        If GoodsTypeBindingSource.Current.row("ID") >= 0 Then
            str = "type=" & GoodsTypeBindingSource.Current.row("ID") & " and "
        End If

        If T_search.Text <> "" Then
            ' With type ID 3 and the search "silk", the filter becomes "type=3 and <Lang>
            ' like'%silk%' and " followed by the 出处 clause.
            str += Lang + " like'%" + EscapeLike(T_search.Text) + "%' and "
        End If

        ' Each branch adds the last clause, so the trailing " and " left by the earlier clauses is
        ' always completed.
        If CB_goodsfliter.Checked = True Then
            str += "出处 like'%交易所%'"
        Else
            str += "出处 <>'无'"
        End If

        GoodsBindingSource.Filter = str
    End Sub

    Public Sub reflashCity()
        If isStart = True Then
            ' An empty goods grid filters to goodsID 0, which replaces the previous goods' city
            ' list.
            If DGV_goods.RowCount < 1 Then
                CityGoodsBindingSource.Filter = "goodsID=0"
            ElseIf GoodsBindingSource.Count >= 1 Then
                Dim goodsID As Long = GoodsBindingSource.Current.row("ID")
                CityGoodsBindingSource.Filter = "goodsID=" & goodsID
            End If
        End If
    End Sub

    Private Sub DGV_goods_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_goods.CellClick
        reflashCity()
    End Sub

    Private Sub DGV_goods_KeyUp(sender As Object, e As KeyEventArgs) Handles DGV_goods.KeyUp
        reflashCity()
    End Sub

    Private Sub CB_goodsfliter_CheckedChanged(sender As Object, e As EventArgs) Handles CB_goodsfliter.CheckedChanged
        If isStart = True Then
            updataGoods()
            reflashCity()
        End If
    End Sub

    Private Sub T_search_TextChanged(sender As Object, e As EventArgs) Handles T_search.TextChanged
        If isStart = True Then
            updataGoods()
            reflashCity()
        End If
    End Sub

    Private Sub DGV_city_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_city.CellMouseDoubleClick
        ' Column 0 of the clicked city row is copied into the world form's search box.
        If DGV_city.RowCount < 1 Then Return
        Dim city As String = DGV_city.Item(0, DGV_city.CurrentCell.RowIndex).Value
        If city = "" Then Return
        F_world.Visible = True
        F_world.TB_search.Text = city
    End Sub

    Private Sub LB_type2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LB_type2.SelectedIndexChanged

    End Sub

    Private Sub DGV_goods_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_goods.CellContentClick

    End Sub
End Class
