' Shows a world map that can be panned and zoomed, built from map.jpg and database tables, and can
' follow a ship by reading its coordinates from another window's screen. redrawFont paints the map
' and each checked label layer into loadPic at the current zoom. doDrag composes loadPic, the
' track layer rootPic and the heading layer linePic into the back buffer tempImage at offsetPoint,
' wrapping left to right, and drawPic copies that buffer to the form. In tracking mode Timer_check
' finds a window by its title. After that, each Timer_up tick captures a strip with getCap, parses
' it in getXY and updates speed, track and heading in upXY. Game coordinates are four times map
' pixels at zoom 1, so most conversions divide by 4 and multiply by zoom.
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Public Class F_world

    ''' <summary>
    ''' True between a mouse press and release; while it is set, MouseMove pans the view.
    ''' </summary>
    Private isDrag As Boolean
    ''' <summary>
    ''' Last mouse position seen while dragging; each move pans by the difference from it and then
    ''' replaces it.
    ''' </summary>
    Private oldPoint As Point
    ''' <summary>
    ''' The map as loaded, at zoom 1; its size fixes the size of every map layer and is the scale
    ''' that all zoomed layers derive from.
    ''' </summary>
    Private loadImage As Image
    ''' <summary>
    ''' loadImage scaled by zoom, with the checked label layers drawn on it; rebuilt by redrawFont,
    ''' and its size is what doDrag clamps and wraps against.
    ''' </summary>
    Private loadPic As Bitmap
    Private loadGrap As Graphics

    ''' <summary>
    ''' Track layer at the current zoom, redrawn from rootPic1 by upXY and changeZoom; it is twice
    ''' loadImage's size so it can hold the map at zoom 2.
    ''' </summary>
    Private rootPic As Bitmap
    ''' <summary>
    ''' Accumulated track at zoom 1 (game units / 4); it is kept between updates and is the only
    ''' copy of the track.
    ''' </summary>
    Private rootPic1 As Bitmap
    ''' <summary>
    ''' Heading overlay (projected line, line to gpsPoint, arrow), cleared and redrawn on each upXY;
    ''' also twice loadImage's size.
    ''' </summary>
    Private linePic As Bitmap

    Private rootGrap As Graphics
    Private rootGrap1 As Graphics
    Private lineGrap As Graphics
    ''' <summary>
    ''' Wind arrow bitmaps; rotateArrow redraws each one rotated in place before redrawFont stamps
    ''' it onto the map.
    ''' </summary>
    Dim p_red As Bitmap
    Dim p_blue As Bitmap
    Private g_red As Graphics
    Private g_blue As Graphics

    ''' <summary>
    ''' Top-left corner of the view in loadPic pixels; doDrag keeps Y inside the map and wraps X
    ''' into 0..loadPic.Width.
    ''' </summary>
    Private offsetPoint As Point
#Region "变量区"

    ''' <summary>
    ''' Back buffer that doDrag composes into and drawPic copies to the form; Load and Resize
    ''' replace it at the client size.
    ''' </summary>
    Private tempImage As New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height)
    Private tempGrap As Graphics

    Private tempImage2 As New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height)
    Private tempGrap2 As Graphics

    ''' <summary>
    ''' Graphics on the form itself, recreated in Resize so that it covers the new client area.
    ''' </summary>
    Private fGrap As Graphics

    ''' <summary>
    ''' Set at the end of F_world_Load; handlers that redraw check it, so events raised during
    ''' loading don't touch layers that aren't built yet.
    ''' </summary>
    Private isStart As Boolean

    ''' <summary>
    ''' Screen position of the yellow marker, in tempImage pixels.
    ''' </summary>
    Private specPoint As Point
    ''' <summary>
    ''' Name of the column that holds labels in the current language; used for LB_name, sea areas,
    ''' cities and the search filter.
    ''' </summary>
    Private Lang As String
    Private zoom As Double

    ''' <summary>
    ''' When set, upXY draws a yellow line from the ship to gpsPoint.
    ''' </summary>
    Private isGpsLine As Boolean
    Private gpsPoint As Point


