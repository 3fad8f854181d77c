' Fills every typed table of shipDataSet from ship.db through the adapter named after it, clicks
' each menu button and checks that the matching form opens with rows, and switches the language
' box to check that an open form relabels its list and grid. The assembly attribute makes tests
' run one after another, because they all share UI's single thread and the forms' default
' instances.
Imports DOL_ShipMaker
Imports DOL_ShipMaker.shipDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MenuTests
    <Fact>
    Sub EveryTableFillsFromShipDb()
        Dim ds As New shipDataSet()
        For Each t As DataTable In ds.Tables
            ' The adapter is found by naming alone: a table class cityDataTable is paired with
            ' cityTableAdapter in the adapters namespace, so a table with no adapter of that name
            ' fails the NotNull check.
            Dim name = t.GetType().Name.Replace("DataTable", "TableAdapter")
            Dim ta = GetType(shipDataSet).Assembly.GetType("DOL_ShipMaker.shipDataSetTableAdapters." & name)
            Assert.NotNull(ta)
            Dim adapter = Activator.CreateInstance(ta)
            ' Fill is reached late-bound by name, since the adapter is only held as Object.
            CallByName(adapter, "Fill", CallType.Method, t)
        Next
        Assert.Equal(74, ds.Tables.Count)
    End Sub

    ' Every button opens its form (F_xxx for B_xxx); each look-up form shows rows from ship.db at once
    ' (F_fg is a calculator and F_map waits for a discovery name).
    <Fact>
    Sub EveryButtonOpensItsFormWithRows()
        ' The picture hosts point at the stand-in; F_land saves its maps in landmaps/, removed after.
        UI.WithHost(Sub(h)
                        With DOL_ShipMaker.My.MySettings.Default
                            .assetsHost = h : .gamedataHost = h : .mapserverHost = h : .picHost = h : .updateHost = h
                        End With
                        UI.Run(Sub()
                                   For Each b In UI.Menu().Controls.OfType(Of Button)().ToList()
                                       b.PerformClick()
                                       ' The form is read by property name from the default
                                       ' instances: the leading B is swapped for F, so B_cityShop
                                       ' gives F_cityShop.
                                       Dim f As Form = CallByName(UI.Forms, "F" & b.Name.Substring(1), CallType.Get)
                                       Assert.True(f.Visible, f.Name)
                                       If f.Name <> "F_fg" And f.Name <> "F_map" Then Assert.True(HasRows(f), f.Name)
                                       f.Close()
                                   Next
                               End Sub)
                    End Sub)
        ' This runs after WithHost has stopped the host and reloaded the settings; Delete with
        ' True removes the folder's contents too, and throws if no landmaps folder was written.
        IO.Directory.Delete(IO.Path.Combine(Application.StartupPath, "landmaps"), True)
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first and stops at the first grid or list box that holds at
    ''' least one row, since Any returns on its first True.
    ''' </summary>
    Private Shared Function HasRows(c As Control) As Boolean
        If TypeOf c Is DataGridView AndAlso CType(c, DataGridView).RowCount > 0 Then Return True
        If TypeOf c Is ListBox AndAlso CType(c, ListBox).Items.Count > 0 Then Return True
        Return c.Controls.Cast(Of Control)().Any(Function(x) HasRows(x))
    End Function

    <Fact>
    Sub LanguageChangeRelabelsOpenForms()
        UI.Run(Sub()
                   Dim m = UI.Menu()
                   m.B_cityShop.PerformClick()
                   Dim f = UI.Forms.F_cityShop
                   m.CB_Lang.SelectedIndex = 3
                   Assert.Equal("Lisbon", f.LB_city.GetItemText(f.LB_city.Items(0)))
                   ' The list is already relabelled before messages are pumped, but the grid's
                   ' formatted cell is checked only after DoEvents.
                   Application.DoEvents()
                   Assert.Equal("Lisbon", f.DGV_items.Rows(0).Cells(2).FormattedValue)
                   ' Index 0 is set back because the menu and its forms are shared with later
                   ' tests, which expect the names shown before the switch.
                   m.CB_Lang.SelectedIndex = 0
                   Assert.Equal("里斯本", f.LB_city.GetItemText(f.LB_city.Items(0)))
                   f.Close()
               End Sub)
    End Sub
End Class
