Imports System.Collections.Concurrent
Imports System.Threading
Imports DOL_ShipMaker

' Runs test code on one UI thread, as the program does: the forms' default instances (F_menu, F_world …)
' belong to the thread that makes them.
Friend Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    Public Sub Run(a As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          For Each w In work.GetConsumingEnumerable()
                                              w()
                                          Next
                                      End Sub)
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.IsBackground = True
                uiThread.Start()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             a()
                             Application.DoEvents()
                         Catch ex As Exception
                             err = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    ' The default instances, as the program reaches them; the start form is shown first.
    Public ReadOnly Property Forms As Global.DOL_ShipMaker.My.MyProject.MyForms
        Get
            Return Global.DOL_ShipMaker.My.MyProject.Forms
        End Get
    End Property

    Public Function Menu() As F_menu
        If Not Forms.F_menu.Visible Then Forms.F_menu.Show()
        Return Forms.F_menu
    End Function

    ' Opens F_maker from the menu; with ship, selects that ship in the list.
    Public Function Maker(Optional ship As String = Nothing) As F_maker
        Menu().B_maker.PerformClick()
        Dim f = Forms.F_maker
        f.Timer1.Stop() ' its update check would show, 5 s on, a message box that no test closes
        If ship IsNot Nothing Then
            For i = 0 To f.LB_shiplist.Items.Count - 1
                If f.LB_shiplist.GetItemText(f.LB_shiplist.Items(i)) = ship Then f.LB_shiplist.SelectedIndex = i
            Next
        End If
        Return f
    End Function

    ' Runs work and returns the text of the message box it shows; the box (under Mono a modal form) is closed.
    Public Function Message(work As Action) As String
        Dim text = ""
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each b In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                   text = CStr(b.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(b))
                                   b.Close()
                               Next
                           End Sub
        t.Start()
        work()
        t.Dispose()
        Return text
    End Function

    ' Runs work with the picture/update stand-in serving on a free port; the settings are restored after.
    Public Sub WithHost(work As Action(Of String))
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Dim serve = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/pichost/serve.py"))
        Dim host = Process.Start(New ProcessStartInfo("python3", """" & serve & """ " & port) With {.UseShellExecute = False})
        Try
            For i = 1 To 50
                Try
                    Using New Net.Sockets.TcpClient("127.0.0.1", port)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                    Thread.Sleep(100)
                End Try
            Next
            work("http://127.0.0.1:" & port & "/")
        Finally
            host.Kill()
            DOL_ShipMaker.My.MySettings.Default.Reload()
        End Try
    End Sub
End Module
