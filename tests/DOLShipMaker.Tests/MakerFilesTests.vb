' Exercises F_maker's file features: saving and reopening plans, the recent-files list and how it
' lasts across forms, refusing files that are not plans, screenshots, help texts, picture download
' and the update check. Each test runs inside UI.Run and gets the maker form from UI.Maker. Clean
' removes what the form wrote into the program's base folder. Results flattens the result column,
' so two plans compare as one string. Tests that need network content run inside UI.WithHost and
' point a settings host at the address it gives.
Imports System.Reflection
Imports DOL_ShipMaker

Public Class MakerFilesTests
    ' F_maker writes beside the program (the AppDomain's base folder; in a test run the tests' output
    ' folder), and each test removes what it made there.
    Private Shared ReadOnly Dir As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>
    ''' Each name is tried both as a folder, deleted recursively, and as a file, so callers need not
    ''' know which kind the program made. A path that does not exist is skipped.
    ''' </summary>
    Private Shared Sub Clean(ParamArray names() As String)
        For Each n In names
            Dim p = IO.Path.Combine(Dir, n)
            If IO.Directory.Exists(p) Then IO.Directory.Delete(p, True)
            If IO.File.Exists(p) Then IO.File.Delete(p)
        Next
    End Sub

    Private Shared Function Results(f As F_maker) As String
        ' Reads column 5 of DG_Pro for every row in order. Column 5 is the result column the other
        ' tests read.
        Return String.Join(",", Enumerable.Range(0, f.DG_Pro.RowCount).Select(Function(i) f.DG_Pro.Item(5, i).Value))
    End Function

    <Fact>
    Sub SavedPlanOpensToTheSamePlanAndResult()
        UI.Run(Sub()
                   Dim f = UI.Maker("大型福船")
                   ' Every setting here differs from its default, so reopening the plan proves
                   ' that each one was stored.
                   f.NUD_rangeNUM.Value = f.NUD_rangeNUM.Maximum
                   f.CB_GLV.SelectedIndex = 2
                   f.Check_hull.Checked = False
                   f.CB_paneling.SelectedValue = 3
                   f.changePart(1, 3, 0)
                   f.changePart(4, 3, 1)
                   f.checkRow(1, False)
                   f.DG_formula.CurrentCell = f.DG_formula.Item(0, 2)
                   f.CB_origSkill.SelectedIndex = 1 ' the exclusive skill takes row 3
                   ' The skill text of row 3 is read after the exclusive skill is chosen, for
                   ' comparison after reopening.
                   Dim skill = f.DG_formula.Item(2, 2).Value
                   Dim saved = Results(f)
                   Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "大型福船.txt")
                   f.savePlan(file)
                   Assert.EndsWith(file, f.Text)
                   f.新建NToolStripMenuItem.PerformClick()
                   Assert.Equal("", f.DG_formula.Item(3, 0).Value)
                   Assert.Equal("DOL_ShipMaker", f.Text)
                   f = UI.Maker("轻型卡拉维尔") ' the same open form, another ship chosen
                   ' openPlan selects the ship named in the file, then restores its settings. So
                   ' each assertion below compares with the saved values, not with the 轻型卡拉维尔
                   ' defaults.
                   f.openPlan(file)
                   Assert.Equal("大型福船", f.T_name.Text)
                   Assert.Equal(saved, Results(f))
                   Assert.Equal("纵帆帆布", f.DG_formula.Item(3, 0).Value)
                   Assert.False(CBool(f.DG_formula.Item(1, 1).Value))
                   Assert.Equal(skill, f.DG_formula.Item(2, 2).Value)
                   Assert.Equal(2, f.CB_GLV.SelectedIndex)
                   f.Close()
                   ' Removes fileLog.txt, which the run leaves in the base folder.
                   Clean("fileLog.txt")
               End Sub)
    End Sub

    <Fact>
    Sub ClickedTickAgreesWithTheResultWhenThePlanOpensAgain()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   f.changePart(1, 3, 0)
                   f.savePlan(IO.Path.Combine(IO.Path.GetTempPath(), "轻型卡拉维尔.txt"))
                   Dim saved = Results(f)
                   f.DG_formula.CurrentCell = f.DG_formula.Item(1, 0) ' a click on row 1's 有效 box
                   ' OnCellContentClick is protected, so it is invoked by reflection on the
                   ' check-box cell, column 1 of row 0. The changed results prove the click
                   ' toggled the row.
                   GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DG_formula, {New DataGridViewCellEventArgs(1, 0)})
                   Assert.NotEqual(saved, Results(f))
                   ' The first entry of the recent list is the plan just saved, so clicking it
                   ' reloads the state from before the click.
                   f.ToolStripMenuItem1.PerformClick() ' the same plan, from the recent list
                   ' Moving the current cell off row 1's check box ends any edit there, so the
                   ' value read next is the committed one.
                   f.DG_formula.CurrentCell = f.DG_formula.Item(3, 1)
                   Assert.True(CBool(f.DG_formula.Item(1, 0).Value))
                   Assert.Equal(saved, Results(f))
                   f.Close()
                   Clean("fileLog.txt")
               End Sub)
    End Sub

    <Fact>
    Sub AFileThatIsNotAPlanIsSaidSoAndThePlanStays()
        UI.Run(Sub()
                   Dim f = UI.Maker("轻型卡拉维尔")
                   f.changePart(1, 3, 0)
                   Dim saved = Results(f)
                   Dim empty = IO.Path.Combine(IO.Path.GetTempPath(), "empty.txt")
                   IO.File.WriteAllText(empty, "")
                   ' The help text beside the program and an empty file both get the same message,
                   ' which names the path. UI.Message returns the text the action shows.
                   For Each file In {IO.Path.Combine(Dir, "使用说明.txt"), empty}
                       Assert.Equal("不是配方文件：" & file, UI.Message(Sub() f.openPlan(file)))
                   Next
                   ' After both refusals, row 1's material, the results and the plain title are
                   ' still those from before the attempts.
                   Assert.Equal("纵帆帆布", f.DG_formula.Item(3, 0).Value)
                   Assert.Equal(saved, Results(f))
                   Assert.Equal("DOL_ShipMaker", f.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub RecentListKeepsTenAndSurvivesARestart()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   Dim plan = Function(i As Integer) IO.Path.Combine(IO.Path.GetTempPath(), "plan" & i & ".txt")
                   ' Eleven saves go into a ten-entry list, so plan1 must drop out.
                   For i = 1 To 11
                       f.savePlan(plan(i))
                   Next
                   f.退出XToolStripMenuItem.PerformClick()
                   Assert.False(f.Visible)
                   ' This second form must read back the list the first form stored.
                   f = UI.Maker()
                   Dim items = f.filelgoTSMI.DropDownItems.Cast(Of ToolStripItem)()
                   Assert.Equal(10, items.Count(Function(t) t.Available))
                   ' The newest entry is first, so plan11 is at the top and plan2 is last.
                   Assert.Equal(plan(11), items(0).Text)
                   Assert.Equal(plan(2), items(9).Text)
                   ' The third entry is plan9 (11, 10, 9). Opening it moves it to the top.
                   f.ToolStripMenuItem3.PerformClick()
                   Assert.EndsWith(plan(9), f.Text)
                   ' items is a lazy query over DropDownItems, so each use re-reads the current
                   ' menu. Index 0 therefore shows the order after the open.
                   Assert.Equal(plan(9), items(0).Text)
                   f.Close()
                   Clean("fileLog.txt")
               End Sub)
    End Sub

    <Fact>
    Sub CtrlPCopiesAndSavesTheFormImage()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   ' The 截图 folder is removed first, so exactly one picture is there afterwards
                   ' for Single to find.
                   Clean("截图")
                   Dim shots = IO.Path.Combine(Dir, "截图")
                   ' Ctrl+P is raised on the form by reflection. The handler saves the picture
                   ' into 截图 and also puts it on the clipboard.
                   GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Control Or Keys.P)})
                   ' Using disposes the image, so Image.FromFile no longer holds the file when
                   ' Clean deletes the folder.
                   Using img = Drawing.Image.FromFile(IO.Directory.GetFiles(shots).Single())
                       ' The part of the form on the screen.
                       Assert.Equal(Drawing.Rectangle.Intersect(f.Bounds, Screen.FromControl(f).Bounds).Size, img.Size)
                   End Using
                   Assert.True(Clipboard.ContainsImage())
                   f.Close()
                   Clean("截图")
               End Sub)
    End Sub

    <Fact>
    Sub HelpMenuShowsTheTextsBesideTheProgram()
        UI.Run(Sub()
                   Dim f = UI.Maker()
                   ' Each help item shows a text file from beside the program in a message. The
                   ' check looks for one known piece of that text.
                   Assert.Contains("Ctrl+P", UI.Message(Sub() f.使用说明MToolStripMenuItem.PerformClick()))
                   Assert.Contains("1.0.0", UI.Message(Sub() f.更新履历LToolStripMenuItem.PerformClick()))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Sub PicturesDownloadOnlyWhenAutoDownloadIsOn()
        ' The picture folders are cleared first, so no picture cached by an earlier run hides
        ' whether a download happened.
        Clean("shippic", "panelpic")
        UI.WithHost(Sub(h)
                        DOL_ShipMaker.My.MySettings.Default.picHost = h
                        UI.Run(Sub()
                                   Dim f = UI.Maker("大型福船")
                                   ' With auto download off, choosing plating 3 shows B_getPic
                                   ' instead of fetching the picture.
                                   f.CB_autoDLpic.Checked = False
                                   f.CB_paneling.SelectedValue = 3 ' 铁板, p3 is on the host
                                   Assert.True(f.B_getPic.Visible)
                                   f.CB_autoDLpic.Checked = True
                                   ' Switching to 1 and back to 3 fires the change again, now with
                                   ' auto download on.
                                   f.CB_paneling.SelectedValue = 1
                                   f.CB_paneling.SelectedValue = 3
                                   Assert.False(f.B_getPic.Visible)
                                   ' Width 303 confirms that the picture was downloaded and shown.
                                   Assert.Equal(303, f.PB3.Image.Width)
                                   f.CB_paneling.SelectedValue = 2 ' p2 is not
                                   Assert.True(f.B_getPic.Visible)
                                   ' B_viewPic shows PB2 and the uploader label. Raising
                                   ' OnMouseLeave on the button by reflection hides both.
                                   f.B_viewPic.PerformClick()
                                   Assert.True(f.PB2.Visible)
                                   Assert.Equal("上传者：示例服-船匠乙", f.L_uper.Text)
                                   GetType(Control).GetMethod("OnMouseLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.B_viewPic, {EventArgs.Empty})
                                   Assert.False(f.PB2.Visible Or f.L_uper.Visible)
                                   f.Close()
                               End Sub)
                        Clean("shippic", "panelpic")
                    End Sub)
    End Sub

    <Fact>
    Sub UpdateCheckFindsANewerVersionAndRejectsAWrongMD5()
        UI.WithHost(Sub(h)
                        DOL_ShipMaker.My.MySettings.Default.updateHost = h
                        UI.Run(Sub()
                                   Dim f = UI.Maker()
                                   ' Timer1 is stopped before the direct checkUpdate call and
                                   ' Timer2 right after dlUpdate, so only the test drives the
                                   ' update steps.
                                   f.Timer1.Stop()
                                   Assert.True(f.checkUpdate())
                                   f.dlUpdate()
                                   f.Timer2.Stop()
                                   Dim t = Now
                                   ' webClient downloads asynchronously. DoEvents pumps messages
                                   ' so its completion can run on this UI thread, for at most 10
                                   ' seconds.
                                   Do While f.webClient.IsBusy And (Now - t).TotalSeconds < 10
                                       Application.DoEvents()
                                   Loop
                                   Assert.True(f.upFileOK())
                                   ' Appending one byte changes the zip's MD5, so the same check
                                   ' now fails.
                                   IO.File.AppendAllText(IO.Path.Combine(Dir, "update", "update_1.1.0.zip"), "x")
                                   Assert.False(f.upFileOK())
                                   f.Close()
                               End Sub)
                        Clean("update")
                    End Sub)
    End Sub
End Class
