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
End Module
