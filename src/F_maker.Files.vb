' Handles the File and Help menus. Plans are saved and reopened as key=value text lines, the ten
' most recent paths are kept in fileLog.txt, screenshots go to the clipboard or a folder, pictures
' are fetched on demand, and an update is checked once after start-up. savePlan and openPlan must
' agree on the line order: 船, 仓位, G, 装材, 船体, then one 配方 line per recipe row. openPlan calls
' newPlan first, so the grid, stat totals and undo history start empty before the saved values are
' applied. Both end by recording the path in shipName, the window title and the recent-file list.
Imports System.Data
Imports DOL_ShipMaker.pub

Partial Public Class F_maker
    Inherits System.Windows.Forms.Form

    '新建配方:清空配方表,所有行恢复有效
    Private Sub 新建NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click
        newPlan()
    End Sub

    Sub newPlan()
        Dim i, k As Integer
        ' Parts are removed through changePart while the row still has its old 有效 state, so
        ' enabled rows give back their stats. checkRow then re-enables the now empty row.
        For i = 0 To DG_formula.RowCount - 1
            For k = 0 To 3
                If partIDs(k, i) > 0 Then changePart(0, k + 3, i)
            Next
            checkRow(i, True)
        Next
        ' streData is reallocated as zeros, one row per stat with lower, upper and mean columns,
        ' so the totals start from nothing.
        ReDim streData(DG_Pro.RowCount - 1, 2)
        CB_origSkill.SelectedIndex = 0  '专用技能也占配方的一行
        ' Rec keeps only its unused entry 0, so there is nothing to undo or redo.
        ReDim Rec(4, 0)
        recLocation = 0
        isCopy = False
        isCut = False
        ' An empty shipName makes Save fall through to Save As.
        shipName = ""
        Me.Text = fTitle
        calculateResults()
    End Sub

    Private Sub 打开OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click
        Dim dlg As New OpenFileDialog
        dlg.InitialDirectory = forlumaPath
        dlg.Filter = "配方文件|*.txt"
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then openPlan(dlg.FileName)
    End Sub

    Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click
        If shipName = "" Then
            另存为AToolStripMenuItem.PerformClick()
        Else
            savePlan(shipName)
        End If
    End Sub

    Private Sub 另存为AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 另存为AToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog
        dlg.InitialDirectory = forlumaPath
        dlg.Filter = "配方文件|*.txt"
        dlg.FileName = T_name.Text  '默认以船名为文件名
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then savePlan(dlg.FileName)
    End Sub

    '保存配方:船NO,仓位,G强化,装材,船体,每行的有效,专用技能和4个配件ID
    Sub savePlan(ByVal path As String)
        If ShipBindingSource.Current Is Nothing Then Return  ' no ship listed
        Dim str As String = "船=" & ShipBindingSource.Current.row("NO") & vbCrLf
        str &= "仓位=" & NUD_makeShipLV.Value & "," & NUD_cabinNUM.Value & "," & NUD_cannonNUM.Value & "," & NUD_rangeNUM.Value & vbCrLf
        str &= "G=" & CB_shiptype.SelectedValue & "," & CB_GLV.SelectedIndex & "," & CB_GSkill1.SelectedIndex & "," & CB_GSkill2.SelectedIndex & "," & CB_GSkill3.SelectedIndex & "," & CB_GSkill4.SelectedIndex & vbCrLf
        str &= "装材=" & CB_paneling.SelectedValue & vbCrLf
        ' The hull is stored as a position in the FS hull list, not as an ID, so reopening depends
        ' on that list keeping its order.
        str &= "船体=" & FsShipBindingSource.Position & "," & Check_hull.Checked & vbCrLf
        Dim i As Integer
        For i = 0 To DG_formula.RowCount - 1
            ' Booleans are written as True or False and an empty skill cell as nothing. openPlan
            ' reads these back with CBool and an empty-string test.
            str &= "配方=" & DG_formula.Item(1, i).Value & "," & DG_formula.Item(2, i).Value & "," & partIDs(0, i) & "," & partIDs(1, i) & "," & partIDs(2, i) & "," & partIDs(3, i) & vbCrLf
        Next
        IO.File.WriteAllText(path, str)
        shipName = path
        Me.Text = fTitle & " - " & shipName
        addFileLog(path)
    End Sub

    '读取配方,按保存的顺序还原
    Sub openPlan(ByVal path As String)
        shipData = IO.File.ReadAllLines(path)
        ' The open dialog lists every .txt; a plan starts with 船=NO and four more setting lines.
        If shipData.Length < 5 OrElse Not shipData(0).StartsWith("船=") OrElse Not IsNumeric(Mid(shipData(0), 3)) Then
            MsgBox("不是配方文件：" & path)
            Return
        End If
        Dim v() As String = Split(Split(shipData(0), "=")(1), ",")
        ' Find returns -1 when the ship is not in the filtered list. Clearing TB_search is relied
        ' on to widen the list before the second try.
        Dim pos As Integer = ShipBindingSource.Find("NO", CDbl(v(0)))
        If pos < 0 Then  '被检索条件隐藏时清空船名检索
            TB_search.Text = ""
            pos = ShipBindingSource.Find("NO", CDbl(v(0)))
        End If
        If pos < 0 Then
            MsgBox("列表中没有该配方的船，请调整检索条件。")
            Return
        End If
        ' newPlan runs only after the ship is found, so a failed open leaves the current plan
        ' untouched.
        newPlan()
        ShipBindingSource.Position = pos
        ' loadShip is skipped when this ship is already the loaded one.
        If ShipBindingSource.Current.row("NO") <> oldShipNO Then loadShip()

        v = Split(Split(shipData(1), "=")(1), ",")  '仓位
        ' The make-ship level is set first because its handler widens NUD_rangeNUM's bounds, so
        ' the saved hold value fits. Assigning a NumericUpDown value outside its bounds throws.
        NUD_makeShipLV.Value = v(0)
        NUD_cabinNUM.Value = v(1)
        NUD_cannonNUM.Value = v(2)
        NUD_rangeNUM.Value = v(3)
        v = Split(Split(shipData(2), "=")(1), ",")  'G强化
        CB_shiptype.SelectedValue = CInt(v(0))
        CB_GLV.SelectedIndex = v(1)
        CB_GSkill1.SelectedIndex = v(2)
        CB_GSkill2.SelectedIndex = v(3)
        CB_GSkill3.SelectedIndex = v(4)
        CB_GSkill4.SelectedIndex = v(5)
        ' The hull comes before the plating: choosing an FS hull also sets its material as plating.
        v = Split(Split(shipData(4), "=")(1), ",")  '船体
        FsShipBindingSource.Position = v(0)
        Check_hull.Checked = CBool(v(1))
        CB_paneling.SelectedValue = CInt(Split(shipData(3), "=")(1))  '装材
        Dim i, k As Integer
        ' Lines beyond the grid's rows are ignored. If there are fewer lines, the remaining rows
        ' stay as newPlan left them: enabled and empty.
        For i = 0 To Math.Min(shipData.Length - 5, DG_formula.RowCount) - 1
            v = Split(Split(shipData(i + 5), "=")(1), ",")
            ' The row's 有效 state is set before its parts, because changePart adds a part's stats
            ' only when the row's box is ticked.
            checkRow(i, CBool(v(0)))
            If v(1) <> "" Then  '专用技能放在当前行
                ' CB_origSkill's handler places the skill on the current cell's row, so the
                ' current cell is moved here first.
                DG_formula.CurrentCell = DG_formula.Item(0, i)
                CB_origSkill.SelectedValue = CInt(v(1))
            End If
            For k = 0 To 3
                If CLng(v(k + 2)) > 0 Then changePart(CLng(v(k + 2)), k + 3, i)
            Next
        Next
        ' Paneling, hull and penalties are recomputed from the restored controls before the final
        ' result.
        setPaneling()
        setHull()
        setPunish()
        calculateResults()
        shipName = path
        Me.Text = fTitle & " - " & shipName
        addFileLog(path)
    End Sub

    '最近的文件:保存在程序目录的fileLog.txt,最多10个
    Sub readFileLog()
        Dim path As String = AppDomain.CurrentDomain.BaseDirectory & "\fileLog.txt"
        If FileTrue(path) Then
            Dim lines() As String = IO.File.ReadAllLines(path)
            Dim i As Integer
            ' At most 10 lines are read. Entries past the file's length keep their current values.
            For i = 0 To Math.Min(lines.Length, 10) - 1
                fileLog(i) = lines(i)
            Next
        End If
        showFileLog()
    End Sub

    Sub addFileLog(ByVal path As String)
        Dim list As New List(Of String)(fileLog)
        ' Removing the path first moves a reopened file to the top instead of listing it twice. A
        ' path at position 4 goes to 0, and positions 0 to 3 shift down one.
        list.Remove(path)
        list.Insert(0, path)
        Dim i As Integer
        ' Only the first ten are copied back, so the oldest entry drops off when a new path is
        ' added.
        For i = 0 To 9
            fileLog(i) = list(i)
        Next
        IO.File.WriteAllLines(AppDomain.CurrentDomain.BaseDirectory & "\fileLog.txt", fileLog)
        showFileLog()
    End Sub

    Sub showFileLog()
        Dim i As Integer
        For i = 0 To 9
            ' Menu item i shows entry i and is hidden while that entry is empty.
            filelgoTSMI.DropDownItems(i).Text = fileLog(i)
            filelgoTSMI.DropDownItems(i).Visible = fileLog(i) <> ""
        Next
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click, ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click, ToolStripMenuItem9.Click, ToolStripMenuItem10.Click
        ' The clicked item's position in the drop-down is used as the fileLog index, so these ten
        ' items must stay first and in order.
        Dim path As String = fileLog(filelgoTSMI.DropDownItems.IndexOf(sender))
        If FileTrue(path) Then
            openPlan(path)
        Else
            MsgBox("找不到文件：" & path)
        End If
    End Sub

    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        Me.Close()
    End Sub

    '截图:窗体图像复制到剪贴板
    Private Sub 截图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 截图ToolStripMenuItem.Click
        Clipboard.SetImage(formImage())
    End Sub

    '截图并保存到程序目录的截图文件夹
    Private Sub 截图并保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 截图并保存ToolStripMenuItem.Click
        Dim img As Bitmap = formImage()
        Clipboard.SetImage(img)
        ' The file name is the ship name plus a timestamp to the second, so shots taken in
        ' different seconds do not overwrite each other.
        Dim file As String = AppDomain.CurrentDomain.BaseDirectory & "\截图\" & T_name.Text & Format(Now, "_yyyyMMdd_HHmmss") & ".png"
        CreateDirtory(file)
        Using fs As New IO.FileStream(file, IO.FileMode.Create)
            img.Save(fs, Imaging.ImageFormat.Png)
        End Using
    End Sub

    '窗体在屏幕上的图像
    Function formImage() As Bitmap
        formL = Me.Left
        formT = Me.Top
        formW = Me.Width
        ' Only the part of the form that is on the screen can be copied.
        Dim r As Rectangle = Rectangle.Intersect(New Rectangle(formL, formT, formW, Me.Height), Screen.FromControl(Me).Bounds)
        Dim img As New Bitmap(r.Width, r.Height)
        Using g As Graphics = Graphics.FromImage(img)
            g.CopyFromScreen(r.Location, Point.Empty, r.Size)
        End Using
        Return img
    End Function

    '截图快捷键,按菜单上写的 Shift+P, Ctrl+P
    Private Sub F_maker_KeyDown_shot(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl is tested first, so Ctrl+Shift+P also saves the shot.
        If e.KeyCode = Keys.P And e.Control Then
            截图并保存ToolStripMenuItem.PerformClick()
        ElseIf e.KeyCode = Keys.P And e.Shift And TypeOf ActiveControl IsNot TextBoxBase Then  ' a capital P typed in a text box or grid cell stays a letter
            截图ToolStripMenuItem.PerformClick()
        End If
    End Sub

    ' The hull lookup, opened as F_menu's 船体 button opens it.
    Private Sub 船体查询ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 船体查询ToolStripMenuItem.Click
        F_hull.Show()
        F_hull.Activate()
    End Sub

    '帮助:随程序的文本
    Private Sub 使用说明MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 使用说明MToolStripMenuItem.Click
        MsgBox(IO.File.ReadAllText(AppDomain.CurrentDomain.BaseDirectory & "\使用说明.txt"), , "使用说明")
    End Sub

    Private Sub 更新履历LToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更新履历LToolStripMenuItem.Click
        MsgBox(IO.File.ReadAllText(AppDomain.CurrentDomain.BaseDirectory & "\更新履历.txt"), , "更新履历")
    End Sub

    '图片:程序目录下的文件夹里没有时,勾选自动下载则从图片服务器下载
    Function getPic(ByVal folder As String, ByVal pic As String, ByVal pb As PictureBox) As Boolean
        saveFileName = AppDomain.CurrentDomain.BaseDirectory & "\" & folder & "\" & pic & ".jpg"
        ' The local path and the server URL mirror each other: the same folder and picture name,
        ' under the program directory and under picHost.
        dlUrl = My.Settings.picHost & "DOL_ShipMaker/" & folder & "/" & pic & ".jpg"
        If FileTrue(saveFileName) = False And CB_autoDLpic.Checked = True Then
            Try
                CreateDirtory(saveFileName)
                ' The download waits at most 1000 ms and overwrites any existing file. A failure
                ' is swallowed and left to the existence check below.
                My.Computer.Network.DownloadFile(dlUrl, saveFileName, "", "", False, 1000, True)
            Catch ex As Exception
                ' 404 or offline: the picture is simply missing.
            End Try
        End If
        ' When the file is still missing, the picture box keeps its previous image.
        If FileTrue(saveFileName) = False Then Return False
        ' Read through a stream: Image.FromFile does not take the backslash path under Mono.
        pb.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(saveFileName)))
        Return True
    End Function

    '船只图片与上传者,鼠标离开隐藏
    Private Sub B_viewPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_viewPic.Click
        If ShipBindingSource.Current Is Nothing Then Return  ' no ship listed
        Dim pic As String = ShipBindingSource.Current.row("pic") & ""
        PB2.Visible = getPic("shippic", pic, PB2)
        ' Single quotes are doubled so that a picture name containing one does not break the
        ' Select filter.
        Dim uper() As DataRow = ShipDataSet.uper.Select("pic='" & pic.Replace("'", "''") & "'")
        If PB2.Visible = False Then
            L_uper.Text = "暂无该船图片"
        ElseIf uper.Length > 0 Then
            L_uper.Text = "上传者：" & uper(0).Item("服务器") & "-" & uper(0).Item("玩家")
        End If
        ' Under Mono an autosized bordered label draws no text through TextRenderer.
        L_uper.UseCompatibleTextRendering = True
        ' This parses as Visible = ((PB2.Visible = False) Or uper.Length > 0). The label shows
        ' when there is no picture, to display the notice, or when an uploader is known.
        L_uper.Visible = PB2.Visible = False Or uper.Length > 0
    End Sub

    Private Sub B_viewPic_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_viewPic.MouseLeave
        PB2.Visible = False
        L_uper.Visible = False
    End Sub

    '装材效果图,没有图时显示提供图片的按钮
    Sub setPanelPic()
        Dim has As Boolean = getPic("panelpic", PanelingBindingSource.Current.row("pic") & "", PB3)
        ' panelPicState only ever becomes True here. It marks the paneling indexes whose picture
        ' was found.
        If has = True Then panelPicState(CB_paneling.SelectedIndex) = True
        PB3.Visible = has
        B_getPic.Visible = Not has
    End Sub

    Private Sub PB3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB3.MouseLeave
        PB3.Visible = False
    End Sub

    Private Sub B_getPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_getPic.Click
        Startexe(My.Settings.picHost & "DOL_ShipMaker/getpic.html")
    End Sub

    '启动5秒后检查更新
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is switched off first so the check runs only once.
        Timer1.Enabled = False
        If checkUpdate() = True Then
            MsgBox("发现新版本 " & verNew & vbCrLf & verInto & vbCrLf & "将在后台下载更新文件。", , "更新")
            dlUpdate()
        End If
    End Sub

    '读取服务器上的版本信息 update.xml:version, file, md5, info
    Function checkUpdate() As Boolean
        XmlFileName = "update.xml"
        XmlFileUrl = My.Settings.updateHost & "DOL_ShipMaker/update/" & XmlFileName
        XmlFilePath = AppDomain.CurrentDomain.BaseDirectory & "\update\" & XmlFileName
        CreateDirtory(XmlFilePath)
        Try
            ' A failed download marks the program offline and reports no update, so the XML below
            ' is never read.
            webClient.DownloadFile(XmlFileUrl, XmlFilePath)
            online = True
        Catch ex As Exception
            online = False
            Return False
        End Try
        Dim xml As New Xml.XmlDocument
        xml.LoadXml(IO.File.ReadAllText(XmlFilePath))
        verNew = xml.SelectSingleNode("update/version").InnerText
        upFileName = xml.SelectSingleNode("update/file").InnerText
        upFileMD5 = xml.SelectSingleNode("update/md5").InnerText
        verInto = xml.SelectSingleNode("update/info").InnerText
        upFileUrl = My.Settings.updateHost & "DOL_ShipMaker/update/" & upFileName
        upFilePath = AppDomain.CurrentDomain.BaseDirectory & "\update\" & upFileName
        ' The versions are compared as Version objects, so 1.10 counts as newer than 1.9.
        isNewVer = New Version(verNew) > My.Application.Info.Version
        Return isNewVer
    End Function

    Sub dlUpdate()
        ' DownloadFileAsync returns at once, and Timer2 polls webClient.IsBusy to see when it
        ' ends.
        webClient.DownloadFileAsync(New Uri(upFileUrl), upFilePath)
        Timer2.Enabled = True
    End Sub

    '等待下载完成,校验后询问是否运行
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each tick returns while the download is running. The timer stops on the first idle tick.
        If webClient.IsBusy = True Then Return
        Timer2.Enabled = False
        If upFileOK() = True Then
            If MsgBox("新版本 " & verNew & " 已下载，是否运行？", MsgBoxStyle.YesNo, "更新") = MsgBoxResult.Yes Then Startexe(upFilePath)
        Else
            MsgBox("更新文件下载失败或校验不符。", , "更新")
        End If
    End Sub

    Function upFileOK() As Boolean
        ' AndAlso skips hashing when FileGood fails. The downloaded file is accepted only when its
        ' MD5 equals the one read from update.xml.
        Return FileGood(upFilePath) AndAlso FileToMD5(upFilePath) = upFileMD5
    End Function

End Class
