' The user32 and gdi32 calls that PerPixelAlphaForm makes to paint a layered window. Layered
' windows exist on Windows only: elsewhere these declarations compile but can't be called.
Imports System.Runtime.InteropServices

Public Class Win32

    ''' <summary>
    ''' Passed as dwFlags so that UpdateLayeredWindow blends through the BLENDFUNCTION argument
    ''' instead of a colour key.
    ''' </summary>
    Public Const ULW_ALPHA As Int32 = &H2
    Public Const AC_SRC_OVER As Byte = &H0
    ''' <summary>
    ''' Set in AlphaFormat so that the blend uses the source bitmap's own per-pixel alpha.
    ''' </summary>
    Public Const AC_SRC_ALPHA As Byte = &H1

    <StructLayout(LayoutKind.Sequential)> _
    Public Structure Point
        Public x As Int32
        Public y As Int32

        Public Sub New(ByVal x As Int32, ByVal y As Int32)
            Me.x = x
            Me.y = y
        End Sub
    End Structure

    <StructLayout(LayoutKind.Sequential)> _
    Public Structure Size
        Public cx As Int32
        Public cy As Int32

        Public Sub New(ByVal cx As Int32, ByVal cy As Int32)
            Me.cx = cx
            Me.cy = cy
        End Sub
    End Structure

    ''' <summary>
    ''' Pack:=1 keeps the four byte fields next to each other, four bytes in all, matching the
    ''' native structure's layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=1)> _
    Public Structure BLENDFUNCTION
        Public BlendOp As Byte
        Public BlendFlags As Byte
        Public SourceConstantAlpha As Byte
        Public AlphaFormat As Byte
    End Structure

    ''' <summary>
    ''' The ByRef structure parameters marshal as pointers to the native structures; crKey is read
    ''' only when the colour-key flag is set in dwFlags.
    ''' </summary>
    Public Declare Auto Function UpdateLayeredWindow Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal hdcDst As IntPtr, ByRef pptDst As Point, ByRef psize As Size, ByVal hdcSrc As IntPtr, ByRef pprSrc As Point, ByVal crKey As Int32, ByRef pblend As BLENDFUNCTION, ByVal dwFlags As Int32) As Boolean
    Public Declare Auto Function GetDC Lib "user32.dll" (ByVal hWnd As IntPtr) As IntPtr
    Public Declare Auto Function ReleaseDC Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Integer
    Public Declare Auto Function CreateCompatibleDC Lib "gdi32.dll" (ByVal hDC As IntPtr) As IntPtr
    Public Declare Auto Function DeleteDC Lib "gdi32.dll" (ByVal hdc As IntPtr) As Boolean
    ''' <summary>
    ''' Returns the handle that was selected into the DC before this call.
    ''' </summary>
    Public Declare Auto Function SelectObject Lib "gdi32.dll" (ByVal hDC As IntPtr, ByVal hObject As IntPtr) As IntPtr
    Public Declare Auto Function DeleteObject Lib "gdi32.dll" (ByVal hObject As IntPtr) As Boolean

End Class
