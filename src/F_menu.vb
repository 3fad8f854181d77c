''' <summary>
''' Serves as the main menu and the language switch. Loading selects the first language, which
''' raises the combo's change handler. That handler passes the combo text to every open form with a
''' public changeLang, found by reflection and called by name, so no shared interface or base class
''' is needed. Forms opened later read CB_Lang.Text in their own Load. Each button shows and brings
''' forward one form's default instance.
''' </summary>
Public Class F_menu
    Private Sub F_menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the index raises SelectedIndexChanged, so the first language is pushed to all
        ' forms already open at start-up.
        CB_Lang.SelectedIndex = 0
    End Sub
    ' Every open form that has a changeLang takes the new language (a column name: 中文, 繁体, 日文, EN).
    Private Sub CB_Lang_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Lang.SelectedIndexChanged
        ' Application.OpenForms holds only forms that are shown, so hidden or closed forms get
        ' nothing and pick the language up in their Load.
        For Each f As Form In Application.OpenForms
            ' The lookup ignores case and asks only for a public instance method, so a form
            ' without changeLang is skipped instead of making CallByName throw.
            If f.GetType().GetMethod("changeLang", Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance) IsNot Nothing Then
                ' The combo text goes through unchanged; forms use it as a column name.
                CallByName(f, "changeLang", CallType.Method, CB_Lang.Text)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Calling Show on a form already visible keeps the same window and its state, and Activate
    ''' brings it to the front, so a second click refocuses instead of opening a copy.
    ''' </summary>
    Private Sub openForm(f As Form)
        f.Show()
        f.Activate()
    End Sub
    Private Sub B_world_Click(sender As Object, e As EventArgs) Handles B_world.Click
        openForm(F_world)
    End Sub
    Private Sub B_Goods_Click(sender As Object, e As EventArgs) Handles B_Goods.Click
        openForm(F_Goods)
    End Sub
    Private Sub B_cityShop_Click(sender As Object, e As EventArgs) Handles B_cityShop.Click
        openForm(F_cityShop)
    End Sub
    Private Sub B_land_Click(sender As Object, e As EventArgs) Handles B_land.Click
        openForm(F_land)
    End Sub
    Private Sub B_trans_Click(sender As Object, e As EventArgs) Handles B_trans.Click
        openForm(F_trans)
    End Sub
    Private Sub B_NPC_Click(sender As Object, e As EventArgs) Handles B_NPC.Click
        openForm(F_NPC)
    End Sub
    Private Sub B_NT_Click(sender As Object, e As EventArgs) Handles B_NT.Click
        openForm(F_NT)
    End Sub
    Private Sub B_album_Click(sender As Object, e As EventArgs) Handles B_album.Click
        openForm(F_album)
    End Sub
    Private Sub B_ass_Click(sender As Object, e As EventArgs) Handles B_ass.Click
        openForm(F_ass)
    End Sub
    Private Sub B_book_Click(sender As Object, e As EventArgs) Handles B_book.Click
        openForm(F_book)
    End Sub
    Private Sub B_crewequip_Click(sender As Object, e As EventArgs) Handles B_crewequip.Click
        openForm(F_crewequip)
    End Sub
    Private Sub B_equip_Click(sender As Object, e As EventArgs) Handles B_equip.Click
        openForm(F_equip)
    End Sub
    Private Sub B_fg_Click(sender As Object, e As EventArgs) Handles B_fg.Click
        openForm(F_fg)
    End Sub
    Private Sub B_Alchemy_Click(sender As Object, e As EventArgs) Handles B_Alchemy.Click
        openForm(F_Alchemy)
    End Sub
    Private Sub B_discovery_Click(sender As Object, e As EventArgs) Handles B_discovery.Click
        openForm(F_discovery)
    End Sub
    Private Sub B_legacy_Click(sender As Object, e As EventArgs) Handles B_legacy.Click
        openForm(F_legacy)
    End Sub
    Private Sub B_pet_Click(sender As Object, e As EventArgs) Handles B_pet.Click
        openForm(F_pet)
    End Sub
    Private Sub B_star_Click(sender As Object, e As EventArgs) Handles B_star.Click
        openForm(F_star)
    End Sub
    Private Sub B_work_Click(sender As Object, e As EventArgs) Handles B_work.Click
        openForm(F_work)
    End Sub
    Private Sub B_quest_Click(sender As Object, e As EventArgs) Handles B_quest.Click
        openForm(F_quest)
    End Sub
    Private Sub B_map_Click(sender As Object, e As EventArgs) Handles B_map.Click
        openForm(F_map)
    End Sub
    Private Sub B_maker_Click(sender As Object, e As EventArgs) Handles B_maker.Click
        openForm(F_maker)
    End Sub
    Private Sub B_hull_Click(sender As Object, e As EventArgs) Handles B_hull.Click
        openForm(F_hull)
    End Sub
End Class
