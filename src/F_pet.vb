''' <summary>
''' Loads the skill, petskill and pet tables into ShipDataSet, then links them through chained
''' binding-source filters: the current pet limits its pet-skill rows by 宠物ID, and the current
''' pet-skill row limits the skill list by ID. Text boxes narrow the pets by 中文 and a second
''' pet-skill list by up to two skill-name terms. Double-clicks pass values into the search boxes of
''' F_quest and F_book.
''' </summary>
Public Class F_pet
    Private Sub F_pet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SkillTableAdapter.Fill(Me.ShipDataSet.skill)
        Me.PetSkillTableAdapter.Fill(Me.ShipDataSet.petskill)
        ' pet is filled last, after the tables that its current-row handler and the pet-skill
        ' handler filter.
        Me.PetTableAdapter.Fill(Me.ShipDataSet.pet)

    End Sub

    Private Sub petBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles petBindingSource.CurrentChanged
        If petBindingSource.Current Is Nothing Then Exit Sub
        ' The ID is joined unquoted into the filter, so ID 7 gives "宠物ID=7".
        PetSkillBindingSource.Filter = "宠物ID=" & petBindingSource.Current.row("ID")
    End Sub
    Private Sub T_assName_TextChanged(sender As Object, e As EventArgs) Handles T_assName.TextChanged
        changeFilter()
    End Sub
    Sub changeFilter()
        Dim str As String = ""
        If T_assName.Text <> "" Then
            ' An empty box leaves str empty, so no name condition is passed to setFilter.
            str = "中文 like '%" & EscapeLike(T_assName.Text) & "%'"
        End If
        setFilter(petBindingSource, str)
    End Sub

    Private Sub T_skill_TextChanged(sender As Object, e As EventArgs) Handles T_skill.TextChanged
        Dim str As String = ""
        If T_skill.Text <> "" Then
            ' For "fire ice" this gives like '%fire%' or like '%ice%'. Terms after the second are
            ' ignored, and a trailing space leaves an empty s(1), which is skipped.
            Dim s() As String = Split(T_skill.Text, " ")
            str = "技能名 like '%" & EscapeLike(s(0)) & "%'"
            If s.Count > 1 AndAlso s(1) <> "" Then
                str = str & " or 技能名 like '%" & EscapeLike(s(1)) & "%'"
            End If
        End If
        ' An empty string removes the filter, so every pet-skill row shows again.
        PetSkillBindingSource1.Filter = str
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If PetSkillBindingSource1.Current Is Nothing Then Exit Sub
        ' Setting the text raises T_assName_TextChanged, which filters the pets by this row's 中文.
        T_assName.Text = PetSkillBindingSource1.Current.row("中文")
    End Sub

    Private Sub DGV_PetSkill_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_PetSkill.CellContentClick

    End Sub

    Private Sub PetSkillBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles PetSkillBindingSource.CurrentChanged
        If PetSkillBindingSource.Current Is Nothing Then Exit Sub
        SkillBindingSource.Filter = "ID=" & PetSkillBindingSource.Current.row("技能ID")
    End Sub

    Private Sub DGV_pet_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_pet.CellMouseDoubleClick
        If DGV_pet.RowCount >= 1 Then
            ' The RowCount check keeps Current from being read on an empty grid.
            Dim qn As String = petBindingSource.Current.row("任务")
            If qn <> "" Then
                F_quest.Visible = True
                F_quest.T_searchName.Text = qn
            End If
        End If
    End Sub

    Private Sub Label5_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Label5.MouseDoubleClick
        If Label5.Text <> "" Then
            F_book.Visible = True
            F_book.T_product.Text = Label5.Text
        End If
    End Sub

    Private Sub Label6_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Label6.MouseDoubleClick
        If Label6.Text <> "" Then
            F_book.Visible = True
            F_book.T_product.Text = Label6.Text
        End If
    End Sub
End Class
