''' <summary>
''' Lists discovery records from a dataset and shows details for the selected one. Load fills three
''' tables, then sets the language column; changeLang rebinds the controls and rebuilds the filter.
''' Changing the search box or any combo box rebuilds the row filter through the shared handler.
''' Changing the current row refreshes the stars, quest list, map and type through their binding
''' sources. Double-clicking a quest, or clicking the map label, opens another form with its search
''' box prefilled.
''' </summary>
Public Class F_discovery
    Dim Lang As String
    ''' <summary>
    ''' Lang is used as a column name, so rebinding the label and list to it shows names in that
    ''' language; the filter is rebuilt because its search and exclusion clauses name the same
    ''' column.
    ''' </summary>
    Sub changeLang(str As String)
        Lang = str
        L_name.DataBindings.Clear()
        L_name.DataBindings.Add("Text", DiscoveryBindingSource, Lang)
        LB_list.DisplayMember = Lang
        changeFilter()
    End Sub

    Private Sub F_discovery_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DisTypeTableAdapter.Fill(ShipDataSet.disType)
        MapTableAdapter.Fill(ShipDataSet.map)
        DiscoveryTableAdapter.Fill(ShipDataSet.discovery)
        changeLang(F_menu.CB_Lang.Text)
        CB_lv.SelectedIndex = 0
        CB_found.SelectedIndex = 0
        CB_Type.SelectedIndex = 0
        CB_Ver.SelectedIndex = 0
    End Sub

    Private Sub T_search_TextChanged(sender As Object, e As EventArgs) Handles CB_Type.SelectedIndexChanged, CB_lv.SelectedIndexChanged, T_search.TextChanged, CB_found.SelectedIndexChanged, CB_Ver.SelectedIndexChanged
        changeFilter()
    End Sub

    Sub changeFilter()
        Dim str As String = "有效性=1"
        If CB_Type.SelectedIndex > 0 Then
            Dim tmp As Long = CB_Type.SelectedIndex
            ' Indices 1–15 map directly to 小类, and higher indices skip one value, so index 16
            ' filters 小类=17.
            If tmp > 15 Then tmp += 1
            str += " and 小类=" & tmp
        End If
        If CB_lv.SelectedIndex > 0 Then
            ' The level's text goes into the filter unquoted, so the level items must be numeric.
            str += " and 级别=" & CB_lv.Text
        End If
        If CB_Ver.SelectedIndex > 0 Then
            Dim tmp As Long = CB_Ver.SelectedIndex
            ' The version index itself is the 实装版本 value.
            str += " and 实装版本=" & tmp
        End If
        If CB_found.SelectedIndex > 0 Then
            str += " and 出处='" & CB_found.Text & "'"
        End If
        If T_search.Text <> "" Then
            ' The search text is passed through EscapeLike before it goes into the LIKE pattern.
            str += " and " & Lang & " like '%" & EscapeLike(T_search.Text) & "%'"
        End If
        ' Every filter also drops rows whose name in the current language is '※'.
        setFilter(DiscoveryBindingSource, str & " and " & Lang & "<>'※'")
        GB_nameList.Text = "查询结果:" & DiscoveryBindingSource.Count.ToString
    End Sub

    Private Sub DiscoveryBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles DiscoveryBindingSource.CurrentChanged
        Try
            LB_quest.Items.Clear()
            ' Clears the map through its binding (NO=1 is the blank row): a Text set here stayed blank
            ' when CurrentChanged came again for the same row, as the map filter then did not change.
            MapBindingSource.Filter = "NO=1"
            L_LV.Text = ""
            If DiscoveryBindingSource.Count < 1 Then
                ' With no rows to show, the type binding is pointed at ID=16.
                DisTypeBindingSource.Filter = "ID=16"
            Else
                Dim tmp = DiscoveryBindingSource.Current
                If tmp.row("级别").ToString <> "" Then
                    ' A 级别 of 3 gives "★★★".
                    For i = 1 To tmp.row("级别")
                        L_LV.Text += "★"
                    Next i
                End If
                If tmp.row("地图").ToString <> "" Then
                    MapBindingSource.Filter = "NO=" & CInt(tmp.row("地图"))
                Else
                    MapBindingSource.Filter = "NO=1"
                End If
                If tmp.row("任务").ToString <> "" Then
                    ' For example, 任务 "A|B" adds two quest items.
                    Dim w = Split(tmp.row("任务").ToString, "|")
                    For i = 0 To w.Count - 1
                        LB_quest.Items.Add(w(i))
                    Next i
                End If

                DisTypeBindingSource.Filter = "ID=" & tmp.row("小类")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LB_quest_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles LB_quest.MouseDoubleClick
        If LB_quest.Text <> "" Then
            Dim qf As New F_quest
            qf.Show()
            qf.T_searchName.Text = LB_quest.Text
        End If
    End Sub

    Private Sub L_map_Click(sender As Object, e As EventArgs) Handles L_map.Click
        If L_map.Text <> "" Then
            Dim mf As New F_map
            mf.Show()
            ' This passes the current record's name in the current language to the map form.
            mf.T_discovery.Text = DiscoveryBindingSource.Current.row(Lang)
        End If
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

    End Sub
End Class
