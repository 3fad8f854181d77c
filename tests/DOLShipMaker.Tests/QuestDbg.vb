Imports DOL_ShipMaker
Public Class QuestDbg
    <Fact>
    Sub Dbg()
        UI.Run(Sub()
                   Dim o As New System.Text.StringBuilder
                   UI.Menu().B_legacy.PerformClick()
                   Dim f = UI.Forms.F_legacy
                   o.AppendLine("pieces rows " & f.DGV_LegacyPieces.RowCount & " detail " & f.DGV_LegacyDetail.RowCount & " theme " & f.DGV_LegacyTheme.RowCount & " ds1 " & f.ShipDataSet1.Tables("LegacyPieces").Rows.Count & " filter " & f.LegacyPiecesBindingSource.Filter & " bscount " & f.LegacyPiecesBindingSource.Count)
                   Dim bs = f.LegacyPiecesBindingSource
                   o.AppendLine("list " & bs.List.GetType().FullName & " n " & bs.List.Count)
                   Dim dv = TryCast(bs.List, DataView)
                   If dv IsNot Nothing Then o.AppendLine("dv table " & dv.Table.TableName & " rows " & dv.Table.Rows.Count & " rowfilter " & dv.RowFilter & " same " & (dv.Table Is f.ShipDataSet1.Tables("LegacyPieces")))
                   bs.RemoveFilter()
                   o.AppendLine("nofilter " & bs.Count & " grid " & f.DGV_LegacyPieces.RowCount)
                   bs.DataSource = f.ShipDataSet1BindingSource
                   o.AppendLine("reassigned same " & bs.Count)
                   bs.DataSource = Nothing
                   bs.DataSource = f.ShipDataSet1BindingSource
                   o.AppendLine("reassigned " & bs.Count & " " & bs.List.GetType().FullName)
                   o.AppendLine("ds1bs " & f.ShipDataSet1BindingSource.List.GetType().FullName & " " & f.ShipDataSet1BindingSource.Count)
                   f.Close()
                   UI.Menu().B_discovery.PerformClick()
                   Dim d = UI.Forms.F_discovery
                   Dim n = 0
                   AddHandler d.DiscoveryBindingSource.CurrentChanged, Sub() n += 1
                   d.CB_Type.SelectedIndex = 17
                   o.AppendLine("cc " & n)
                   o.AppendLine("lb text [" & d.LB_list.Text & "] sel " & d.LB_list.SelectedIndex & " items " & d.LB_list.Items.Count & " " & d.GB_nameList.Text & " lmap [" & d.L_map.Text & "] mapfilter " & d.MapBindingSource.Filter & " mapcount " & d.MapBindingSource.Count)
                   d.Close()
                   UI.Menu().B_work.PerformClick()
                   Dim w = UI.Forms.F_work
                   o.AppendLine("first col " & (w.DGV_work.Columns.GetFirstColumn(DataGridViewElementStates.Visible) Is Nothing) & " m " & (GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) Is Nothing))
                   w.Close()
                   IO.File.WriteAllText("/tmp/qm/dbg.txt", o.ToString)
               End Sub)
    End Sub
End Class
