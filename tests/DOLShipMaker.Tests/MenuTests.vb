Imports DOL_ShipMaker
Imports DOL_ShipMaker.shipDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MenuTests
    <Fact>
    Sub EveryTableFillsFromShipDb()
        Dim ds As New shipDataSet()
        For Each t As DataTable In ds.Tables
            Dim name = t.GetType().Name.Replace("DataTable", "TableAdapter")
            Dim ta = GetType(shipDataSet).Assembly.GetType("DOL_ShipMaker.shipDataSetTableAdapters." & name)
            Assert.NotNull(ta)
            Dim adapter = Activator.CreateInstance(ta)
            CallByName(adapter, "Fill", CallType.Method, t)
        Next
        Assert.Equal(74, ds.Tables.Count)
    End Sub

    <Fact>
    Sub ButtonOpensItsFormWithRows()
        UI.Run(Sub()
                   UI.Menu().B_cityShop.PerformClick()
                   Dim f = UI.Forms.F_cityShop
                   Assert.True(f.Visible)
                   Assert.True(f.LB_city.Items.Count >= 2)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub LanguageChangeRelabelsOpenForms()
        UI.Run(Sub()
                   Dim m = UI.Menu()
                   m.B_cityShop.PerformClick()
                   Dim f = UI.Forms.F_cityShop
                   m.CB_Lang.SelectedIndex = 3
                   Assert.Equal("Lisbon", f.LB_city.GetItemText(f.LB_city.Items(0)))
                   Application.DoEvents()
                   Assert.Equal("Lisbon", f.DGV_items.Rows(0).Cells(2).FormattedValue)
                   m.CB_Lang.SelectedIndex = 0
                   Assert.Equal("里斯本", f.LB_city.GetItemText(f.LB_city.Items(0)))
                   f.Close()
               End Sub)
    End Sub
End Class
