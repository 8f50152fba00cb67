' Shows a magnifier. On load it grabs the whole desktop once through GDI into oBackground and
' shows it in the stretched Zoom picture at V times the screen size read from the registry. A
' timer then centres the form on the cursor and shifts Zoom so that the enlarged screen under the
' form shows, until a left or right button press hides it. The mouse wheel steps the window size.
Imports System.Runtime.InteropServices

Partial Public Class Lupa2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' V is the zoom factor, XX and YY the screen size in pixels, and o counts wheel steps.
    ''' </summary>
    Private V As Integer = 1, XX As Integer, YY As Integer, mw As Integer, o As Integer, zv As Boolean
    Dim rozmerX, rozmerY As Integer

    Private Declare Function CreateDC Lib "gdi32" Alias "CreateDCA" (ByVal lpDriverName As String, ByVal lpDeviceName As String, ByVal lpOutput As String, ByVal lpInitData As String) As Integer
    Private Declare Function CreateCompatibleDC Lib "GDI32" (ByVal hDC As Integer) As Integer
    Private Declare Function CreateCompatibleBitmap Lib "GDI32" (ByVal hDC As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer) As Integer
    Private Declare Function GetDeviceCaps Lib "gdi32" (ByVal hdc As Integer, ByVal nIndex As Integer) As Integer
    Private Declare Function SelectObject Lib "GDI32" (ByVal hDC As Integer, ByVal hObject As Integer) As Integer
    Private Declare Function BitBlt Lib "GDI32" (ByVal srchDC As Integer, ByVal srcX As Integer, ByVal srcY As Integer, ByVal srcW As Integer, ByVal srcH As Integer, ByVal desthDC As Integer, ByVal destX As Integer, ByVal destY As Integer, ByVal op As Integer) As Integer
    Private Declare Function DeleteDC Lib "GDI32" (ByVal hDC As Integer) As Integer
    Private Declare Function DeleteObject Lib "GDI32" (ByVal hObj As Integer) As Integer
    Private Const SRCCOPY = &HCC0020
    Public oBackground As Bitmap
    Private FW, FH As Integer

    Private Sub Lupa_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        Zoom.SizeMode = PictureBoxSizeMode.StretchImage
        Rozlisenie()
        Zoom.Width = XX
        Zoom.Height = YY

        ' V ends as 2, so Zoom becomes twice the screen size: 1920 x 1080 gives 3840 x 2160.
        V = 1
        V = 2
        Zoom.Width = XX * V
        Zoom.Height = YY * V
        CaptureScreen()
        Zoom.Image = oBackground

        Pozicia()
        PositionTimer.Enabled = True
    End Sub

    Private Sub Koliecko(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        mw = e.Delta
        ' A wheel notch is ±120. After the clamps o is always 0 to 3, so each wheel event, in
        ' either direction, runs ChangeSize once.
        If mw = 120 Then o = o + 1
        If mw = -120 Then o = o - 1
        If o > 3 Then o = 3
        If o < 0 Then o = 1
        If o = 0 Then ChangeSize()
        If o = 1 Then ChangeSize()
        If o = 2 Then ChangeSize()
        If o = 3 Then ChangeSize()
    End Sub

    Private Sub Tim_Tick(ByVal sender As System.Object, ByVal e As EventArgs) Handles PositionTimer.Tick
        ' MouseButtons is turned into its numeric text and compared as a number, so only a press
        ' of the left or the right button alone closes the magnifier.
        Dim tlacitko As String = System.Windows.Forms.Control.MouseButtons
        Dim x, y As Integer
        x = System.Windows.Forms.Control.MousePosition.X
        y = System.Windows.Forms.Control.MousePosition.Y
        Location = New Point(CInt(x - Size.Width / 2), CInt(y - Size.Height / 2))
        Pozicia()
        Visible = True
        If CDbl(tlacitko) = CDbl(System.Windows.Forms.MouseButtons.Right) Then
            Hide()
            PositionTimer.Enabled = False
        ElseIf CDbl(tlacitko) = CDbl(System.Windows.Forms.MouseButtons.Left) Then
            Hide()
            PositionTimer.Enabled = False
        End If


    End Sub

    Public Sub ChangeSize()
        ' Cycles square sizes 150, 200, 250, 300 and back to 150; any other width is left alone.
        Select Case Width
            Case 300
                Width = 150
                Height = 150
            Case 250
                Width = 300
                Height = 300
            Case 200
                Width = 250
                Height = 250
            Case 150
                Width = 200
                Height = 200
        End Select
    End Sub

    Public Sub CaptureScreen()
        Dim hwd, hdcSrc, hDCmem, hBMP, hBMPold, RESULT As Integer
        hwd = CreateDC("DISPLAY", "", "", "") 'toto je vlastne tvoj desktop
        hDCmem = CreateCompatibleDC(hwd)
        FW = GetDeviceCaps(hwd, 8)  'this gets the size in pixels of your current desktop
        FH = GetDeviceCaps(hwd, 10)
        hBMP = CreateCompatibleBitmap(hwd, FW, FH)
        hBMPold = SelectObject(hDCmem, hBMP)
        RESULT = BitBlt(hDCmem, 0, 0, FW, FH, hwd, 0, 0, SRCCOPY)
        hBMP = SelectObject(hDCmem, hBMPold)
        'anyway, you now have a handle to a bitmap - hBMP
        RESULT = DeleteDC(hwd)
        RESULT = DeleteDC(hDCmem)
        ' FromHbitmap makes a managed copy, which is why the GDI bitmap can be deleted right
        ' after.
        oBackground = Image.FromHbitmap(New IntPtr(hBMP))
        DeleteObject(hBMP)
    End Sub

    Public Sub Pozicia()
        ' Screen point p lands at p*V in Zoom, so offsetting by -Left*V and -Top*V shows the
        ' screen at the form's corner: a form at Left 400 with V 2 gives Zoom.Left -800.
        Zoom.Top = (0 - Top) * V
        Zoom.Left = (0 - Left) * V
    End Sub

    Public Sub Rozlisenie()
        Reg_work()
        Dim REZZ As String, U, X As Integer
        ' The value is width and height joined by ×: 1920×1080 gives XX 1920 and YY 1080. Without
        ' the separator, YY gets an empty string, which fails to convert.
        REZZ = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\res")
        For U = 1 To Len(REZZ)
            If Mid(REZZ, U, 1) = "×" Then Exit For
        Next
        XX = Mid(REZZ, 1, U - 1)
        YY = Mid(REZZ, U + 1)
    End Sub
End Class