#End Region
#Region "实时画图"
    ''' <summary>
    ''' 换语言
    ''' </summary>
    ''' <param name="str"></param>
    ''' <remarks></remarks>
    Public Sub changeLang(ByVal str As String)
        ' Binding LB_name to the new column changes its text; redrawFont repaints the labels in
        ' that language and doDrag shows them.
        Lang = str
        LB_name.DisplayMember = Lang

        redrawFont()
        doDrag()
    End Sub

    ''' <summary>
    ''' Releases the layers and their Graphics, disposing each Graphics before the bitmap it draws
    ''' on.
    ''' </summary>
    Private Sub F_world_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        rootGrap.Dispose()
        rootGrap1.Dispose()
        lineGrap.Dispose()
        loadGrap.Dispose()
        tempGrap.Dispose()

        rootPic.Dispose()
        rootPic1.Dispose()
        linePic.Dispose()
        loadImage.Dispose()
        tempImage.Dispose()
    End Sub

    Private Sub F_world_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' isStart skips resizes that arrive before F_world_Load has built fGrap and the layers.
        If isStart Then
            ' A minimized form has client height 0, and a Bitmap can't be created with a zero
            ' size, so the buffers are rebuilt only when the height is positive.
            If Me.ClientRectangle.Height > 0 Then
                fGrap.Dispose()
                tempGrap.Dispose()
                If tempGrap2 IsNot Nothing Then tempGrap2.Dispose()
                tempImage.Dispose()
                tempImage2.Dispose()
                fGrap = Me.CreateGraphics

                tempImage = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height)
                tempImage2 = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height)
                tempGrap = Graphics.FromImage(tempImage)
                tempGrap2 = Graphics.FromImage(tempImage2)

                ' doDrag fills the new, empty buffer and paints it.
                doDrag()
            End If

        End If

    End Sub

    Private Sub F_world_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Fills the tables that the binding sources behind the layers and lists read.
        Me.ColorTableAdapter.Fill(Me.ShipDataSet.color)
        Me.SeaAreaTableAdapter.Fill(Me.ShipDataSet.seaArea)

        Me.CityTableAdapter.Fill(Me.ShipDataSet.city)

        Me.M_weatherTableAdapter.Fill(Me.ShipDataSet.m_weather)
        Me.M_salvageTableAdapter.Fill(Me.ShipDataSet.m_salvage)
        Me.M_researchTableAdapter.Fill(Me.ShipDataSet.m_research)
        Me.M_fishingTableAdapter.Fill(Me.ShipDataSet.m_fishing)
        Me.M_astronomyTableAdapter.Fill(Me.ShipDataSet.m_astronomy)

        ' zoom must be set before the layers are sized and redrawFont runs.
        zoom = 1

        Me.CityBindingSource.Filter = ""

        ' map.jpg lies beside the exe. The AppDomain base is that folder also under a test host,
        ' where StartupPath names the host's folder.
        loadImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "map.jpg"))
        tempImage = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height)
        tempGrap = Graphics.FromImage(tempImage)

        ' Track and heading layers are twice the map's size, so they can hold it at the largest
        ' zoom the wheel reaches (TrackBar1 at 8, zoom 2).
        linePic = New Bitmap(loadImage.Width * 2, loadImage.Height * 2)
        lineGrap = Graphics.FromImage(linePic)

        rootPic = New Bitmap(loadImage.Width * 2, loadImage.Height * 2)
        rootGrap = Graphics.FromImage(rootPic)
        rootPic1 = New Bitmap(loadImage.Width, loadImage.Height)
        rootGrap1 = Graphics.FromImage(rootPic1)

        fGrap = Me.CreateGraphics

        p_red = My.Resources.red
        p_blue = My.Resources.blue

        g_red = Graphics.FromImage(p_red)
        g_blue = Graphics.FromImage(p_blue)

        ' offsetPoint starts at (0,0), so these two lines put the view centre at map pixel (0,
        ' 815). For an 800x600 client the offset becomes (-400, 515), and doDrag then wraps X to
        ' loadPic.Width - 400.
        offsetPoint.X -= Int(Me.ClientRectangle.Width / 2)
        offsetPoint.Y -= Int(Me.ClientRectangle.Height / 2 - 815)
        ' changeLang runs redrawFont and doDrag, which builds loadPic and the first view.
        changeLang(F_menu.CB_Lang.Text)
        ' upXY uses slots 0 to timeSpan - 1 of this array as a ring.
        ReDim points(timeSpan)

        isStart = True

    End Sub

    ''' <summary>
    ''' Index into wndList of the window to read; ListBox1's selection sets it.
    ''' </summary>
    Dim wndID As Long
    Dim wndList As New List(Of WindowInfo)

    ''' <summary>
    ''' One matching top-level window: its handle and its title.
    ''' </summary>
    Public Structure WindowInfo
        Dim hWnd As Long
        Dim szWindowName As String
        Dim szClassName As String
    End Structure

    ''' <summary>
    ''' Calls the delegate once for each top-level window, until the delegate returns False.
    ''' </summary>
    Private Declare Function EnumWindows Lib "user32.dll" (ByVal lpEnumFunc As WNDENUMPROC, ByVal lParam As Int32) As Boolean
    Private Declare Function GetWindowTextA Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal lpString As System.Text.StringBuilder, ByVal nMaxCount As IntPtr) As Integer
    Private Declare Function GetClassNameA Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal lpString As System.Text.StringBuilder, ByVal nMaxCount As IntPtr) As Integer

    ''' <summary>
    ''' Capture strip: getCap copies 60x10 screen pixels into it, and getXY reads it as ten
    ''' character cells, each 6 pixels wide.
    ''' </summary>
    Dim img As New Bitmap(60, 10)
    Dim g As Graphics = Graphics.FromImage(img)

    Private Declare Function PrintWindow Lib "user32" (ByVal SrcHwnd As Long, ByVal DesHDC As Long, ByVal uFlag As Long) As Long
    Public Declare Function GetDC Lib "user32" (ByVal hwnd As Integer) As Integer

    ''' <summary>
    ''' Enumeration callback that keeps in wndList each window whose title equals one of three fixed
    ''' titles. Returning 1 (True) lets EnumWindows go on to the next window, so every match is
    ''' collected.
    ''' </summary>
    Function EW_AddressSub(ByVal hwnd As Long, ByVal lParam As Long) As Boolean
        Dim wi As New WindowInfo
        Dim SB As New System.Text.StringBuilder(128)
        wi.hWnd = hwnd
        GetWindowTextA(hwnd, SB, SB.Capacity)

        If SB.ToString = "大航海时代 Online" Or SB.ToString = "Uncharted Waters Online" Or SB.ToString = "大航海時代 Online" Then
            wi.szWindowName = SB.ToString
            GetClassNameA(hwnd, SB, SB.Capacity)
            wndList.Add(wi)
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Converts a point in a window's client area to screen coordinates; getCap passes (0,0) to get
    ''' the screen position of the client origin.
    ''' </summary>
    Declare Function ClientToScreen Lib "user32.dll" (ByVal hwnd As IntPtr, ByRef lpPoint As POINTAPI) As Integer

    Public Structure POINTAPI
        Public x As Integer
        Public y As Integer
        '   x为设备上下文的客户坐标的水平坐标，y 为垂直坐标.
    End Structure

    Public Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure

    ''' <summary>
    ''' Callback shape that EnumWindows expects.
    ''' </summary>
    Public Delegate Function WNDENUMPROC(ByVal hWnd As IntPtr,
    ByVal lParam As Int32) As Boolean

    ''' <summary>
    ''' Rebuilds wndList and ListBox1 from the windows open now. Selecting the first entry sets
    ''' wndID through ListBox1_SelectedIndexChanged, so the first match is read unless the user
    ''' picks another.
    ''' </summary>
    Function GetAllDesktopWindows()

        wndList.Clear()
        EnumWindows(AddressOf EW_AddressSub, IntPtr.Zero)
        ListBox1.Items.Clear()

        For i As Integer = 0 To wndList.Count - 1
            ListBox1.Items.Add(wndList(i).hWnd.ToString + wndList(i).szWindowName.ToString)
        Next
        If ListBox1.Items.Count > 0 Then
            ListBox1.SelectedIndex = 0
        End If
    End Function
    ''' <summary>
    ''' Last position read, in game units.
    ''' </summary>
    Dim pointNow As Point
    ''' <summary>
    ''' Copies a 60x10 screen strip from a fixed offset to the bottom-right corner of the chosen
    ''' window's client area: 72 pixels left of the right edge and 272 pixels above the bottom. For
    ''' a 1024x768 client whose origin is at screen (100, 50), the strip starts at (1052, 546). If
    ''' GetClientRect fails, img keeps the previous capture.
    ''' </summary>
    Function getCap()

        Dim lp_LEFT As Integer = 60
        Dim lp_TOP As Integer = 10
        Dim p_TOP As Integer = 272
        Dim p_LEFT As Integer = 72

        Dim clientRect As New RECT
        If GetClientRect(wndList(wndID).hWnd, clientRect) Then

            Dim p As New POINTAPI
            ClientToScreen(wndList(wndID).hWnd, p)
            Dim x = p.x
            Dim y = p.y
            Dim s As New Size(lp_LEFT, lp_TOP)
            g.CopyFromScreen(New Point(x + clientRect.Right - clientRect.Left - p_LEFT, y + clientRect.Bottom - clientRect.Top - p_TOP), New Point(0, 0), s)

        End If

    End Function

    Private Declare Function GetWindowRect Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpRect As RECT) As Boolean
    Public Declare Function GetClientRect Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpRect As RECT) As Boolean

    ''' <summary>
    ''' Number of ring slots upXY cycles through; speed and heading compare the newest read with the
    ''' oldest one still in the ring.
    ''' </summary>
    Dim timeSpan As Long = 5
    ''' <summary>
    ''' Next ring slot to write, always 0..timeSpan - 1.
    ''' </summary>
    Dim fre As Long = 0
    Dim point_First As Point
    Dim points() As Point
    Dim tempP As Point
    Dim tempP2 As Point

    ''' <summary>
    ''' Only toggles the button text; upXY reads that text to pick the unit, and shows knots while
    ''' the button offers kilometres.
    ''' </summary>
    Private Sub B_shift_Click(sender As Object, e As EventArgs) Handles B_shift.Click
        If B_shift.Text = "切换成公里" Then
            B_shift.Text = "切换成海里"
        Else
            B_shift.Text = "切换成公里"
        End If
    End Sub

    Private Sub B_clear_Click(sender As Object, e As EventArgs) Handles B_clear.Click
        ' Replacing these drops the whole track, because rootPic1 is its only copy.
        rootPic.Dispose()
        rootPic1.Dispose()
        rootGrap.Dispose()
        rootGrap1.Dispose()
        ' The new bitmaps must keep the sizes used in F_world_Load, because upXY scales rootPic1
        ' into rootPic by them. The cleared track shows after the next doDrag.
        rootPic = New Bitmap(loadImage.Width * 2, loadImage.Height * 2)
        rootGrap = Graphics.FromImage(rootPic)
        rootPic1 = New Bitmap(loadImage.Width, loadImage.Height)
        rootGrap1 = Graphics.FromImage(rootPic1)
    End Sub
    ''' <summary>
    ''' Reads the position from the strip in img (getCap fills it first, see Timer_up_Tick) and
    ''' draws the track, the heading and the speed.
    ''' </summary>
    Public Sub upXY()

        ' A result with Y equal to 0 counts as no reading, and that covers every strip that getXY
        ' can't parse.
        pointNow = getXY()

        If pointNow.Y <> 0 Then


            ' Ring of the last timeSpan reads. With fre 2, the new point goes to slot 2, pointLast
            ' is slot 1 and point_First is slot 3, the oldest read still held (four ticks back
            ' once the ring is full). Until the ring has filled, point_First is (0,0), so the
            ' speed comes out above 100 and shows as 0.
            points(fre) = pointNow
            Dim pointLast As Point
            If fre = 0 Then
                pointLast = points(timeSpan - 1)
            Else
                pointLast = points(fre - 1)
            End If
            If fre = timeSpan - 1 Then
                point_First = points(0)
            Else
                point_First = points(fre + 1)
            End If

            fre += 1
            If fre >= timeSpan Then
                fre = 0
            End If
            ' tempP points from the current position back to the oldest one; its length is the
            ' distance covered over the last four reads.
            tempP.X = (point_First.X - pointNow.X)
            tempP.Y = point_First.Y - pointNow.Y


            Dim k As Single
            If B_shift.Text = "切换成公里" Then
                ' Both branches scale the same length, and the knots branch divides the km/h
                ' figure by 1.852. A length of 10 gives 10 * 40076 * 1000 / 16384 / 2880 = 8.49
                ' km/h, or 4.58 knots. Results above 100 show as 0; this covers the unfilled ring
                ' and sudden jumps.
                k = (((Math.Sqrt((tempP.Y) ^ 2 + (tempP.X) ^ 2) / 1) * 40076 * 1000) / 16384 / 2880) / (1.852)
                If k > 100 Then
                    k = 0
                End If
                ' Int(k * 100) / 100 truncates the speed to two decimals.
                L_speed.Text = "航速:" & Int(k * 100) / 100 & "节"
            Else
                k = (((Math.Sqrt((tempP.Y) ^ 2 + (tempP.X) ^ 2) / 1) * 40076 * 1000) / 16384 / 2880)
                If k > 100 Then
                    k = 0
                End If
                L_speed.Text = "航速:" & Int(k * 100) / 100 & "公里/小时"
            End If


            ' Length of the projected heading line, in game units.
            Dim dist As Integer = 5000

            ' With no movement over the window, the heading, track and overlay stay as they were.
            If tempP.X <> 0 OrElse tempP.Y <> 0 Then
                ' Static, so the smoothed direction survives between calls; it starts as the first
                ' non-zero displacement.
                Static ave_toX As Double = tempP.X
                Static ave_toY As Double = tempP.Y
                Dim dx As Double = (tempP.X - ave_toX)
                Dim dy As Double = (tempP.Y - ave_toY)
                Dim d As Double = Math.Sqrt(dx * dx + dy * dy)

                Dim sd1 As Double = 1.1
                Dim sd2 As Double = 2.5
                Dim gd As Double
                ' Hysteresis on how far the displacement has changed. More than 2.5 units makes
                ' the average jump to it, 1.1 to 2.5 moves it 20 percent of the way, and less
                ' leaves it alone, so single-unit jitter doesn't turn the arrow. Example: average
                ' (10, 0) and new (10, 2) give d = 2, so the average becomes (10, 0.4).
                If d > sd2 Then gd = 1.0 Else If d > sd1 Then gd = 0.2 Else gd = 0
                If gd > 0 Then
                    ave_toX = ave_toX * (1 - gd) + tempP.X * gd
                    ave_toY = ave_toY * (1 - gd) + tempP.Y * gd
                End If


                Dim d0 As Double = Math.Sqrt(ave_toX * ave_toX + ave_toY * ave_toY)
                ' A Double converts to False only when it is zero, so the divisions below never
                ' divide by a zero length.
                If d0 Then
                    ' Negating the average gives the unit direction of travel, from the oldest
                    ' read toward the newest.
                    Dim nx As Double = -ave_toX / d0
                    Dim ny As Double = -ave_toY / d0
                    Dim point_new As PointF = New PointF(pointNow.X + dist * nx, pointNow.Y + dist * ny)
                    Dim isBorder As Boolean = False
                    Dim p1, p2 As PointF
                    ' A line that crosses the 0..16383 map edge is drawn a second time, shifted by
                    ' 16383 on that axis, so its part beyond the edge appears on the other side.
                    ' Only the first edge tested that it crosses gets this copy.
                    If point_new.X > 16383 Then
                        isBorder = True
                        p1 = New PointF(pointNow.X - 16383, pointNow.Y)
                        p2 = New PointF(point_new.X - 16383, point_new.Y)
                    ElseIf point_new.X < 0 Then
                        isBorder = True
                        p1 = New PointF(pointNow.X + 16383, pointNow.Y)
                        p2 = New PointF(point_new.X + 16383, point_new.Y)
                    ElseIf point_new.Y > 16383 Then
                        isBorder = True
                        p1 = New PointF(pointNow.X, pointNow.Y - 16383)
                        p2 = New PointF(point_new.X, point_new.Y - 16383)
                    ElseIf point_new.Y < 0 Then
                        isBorder = True
                        p1 = New PointF(pointNow.X, pointNow.Y + 16383)
                        p2 = New PointF(point_new.X, point_new.Y + 16383)

                    End If
                    g.DrawLine(Pens.Red, pointNow, point_new)
                    ' Both layers are rebuilt from scratch on every update: linePic from the
                    ' current position and rootPic from rootPic1.
                    lineGrap.Clear(Color.Transparent)
                    rootGrap.Clear(Color.Transparent)
                    lineGrap.DrawLine(Pens.Red, New PointF(pointNow.X / 4 * zoom, pointNow.Y / 4 * zoom), New PointF(point_new.X / 4 * zoom, point_new.Y / 4 * zoom))
                    If isBorder Then
                        lineGrap.DrawLine(Pens.Red, New PointF(p1.X / 4 * zoom, p1.Y / 4 * zoom), New PointF(p2.X / 4 * zoom, p2.Y / 4 * zoom))
                    End If
                    ' 直线定位: a straight line from the ship to the right-clicked point (game units).
                    If isGpsLine Then
                        lineGrap.DrawLine(Pens.Yellow, New PointF(pointNow.X / 4 * zoom, pointNow.Y / 4 * zoom), New PointF(gpsPoint.X / 4 * zoom, gpsPoint.Y / 4 * zoom))
                    End If


                    ' A jump of 100 or more game units in X between consecutive reads, as happens
                    ' when crossing the wrap seam, adds no track segment.
                    If Math.Abs(pointLast.X - pointNow.X) < 100 Then
                        ' Track segments are stored at zoom 1 so they can later be scaled to any
                        ' zoom.
                        rootGrap1.DrawLine(Pens.White, New Point(CInt(pointNow.X / 4), CInt(pointNow.Y / 4)), New Point(CInt(pointLast.X / 4), CInt(pointLast.Y / 4)))
                    End If

                    '单张航线动态方法，原理是实时载入北边，然后把新画的航线画在上面，然后画到主航线上
                    Dim wW As Integer = loadImage.Width * zoom
                    Dim wH As Integer = loadImage.Height * zoom
                    ' Scales the whole zoom-1 track onto rootPic at the current zoom.
                    rootGrap.DrawImage(rootPic1, New Rectangle(0, 0, wW, wH),
                                                    New Rectangle(0, 0, loadImage.Width, loadImage.Height), GraphicsUnit.Pixel)

                    ' The arrow is fetched from the resources on every update and disposed after
                    ' drawing.
                    Dim p_arrow2 As Image = My.Resources.triangle
                    If p_arrow2 IsNot Nothing Then
                        ' Save and Restore limit the translate and rotate to the arrow, so later
                        ' lineGrap drawing uses plain coordinates.
                        Dim matSave As GraphicsState = lineGrap.Save()  '保存Graphics状态  
                        lineGrap.TranslateTransform(pointNow.X / 4 * zoom, pointNow.Y / 4 * zoom) '设置图片显示坐标
                        Dim angle2 As Double = Math.Atan2(ny, nx)
                        ' Example: a heading due east gives nx 1 and ny 0, angle 0, so the image
                        ' turns 90 degrees; due south (ny 1) turns it 180 degrees.
                        Dim rotateAngle As Single = CSng(angle2 * 180 / Math.PI) + 90
                        lineGrap.RotateTransform(rotateAngle) '设置图片的旋转角度  
                        Dim w As Integer = p_arrow2.Width
                        Dim h As Integer = p_arrow2.Height
                        ' Drawing at minus half the image size centres it on the ship's position.
                        lineGrap.DrawImage(p_arrow2, CSng(0 - w / 2), CSng(0 - h / 2), CSng(w), CSng(h)) '利用坐标重新定位新的翻转坐标轴
                        lineGrap.Restore(matSave) '恢复Graphics默认状态  


                        ' Within upXY, doDrag runs only here, so the view refreshes only when an
                        ' arrow has been drawn.
                        doDrag()
                        p_arrow2.Dispose()
                    End If

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the ten cells of img as characters. Each cell is classified by testing a fixed
    ''' sequence of pixels for white, and the first test that hits decides the character. A cell
    ''' where none of the probes through (2,0) is white adds nothing, so blank cells drop out. The
    ''' text must split on ',' into exactly two non-empty parts: '1200,3400' gives (1200, 3400).
    ''' Otherwise the function ends without a Return and gives Point (0,0).
    ''' </summary>
    Function getXY() As Point

        Dim charLeft As Long
        Dim a_bmp As String = ""
        Dim Word As String
        Dim x As Long
        Dim pointNow1 As Point

        Dim b As Color
        ' Only exact opaque white counts; anti-aliased or tinted text fails every probe.
        Dim borderClr As Int32 = Color.White.ToArgb()
        For i As Integer = 0 To 9
            ' Cell i starts at x = 6 * i, so the ten cells fill the 60-pixel strip.
            charLeft = i * 6
            Word = ""

            ''''''
            '' ----- 0...9
            ''''''
            b = img.GetPixel(charLeft + 2, 1)
            If b.ToArgb = borderClr Then
                '1
                Word = "1"
            Else
                b = img.GetPixel(charLeft + 3, 1)
                If b.ToArgb = borderClr Then
                    '4
                    Word = "4"
                Else
                    b = img.GetPixel(charLeft + 1, 9)
                    If b.ToArgb = borderClr Then
                        '逗号
                        Word = ","
                    Else

                        b = img.GetPixel(charLeft + 4, 8)
                        If b.ToArgb = borderClr Then
                            '2
                            Word = "2"
                        Else
                            b = img.GetPixel(charLeft + 2, 7)
                            If b.ToArgb = borderClr Then
                                '7
                                Word = "7"
                            Else
                                b = img.GetPixel(charLeft + 1, 0)
                                If b.ToArgb = borderClr Then
                                    '5
                                    Word = "5"
                                Else
                                    b = img.GetPixel(charLeft + 2, 0)
                                    ' Characters with white at (2,0) are told apart by which of
                                    ' the next probes are not white.
                                    If b.ToArgb = borderClr Then

                                        b = img.GetPixel(charLeft + 2, 4)
                                        If b.ToArgb <> borderClr Then
                                            '0
                                            Word = "0"
                                        Else
                                            b = img.GetPixel(charLeft + 1, 3)
                                            If b.ToArgb <> borderClr Then
                                                '3
                                                Word = "3"
                                            Else
                                                b = img.GetPixel(charLeft + 4, 3)
                                                If b.ToArgb <> borderClr Then
                                                    '6
                                                    Word = "6"
                                                Else
                                                    b = img.GetPixel(charLeft + 1, 5)
                                                    If b.ToArgb <> borderClr Then
                                                        '9
                                                        Word = "9"
                                                    Else
                                                        '8
                                                        Word = "8"
                                                    End If

                                                End If
                                            End If
                                        End If


                                    End If
                                End If
                            End If
                        End If

                    End If

                End If
            End If

            a_bmp = a_bmp & Word

        Next
        Dim strongArry() As String
        strongArry = Split(a_bmp, ",")
        ' A read with more than one comma, or none, is rejected.
        If strongArry.Count = 2 Then
            If strongArry(0) = "" Or strongArry(1) = "" Then
            Else
                ' The parts hold only digits, at most nine of them, so they convert to Long and
                ' fit in an Integer.
                x = strongArry(0)
                pointNow1.X = x
                x = strongArry(1)
                pointNow1.Y = x
                Return pointNow1
            End If
        End If

    End Function

    ''' <summary>
    ''' Starting only arms Timer_check; Timer_up begins once a window has been found. Stopping halts
    ''' both timers and clears the heading layer, and the cleared layer shows after the next doDrag.
    ''' </summary>
    Private Sub B_dh_Click(sender As Object, e As EventArgs) Handles B_dh.Click
        If B_dh.Text = "开启导向" Then
            B_dh.Text = "停止"
            Timer_check.Enabled = True
            ListBox1.Visible = True
        Else
            B_dh.Text = "开启导向"
            Timer_up.Enabled = False
            Timer_check.Enabled = False
            lineGrap.Clear(Color.Transparent)
            ListBox1.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Polls for a matching window on each tick and hands over to Timer_up at the first one found;
    ''' Timer_up is started only here, after wndList has an entry.
    ''' </summary>
    Private Sub Timer_check_Tick(sender As Object, e As EventArgs) Handles Timer_check.Tick

        GetAllDesktopWindows()
        If wndList.Count > 0 Then
            Timer_up.Enabled = True
            Timer_check.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' getCap must run first, because upXY reads the strip it fills.
    ''' </summary>
    Private Sub Timer_up_Tick(sender As Object, e As EventArgs) Handles Timer_up.Tick
        getCap()
        upXY()
    End Sub

#End Region


    Private Sub F_world_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        drawPic()
    End Sub

    ''' <summary>
    ''' Copies the back buffer to the form; Paint calls this so the map comes back after the window
    ''' has been covered.
    ''' </summary>
    Sub drawPic()


        Dim destRect As Rectangle
        destRect = New Rectangle(0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height)

        fGrap.DrawImage(tempImage, 0, 0, destRect, GraphicsUnit.Pixel)

        If Timer_up.Enabled Then


        End If

    End Sub

    ''' <summary>
    ''' Rotates each 16x16 wind arrow by the given degrees about its centre (8, 8). Clear ignores
    ''' the transform and empties the whole bitmap first. The arrow is drawn from My.Resources and
    ''' not from p_red or p_blue themselves, so successive rotations don't add up.
    ''' </summary>
    Public Sub rotateArrow(ByVal angle1 As Single, ByVal angle2 As Single)
        g_red.ResetTransform()
        g_red.TranslateTransform(16 / 2, 16 / 2)
        g_red.RotateTransform(angle1)
        g_red.TranslateTransform(-16 / 2, -16 / 2)
        g_red.Clear(Color.Transparent)
        g_red.DrawImage(My.Resources.red, 0, 0)

        g_blue.ResetTransform()
        g_blue.TranslateTransform(16 / 2, 16 / 2)
        g_blue.RotateTransform(angle2)
        g_blue.TranslateTransform(-16 / 2, -16 / 2)
        g_blue.Clear(Color.Transparent)
        g_blue.DrawImage(My.Resources.blue, 0, 0)
    End Sub

    ''' <summary>
    ''' Rebuilds loadPic from loadImage at the current zoom, then draws each checked layer on it.
    ''' Positions are game units / 4 * zoom, while label offsets (shiftX, shiftY, 偏移X, 偏移Y) are
    ''' added in unscaled pixels. Callers follow this with doDrag to show the result.
    ''' </summary>
    Sub redrawFont()

        If loadGrap IsNot Nothing Then loadGrap.Dispose()
        If loadPic IsNot Nothing Then loadPic.Dispose()
        loadPic = New Bitmap(loadImage, loadImage.Width * zoom, loadImage.Height * zoom)
        loadGrap = Graphics.FromImage(loadPic)

        Dim b_2 As Brush
        Dim font As New Font("微软雅黑", 9, FontStyle.Regular)
        Dim font2 As New Font("微软雅黑", 9, FontStyle.Bold)
        Dim fbrush(9) As Drawing.Brush
        Dim b_1 As Brush = Brushes.Aqua
        Dim points As Object

        Dim type As Long
        Dim x_1 As Long
        Dim y_1 As Long
        Dim x_2 As Long
        Dim y_2 As Long

        Dim offsetX As Long
        Dim offsetY As Long

        Dim wordX As Object


        ' 日文 switches both fonts to MS UI Gothic at the same sizes.
        If Lang = "日文" Then
            font.Dispose()
            font2.Dispose()
            font = New Font("MS UI Gothic", 9, FontStyle.Regular)
            font2 = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        Dim b_seaPen As Brush = Brushes.SkyBlue
        b_2 = Brushes.MidnightBlue

        Dim iconRect As New Rectangle(0, 0, 16, 16)


        Dim i As Integer
        Dim j As Integer


        ' fbrush first holds one brush per row of the color table, in row order; its indices 0..9
        ' fit at most ten rows. Salvage, fishing, research and astronomy pick their text and dot
        ' colours from it by fixed index.
        For i = 0 To ColorBindingSource.Count - 1
            fbrush(i) = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(ColorBindingSource(i).row("R"), ColorBindingSource(i).row("G"), ColorBindingSource(i).row("B")))
        Next

        If CB_salvage.Checked Then
            For j = 0 To MsalvageBindingSource.Count - 1

                x_1 = Int(MsalvageBindingSource(j).row("X") / 4 * zoom)
                y_1 = Int(MsalvageBindingSource(j).row("Y") / 4 * zoom)
                x_2 = x_1 + MsalvageBindingSource(j).row("shiftX")
                y_2 = y_1 + MsalvageBindingSource(j).row("shiftY") - 8
                wordX = MsalvageBindingSource(j).row("name1")
                ' Salvage rows whose name1 is null get only a dot.
                If IsDBNull(wordX) Then
                    loadGrap.FillEllipse(fbrush(0), New Rectangle(x_1 - 3, y_1 - 3, 5, 5))
                Else
                    loadGrap.DrawString(wordX, font2, fbrush(1), New Point(x_2, y_2))
                    loadGrap.FillEllipse(fbrush(0), New Rectangle(x_1 - 3, y_1 - 3, 5, 5))
                End If
            Next
        End If

        If CB_fishing.Checked Then
            For j = 0 To MfishingBindingSource.Count - 1

                x_1 = Int(MfishingBindingSource(j).row("X") / 4 * zoom)
                y_1 = Int(MfishingBindingSource(j).row("Y") / 4 * zoom)
                x_2 = x_1 + MfishingBindingSource(j).row("shiftX")
                y_2 = y_1 + MfishingBindingSource(j).row("shiftY") - 8
                wordX = MfishingBindingSource(j).row("name1")

                loadGrap.DrawString(wordX, font2, fbrush(3), New Point(x_2, y_2))
                loadGrap.FillEllipse(fbrush(2), New Rectangle(x_1 - 3, y_1 - 3, 5, 5))
            Next
        End If

        If CB_research.Checked Then
            For j = 0 To MresearchBindingSource.Count - 1
                x_1 = Int(MresearchBindingSource(j).row("X") / 4 * zoom)
                y_1 = Int(MresearchBindingSource(j).row("Y") / 4 * zoom)
                x_2 = Int((MresearchBindingSource(j).row("X") + MresearchBindingSource(j).row("shiftX")) / 4 * zoom)
                y_2 = Int((MresearchBindingSource(j).row("Y") + MresearchBindingSource(j).row("shiftY")) / 4 * zoom)
                wordX = MresearchBindingSource(j).row("name1")
                ' Research points use a larger 17x17 disk, with the label drawn over it.
                loadGrap.FillEllipse(fbrush(4), New Rectangle(x_1 - 8, y_1 - 8, 17, 17))
                loadGrap.DrawString(wordX, font2, fbrush(5), New Point(x_1 - 5, y_1 - 5))
            Next
        End If

        If CB_astronomy.Checked Then
            For j = 0 To MastronomyBindingSource.Count - 1
                x_1 = Int(MastronomyBindingSource(j).row("X") / 4 * zoom)
                y_1 = Int(MastronomyBindingSource(j).row("Y") / 4 * zoom)
                x_2 = x_1 + MastronomyBindingSource(j).row("shiftX")
                y_2 = y_1 + MastronomyBindingSource(j).row("shiftY") - 8
                wordX = MastronomyBindingSource(j).row("name1")

                loadGrap.DrawString(wordX, font2, fbrush(7), New Point(x_2, y_2))
                loadGrap.FillEllipse(fbrush(6), New Rectangle(x_1 - 3, y_1 - 3, 5, 5))
            Next
        End If

        If CB_weather.Checked Then
            For j = 0 To MweatherBindingSource.Count - 1
                x_1 = Int(MweatherBindingSource(j).row("X") / 4 * zoom)
                y_1 = Int(MweatherBindingSource(j).row("Y") / 4 * zoom)
                x_2 = x_1 + MweatherBindingSource(j).row("shiftX")
                y_2 = y_1 + MweatherBindingSource(j).row("shiftY") - 8
                wordX = MweatherBindingSource(j).row("name1")
                loadGrap.DrawString(wordX, font2, Brushes.Yellow, New Point(x_2, y_2))
                loadGrap.FillEllipse(Brushes.Red, New Rectangle(x_1 - 3, y_1 - 3, 5, 5))
            Next
        End If

        If CB_checkSea.Checked Then
            For j = 0 To SeaAreaBindingSource.Count - 1
                ' 坐标 holds 'x,y' in game units; Split gives strings, which the division turns into
                ' numbers.
                points = Split(SeaAreaBindingSource(j).row("坐标"), ",")
                points(0) = Int(points(0) / 4 * zoom)
                points(1) = Int(points(1) / 4 * zoom)
                wordX = SeaAreaBindingSource(j).row(Lang)
                loadGrap.DrawString(wordX, font2, b_seaPen, New Point(points(0), points(1)))
            Next

        End If

        If CB_wind.Checked Then
            For j = 0 To SeaAreaBindingSource.Count - 1
                points = Split(SeaAreaBindingSource(j).row("坐标"), ",")
                points(0) = Int(points(0) / 4 * zoom)
                points(1) = Int(points(1) / 4 * zoom)
                ' Column values are doubled to get degrees. The 夏风 arrow (p_red) sits below the
                ' label point, and the 冬风 arrow (p_blue) sits 16 pixels to its right.
                rotateArrow(SeaAreaBindingSource(j).row("夏风") * 2, SeaAreaBindingSource(j).row("冬风") * 2)

                loadGrap.DrawImage(p_red, New Point(points(0), points(1) + 13))
                loadGrap.DrawImage(p_blue, New Point(points(0) + 16, points(1) + 13))
            Next

        End If

        ' After the data-driven layers, fbrush is refilled with fixed brushes indexed by city type
        ' 0..9.
        For i = 0 To ColorBindingSource.Count - 1
            fbrush(i).Dispose()
        Next
        fbrush(0) = Brushes.Yellow
        fbrush(1) = Brushes.Khaki
        fbrush(2) = Brushes.White
        fbrush(3) = Brushes.Red
        fbrush(4) = Brushes.Peru
        fbrush(5) = Brushes.DodgerBlue

        fbrush(6) = Brushes.LimeGreen
        fbrush(7) = Brushes.Cyan
        fbrush(8) = Brushes.Black
        fbrush(9) = Brushes.Yellow
        If CB_city.Checked Then
            For j = 0 To CityBindingSource.Count - 1
                type = CityBindingSource(j).row("type")
                ' Type 9 cities are left to CB_city2. For other types, the label is first drawn
                ' eight times in black, one pixel around its final place, to give an outline. Type
                ' 8 gets no outline and type 5 gets no dot.
                If type <> 9 Then
                    points = Split(CityBindingSource(j).row("坐标"), ",")
                    points(0) = Int(points(0) / 4 * zoom)
                    points(1) = Int(points(1) / 4 * zoom)
                    wordX = CityBindingSource(j).row(Lang)
                    offsetX = CityBindingSource(j).row("偏移X")
                    offsetY = CityBindingSource(j).row("偏移Y")
                    If type <> 8 Then
                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 2 + offsetX, points(1) - 7 + offsetY))
                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 2 + offsetX, points(1) - 5 + offsetY))
                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 4 + offsetX, points(1) - 7 + offsetY))
                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 4 + offsetX, points(1) - 5 + offsetY))

                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 3 + offsetX, points(1) - 7 + offsetY))
                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 3 + offsetX, points(1) - 5 + offsetY))
                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 2 + offsetX, points(1) - 6 + offsetY))
                        loadGrap.DrawString(wordX, font, Brushes.Black, New Point(points(0) + 4 + offsetX, points(1) - 6 + offsetY))
                    End If


                    loadGrap.DrawString(wordX, font, fbrush(type), New Point(points(0) + 3 + offsetX, points(1) - 6 + offsetY))
                    If type <> 5 Then
                        loadGrap.FillEllipse(fbrush(type), New Rectangle(points(0) - 3, points(1) - 3, 5, 5))
                    End If


                End If
            Next
        End If


        ' CB_city2 labels only type 9 cities and gives them a red dot (fbrush(3)); for the other
        ' types it adds only the dots, skipping type 5.
        If CB_city2.Checked Then
            For j = 0 To CityBindingSource.Count - 1
                type = CityBindingSource(j).row("type")

                points = Split(CityBindingSource(j).row("坐标"), ",")
                points(0) = Int(points(0) / 4 * zoom)
                points(1) = Int(points(1) / 4 * zoom)
                wordX = CityBindingSource(j).row(Lang)

                offsetX = CityBindingSource(j).row("偏移X")
                offsetY = CityBindingSource(j).row("偏移Y")
                If type = 9 Then
                    loadGrap.DrawString(wordX, font, fbrush(type), New Point(points(0) + 3 + offsetX, points(1) - 6 + offsetY))
                End If

                If type = 9 Then
                    loadGrap.FillEllipse(fbrush(3), New Rectangle(points(0) - 3, points(1) - 3, 5, 5))
                ElseIf type <> 5 Then
                    loadGrap.FillEllipse(fbrush(type), New Rectangle(points(0) - 3, points(1) - 3, 5, 5))
                End If


            Next

        End If
        font.Dispose()
        font2.Dispose()
    End Sub

#Region "鼠标操作"
    ''' <summary>
    ''' Clamps and wraps offsetPoint, then composes the view from loadPic, rootPic and linePic into
    ''' tempImage and paints it. The map wraps left to right: when the view runs past the right
    ''' edge, it is drawn in two pieces. For a 4096-wide loadPic, an 800-wide client and offset X
    ''' 3800, map pixels 3800..4095 fill screen 0..295, and map pixels 0..503 fill screen 296..799.
    ''' </summary>
    Public Sub doDrag()

        If offsetPoint.Y > loadPic.Height - Me.ClientRectangle.Height Then
            offsetPoint.Y = loadPic.Height - Me.ClientRectangle.Height

        End If
        ' This lower clamp runs second, so a map shorter than the window pins Y to 0.
        If offsetPoint.Y < 0 Then
            offsetPoint.Y = 0
        End If

        If offsetPoint.X < 0 Then
            offsetPoint.X = loadPic.Width + offsetPoint.X
        End If
        If offsetPoint.X > loadPic.Width Then
            offsetPoint.X -= loadPic.Width
        End If

        If offsetPoint.X > loadPic.Width - Me.ClientRectangle.Width Then
            Dim destRect As Rectangle
            destRect = New Rectangle(offsetPoint.X, offsetPoint.Y, loadPic.Width - offsetPoint.X, Me.ClientRectangle.Height)
            tempGrap.DrawImage(loadPic, 0, 0, destRect, GraphicsUnit.Pixel)
            ' rootPic and linePic are larger than loadPic but share its pixel grid at the current
            ' zoom, so one source rectangle lines all three up.
            tempGrap.DrawImage(rootPic, 0, 0, destRect, GraphicsUnit.Pixel)
            tempGrap.DrawImage(linePic, 0, 0, destRect, GraphicsUnit.Pixel)

            destRect = New Rectangle(0, offsetPoint.Y, Me.ClientRectangle.Width - (loadPic.Width - offsetPoint.X), Me.ClientRectangle.Height)
            tempGrap.DrawImage(loadPic, loadPic.Width - offsetPoint.X, 0, destRect, GraphicsUnit.Pixel)
            tempGrap.DrawImage(rootPic, loadPic.Width - offsetPoint.X, 0, destRect, GraphicsUnit.Pixel)
            tempGrap.DrawImage(linePic, loadPic.Width - offsetPoint.X, 0, destRect, GraphicsUnit.Pixel)
        Else
            Dim destRect As Rectangle
            destRect = New Rectangle(offsetPoint.X, offsetPoint.Y, Me.ClientRectangle.Width, Me.ClientRectangle.Height)
            tempGrap.DrawImage(loadPic, 0, 0, destRect, GraphicsUnit.Pixel)
            tempGrap.DrawImage(rootPic, 0, 0, destRect, GraphicsUnit.Pixel)
            tempGrap.DrawImage(linePic, 0, 0, destRect, GraphicsUnit.Pixel)
        End If

        drawPic()

    End Sub


    ''' <summary>
    ''' Any button starts a drag, moves the marker to the click and writes the clicked position in
    ''' game units to TextBox1. MPtoGP returns pixels times 4, so dividing by zoom gives game units.
    ''' At zoom 2 with offset (1000, 500), a click at (100, 50) gives 4400,2200 and then 2200,1100.
    ''' </summary>
    Private Sub F_world_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        isDrag = True
        oldPoint.X = e.X
        oldPoint.Y = e.Y

        specPoint.X = e.X
        specPoint.Y = e.Y
        drawPoint()

        Dim newP As Point
        newP = MPtoGP(e.X, e.Y)
        TextBox1.Text = Int(newP.X / zoom) & "," & Int(newP.Y / zoom)


        ' gpsPoint is kept in game units, like TextBox1, so the line upXY draws to it survives a zoom.
        If e.Button = MouseButtons.Right Then
            gpsPoint = New Point(Int(newP.X / zoom), Int(newP.Y / zoom))
        End If
    End Sub

    Private Sub F_world_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim moveP As Point

        If isDrag Then
            ' Dragging right moves the view left over the map, so the offset drops by the mouse
            ' movement.
            moveP.X = e.X - oldPoint.X
            moveP.Y = e.Y - oldPoint.Y
            offsetPoint.X -= moveP.X
            offsetPoint.Y -= moveP.Y
            doDrag()
            oldPoint.X = e.X
            oldPoint.Y = e.Y
        End If
    End Sub

    Private Sub F_world_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        isDrag = False
    End Sub

    ''' <summary>
    ''' Draws into tempImage so the next drawPic keeps the marker, and straight onto the form so it
    ''' shows at once. Any later doDrag overwrites tempImage and removes it.
    ''' </summary>
    Public Sub drawPoint()
        tempGrap.DrawEllipse(Pens.Yellow, New Rectangle(specPoint.X - 1, specPoint.Y - 1, 3, 3))
        tempGrap.DrawEllipse(Pens.Yellow, New Rectangle(specPoint.X - 8, specPoint.Y - 8, 17, 17))
        fGrap.DrawEllipse(Pens.Yellow, New Rectangle(specPoint.X - 1, specPoint.Y - 1, 3, 3))
        fGrap.DrawEllipse(Pens.Yellow, New Rectangle(specPoint.X - 8, specPoint.Y - 8, 17, 17))
    End Sub

    ''' <summary>
    ''' Three modes: empty text clears the city filter; two numbers as 'x,y' centre the view on that
    ''' game position; anything else filters the cities by name.
    ''' </summary>
    Private Sub TB_search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_search.TextChanged


        If TB_search.Text = "" Then
            Me.CityBindingSource.Filter = ""
            redrawFont()
            doDrag()
        Else

            Dim strongArry() As String
            strongArry = Split(TB_search.Text, ",")
            If strongArry.Count = 2 Then
                If Not IsNumeric(strongArry(0)) Or Not IsNumeric(strongArry(1)) Then

                Else
                    ' The digits typed before the comma searched names and hid every city; a
                    ' position lists and draws them all again.
                    Me.CityBindingSource.Filter = ""
                    redrawFont()
                    ' GPtoMP centres the view on the position and draws the marker.
                    GPtoMP(strongArry(0), strongArry(1))
                End If
            Else

                Dim A_byte As Integer
                A_byte = Asc(Strings.Left(TB_search.Text, 1))
                ' If the first character is in ASCII 65..122, the 缩写 column is searched by
                ' uppercase prefix, or the current language column (EN names) by substring.
                ' Anything else matches a substring of the current language column or of 中文, because
                ' other forms (F_album, F_Goods) send the Chinese name whatever the language.
                If A_byte >= 65 And A_byte <= 122 Then


                    Me.CityBindingSource.Filter = " 缩写 like '" & EscapeLike(UCase(TB_search.Text)) & "%' or " & Lang & " like '%" & EscapeLike(TB_search.Text) & "%'"

                Else

                    Me.CityBindingSource.Filter = "中文 like '%" & EscapeLike(TB_search.Text) & "%' or " & Lang & " like '%" & EscapeLike(TB_search.Text) & "%'"
                End If
                ' Draws only the listed cities; the list's change centred the first before, and
                ' centring again puts back the marker this redraw wiped.
                redrawFont()
                doDrag()
                LB_name_SelectedValueChanged(LB_name, e)


            End If


        End If
    End Sub

    ''' <summary>
    ''' Makes text literal inside a RowFilter LIKE pattern. The wildcards * and % and the brackets
    ''' are wrapped in [ ], and a quote is doubled so it can't end the string. So 'a%b' becomes
    ''' 'a[%]b', and it's becomes it''s.
    ''' </summary>
    Private Function EscapeLike(ByVal s As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In s
            If ch = "*"c Or ch = "%"c Or ch = "["c Or ch = "]"c Then
                sb.Append("[").Append(ch).Append("]")
            ElseIf ch = "'"c Then
                sb.Append("''")
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString()
    End Function

    Private Sub LB_name_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_name.SelectedValueChanged
        ' Binding raises selection changes while the form loads, so this waits for F_world_Load to
        ' finish. SelectedValue is the "x,y" from 坐标.
        If isStart Then
            If LB_name.SelectedValue <> "" Then
                Dim strongArry() As String
                strongArry = Split(LB_name.SelectedValue, ",")
                If strongArry.Count = 2 Then
                    GPtoMP(strongArry(0), strongArry(1))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Centres the view on game position (x, y) and marks it. specPoint is worked out after doDrag,
    ''' because doDrag may have wrapped the offset. Example at zoom 1, with a 4096-wide loadPic and
    ''' an 800-wide client: x 400 gives an offset of -300, which wraps to 3796. specPoint.X is then
    ''' 100 - 3796 = -3696, plus 4096 = 400, the screen centre.
    ''' </summary>
    Public Function GPtoMP(ByVal x As Integer, ByVal y As Integer) As Point

        '特定坐标
        offsetPoint.X = Int((x / 4 * zoom) - (Me.ClientRectangle.Width / 2))
        offsetPoint.Y = Int((y / 4 * zoom) - (Me.ClientRectangle.Height / 2))
        doDrag()
        specPoint.X = Int((x / 4 * zoom) - (offsetPoint.X))
        specPoint.Y = Int((y / 4 * zoom) - (offsetPoint.Y))
        If specPoint.X < 0 Then
            specPoint.X += loadPic.Width
        End If

        drawPoint()


    End Function
    Public Function GPtoMP_T(ByVal str As String) As Point

    End Function
    ''' <summary>
    ''' Turns a client point into map pixels at the current zoom, times 4; callers divide by zoom to
    ''' get game units. X past the right edge wraps, matching how doDrag draws the view.
    ''' </summary>
    Public Function MPtoGP(ByVal x As Integer, ByVal y As Integer) As Point
        '特定位置获取填写坐标
        Dim newX As Integer
        Dim newY As Integer
        newX = offsetPoint.X + x
        newY = offsetPoint.Y + y
        If newX > loadPic.Width Then
            newX -= loadPic.Width
        End If
        MPtoGP.X = newX * 4
        MPtoGP.Y = newY * 4
    End Function

    ''' <summary>
    ''' Toggles Panel1 between a 20-pixel strip and 115 pixels shown at the bottom; the arrow text
    ''' shows which way the next click moves it.
    ''' </summary>
    Private Sub L_size_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_size.Click
        If Panel1.Top = Me.ClientRectangle.Height - 20 Then
            Panel1.Top = Me.ClientRectangle.Height - 115
            L_size.Text = "▼"
        Else
            Panel1.Top = Me.ClientRectangle.Height - 20
            L_size.Text = "▲"
        End If

    End Sub
#End Region
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A grid edit stays pending in its row until EndEdit, and Update skips pending rows.
        Me.CityBindingSource.EndEdit()
        Me.CityTableAdapter.Update(Me.ShipDataSet.city)
        redrawFont()
        doDrag()
    End Sub

    ''' <summary>
    ''' Stores TextBox1's last clicked position as the current sea area's 坐标, saves the table and
    ''' redraws, so the label moves there.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text <> "" Then
            SeaAreaBindingSource.Current.row("坐标") = TextBox1.Text
            Me.SeaAreaBindingSource.EndEdit()
            Me.SeaAreaTableAdapter.Update(Me.ShipDataSet.seaArea)
            redrawFont()
            doDrag()
        End If
    End Sub

    ''' <summary>
    ''' Saves pending sea-area edits and redraws; it runs only while TextBox1 has text.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If TextBox1.Text <> "" Then
            Me.SeaAreaBindingSource.EndEdit()
            Me.SeaAreaTableAdapter.Update(Me.ShipDataSet.seaArea)
            redrawFont()
            doDrag()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Saves the base map with its layers at the current zoom. The track and heading layers are
        ' not included.
        ' Beside the exe, as map.jpg; a "\" would become part of the file name under Mono.
        Dim strPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "map1.png")
        loadPic.Save(strPath, Imaging.ImageFormat.Png)
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        changeZoom()
    End Sub

    ''' <summary>
    ''' Rescales offsetPoint by the ratio of the zooms, so the same map point stays at the top-left:
    ''' offset X 1000 at zoom 1 becomes 2000 at zoom 2. rootPic is rebuilt from rootPic1, linePic
    ''' stays empty until the next upXY, and redrawFont resizes loadPic.
    ''' </summary>
    Public Sub changeZoom()

        If zoom <> TrackBar1.Value / 4 Then
            offsetPoint.X = offsetPoint.X / zoom * TrackBar1.Value / 4
            offsetPoint.Y = offsetPoint.Y / zoom * TrackBar1.Value / 4
            zoom = TrackBar1.Value / 4
            rootGrap.Clear(Color.Transparent)
            rootGrap.DrawImage(rootPic1, New Rectangle(0, 0, CInt(loadImage.Width * zoom), CInt(loadImage.Height * zoom)),
                                            New Rectangle(0, 0, loadImage.Width, loadImage.Height), GraphicsUnit.Pixel)
            lineGrap.Clear(Color.Transparent)
            redrawFont()
            doDrag()
        End If

    End Sub


    ''' <summary>
    ''' Each wheel notch moves TrackBar1 by one within 1..8, which is zoom 0.25 to 2; changeZoom
    ''' does nothing when the value hasn't changed.
    ''' </summary>
    Private Sub F_world_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        If e.Delta > 0 Then
            If TrackBar1.Value < 8 Then
                TrackBar1.Value += 1
            End If
        Else
            If TrackBar1.Value > 1 Then
                TrackBar1.Value -= 1
            End If

        End If

        changeZoom()

    End Sub

    ''' <summary>
    ''' Shared by every layer checkbox. Emptying TB_search drops any name filter, and its handler
    ''' redraws when the text changes, so the layers show the full city list.
    ''' </summary>
    Private Sub CB_checkSea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_checkSea.CheckedChanged, CB_wind.CheckedChanged, CB_city.CheckedChanged, CB_city2.CheckedChanged, CB_salvage.CheckedChanged, CB_research.CheckedChanged, CB_weather.CheckedChanged, CB_astronomy.CheckedChanged, CB_fishing.CheckedChanged
        If isStart Then
            TB_search.Text = ""
            redrawFont()
            doDrag()
        End If

    End Sub


    ''' <summary>
    ''' Only toggles the flag; the line appears or goes on the next upXY.
    ''' </summary>
    Private Sub B_gps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_gps.Click
        If isGpsLine Then
            isGpsLine = False
            B_gps.Text = "直线定位"
        Else
            isGpsLine = True
            B_gps.Text = "关闭定位"
        End If
    End Sub


    Private Sub B_help_Click(ByVal sender As Object, ByVal e As EventArgs) Handles B_help.Click
        If RB_help.Visible Then
            RB_help.Visible = False
        Else
            RB_help.Visible = True
        End If
    End Sub

    ' F2 shows or hides the city and sea-area editor (GroupBox1); KeyPreview brings the key here.
    Private Sub F_world_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then GroupBox1.Visible = Not GroupBox1.Visible
    End Sub

    ''' <summary>
    ''' wndID follows the selection, so getCap reads whichever listed window is chosen.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.SelectedIndexChanged
        wndID = ListBox1.SelectedIndex()
    End Sub

End Class
