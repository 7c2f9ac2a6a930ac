' Stand-in for the video capture driver (avicap32.dll capCreateCaptureWindowA) and for the user32.dll
' window calls SendMessage, SetWindowPos and DestroyWindow, as Paciente uses them for its camera.
' There is no capture device here: the driver has one camera (index 0) whose frames are drawn pictures.
' Window handles are those of the preview controls it creates inside the given parent window.
Friend Module Camera

    Private Const WS_VISIBLE As Integer = &H10000000
    Private Const WM_CAP_DRIVER_CONNECT As Integer = 1034
    Private Const WM_CAP_DRIVER_DISCONNECT As Integer = 1035
    Private Const WM_CAP_EDIT_COPY As Integer = 1054
    Private Const WM_CAP_SET_PREVIEW As Integer = 1074
    Private Const WM_CAP_SET_PREVIEWRATE As Integer = 1076
    Private Const WM_CAP_SET_SCALE As Integer = 1077
    Private Const SWP_NOSIZE As Integer = &H1
    Private Const SWP_NOMOVE As Integer = &H2

    Private ReadOnly windows As New Dictionary(Of Integer, CaptureWindow)

    ''' <summary>A capture window: the preview control, its driver connection and the current frame.</summary>
    Private Class CaptureWindow
        Public WithEvents Preview As New PictureBox
        Public WithEvents Clock As New Timer With {.Interval = 66}
        Public Connected As Boolean
        Public Frame As Bitmap
        Public Count As Integer

        Public Sub Grab()
            Count += 1
            Dim b As New Bitmap(640, 480)
            Using g = Graphics.FromImage(b)
                g.Clear(Color.FromArgb(90, 110, 140))
                g.FillEllipse(Brushes.Bisque, 240, 90, 160, 200)
                g.FillRectangle(Brushes.SteelBlue, 180, 300, 280, 180)
                g.DrawString("CAM 0  " & Now.ToString("HH:mm:ss") & "  #" & Count, SystemFonts.DefaultFont, Brushes.White, 10, 10)
            End Using
            Dim old = Frame
            Frame = b
            Preview.Image = Frame
            If old IsNot Nothing Then old.Dispose()
        End Sub

        Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
            Grab()
        End Sub
    End Class

    Public Function capCreateCaptureWindowA(ByVal lpszWindowName As String, ByVal dwStyle As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hWndParent As Integer, ByVal nID As Integer) As Integer
        Dim parent = Control.FromHandle(New IntPtr(hWndParent))
        If parent Is Nothing Then Return 0
        Dim w As New CaptureWindow
        w.Preview.Name = lpszWindowName
        w.Preview.SetBounds(x, y, nWidth, nHeight)
        w.Preview.Visible = (dwStyle And WS_VISIBLE) <> 0
        parent.Controls.Add(w.Preview)
        Dim h = w.Preview.Handle.ToInt32
        windows(h) = w
        Return h
    End Function

    ''' <summary>
    ''' Only handles made by capCreateCaptureWindowA answer here; for any other window this stub
    ''' returns 0, where user32's SendMessage delivers the message to that window.
    ''' </summary>
    Public Function SendMessage(ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        Dim w As CaptureWindow = Nothing
        If Not windows.TryGetValue(hWnd, w) Then Return 0
        Select Case wMsg
            Case WM_CAP_DRIVER_CONNECT
                ' one device, index 0
                w.Connected = (wParam = 0)
                If w.Connected Then w.Grab()
                Return If(w.Connected, 1, 0)
            Case WM_CAP_DRIVER_DISCONNECT
                w.Clock.Stop()
                w.Connected = False
                Return 1
        End Select
        If Not w.Connected Then Return 0
        Select Case wMsg
            Case WM_CAP_SET_SCALE
                w.Preview.SizeMode = If(wParam <> 0, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Normal)
            Case WM_CAP_SET_PREVIEWRATE
                w.Clock.Interval = Math.Max(wParam, 1)
            Case WM_CAP_SET_PREVIEW
                w.Clock.Enabled = (wParam <> 0)
            Case WM_CAP_EDIT_COPY
                Clipboard.SetImage(w.Frame)
            Case Else
                Return 0
        End Select
        Return 1
    End Function

    ''' <summary>
    ''' hWndInsertAfter and every flag except SWP_NOMOVE and SWP_NOSIZE are ignored, so the z-order
    ''' never changes, unlike user32's SetWindowPos.
    ''' </summary>
    Public Function SetWindowPos(ByVal hWnd As Integer, ByVal hWndInsertAfter As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
        Dim w As CaptureWindow = Nothing
        If Not windows.TryGetValue(hWnd, w) Then Return 0
        If (wFlags And SWP_NOMOVE) = 0 Then w.Preview.Location = New Point(x, y)
        If (wFlags And SWP_NOSIZE) = 0 Then w.Preview.Size = New Size(cx, cy)
        Return 1
    End Function

    ''' <summary>
    ''' A handle not created by capCreateCaptureWindowA gives False here, where user32 would destroy
    ''' that window.
    ''' </summary>
    Public Function DestroyWindow(ByVal hWnd As Integer) As Boolean
        Dim w As CaptureWindow = Nothing
        If Not windows.TryGetValue(hWnd, w) Then Return False
        windows.Remove(hWnd)
        w.Clock.Dispose()
        w.Preview.Parent = Nothing
        w.Preview.Dispose()
        If w.Frame IsNot Nothing Then w.Frame.Dispose()
        Return True
    End Function

End Module
