' Shows a borderless window with no taskbar button, whose shape and transparency come from the
' alpha channel of a 32-bit bitmap drawn onto a layered window through GDI. SetBitmap draws the
' image at the window's current Left and Top, so it must be called again to change the picture.
' Once loaded, a timer moves the window ten pixels per tick along the direction held in Ang. When
' the window leaves the primary screen's working area, it is clamped back inside and the angle
' turns.
Imports System.Drawing.Imaging

Public Class PerPixelAlphaForm

    Sub New()
        MyBase.New()
        tim = New Timer

        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False

    End Sub
    Public Sub SetBitmap(ByVal bitmap As Bitmap)
        ' Full opacity leaves only the bitmap's own per-pixel alpha in effect.
        SetBitmap(bitmap, 255)
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
    Public Sub SetBitmap(ByVal bitmap As Bitmap, ByVal opacity As Byte)
        ' UpdateLayeredWindow with ULW_ALPHA needs a per-pixel alpha channel, so other formats are
        ' rejected before any GDI handle is created.
        If bitmap.PixelFormat <> PixelFormat.Format32bppArgb Then
            Throw New ApplicationException("The bitmap must be 32ppp with alpha-channel.")
        End If

        ' The ideia of this is very simple,
        ' 1. Create a compatible DC with screen;
        ' 2. Select the bitmap with 32bpp with alpha-channel in the compatible DC;
        ' 3. Call the UpdateLayeredWindow.

        Dim screenDc As IntPtr = Win32.GetDC(IntPtr.Zero)
        Dim memDc As IntPtr = Win32.CreateCompatibleDC(screenDc)
        Dim hBitmap As IntPtr = IntPtr.Zero
        Dim oldBitmap As IntPtr = IntPtr.Zero

        Try
            hBitmap = bitmap.GetHbitmap(Color.FromArgb(0))   ' grab a GDI handle from this GDI+ bitmap
            oldBitmap = Win32.SelectObject(memDc, hBitmap)

            Dim size As New Win32.Size(bitmap.Width, bitmap.Height)
            Dim pointSource As New Win32.Point(0, 0)
            ' Passing the window's current Left and Top draws the image without moving the window.
            Dim topPos As New Win32.Point(Left, Top)
            Dim blend As New Win32.BLENDFUNCTION()
            blend.BlendOp = Win32.AC_SRC_OVER
            blend.BlendFlags = 0
            ' Scales every pixel's alpha, so 128 makes a pixel with alpha 255 roughly half
            ' transparent.
            blend.SourceConstantAlpha = opacity
            blend.AlphaFormat = Win32.AC_SRC_ALPHA

            Win32.UpdateLayeredWindow(Handle, screenDc, topPos, size, memDc, pointSource, 0, blend, Win32.ULW_ALPHA)
        Finally
            Win32.ReleaseDC(IntPtr.Zero, screenDc)
            If hBitmap <> IntPtr.Zero Then
                ' The original bitmap is selected back before deletion, since GDI does not delete
                ' an object still selected into a DC.
                Win32.SelectObject(memDc, oldBitmap)
                Win32.DeleteObject(hBitmap)
            End If
            Win32.DeleteDC(memDc)
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Try
    End Sub
#Region "Properties"
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Add the layered extended style (WS_EX_LAYERED) to this window.
            Dim cp As CreateParams = MyBase.CreateParams

            cp.ExStyle = cp.ExStyle Or &H80000
            ' The second flag is WS_EX_TOOLWINDOW, which keeps the window out of the Alt+Tab list.
            cp.ExStyle = cp.ExStyle Or &H80
            Return cp
        End Get
    End Property
#End Region

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim.Tick
        ' The window is treated as 185 pixels square, so a negative coordinate, or a Left or Top
        ' beyond the working area's width or height minus 185, counts as out of bounds.
        If Me.Left < 0 Or Me.Top < 0 Or Me.Left > Screen.PrimaryScreen.WorkingArea.Width - 185 Or Me.Top > Screen.PrimaryScreen.WorkingArea.Height - 185 Then
            ' The turn depends on the current millisecond, ranging from 0 to about 1.57 radians,
            ' so each bounce takes a different direction.
            Me.Ang += 1.57 * DateTime.Now.Millisecond / 1000
            If Me.Left < 0 Then
                Me.Left = 0
            End If
            If Me.Top < 0 Then
                Me.Top = 0
            End If
            If Me.Right > Screen.PrimaryScreen.WorkingArea.Width Then
                Me.Left = Screen.PrimaryScreen.WorkingArea.Width - 185
            End If
            If Me.Bottom > Screen.PrimaryScreen.WorkingArea.Height Then
                Me.Top = Screen.PrimaryScreen.WorkingArea.Height - 185
            End If
        Else
            ' Moves along Ang. At 0 it goes 10 pixels right, and at 1.57 about 10 pixels up, since
            ' screen Y grows downward.
            Me.Left = CInt(Me.Left + Math.Cos(Me.Ang) * 10)
            Me.Top = CInt(Me.Top - Math.Sin(Me.Ang) * 10)
        End If
    End Sub

    Private Sub PerPixelAlphaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tim.Enabled = True
        tim.Interval = 2
        ' Starts at the left edge, 200 pixels above the bottom of the working area.
        Me.Top = Screen.PrimaryScreen.WorkingArea.Height - 200
        Me.Left = 0

    End Sub

    Private Sub PerPixelAlphaForm_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        tim.Stop()
        tim.Dispose()
    End Sub
End Class
