''' <summary>
''' Lists star rows and, for the current star, its survey rows. Load fills both tables, takes the
''' language from the menu form's combo box and builds the star filter. changeFilter reruns whenever
''' the name text, area choice or language changes. Moving the current star refilters the survey
''' rows by 星座ID. Double-clicking a survey row opens the quest or map form, prefilled according to
''' its 出处 value.
''' </summary>
Public Class F_star
    Dim Lang As String
    Public Sub changeLang(ByVal str As String)
        Lang = str
        Me.Label6.Text = Lang
        ' Lang names the column that the name search uses, so the filter must be rebuilt as soon
        ' as it changes.
        changeFilter()
    End Sub

    Private Sub F_star_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.starSurveyTableAdapter.Fill(Me.ShipDataSet.starSurvey)
        Me.starTableAdapter.Fill(Me.ShipDataSet.star)
        changeLang(F_menu.CB_Lang.Text)
        Me.CB_Area.SelectedIndex = 0
        changeFilter()
    End Sub

    Private Sub starBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles starBindingSource.CurrentChanged
        ' With no star visible, surveys are filtered to 星座ID=0 instead of being left unfiltered.
        If Me.starBindingSource.Count < 1 Then
            Me.starSurveyBindingSource.Filter = "星座ID=0"
            Exit Sub
        End If
        ' For example, a current star ID of 5 gives "星座ID=5".
        Me.starSurveyBindingSource.Filter = "星座ID=" & Me.starBindingSource.Current.row("ID")
    End Sub

    Private Sub T_starName_TextChanged(sender As Object, e As EventArgs) Handles CB_Area.SelectedIndexChanged, T_starName.TextChanged
        changeFilter()
    End Sub
    Sub changeFilter()
        Dim Filter As String = ""
        If Me.T_starName.Text <> "" Then
            Filter = Filter & Lang & " like'%" & EscapeLike(Me.T_starName.Text) & "%'"
        End If
        ' Choosing 全部 adds no area condition. Any other area is matched as a substring of 位置, e.g.
        ' "<Lang> like'%A%'and 位置 like '%X%'".
        If Me.CB_Area.Text <> "全部" Then
            If Filter = "" Then
                Filter = "位置 like '%" & Me.CB_Area.Text & "%'"
            Else
                Filter = Filter & "and 位置 like '%" & Me.CB_Area.Text & "%'"
            End If
        End If

        setFilter(Me.starBindingSource, Filter)
    End Sub

    Private Sub DGV_starSurvey_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV_starSurvey.CellMouseDoubleClick
        If Me.DGV_starSurvey.RowCount < 1 Then
            Exit Sub
        End If
        Dim tempStr As String = ""
        Dim temptype As String = Me.starSurveyBindingSource.Current.row("出处")
        Dim temptypemap As String = Me.starSurveyBindingSource.Current.row("地图发现物")
        ' When 出处 is 无, 关联地图或任务 is never read.
        If temptype <> "无" Then
            tempStr = Me.starSurveyBindingSource.Current.row("关联地图或任务")
        End If
        If temptype = "任务" Then
            F_quest.Visible = True
            F_quest.T_searchName.Text = tempStr
        End If
        ' The map search uses 地图发现物, not the linked map text.
        If temptype = "地图" Then
            F_map.Visible = True
            F_map.T_discovery.Text = temptypemap
        End If
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub
End Class
