' Tests F_world by raising its protected mouse, key and scroll handlers through reflection, then
' reading its private bitmaps (loadPic, tempImage, rootPic, linePic) through Field. Positions are
' read back as a user would read them: Centre clicks the middle of the view and parses the x,y the
' form writes into TextBox1, and Near allows 8 units either way. Marks counts pixels in a box that
' differ from the pixel at (4000,2000), or that pass a colour test, so layers, markers and lines
' are found without comparing whole images.
Imports System.Drawing
Imports System.Reflection
Imports DOL_ShipMaker

Public Class WorldTests
    ''' <summary>
    ''' Private instance members, used both for the form's fields and for its protected On handlers.
    ''' </summary>
    Private Const NP = BindingFlags.NonPublic Or BindingFlags.Instance

    ' A fresh F_world from the start menu (other forms' tests may have left one open with a search).
    Private Shared Function Open() As F_world
        ' IsHandleCreated shows that a default instance is still live from an earlier test;
        ' closing it makes the menu click build a new one.
        If UI.Forms.F_world.IsHandleCreated Then UI.Forms.F_world.Close()
        UI.Menu().B_world.PerformClick()
        Return UI.Forms.F_world
    End Function

    Private Shared Function Field(f As F_world, name As String) As Object
        Return GetType(F_world).GetField(name, NP).GetValue(f)
    End Function

    ' Raises a control's protected On<name>, as a click, key, wheel or drag of the user does.
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        ' The event-args type is passed to GetMethod, so an On name with several overloads
        ' resolves to the one taking this argument, such as OnMouseDown(MouseEventArgs).
        c.GetType().GetMethod("On" & name, NP, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Private Shared Sub Click(f As F_world, b As MouseButtons, x As Integer, y As Integer)
        ' Down then up at the same point makes a click with no drag between the two.
        Raise(f, "MouseDown", New MouseEventArgs(b, 1, x, y, 0))
        Raise(f, "MouseUp", New MouseEventArgs(b, 1, x, y, 0))
    End Sub

    ' Game coordinate at the middle of the view, through MPtoGP as a click reads it.
    Private Shared Function Centre(f As F_world) As Point
        ' Integer division gives the centre pixel, e.g. (500,300) for a 1000x600 client; the click
        ' writes the game coordinate there into TextBox1 as x,y.
        Click(f, MouseButtons.Left, f.ClientSize.Width \ 2, f.ClientSize.Height \ 2)
        Dim p = f.TextBox1.Text.Split(","c)
        Return New Point(CInt(p(0)), CInt(p(1)))
    End Function

    Private Shared Sub Near(x As Integer, y As Integer, p As Point)
        ' For Near(16384, 3260, p), any p.X from 16376 to 16392 passes.
        Assert.InRange(p.X, x - 8, x + 8)
        Assert.InRange(p.Y, y - 8, y + 8)
    End Sub

    ' Pixels of a bitmap field in a box that are not the map's colour (or, given, that match a test).
    Private Shared Function Marks(f As F_world, pic As String, x As Integer, y As Integer, w As Integer, h As Integer, Optional test As Func(Of Color, Boolean) = Nothing) As Integer
        Dim b = CType(Field(f, pic), Bitmap)
        ' The pixel at (4000,2000) is taken as the map's colour; when a test is given, bg is not
        ' used.
        Dim bg = If(test Is Nothing, b.GetPixel(4000, 2000), Nothing)
        For i = x To x + w - 1
            For j = y To y + h - 1
                Dim c = b.GetPixel(i, j)
                ' Marks is the function's implicit return variable; it starts at 0 and is counted
                ' up here.
                If If(test Is Nothing, c <> bg, test(c)) Then Marks += 1
            Next
        Next
    End Function

    <Fact>
    Sub MapOpensWithLayersAndEachBoxTogglesItsLayer()
        UI.Run(Sub()
                   Dim f = Open()
                   ' The wind arrows are blank art; a solid one shows where the layer stamps them, and
                   ' rotateArrow draws into another bitmap so that it stays solid.
                   Dim arrow As New Bitmap(16, 16)
                   Graphics.FromImage(arrow).Clear(Color.Red)
                   GetType(F_world).GetField("p_red", NP).SetValue(f, arrow)
                   GetType(F_world).GetField("g_red", NP).SetValue(f, Graphics.FromImage(New Bitmap(16, 16)))
                   f.redrawFont()
                   ' Box, then a box (map pixels at zoom 1) on what its layer draws first.
                   Dim layers = {(f.CB_city, 3922, 767, 3, 3), (f.CB_checkSea, 3795, 752, 50, 10), (f.CB_wind, 3780, 772, 6, 5),
                                 (f.CB_city2, 2247, 1247, 3, 3), (f.CB_salvage, 3647, 747, 3, 3), (f.CB_fishing, 3797, 597, 3, 3),
                                 (f.CB_research, 3694, 894, 3, 3), (f.CB_astronomy, 3797, 647, 3, 3), (f.CB_weather, 3672, 572, 3, 3)}
                   ' The first three boxes start on and the other six off, so the loop checks both
                   ' a layer being taken off and a layer being put on.
                   Assert.Equal({True, True, True, False, False, False, False, False, False}, layers.Select(Function(l) l.Item1.Checked))
                   For Each l In layers
                       ' Each box's area must show marks exactly when its box is ticked, both
                       ' before and after the toggle, so setting Checked alone must redraw
                       ' loadPic.
                       Assert.Equal(l.Item1.Checked, Marks(f, "loadPic", l.Item2, l.Item3, l.Item4, l.Item5) > 0)
                       l.Item1.Checked = Not l.Item1.Checked
                       Assert.Equal(l.Item1.Checked, Marks(f, "loadPic", l.Item2, l.Item3, l.Item4, l.Item5) > 0)
                   Next
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub DragPansWrappingXAndWheelAndTrackBarZoom()
        UI.Run(Sub()
                   Dim f = Open()
                   Near(16384, 3260, Centre(f))
                   ' 700 px to the left across the east edge, and down past the top (Y stops at 0).
                   Raise(f, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 500, 300, 0))
                   Raise(f, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, -200, 2000, 0))
                   Raise(f, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, -200, 2000, 0))
                   ' X wraps: 16384 + 700 × 4 = 19184, less 16384, gives 2800, which fits 4 units
                   ' per pixel here; Y is held at 0 at the top, so the centre sits half the client
                   ' height × 4 units down.
                   Near(2800, (f.ClientSize.Height \ 2) * 4, Centre(f))
                   Raise(f, "MouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
                   ' Every width checked fits 1024 × the zoom level: 5120 after one notch up, 1024
                   ' after six notches down, and 8192 with the track bar at 8.
                   Assert.Equal(5120, CType(Field(f, "loadPic"), Bitmap).Width)
                   For i = 1 To 6
                       Raise(f, "MouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
                   Next
                   Assert.Equal(1024, CType(Field(f, "loadPic"), Bitmap).Width)
                   f.TrackBar1.Value = 8
                   ' Setting Value does not raise Scroll, so the handler is raised by hand.
                   Raise(f.TrackBar1, "Scroll", EventArgs.Empty)
                   Assert.Equal(8192, CType(Field(f, "loadPic"), Bitmap).Width)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub SearchListsDrawsAndCentresCities()
        UI.Run(Sub()
                   ' As F_Goods and F_album send a city: the list's first row already, so only the search centres it.
                   Dim f = Open()
                   f.Close()
                   f = UI.Forms.F_world
                   ' Setting Visible shows the new default instance without the menu's click.
                   f.Visible = True
                   f.TB_search.Text = "里斯本"
                   Near(15700, 3080, Centre(f))
                   ' The one-letter search lists two cities, and the list keeps its first row, so
                   ' selecting the second row below must centre on it.
                   f.TB_search.Text = "l"
                   Assert.Equal({"里斯本", "伦敦"}, f.LB_name.Items.Cast(Of Object).Select(Function(i) f.LB_name.GetItemText(i)))
                   Assert.True(Marks(f, "loadPic", 3922, 767, 3, 3) > 0)
                   Assert.Equal(0, Marks(f, "loadPic", 3972, 812, 3, 3))
                   f.LB_name.SelectedIndex = 1
                   Near(16160, 2360, Centre(f))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub TypedCoordinateCentresWithMarkerAndClickReadsItAtEachZoom()
        UI.Run(Sub()
                   Dim f = Open()
                   Dim w = f.ClientSize.Width \ 2, h = f.ClientSize.Height \ 2
                   For Each z In {4, 8}
                       f.TrackBar1.Value = z
                       Raise(f.TrackBar1, "Scroll", EventArgs.Empty)
                       ' Typing 8000 first walks the box through a partial entry; once a
                       ' coordinate is typed, the list shows every city instead of a filtered few.
                       f.TB_search.Text = "8000"
                       f.TB_search.Text = "8000,3200"
                       Assert.Equal(f.ShipDataSet.Tables("city").Rows.Count, f.LB_name.Items.Count)
                       ' A yellow marker must lie within 10 pixels of the view's centre in
                       ' tempImage at each zoom.
                       Assert.True(Marks(f, "tempImage", w - 10, h - 10, 20, 20, Function(c) c.ToArgb = Color.Yellow.ToArgb) > 0)
                       ' The click's conversion must agree with the search's at both zooms.
                       Near(8000, 3200, Centre(f))
                       f.TB_search.Text = ""
                   Next
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub PanelCollapsesAndHelpShows()
        UI.Run(Sub()
                   Dim f = Open()
                   Raise(f.L_size, "Click", EventArgs.Empty)
                   Assert.Equal((f.ClientSize.Height - 20, "▲"), (f.Panel1.Top, f.L_size.Text))
                   Raise(f.L_size, "Click", EventArgs.Empty)
                   Assert.Equal((f.ClientSize.Height - 115, "▼"), (f.Panel1.Top, f.L_size.Text))
                   f.B_help.PerformClick()
                   Assert.True(f.RB_help.Visible)
                   Assert.Contains("坐标", f.RB_help.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub EditorSavesCityAndSeaAreaRedrawsAndShoots()
        UI.Run(Sub()
                   Dim f = Open()
                   Raise(f, "KeyDown", New KeyEventArgs(Keys.F2))
                   Assert.True(f.GroupBox1.Visible)
                   ' 泉州's 偏移X typed in; the row's edit stays open, as the grid leaves it when 重画 is clicked.
                   f.DataGridView1.CurrentCell = f.DataGridView1.Rows(8).Cells(3)
                   CType(f.CityBindingSource.Current, DataRowView).BeginEdit()
                   f.DataGridView1.CurrentCell.Value = 12
                   f.Button1.PerformClick()
                   ' The typed coordinate is centred and clicked so that TextBox1 holds its x,y,
                   ' which Button2 then writes into column 2 of DataGridView2's current row.
                   f.TB_search.Text = "8000,3200"
                   Centre(f)
                   Dim xy = f.TextBox1.Text
                   f.DataGridView2.CurrentCell = f.DataGridView2.Rows(3).Cells(1)
                   f.Button2.PerformClick()
                   ' Marks in loadPic's box at (2000,800) show the sea area drawn again.
                   Assert.True(Marks(f, "loadPic", 2000, 800, 60, 14) > 0)
                   Dim shot = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "map1.png")
                   ' The file is deleted first so the width check reads the one written by this
                   ' click, 4096 px wide at the opening zoom.
                   IO.File.Delete(shot)
                   f.Button3.PerformClick()
                   Assert.Equal(4096, New Bitmap(shot).Width)
                   f.Close()
                   ' A new F_world reads them back from ship.db.
                   f = Open()
                   ' The reopened form reads 12 only if Button1 carried the row edit still open
                   ' into ship.db.
                   Assert.Equal(12, CInt(f.DataGridView1.Rows(8).Cells(3).Value))
                   Assert.Equal(xy, f.DataGridView2.Rows(3).Cells(2).Value)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub LanguageChangeRelabelsCities()
        UI.Run(Sub()
                   Dim f = Open()
                   UI.Menu().CB_Lang.SelectedIndex = 3
                   ' Finally puts the language back to index 0 even when an assertion fails,
                   ' because the menu is shared with the tests that follow.
                   Try
                       Assert.Equal("Lisbon", f.LB_name.GetItemText(f.LB_name.Items(0)))
                       f.TB_search.Text = "Lond"
                       Assert.Equal({"London"}, f.LB_name.Items.Cast(Of Object).Select(Function(i) f.LB_name.GetItemText(i)))
                   Finally
                       UI.Menu().CB_Lang.SelectedIndex = 0
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' Draws "x,y" into the 60x10 strip as the game's white glyphs, only at the pixels getXY tests.
    Private Shared Sub Strip(f As F_world, text As String)
        ' Each character maps to space-separated two-digit codes: the first digit is a column
        ' within a 6-pixel cell and the second is a row, and only those pixels are lit.
        Dim glyph = New Dictionary(Of Char, String) From {{"1"c, "21"}, {"4"c, "31"}, {","c, "19"}, {"2"c, "48"}, {"7"c, "27"},
            {"5"c, "10"}, {"0"c, "20"}, {"3"c, "20 24"}, {"6"c, "20 24 13"}, {"9"c, "20 24 13 43"}, {"8"c, "20 24 13 43 15"}}
        Dim img = CType(Field(f, "img"), Bitmap)
        ' The strip is cleared to black first, so pixels from the previous text do not remain.
        Graphics.FromImage(img).Clear(Color.Black)
        For i = 0 To text.Length - 1
            For Each p In glyph(text(i)).Split(" "c)
                ' Character i starts at x = i × 6, so the codes of the third character are shifted
                ' 12 pixels right.
                img.SetPixel(i * 6 + Val(p(0)), Val(p(1)), Color.White)
            Next
        Next
    End Sub

    <Fact>
    Sub GuidanceReadsStripAndDrawsTrackHeadingSpeedAndLine()
        UI.Run(Sub()
                   Dim f = Open()
                   f.TB_search.Text = "8000,3200"
                   ' After the view is centred on 8000,3200, the right-click at the centre picks
                   ' that point as the target of the straight line.
                   Click(f, MouseButtons.Right, f.ClientSize.Width \ 2, f.ClientSize.Height \ 2)
                   f.B_gps.PerformClick()
                   ' Sailing east 25 units a tick: 100 units over the 4 ticks the speed spans.
                   For i = 0 To 4
                       Strip(f, (1000 + 25 * i) & ",3000")
                       f.upXY()
                   Next
                   Assert.Equal("航速:45.85节", f.L_speed.Text)
                   ' rootPic must hold white pixels in that strip, and linePic red ones at x 775.
                   Assert.True(Marks(f, "rootPic", 255, 749, 15, 3, Function(c) c.ToArgb = Color.White.ToArgb) > 0)
                   Assert.True(Marks(f, "linePic", 775, 748, 1, 5, Function(c) c.R > 200 And c.G < 80) > 0)
                   ' The straight line to the right-clicked (8000,3200): pixel (2000,800) from (275,750).
                   Assert.True(Marks(f, "linePic", 1138, 770, 1, 10, Function(c) c.R > 200 And c.G > 200 And c.B < 80) > 0)
                   ' B_shift changes the speed unit, and one more reading is enough for the label
                   ' to show km/h.
                   f.B_shift.PerformClick()
                   Strip(f, "1125,3000")
                   f.upXY()
                   Assert.Equal("航速:84.93公里/小时", f.L_speed.Text)
                   f.Close()
               End Sub)
    End Sub
End Class
