''' <summary>
''' Shows an enlarged view of the screen around the mouse cursor, redrawn on every timer tick, in
''' normal, inverted or grayscale colours. Each repaint copies desktop pixels into a bitmap through
''' GDI, optionally inverts them there, then stretches a part of that bitmap over the form with
''' GDI+. The scroll bar value sets what fraction of the drawing area is captured, which sets the
''' zoom. Three menu items act as mutually exclusive mode flags that the repaint routine reads, and
''' grayscale mode relies on a colour matrix attached to the shared image attributes when the form
''' loads.
''' </summary>
Public Class Magnifier

    ''' <summary>
    ''' Copies a rectangle of pixels from one device context to another, combining them with the
    ''' raster operation passed in dwRop.
    ''' </summary>
    Public Declare Function BitBlt Lib "gdi32" (ByVal hDestDC As IntPtr, ByVal x As Int32, ByVal y As Int32, _
        ByVal nWidth As Int32, ByVal nHeight As Int32, ByVal hSrcDC As IntPtr, ByVal xSrc As Int32, _
        ByVal ySrc As Int32, ByVal dwRop As Int32) As Int32

    Public Declare Function GetDesktopWindow Lib "user32" () As IntPtr
    Public Declare Function GetDC Lib "user32.dll" (ByVal hWnd As IntPtr) As IntPtr ' Screen DC
    Public Declare Function ReleaseDC Lib "user32" (ByVal hwnd As IntPtr, ByVal hdc As IntPtr) As Int32


    ''' <summary>
    ''' Raster-operation codes for BitBlt's last argument; the repaint uses only SRCCOPY,
    ''' CAPTUREBLT, NOMIRRORBITMAP and NOTSRCCOPY.
    ''' </summary>
    Public Const BLACKNESS As Integer = 66
    Public Const DSTINVERT As Integer = 5570569
    Public Const CAPTUREBLT As Integer = &H40000000
    Public Const MERGECOPY As Integer = 12583114
    Public Const MERGEPAINT As Integer = 12255782
    Public Const NOMIRRORBITMAP As Integer = &H80000000
    Public Const NOTSRCCOPY As Integer = 3342344
    Public Const NOTSRCERASE As Integer = 1114278
    Public Const PATCOPY As Integer = 15728673
    Public Const PATINVERT As Integer = 5898313
    Public Const PATPAINT As Integer = 16452105
    Public Const SRCCOPY As Integer = 13369376
    Public Const SRCAND As Integer = 8913094
    Public Const SRCERASE As Integer = 4457256
    Public Const SRCINVERT As Integer = 6684742
    Public Const SRCPAINT As Integer = 15597702
    Public Const WHITENESS As Integer = 16711778

    ''' <summary>
    ''' Rows are input channels and columns are output channels, so each output channel becomes 0.3
    ''' R + 0.59 G + 0.11 B and alpha is kept; pure red (1,0,0) becomes (0.3,0.3,0.3).
    ''' </summary>
    Dim GrayscaleMatrix As New Imaging.ColorMatrix(New Single()() _
    {New Single() {0.3F, 0.3F, 0.3F, 0, 0}, _
    New Single() {0.59F, 0.59F, 0.59F, 0, 0}, _
    New Single() {0.11F, 0.11F, 0.11F, 0, 0}, _
    New Single() {0, 0, 0, 1, 0}, _
    New Single() {0, 0, 0, 0, 1}})


    ''' <summary>
    ''' Shared by every repaint and only used in grayscale mode.
    ''' </summary>
    Dim ImageAttributes As New Imaging.ImageAttributes()

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        ' Setup Styles
        SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()
    End Sub

    Private Sub Magnifier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageBox.Show("How the hell did you find this?", "Seriously!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        MessageBox.Show("We hope you've enjoyed our mini-game. Now we offer you a fairly useless " & _
                        "Magnifier. It's fun to play with. We wanted to include a cool Airplane Fighter " & _
                        "program but it didn't work so why not include this other sweet program?", "HAVE FUN!!+DFfsdf", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ' Grayscale repaints draw through these attributes, so they carry no effect until this
        ' matrix is set.
        ImageAttributes.SetColorMatrix(GrayscaleMatrix)
    End Sub


    Private Sub tmrRepaint_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRepaint.Tick
        RepaintMagnifier()
    End Sub

    ''' <summary>
    ''' A new bitmap and graphics objects are created and disposed on each call. For example, a
    ''' scroll value of 50 gives ZoomFactor 0.5, and a 400x300 area gives a 200x150 source, offsets
    ''' 100 and 75, and the status text "2 X".
    ''' </summary>
    Private Sub RepaintMagnifier()
        Dim DestGraphics As Graphics = CreateGraphics()
        Dim BackFromVB As System.IntPtr
        Dim ZoomFactor As Single = vsbMagnifier.Value / 100
        Dim ClipWidth As Single = (ZoomFactor * (Me.Width - vsbMagnifier.Width))
        Dim ClipHeight As Single = (ZoomFactor * (Me.Height - stbMagnifier.Height))

        stbMagnifier.Text = ("Zoom Factor : " & Math.Round(100 / vsbMagnifier.Value, 1) & " X")
        ' The integer-division operator rounds the Single to a whole number before halving.
        Dim xoff As Single = ClipWidth \ 2
        Dim yoff As Single = ClipHeight \ 2
        Dim BmpWidth As Integer = Me.Width - vsbMagnifier.Width
        Dim BmpHeight As Integer = Me.Height - stbMagnifier.Height
        Dim Bmp As New Bitmap(BmpWidth, BmpHeight)
        Dim BmpGraphics As Graphics = Graphics.FromImage(Bmp)

        ' Setup Graphics
        BmpGraphics.SmoothingMode = Drawing2D.SmoothingMode.HighSpeed
        BmpGraphics.CompositingQuality = Drawing2D.CompositingQuality.HighSpeed
        BmpGraphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighSpeed
        BmpGraphics.InterpolationMode = Drawing2D.InterpolationMode.Low
        DestGraphics.SmoothingMode = Drawing2D.SmoothingMode.HighSpeed
        DestGraphics.CompositingQuality = Drawing2D.CompositingQuality.HighSpeed
        DestGraphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighSpeed
        DestGraphics.InterpolationMode = Drawing2D.InterpolationMode.Low


        Dim deskhwnd As IntPtr = GetDesktopWindow()
        Dim deskhdc As IntPtr = GetDC(deskhwnd)
        ' While this HDC is held, GDI+ drawing on BmpGraphics is not allowed, so all GDI work
        ' happens before ReleaseHdc.
        BackFromVB = BmpGraphics.GetHdc
        ' Starting the copy half a clip size up and left of the cursor centres the later ClipWidth
        ' by ClipHeight source rectangle on the cursor; CAPTUREBLT also captures layered windows.
        BitBlt(BackFromVB, 0, 0, BmpWidth, BmpHeight, deskhdc, CInt(Cursor.Position.X - xoff), CInt(Cursor.Position.Y - yoff), SRCCOPY Or CAPTUREBLT Or NOMIRRORBITMAP)

        If itmInvertColors.Checked = True Then
            ' Blitting the bitmap onto itself with NOTSRCCOPY inverts it in place, so the normal
            ' draw path can show the result.
            BitBlt(BackFromVB, 0, 0, BmpWidth, BmpHeight, BackFromVB, 0, 0, NOTSRCCOPY)
        End If

        ReleaseDC(deskhwnd, deskhdc)
        BmpGraphics.ReleaseHdc(BackFromVB)

        ' Draw the image
        If itmNormal.Checked = True Or itmInvertColors.Checked = True Then
            ' Only the top-left ClipWidth by ClipHeight part of the capture is stretched over the
            ' whole drawing area, which produces the zoom. If no mode item is checked, nothing is
            ' drawn.
            DestGraphics.DrawImage(Bmp, New Rectangle(0, 0, BmpWidth, BmpHeight), 0, 0, ClipWidth, ClipHeight, GraphicsUnit.Pixel)
        ElseIf itmGrayScale.Checked = True Then
            DestGraphics.DrawImage(Bmp, New Rectangle(0, 0, BmpWidth, BmpHeight), 0, 0, ClipWidth, ClipHeight, GraphicsUnit.Pixel, ImageAttributes)
        End If
        BmpGraphics.Dispose()
        Bmp.Dispose()
        DestGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' These three handlers keep exactly one colour mode checked, which the repaint branch relies
    ''' on.
    ''' </summary>
    Private Sub itmNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itmNormal.Click
        itmNormal.Checked = True
        itmGrayScale.Checked = False
        itmInvertColors.Checked = False
    End Sub

    Private Sub itmGrayScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itmGrayScale.Click
        itmNormal.Checked = False
        itmGrayScale.Checked = True
        itmInvertColors.Checked = False
    End Sub

    Private Sub itmInvertColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itmInvertColors.Click
        itmNormal.Checked = False
        itmGrayScale.Checked = False
        itmInvertColors.Checked = True
    End Sub


    Private Sub itmExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itmExit.Click
        Close()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        MessageBox.Show("Feel free to IM me on AOL Instant Messenger under the name: melnefen")
    End Sub
End Class
