''' <summary>
''' Shows the "avmlist" table of a DataSet supplied by the caller in a grid, with the highest AVMseq
''' first. It lets the user shrink the window to a small box near the right edge of the screen and
''' restore it later. The fields x, y, w, h and dx carry the saved bounds and offset from the shrink
''' handler to the restore handler. For printing, the primary screen is copied with GDI BitBlt,
''' turned a quarter turn and put on the clipboard. The print-page handler then reads it back while
''' the preview is open.
''' </summary>
Public Class frmAvmGrid

    ''' <summary>
    ''' Must be assigned before the form loads, because Load binds its "avmlist" table.
    ''' </summary>
    Public dset1 As DataSet
    Private Declare Function BitBlt Lib "gdi32.dll" (hDestDC As System.IntPtr, x As Integer, y As Integer, nWidth As Integer, nHeight As Integer, hSrcDC As System.IntPtr, xSrc As Integer, ySrc As Integer, dwRop As Integer) As Integer
    Private Declare Function GetDC Lib "user32.dll" (hwnd As System.IntPtr) As System.IntPtr
    Private Declare Function GetForegroundWindow Lib "user32.dll" () As System.IntPtr
    Private Declare Function GetWindowDC Lib "user32.dll" (hwnd As System.IntPtr) As System.IntPtr
    Private Declare Function GetWindowRect Lib "user32.dll" (hwnd As System.IntPtr, ByRef lpRect As RECT) As Integer
    Private Declare Function ReleaseDC Lib "user32.dll" (hwnd As System.IntPtr, hdc As System.IntPtr) As System.IntPtr
    Private Const CAPTUREBLT = &H40000000
    Private Const SRCCOPY = &HCC0020
    ''' <summary>
    ''' These starting values are overwritten by button1 before button2 ever reads them.
    ''' </summary>
    Private h As Integer = 480
    Private w As Integer = 300
    Private x As Integer = 800
    Private y As Integer = 100
    Private dx As Integer
    Private Structure RECT
        Public left As Integer
        Public top As Integer
        Public right As Integer
        Public bottom As Integer
    End Structure

    Private Sub frmAvmGrid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim desk_width As Integer = Screen.PrimaryScreen.Bounds.Width
        ' Puts the form 300 px left of the primary screen's right edge, which matches the default
        ' width w.
        SetDesktopLocation(desk_width - 300, 100)
        dgv5_avm.DataSource = dset1.Tables("avmlist")
        dgv5_avm.Sort(dgv5_avm.Columns("AVMseq"), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        x = Me.Location.X : y = Me.Location.Y
        w = Me.Size.Width : h = Me.Size.Height
        Dim desk_width As Integer = Screen.PrimaryScreen.Bounds.Width
        ' With a screen width of 1920 and x = 1700, 1860 < 1935, so the box goes to 1855. With x =
        ' 800, it goes to 980, giving dx = 180.
        If desk_width - 60 < x + 235 Then
            desk_width = desk_width - 65
        Else
            desk_width = x + 180
        End If
        ' button2 subtracts this offset again when restoring.
        dx = desk_width - x
        Me.SetBounds(desk_width, y, 120, 65)
        button2.Visible = True
    End Sub

    Private Sub button2_Click(sender As Object, e As EventArgs) Handles button2.Click
        ' Works from the box's current position, so any move the user made to the small box is
        ' carried over to the restored form.
        x = Location.X - dx : y = Location.Y
        Me.SetBounds(x, y, w, h)
        button2.Visible = False
    End Sub

    Private Sub button3_Click(sender As Object, e As EventArgs) Handles button3.Click
        Dim img As Bitmap = CaptureScreen()
        ' Turns the wide screen image to match the shape of a portrait page.
        img.RotateFlip(RotateFlipType.Rotate90FlipNone)
        Clipboard.SetImage(img)
        printPreviewDialog1.Document = printDocument1
        printPreviewDialog1.ShowDialog()
        ' ShowDialog blocks until the preview closes, so the image and clipboard are only released
        ' after printing has finished.
        img.Dispose()
        Clipboard.Clear()
    End Sub

    Public Shared Function CaptureActiveWindow() As Bitmap
        Dim ptr As IntPtr = GetForegroundWindow()
        Dim hDCSrc As IntPtr = GetWindowDC(ptr)
        Dim rctForm As New RECT
        GetWindowRect(ptr, rctForm)
        Dim img As New Bitmap(rctForm.right - rctForm.left, rctForm.bottom - rctForm.top)
        Dim g As Graphics = Graphics.FromImage(img)
        Dim hDCDest As IntPtr = g.GetHdc
        BitBlt(hDCDest, 0, 0, img.Width, img.Height, hDCSrc, 0, 0, SRCCOPY)
        g.ReleaseHdc(hDCDest)
        g.Dispose()
        ReleaseDC(ptr, hDCSrc)
        Return img
    End Function

    Public Shared Function CaptureScreen() As Bitmap
        ' Passing a zero handle gives a DC for the whole screen. Only an area the size of the
        ' primary screen is copied, starting from its origin.
        Dim hDCSrc As IntPtr = GetDC(IntPtr.Zero)
        Dim img As New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
        Dim g As Graphics = Graphics.FromImage(img)
        Dim hDCDest As IntPtr = g.GetHdc
        BitBlt(hDCDest, 0, 0, img.Width, img.Height, hDCSrc, 0, 0, SRCCOPY)
        g.ReleaseHdc(hDCDest)
        g.Dispose()
        ReleaseDC(IntPtr.Zero, hDCSrc)
        Return img
    End Function

    Private Sub printDocument1_PrintPage_1(sender As Object, e As Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
        Dim h As Single = Screen.PrimaryScreen.Bounds.Height
        Dim w As Single = Screen.PrimaryScreen.Bounds.Width
        Dim img As Image = Clipboard.GetImage
        ' Another program may have replaced the clipboard while the preview was open.
        If img Is Nothing Then Return
        ' The scale comes from the screen size, and the rotated image's sides are swapped. For a
        ' 1920x1080 screen, 0.573 < 0.907, so the factor is 1100/1920 and the image is drawn at
        ' about 619x1100.
        If 1100 / w > 980 / h Then
            e.Graphics.DrawImage(img, 20, 20, img.Width * 980 / h, img.Height * 980 / h)
        Else
            If 1100 / w < 980 / h Then
                e.Graphics.DrawImage(img, 20, 20, img.Width * 1100 / w, img.Height * 1100 / w)
            End If
        End If
        e.HasMorePages = False
        img.Dispose()
    End Sub

End Class
