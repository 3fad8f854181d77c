''' <summary>
''' Lists equipment rows from a dataset, narrows them with a filter string built from a search box
''' and several combo boxes, and shows the current row's source records and a picture loaded from a
''' remote host. Load fills both tables, binds the name column for the chosen language through
''' changeLang, resets every combo to index 0 and only then sets isStart. From that point the shared
''' change handler rebuilds the filter through changeFilter. Each change of the current row
''' refreshes the source list and the picture.
''' </summary>
Public Class F_equip
    ''' <summary>
    ''' Language column name. It is both the first grid column's data property and a filter column,
    ''' so it must be set before changeFilter runs.
    ''' </summary>
    Dim Lang As String
    ''' <summary>
    ''' Stays False while Load resets the combos, so those resets don't each rebuild the filter.
    ''' </summary>
    Dim isStart As Boolean
    Sub changeLang(ByVal str As String)
        Lang = str
        Me.DGV_equip.Columns.Item(0).DataPropertyName = Lang
        reloadColumn(Me.DGV_equip.Columns.Item(0))

        ' This base filter is replaced at once by changeFilter, which adds the current selections
        ' to it.
        Me.EquipBindingSource.Filter = Lang & "<>'※' and 有效=1"
        changeFilter()
    End Sub
    Private Sub F_equip_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.EquipSourceTableAdapter.Fill(Me.ShipDataSet.equipSource)
        Me.EquipTableAdapter.Fill(Me.ShipDataSet.equip)
        EquipBindingSource.Filter = "有效=1"

        ' Freezing column 6 keeps it, and the columns left of it, in view during horizontal
        ' scrolling.
        DGV_equip.Columns(6).Frozen = True

        changeLang(F_menu.CB_Lang.Text)
        Me.T_search.Text = ""
        Me.CB_addSkill.SelectedIndex = 0
        Me.CB_addSkill2.SelectedIndex = 0

        Me.CB_equipType.SelectedIndex = 0
        Me.CB_useSkill.SelectedIndex = 0
        Me.CB_weapenType.SelectedIndex = 0
        Me.CB_sex.SelectedIndex = 0
        Me.CB_work.SelectedIndex = 0
        Me.CB_EX.SelectedIndex = 0

        isStart = True
        changeFilter()
    End Sub

    ''' <summary>
    ''' One handler serves the search box and all eight combos.
    ''' </summary>
    Private Sub CB_equipType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles T_search.TextChanged, CB_equipType.SelectedIndexChanged, CB_addSkill.SelectedIndexChanged, CB_addSkill2.SelectedIndexChanged, CB_weapenType.SelectedIndexChanged, CB_useSkill.SelectedIndexChanged, CB_sex.SelectedIndexChanged, CB_work.SelectedIndexChanged, CB_EX.SelectedIndexChanged
        If isStart Then
            changeFilter()
        End If
    End Sub
    Sub changeFilter()
        ' Rows whose name in this language is '※', and rows not marked valid, are always excluded.
        Dim filterStr As String = Lang & "<>'※' and 有效=1"
        ' Index 0 in each combo means no restriction, so only a higher index adds a clause.
        If Me.CB_equipType.SelectedIndex > 0 Then
            filterStr = filterStr & " and " & "装备种类='" & Me.CB_equipType.Text & "'"
        End If

        If Me.CB_weapenType.SelectedIndex > 0 Then
            filterStr = filterStr & " and " & "武器种类='" & Me.CB_weapenType.Text & "'"
        End If

        If Me.CB_addSkill.SelectedIndex > 0 Then
            ' The pattern needs the chosen name to be followed directly by "(" somewhere in the
            ' effect text.
            filterStr = filterStr & " and " & "技能效果 like '%" & Me.CB_addSkill.Text & "(%'"
        End If
        If Me.CB_addSkill2.SelectedIndex > 0 Then
            filterStr = filterStr & " and " & "技能效果 like '%" & Me.CB_addSkill2.Text & "(%'"
        End If
        If Me.CB_useSkill.SelectedIndex > 0 Then
            filterStr = filterStr & " and " & "使用效果 like '%" & Me.CB_useSkill.Text & "(%'"
        End If

        If Me.CB_EX.SelectedIndex > 0 Then
            filterStr = filterStr & " and " & "EX效果 like '%" & Me.CB_EX.Text & "(%'"
        End If
        If Me.CB_sex.SelectedIndex > 0 Then
            filterStr = filterStr & " and " & "性别限制='" & Me.CB_sex.Text & "'"
        End If
        If Me.CB_work.SelectedIndex > 0 Then
            filterStr = filterStr & " and " & "职业限制='" & Me.CB_work.Text & "'"
        End If


        If Me.T_search.Text <> "" Then

            ' A seven-character numeric search, e.g. "1234567", is taken as an ID. It replaces the
            ' whole filter, dropping every combo clause and the language and validity clauses.
            If Len(Me.T_search.Text) = 7 And IsNumeric(Me.T_search.Text) Then
                filterStr = "ID='" & Me.T_search.Text & "'"
            Else
                filterStr = filterStr & " And " & Lang & " Like '%" & EscapeLikeValue(Me.T_search.Text) & "%'"
            End If

        End If
        setFilter(EquipBindingSource, filterStr)
        ' The count is read after the new filter has been applied.
        T_num.Text = EquipBindingSource.Count
    End Sub

    ''' <summary>
    ''' Wraps [, ], * and % in brackets so LIKE matches them literally, and doubles ' so it stays
    ''' inside the quoted literal. For example, "50%" becomes "50[%]".
    ''' </summary>
    Private Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub EquipBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles EquipBindingSource.CurrentChanged
        If EquipBindingSource.Count < 1 Then
            ' With nothing found, the previous equipment's sources and picture are cleared.
            EquipSourceBindingSource.Filter = "equipID=''"
            PB1.Image = Nothing
            Exit Sub
        End If
        ' Shows only the source rows for the current equipment ID, then loads its picture.
        EquipSourceBindingSource.Filter = "equipID=" & EquipBindingSource.Current("ID")
        viewPic_S()
    End Sub

    Sub viewPic_S()
        If EquipBindingSource.Count > 0 Then
            ' The file name is the row's picture column plus ".JPG", placed under the configured
            ' host path.
            Dim IMG As String = EquipBindingSource.Current.row("图") & ".JPG"
            Dim netpic As String = My.Settings.gamedataHost & "shipdata/image/equip/" & IMG
            Try
                Me.PB1.Load(netpic)
                L_net.Visible = False
            Catch ex As Exception
                PB1.Image = Nothing
                L_net.Visible = True
            End Try

        End If
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub DGV_equip_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_equip.CellContentClick

    End Sub
End Class
