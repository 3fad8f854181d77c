''' <summary>
''' Lets the user search the book list by skill, name, material and product, and shows where the
''' selected book comes from. Search inputs rebuild a single filter string on the book binding
''' source. Moving its current row then refilters the source binding source by that book's bookID,
''' and a double-click hands the product ID to F_equip.
''' </summary>
Public Class F_book

    Private Sub F_book_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Booklist_查询TableAdapter.Fill(Me.ShipDataSet.booklist_查询)
        Me.BookSourceTableAdapter.Fill(Me.ShipDataSet.bookSource)
        ' Index 0 is the no-skill choice, which changeFilter skips.
        CB_skill.SelectedIndex = 0
        Booklist查询BindingSource.Filter = "book_name<>'※'"
    End Sub


    Sub changeFilter()
        Dim cmd As String
        cmd = "book_name<>'※'"
        ' With skill "X" and name "ab", cmd becomes "book_name<>'※' and 技能 like '%X%' and
        ' book_name like '%ab%'".
        If CB_skill.SelectedIndex > 0 Then
            cmd = cmd & " and 技能 like '%" & CB_skill.Text & "%'"
        End If
        If T_bookName.Text <> "" Then
            cmd = cmd & " and book_name like '%" & EscapeLike(T_bookName.Text) & "%'"
        End If
        If T_material.Text <> "" Then
            cmd = cmd & " and 材料 like '%" & EscapeLike(T_material.Text) & "%'"
        End If
        If T_product.Text <> "" Then
            cmd = cmd & " and 成品 like '%" & EscapeLike(T_product.Text) & "%'"
        End If
        setFilter(Booklist查询BindingSource, cmd)
    End Sub

    Private Sub B_search_Click(sender As Object, e As EventArgs) Handles B_search.Click
        changeFilter()
    End Sub

    Private Sub CB_skill_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_skill.SelectedIndexChanged
        changeFilter()
    End Sub

    Private Sub Booklist查询BindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles Booklist查询BindingSource.CurrentChanged
        ' With no matching row Current is Nothing, so the source filter shows no rows.
        If Booklist查询BindingSource.Count >= 1 Then
            BookSourceBindingSource.Filter = "bookID='" & Booklist查询BindingSource.Current.row("bookID") & "'"
        Else
            ' The condition 1=0 is never true, so no source rows remain.
            BookSourceBindingSource.Filter = "1=0"
        End If
    End Sub

    Private Sub DGV_list_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_list.CellMouseDoubleClick
        If Booklist查询BindingSource.Count < 1 Then Exit Sub
        Dim targetID As String
        targetID = Booklist查询BindingSource.Current.row("成品ID")
        If targetID <= "00599999" Then
            If Not F_equip.Visible Then F_equip.Visible = True
            F_equip.T_search.Text = Microsoft.VisualBasic.Right(targetID, 7)
        End If
    End Sub


    ''' <summary>
    ''' Product text refilters on every keystroke, while name and material wait for B_search.
    ''' </summary>
    Private Sub T_product_TextChanged(sender As Object, e As EventArgs) Handles T_product.TextChanged
        changeFilter()
    End Sub
End Class
