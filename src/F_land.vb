''' <summary>
''' Lists land records from ShipDataSet in a list box and filters them by the search box text, with
''' both the shown text and the filter using the column named by Lang. Load fills the table, sorts
''' it by ID, then takes the language from the menu's combo box, so Lang is set before any search
''' runs. Each change of the current record calls viewPic. viewPic shows that record's two map
''' images from a local landmaps folder, downloading any that are missing from the map server first.
''' </summary>
Public Class F_land
    Dim Lang As String

    Public Sub changeLang(ByVal str As String)
        Lang = str
        ' Lang must be a column name of Land_查询, since it is used as the display member here and
        ' as the filter column below.
        LB_list.DisplayMember = Lang
    End Sub

    Private Sub F_land_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Land_查询TableAdapter.Fill(ShipDataSet.Land_查询)
        Land查询BindingSource.Sort = "ID ASC"
        changeLang(F_menu.CB_Lang.Text)
    End Sub

    Private Sub T_search_TextChanged(sender As Object, e As EventArgs) Handles T_search.TextChanged
        ' Empty search text gives "like '%%'", which matches every non-null value in the Lang
        ' column.
        Land查询BindingSource.Filter = Lang & " like '%" & EscapeLike(T_search.Text) & "%'"
    End Sub

    Public Sub viewPic()
        If Land查询BindingSource.Count > 0 Then
            ' Images are cleared and repainted first so the previous record's pictures are not
            ' left showing while a download runs.
            PB1.Image = Nothing
            PB2.Image = Nothing
            PB1.Refresh()
            PB2.Refresh()
            ' An empty pic field leaves just ".JPG", which the checks below take to mean the
            ' record has no picture.
            Dim pic1 As String = Land查询BindingSource.Current.row("pic1") & ".JPG"
            Dim pic2 As String = Land查询BindingSource.Current.row("pic2") & ".JPG"
            Dim link1 As String = My.Settings.mapserverHost & "DOL_ShipMaker/landmaps/" & pic1
            Dim dir1 As String = Application.StartupPath & "/landmaps/" & pic1
            Dim link2 As String = My.Settings.mapserverHost & "DOL_ShipMaker/landmaps/" & pic2
            Dim dir2 As String = Application.StartupPath & "/landmaps/" & pic2
            ' Mono's DownloadFile does not make the missing folder as .NET's does.
            IO.Directory.CreateDirectory(Application.StartupPath & "/landmaps")
            ' This tracks which image is being handled, so the Catch block marks the right "no
            ' picture" label.
            Dim current As Integer = 1
            Try
                If pic1 = ".JPG" Then
                    L_noPic1.Visible = True
                Else
                    If pub.FileTrue(dir1) = False Then
                        ' No progress window (showUI False): Mono's one throws NullReferenceException.
                        My.Computer.Network.DownloadFile(link1, dir1, "", "", False, 1000, True, FileIO.UICancelOption.DoNothing)
                        PB1.Load(dir1)
                    Else
                        PB1.Load(dir1)
                    End If
                    L_noPic1.Visible = False
                End If

                current = 2
                If pic2 = ".JPG" Then
                    L_noPic2.Visible = True
                Else
                    If pub.FileTrue(dir2) = False Then
                        My.Computer.Network.DownloadFile(link2, dir2, "", "", False, 500, True, FileIO.UICancelOption.DoNothing)
                        PB2.Load(dir2)
                    Else
                        PB2.Load(dir2)
                    End If
                    L_noPic2.Visible = False
                End If
            Catch ex As Exception
                ' An error message containing "404" is taken to mean the server lacks that image,
                ' so only that image's label is shown.
                If InStr(ex.Message, "404") Then
                    If current = 1 Then
                        L_noPic1.Visible = True
                    Else
                        L_noPic2.Visible = True
                    End If
                ElseIf TypeOf ex Is Net.WebException AndAlso CType(ex, Net.WebException).Response Is Nothing Then
                    MsgBox("您当前处于离线状态，无法下载查看图片。")
                Else
                    MsgBox(ex.Message)
                End If
            End Try

        End If
    End Sub


    Private Sub Land查询BindingSource_CurrentChanged1(sender As Object, e As EventArgs) Handles Land查询BindingSource.CurrentChanged
        viewPic()
    End Sub
End Class
