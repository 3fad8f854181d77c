''' <summary>
''' Shows the items of the current album and, for the selected item, where that item can be
''' obtained. Load fills every ShipDataSet table and then calls changeAlbum, which filters the item
''' list and the city to the current album. Each move in the item list calls changeItem, which
''' clears DGV_sList and rebuilds it from source rows chosen by the item's type. It then appends
''' production rows through checkBook and other source rows through checkOther. The link labels open
''' F_world or F_equip and search for a value taken from the current album.
''' </summary>
Public Class F_album

    Private Sub F_album_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AlbumS2TableAdapter.Fill(Me.ShipDataSet.albumS2)
        Me.BookSourceTableAdapter.Fill(Me.ShipDataSet.bookSource)
        Me.MapTableAdapter.Fill(Me.ShipDataSet.map)
        Me.Booklist_查询TableAdapter.Fill(Me.ShipDataSet.booklist_查询)
        Me.CityGoodsTableAdapter.Fill(Me.ShipDataSet.cityGoods)
        Me.CityTableAdapter.Fill(Me.ShipDataSet.city)
        Me.EquipSourceTableAdapter.Fill(Me.ShipDataSet.equipSource)
        Me.AlbumSTableAdapter.Fill(Me.ShipDataSet.albumS)
        ' The album table is filled after the tables that its filters and the item handler read;
        ' changeAlbum is then called once for the first album.
        Me.AlbumTableAdapter.Fill(Me.ShipDataSet.album)
        changeAlbum()
    End Sub
    '选择影集时,更改AlbumS表 筛选
    Public Sub changeAlbum()
        If AlbumBindingSource.Count > 0 Then
            ' The current album's ID, not LB_list1.SelectedValue: under Mono the list box drops its
            ' selection when the list resets. With no albums, the old filters stay as they are.
            setFilter(AlbumSBindingSource, "mID=" & AlbumBindingSource.Current.row("ID"))
            ' For example, cityID 12 gives the filter "ID=12", which leaves only that city's row.
            cityBindingSource.Filter = "ID=" & AlbumBindingSource.Current.row("cityID")
        End If
    End Sub
    '关联本书
    Public Sub checkBook(ByVal id As String)
        ' LIKE with % on both sides matches the id anywhere in 成品ID, so "12" also matches "112".
        ' Rows are appended after any rows already in the grid.
        booklistBindingSource.Filter = "成品ID like '%" & id & "%'"
        If booklistBindingSource.Count > 0 Then
            For i = 0 To booklistBindingSource.Count - 1
                DGV_sList.Rows.Add()
                DGV_sList.Item(0, DGV_sList.RowCount - 1).Value = "生产"
                DGV_sList.Item(1, DGV_sList.RowCount - 1).Value = booklistBindingSource.Item(i).Row("booklist_name") & "(" & booklistBindingSource.Item(i).Row("book_name") & ")"
            Next
        End If
    End Sub
    '关联其他，如给从升级品生产的微粒子喷射器
    Public Sub checkOther(ByVal id As String)
        ' This is an exact match on goodID. Each match adds a row built from its own 出处 and 详细
        ' columns.
        albumS2BindingSource.Filter = "goodID='" & id & "'"
        If albumS2BindingSource.Count > 0 Then
            For i = 0 To albumS2BindingSource.Count - 1
                DGV_sList.Rows.Add()
                DGV_sList.Item(0, DGV_sList.RowCount - 1).Value = albumS2BindingSource.Item(i).Row("出处")
                DGV_sList.Item(1, DGV_sList.RowCount - 1).Value = albumS2BindingSource.Item(i).Row("详细")
            Next
        End If
    End Sub
    '根据影集成品，更改Albums表
    Public Sub changeItem()
        ' With no items, the grid is only cleared, and neither checkBook nor checkOther runs.
        If AlbumSBindingSource.Count < 1 Then
            DGV_sList.Rows.Clear()
            Exit Sub
        End If
        DGV_sList.Rows.Clear()
        ' The type picks the table that is searched: types below 6 use equipment sources, 16 uses
        ' exchange cities plus books, 18 uses book sources, 19 uses maps, 17 adds nothing of its
        ' own, and any other type uses checkBook.
        Dim type As Long = AlbumSBindingSource.Current.row("type")
        Dim gid As String = AlbumSBindingSource.Current.row("gID")
        Select Case type
            Case Is < 6 '装备 且道具为1
                equipSBindingSource.Filter = "equipID='" & gid & "'"
                For i = 0 To equipSBindingSource.Count - 1
                    DGV_sList.Rows.Add()
                    ' The cells are indexed by i because the grid was just cleared; an empty
                    ' filter result makes the loop run zero times.
                    DGV_sList.Item(0, i).Value = equipSBindingSource.Item(i).Row("出处")
                    DGV_sList.Item(1, i).Value = equipSBindingSource.Item(i).Row("详细")
                Next

            Case 16 '交易所，9个道具
                cityGoodsBindingSource.Filter = "goodsID='" & gid & "'"
                If cityGoodsBindingSource.Count > 0 Then
                    Dim s As String = ""
                    ' All cities are joined into one cell, for example "A(投资500) B ", where the
                    ' investment appears only when 投资 is not null.
                    For i = 0 To cityGoodsBindingSource.Count - 1
                        s = s & cityGoodsBindingSource.Item(i).Row("cityname")
                        If Not IsDBNull(cityGoodsBindingSource.Item(i).Row("投资")) Then
                            s = s & "(投资" & cityGoodsBindingSource.Item(i).Row("投资") & ")"
                        End If
                        s = s & " "
                    Next
                    DGV_sList.Rows.Add()
                    DGV_sList.Item(0, 0).Value = "交易所"
                    DGV_sList.Item(1, 0).Value = s
                End If
                checkBook(gid)
            Case 17 '小纪念品，1个道具
            Case 18 '书籍，17个道具
                bookSBindingSource.Filter = "bookID='" & gid & "'"
                If bookSBindingSource.Count > 0 Then
                    For i = 0 To bookSBindingSource.Count - 1
                        DGV_sList.Rows.Add()
                        DGV_sList.Item(0, i).Value = bookSBindingSource.Item(i).Row("出处")
                        DGV_sList.Item(1, i).Value = bookSBindingSource.Item(i).Row("详细")
                    Next
                End If

            Case 19 '地图
                ' NO is compared as a number, so a gid that is not numeric makes Int raise an
                ' error.
                mapBindingSource.Filter = "NO=" & Int(gid)
                If mapBindingSource.Count > 0 Then
                    DGV_sList.Rows.Add()
                    ' Only the first map row is used. Its 出处 must contain a colon: "X:Y" with
                    ' skill Z gives X in column 0 and "Y(Z)" in column 1.
                    Dim s As String() = Split(mapBindingSource.Item(0).Row("出处"), ":")
                    DGV_sList.Item(0, 0).Value = s(0)
                    DGV_sList.Item(1, 0).Value = s(1) & "(" & mapBindingSource.Item(0).Row("所需技能") & ")"
                End If
            Case Else
                '其他，都是成品
                checkBook(gid)
        End Select
        ' This runs for every type, after the type-specific rows.
        checkOther(gid)

    End Sub
    Private Sub AlbumBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles AlbumBindingSource.CurrentChanged
        changeAlbum()
    End Sub

    Private Sub AlbumSBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles AlbumSBindingSource.CurrentChanged
        changeItem()
    End Sub

    Private Sub L_city_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles L_city.LinkClicked
        F_world.Visible = True
        F_world.TB_search.Text = L_city.Text
    End Sub

    Private Sub L_jl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles L_jl.LinkClicked
        ' The first two characters of 报酬ID are read as a number, so "03…" gives 3, which opens
        ' F_equip. Values of 6 or more do nothing.
        If CLng(Int(Microsoft.VisualBasic.Left(AlbumBindingSource.Current.row("报酬ID"), 2))) < 6 Then
            F_equip.Visible = True
            F_equip.T_search.Text = AlbumBindingSource.Current.row("报酬ID")
        End If
    End Sub
End Class
