Public Class F_quest
    Dim Lang As String
    Public Sub changeLang(ByVal str As String)
        Lang = str
        ' The grid has a name column per language and shows the current one.
        For Each c As DataGridViewColumn In {任务名DataGridViewTextBoxColumn, 繁体DataGridViewTextBoxColumn, 日文DataGridViewTextBoxColumn, ENDataGridViewTextBoxColumn}
            c.Visible = (c.DataPropertyName = NameColumn())
        Next
        L_finding.DataBindings.Clear()
        L_finding.DataBindings.Add("Text", QuestBindingSource, FindingColumn())
        changeFilter()
    End Sub

    ' The Chinese quest name is in 任务名 and the Chinese discovery name in 发现物; the other
    ' languages are in 繁体/日文/EN and dis繁体/dis日文/disEN.
    Private Function NameColumn() As String
        Return If(Lang = "中文", "任务名", Lang)
    End Function

    Private Function FindingColumn() As String
        Return If(Lang = "中文", "发现物", "dis" & Lang)
    End Function

    Private Sub F_quest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Callers set a search text right after Show, so the table is filled here, before it.
        Me.QuestTableAdapter.Fill(Me.ShipDataSet.quest)
        changeLang(F_menu.CB_Lang.Text)
        CB_type.SelectedIndex = 0
        CB_type2.SelectedIndex = 0
        CB_city.SelectedIndex = 0
        CB_star.SelectedIndex = 0
        CB_findingType.SelectedIndex = 0
        CB_skill.SelectedIndex = 0
        CB_skillLV.SelectedIndex = 0
    End Sub

    Private Sub T_searchName_TextChanged(sender As Object, e As EventArgs) Handles T_searchName.TextChanged, T_searchFinding.TextChanged, T_getTool.TextChanged, CB_type.SelectedIndexChanged, CB_type2.SelectedIndexChanged, CB_city.SelectedIndexChanged, CB_star.SelectedIndexChanged, CB_findingType.SelectedIndexChanged, CB_skill.SelectedIndexChanged, CB_skillLV.SelectedIndexChanged
        ' The tool search (F_work's link) empties the name box, so F_pet's and F_star's links set it anew, and a
        ' search text or choice set after it, by a link or by hand, replaces it.
        If sender Is T_getTool AndAlso T_getTool.Text <> "" Then T_searchName.Text = ""
        If sender IsNot T_getTool AndAlso sender.Text <> "" Then T_getTool.Text = ""
        changeFilter()
    End Sub

    Sub changeFilter()
        ' Index 0 of every combo is "无" and adds no condition.
        Dim str As String = "有效性=1"
        ' Other forms pass Chinese names whatever the language, so the Chinese column is searched too.
        If T_searchName.Text <> "" Then
            Dim s As String = EscapeLike(T_searchName.Text)
            str &= " and (任务名 like '%" & s & "%' or " & NameColumn() & " like '%" & s & "%')"
        End If
        If T_searchFinding.Text <> "" Then
            Dim s As String = EscapeLike(T_searchFinding.Text)
            str &= " and (发现物 like '%" & s & "%' or " & FindingColumn() & " like '%" & s & "%')"
        End If
        If CB_type.SelectedIndex > 0 Then str &= " and 分类='" & CB_type.Text & "'"
        If CB_type2.SelectedIndex > 0 Then str &= " and 类别='" & CB_type2.Text & "'"
        If CB_city.SelectedIndex > 0 Then str &= " and 委托地点='" & CB_city.Text & "'"
        If CB_star.SelectedIndex > 0 Then str &= " and 难度=" & CB_star.Text
        If CB_findingType.SelectedIndex > 0 Then str &= " and 发现物类别='" & CB_findingType.Text & "'"
        If CB_skill.SelectedIndex > 0 Then
            ' 需要技能 lists skills as 名(等级), e.g. "考古学(3) 地理学(2)"; a level narrows the chosen skill
            ' to that rank, and alone it adds nothing.
            str &= " and 需要技能 like '%" & CB_skill.Text & "(" & If(CB_skillLV.SelectedIndex > 0, CB_skillLV.Text & ")", "") & "%'"
        End If
        ' F_work's link sets only T_getTool, which no caller's reset clears: it searches on its own.
        If T_getTool.Text <> "" Then str = "有效性=1 and 获得道具 like '%" & EscapeLike(T_getTool.Text) & "%'"
        setFilter(QuestBindingSource, str)
        GB_list.Text = "查询结果:" & QuestBindingSource.Count.ToString
    End Sub

    Private Sub QuestBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles QuestBindingSource.CurrentChanged
        ' Lists the conditions the selected quest has, one per line, e.g. "国籍条件：葡萄牙". When a search
        ' finds nothing, every detail is blanked.
        L_condition.Text = ""
        If QuestBindingSource.Current Is Nothing Then
            For Each l As Label In {L_place, L_client, L_skill, L_reward, L_finding, L_findingType, L_content}
                l.Text = ""
            Next
            Exit Sub
        End If
        Dim row = QuestBindingSource.Current.row
        For Each c As String In {"前提任务条件", "前提发现物条件", "国籍条件", "职业条件", "冒声望条件", "商声望条件", "战声望条件", "坏名声条件", "声望上限", "必要入港条件", "年代条件", "完成地图条件"}
            If row(c).ToString <> "" Then L_condition.Text &= c & "：" & row(c).ToString & vbCrLf
        Next
    End Sub
End Class
