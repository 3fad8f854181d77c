Public Class F_map
    Dim Lang As String
    Public Sub changeLang(ByVal str As String)
        Lang = str
        changeFilter()
    End Sub

    Private Sub F_map_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Callers set T_discovery right after Show, so both tables are filled here, before it.
        Me.DiscoveryTableAdapter.Fill(Me.ShipDataSet.discovery)
        Me.MapTableAdapter.Fill(Me.ShipDataSet.map)
        changeLang(F_menu.CB_Lang.Text)
    End Sub

    Private Sub T_discovery_TextChanged(sender As Object, e As EventArgs) Handles T_discovery.TextChanged
        changeFilter()
    End Sub

    Sub changeFilter()
        ' F_discovery passes the name in the current language and F_star in Chinese, so both columns
        ' are searched. The maps shown are those the found discoveries name in 地图 (= map.NO).
        Dim nos As New List(Of String)
        If T_discovery.Text <> "" Then
            Dim s As String = EscapeLike(T_discovery.Text)
            For Each r As DataRow In ShipDataSet.discovery.Select("有效性=1 and (中文 like '%" & s & "%' or " & Lang & " like '%" & s & "%')")
                If r("地图").ToString <> "" Then nos.Add(r("地图").ToString)
            Next
        End If
        ' No map has NO=0, so an empty search shows no maps.
        MapBindingSource.Filter = If(nos.Count = 0, "NO=0", "NO in (" & String.Join(",", nos) & ")")
    End Sub
End Class
