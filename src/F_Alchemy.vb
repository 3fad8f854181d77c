''' <summary>
''' Lists alchemy records in a grid and narrows them by a combo box and two search boxes. Loading
''' fills the table and selects the first combo entry; any of the three controls changing rebuilds
''' one AND-joined filter, and double-clicking a row may open the equipment form searched on its
''' product ID.
''' </summary>
Public Class F_Alchemy

    Private Lang As String
    Private isStart As Boolean '是否初始化完成


    '初始化
    Private Sub F_Alchemy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AlchemyTableAdapter.Fill(Me.ShipDataSet.Alchemy)
        CB_Alchemy.SelectedIndex = 0

    End Sub

    Private Sub CB_Alchemy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Alchemy.SelectedIndexChanged, T_Msearch.TextChanged, T_search.TextChanged
        changeFilter()
    End Sub

    Public Sub changeFilter()
        Dim myFilter As String = ""
        ' Index 0 adds no condition, so choosing it drops the policy filter.
        If CB_Alchemy.SelectedIndex > 0 Then
            ' Single quotes are doubled so the combo text stays inside the filter's string
            ' literal.
            myFilter = "变性方针 LIKE '%" & CB_Alchemy.Text.Replace("'", "''") & "%'"
        End If
        If T_Msearch.Text.Trim <> "" Then
            If myFilter <> "" Then
                myFilter = myFilter & " AND "
            End If
            myFilter = myFilter & "基本素材名称（对象） LIKE '%" & EscapeLike(T_Msearch.Text) & "%'"
        End If
        If T_search.Text.Trim <> "" Then
            If myFilter <> "" Then
                myFilter = myFilter & " AND "
            End If
            myFilter = myFilter & "成品 LIKE '%" & EscapeLike(T_search.Text) & "%'"
        End If
        setFilter(AlchemyBindingSource, myFilter)
    End Sub

    ' CellDoubleClick: Mono never raises CellContentDoubleClick for a mouse double-click.
    Private Sub DGV_Alchemy_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Alchemy.CellDoubleClick
        If AlchemyBindingSource.Current Is Nothing Then Exit Sub
        Dim Head As Long, Num As Long
        ' The first two characters of the product ID are read as a number; for example, ID 0512
        ' gives Head 5 and Num 4, which opens the equipment form.
        Head = Int(Strings.Left(AlchemyBindingSource.Current.row("产物ID"), 2))
        Num = Len(AlchemyBindingSource.Current.row("产物ID"))
        If Head < 6 And Num > 2 Then
            F_equip.Visible = True
            F_equip.T_search.Text = AlchemyBindingSource.Current.row("产物ID")
        End If
    End Sub
End Class
