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
End Class
