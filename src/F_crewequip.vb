''' <summary>
''' Loads the crewEquip table and shows it in a grid, filtered by validity, five combo boxes, a name
''' search and the chosen language column. Each combo change or search edit rebuilds one filter
''' string and passes it to setFilter with the binding source. ChangeLang swaps the displayed name
''' column and applies the filter again.
''' </summary>
Public Class F_crewequip
    Private Lang As String
    ''' <summary>
    ''' Stays False during Load, so setting each combo's SelectedIndex to 0 does not rebuild the
    ''' filter five times.
    ''' </summary>
    Private isStart As Boolean
    Public Sub ChangeLang(ByVal str As String)
        Lang = str
        ' Lang must be a column name of crewEquip. Column 0 then shows names in that language, and
        ' the filter is rebuilt: invalid rows and rows whose name there is '※' are hidden, and the
        ' combo and search conditions stay.
        DGV_crewEquip.Columns(0).DataPropertyName = Lang
        reloadColumn(DGV_crewEquip.Columns(0))
        changeFilter()
    End Sub

    Private Sub F_crewEquip_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.crewEquipTableAdapter.Fill(Me.ShipDataSet.crewEquip)
        ' This applies the first filter before any combo is set. A SelectedIndex of -1 fails the
        ' "> 0" tests, so no combo clause is added.
        ChangeLang(F_menu.CB_Lang.Text)
        CB_Type1.SelectedIndex = 0
        CB_crewEquipSkill.SelectedIndex = 0
        CB_Type3.SelectedIndex = 0
        CB_Type2.SelectedIndex = 0
        CB_Type.SelectedIndex = 0
        Me.isStart = True
    End Sub

    ''' <summary>
    ''' One handler serves the search box and all five combos. Any of these edits reruns the whole
    ''' filter build.
    ''' </summary>
    Private Sub T_search_TextChanged(sender As Object, e As EventArgs) Handles T_search.TextChanged, CB_Type1.SelectedIndexChanged, CB_Type2.SelectedIndexChanged, CB_Type3.SelectedIndexChanged, CB_crewEquipSkill.SelectedIndexChanged, CB_Type.SelectedIndexChanged
        If isStart Then changeFilter()
    End Sub

    Sub changeFilter()
        ' Index 0 of a combo adds no condition. A higher index adds its shown text, e.g. "有效性=1
        ' and 分类='X' and <Lang> like '%a%' and <Lang><>'※'".
        Dim str As String = "有效性=1"

        If CB_Type.SelectedIndex > 0 Then str &= " and 分类='" & CB_Type.Text & "'"
        If CB_Type1.SelectedIndex > 0 Then str &= " and 类型1='" & CB_Type1.Text & "'"
        If CB_Type2.SelectedIndex > 0 Then str &= " and 类型2='" & CB_Type2.Text & "'"
        If CB_Type3.SelectedIndex > 0 Then str &= " and 类型3='" & CB_Type3.Text & "'"
        If CB_crewEquipSkill.SelectedIndex > 0 Then str &= " and 所需技能='" & CB_crewEquipSkill.Text & "'"
        ' The search text goes through EscapeLike and then between % wildcards, so it matches
        ' anywhere in the name.
        If Not T_search.Text = "" Then str &= " and " & Lang & " like '%" & EscapeLike(T_search.Text) & "%'"
        setFilter(crewEquipBindingSource, str & " and " & Lang & "<>'※'")
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DGV_crewEquip_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_crewEquip.CellContentClick

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub L_disc_Click(sender As Object, e As EventArgs) Handles L_disc.Click

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub 名称1_Click(sender As Object, e As EventArgs)

    End Sub

End Class
