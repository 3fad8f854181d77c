''' <summary>
''' Loads the cityNPC table when the form opens, then rebuilds the binding source's row filter
''' whenever the city, hobby or skill selection or the skill text changes, combining exact matches
''' on city and hobby with a substring match on skill.
''' </summary>
Public Class F_NPC
    Private Sub F_NPC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CityNPCTableAdapter.Fill(Me.ShipDataSet.cityNPC)
    End Sub

    Private Sub CB_city_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_city.SelectedIndexChanged, CB_hobby.SelectedIndexChanged, CB_skill.SelectedIndexChanged, CB_skill.TextChanged
        changeFilter()
    End Sub

    '新的筛选
    Public Sub changeFilter()
        ' The base clause drops rows with an empty city name and lets every later clause start
        ' with " and ".
        Dim filter As String = "城市名<>''"
        ' Index 0 counts as no choice, so only indexes above 0 add a condition.
        If CB_city.SelectedIndex > 0 Then
            filter &= " and 城市名='" & CB_city.Text & "'"
        End If

        If CB_hobby.SelectedIndex > 0 Then
            filter &= " and 嗜好='" & CB_hobby.Text & "'"
        End If

        '技能是模糊搜索，成功率高
        If CB_skill.Text <> "" Then
            filter &= " and 技能 like '%" & escapeLike(CB_skill.Text) & "%'"
        End If

        CityNPCBindingSource.Filter = filter
    End Sub

    '转义筛选表达式中的引号和通配符
    Private Function escapeLike(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            ' Wildcards and brackets are wrapped in brackets so they match literally, e.g. "50%"
            ' becomes "50[%]".
            If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                sb.Append("[").Append(c).Append("]")
            ElseIf c = "'"c Then
                ' A doubled quote stays inside the quoted literal, e.g. "O'Neil" becomes
                ' "O''Neil".
                sb.Append("''")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function
End Class
