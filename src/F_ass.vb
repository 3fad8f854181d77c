''' <summary>
''' Lets the user browse assistants, their skills and the skill details in a chain of bound lists.
''' Selecting an assistant filters the assistant-skill list by its ID and reloads its picture, and
''' selecting an assistant-skill row then filters the skill list by its skill ID. A name box and a
''' city box filter the assistants together, and a separate search box filters a second
''' assistant-skill list by skill name. Double-clicking that list's grid jumps to the owning
''' assistant.
''' </summary>
Public Class F_ass
    Dim XmlFileName As String
    Dim XmlFilePath As String
    Dim XmlFileUrl As String
    Dim upFileName As String
    Dim upFilePath As String
    Dim upFileUrl As String
    Dim dlUrl As String
    Private Sub F_ass_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SkillTableAdapter.Fill(Me.ShipDataSet.skill)
        Me.AssSkillTableAdapter.Fill(Me.ShipDataSet.assSkill)
        Me.AssistantTableAdapter.Fill(Me.ShipDataSet.assistant)

        ' Setting the index raises SelectedIndexChanged, which runs changeFilter for the first
        ' time.
        CB_city.SelectedIndex = 0

    End Sub

    Private Sub AssistantBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles AssistantBindingSource.CurrentChanged
        ' With no assistant left after filtering, Current cannot be read, so the skills are
        ' filtered on ID 0 instead.
        If AssistantBindingSource.Count < 1 Then
            setFilter(AssSkillBindingSource, "副官ID=0")
        Else
            AssSkillBindingSource.Filter = "副官ID=" & AssistantBindingSource.Current.row("ID")
        End If
        changepic()
    End Sub

    Private Sub T_assName_TextChanged(sender As Object, e As EventArgs) Handles T_assName.TextChanged, CB_city.SelectedIndexChanged
        changeFilter()

    End Sub
    Sub changeFilter()
        Dim str As String
        str = ""
        If T_assName.Text <> "" Then
            ' For example, name "A" with a city "B" gives "姓名 like '%A%'and 城市 like '%B%'", and
            ' the city text goes in unescaped.
            str = "姓名 like '%" & EscapeLike(T_assName.Text) & "%'"
        End If
        If CB_city.Text <> "无" Then
            If str = "" Then
                str = "城市 like '%" & CB_city.Text & "%'"
            Else
                str = str & "and 城市 like '%" & CB_city.Text & "%'"
            End If
        End If
        setFilter(AssistantBindingSource, str, "ID")
    End Sub


    Private Sub T_skill_TextChanged(sender As Object, e As EventArgs) Handles T_skill.TextChanged
        Dim str As String
        Dim tmp() As String
        str = ""
        If T_skill.Text <> "" Then
            ' Only the first two space-separated words count and are OR-ed, so "a b c" searches a
            ' or b, and "a " ignores the empty second word.
            tmp = Split(T_skill.Text, " ")
            str = "技能名 like '%" & EscapeLike(tmp(0)) & "%'"
            If tmp.Count > 1 AndAlso tmp(1) <> "" Then
                str = str & " or 技能名 like '%" & EscapeLike(tmp(1)) & "%'"
            End If
        End If

        AssSkillBindingSource1.Filter = str
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If AssSkillBindingSource1.Current Is Nothing Then Exit Sub

        ' The city filter is reset before the name is set so that it cannot hide the chosen
        ' assistant, and setting the name text runs changeFilter.
        CB_city.SelectedIndex = 0
        T_assName.Text = AssSkillBindingSource1.Current.row("副官名")
    End Sub

    Private Sub DGV_assSkill_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_assSkill.CellContentClick

    End Sub

    Private Sub AssSkillBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles AssSkillBindingSource.CurrentChanged
        If AssSkillBindingSource.Count < 1 Then
            setFilter(SkillBindingSource, "ID=0")
        Else
            SkillBindingSource.Filter = "ID=" & AssSkillBindingSource.Current.row("技能ID")
        End If
    End Sub

    Sub changepic()
        If AssistantBindingSource.Count > 0 Then
            Try
                ' The picture comes from the assets host in the settings, and any load error hides
                ' the picture box and shows L_net.
                PB1.Load(My.Settings.assetsHost & "DOL_ShipMaker/asspic/" & Me.AssistantBindingSource.Current.row("图片") & ".png")
                PB1.Visible = True
                L_net.Visible = False
            Catch ex As Exception
                PB1.Visible = False
                L_net.Visible = True
            End Try
        Else
            PB1.Visible = False
        End If
    End Sub

    Private Sub B_viewPic_MouseLeave(sender As Object, e As EventArgs)
        PB1.Visible = False
    End Sub
End Class
