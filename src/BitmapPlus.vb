' Wraps a Bitmap so pixels can be read and written either through the Bitmap's own GetPixel and
' SetPixel or directly in locked memory. Between BeginAccess and EndAccess the whole image is
' locked as 24-bit RGB, and the pixel methods address raw bytes there. Outside that window they
' fall back to the Bitmap calls.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Public Class BitmapPlus
    Private _bmp As Bitmap = Nothing
    Private _img As BitmapData = Nothing

    Public Sub New(ByVal original As Bitmap)
        _bmp = original
    End Sub

    Public Sub BeginAccess()
        ' The lock always requests 24bpp, so every offset below assumes 3 bytes per pixel whatever
        ' the bitmap's stored format is.
        _img = _bmp.LockBits(New Rectangle(0, 0, _bmp.Width, _bmp.Height), ImageLockMode.ReadWrite, PixelFormat.Format24bppRgb)
    End Sub

    Public Sub EndAccess()
        ' The guard makes EndAccess a no-op when no lock is held, including when it is called
        ' twice.
        If _img IsNot Nothing Then
            _bmp.UnlockBits(_img)
            _img = Nothing
        End If
    End Sub

    Public Function GetPixel(ByVal x As Integer, ByVal y As Integer) As Color
        If _img Is Nothing Then
            Return _bmp.GetPixel(x, y)
        Else
            Dim ptr As IntPtr = _img.Scan0
            Dim b, g As Byte
            ' Rows are Stride bytes apart, and Stride can include padding, so it is not Width*3.
            ' For example, x=2, y=1 and Stride=12 give offset 6+12=18.
            Dim pos As Integer = x * 3 + _img.Stride * y
            ' In memory the channels run blue, green, red, so offset +0 is blue.
            b = Marshal.ReadByte(ptr, pos + 0)
            g = Marshal.ReadByte(ptr, pos + 1)
            Dim r As Byte = Marshal.ReadByte(ptr, pos + 2)
            Return Color.FromArgb(r, g, b)
        End If
    End Function

    Public Sub SetPixel(ByVal x As Integer, ByVal y As Integer, ByVal col As Color)
        If _img Is Nothing Then
            _bmp.SetPixel(x, y, col)
        Else
            Dim ptr As IntPtr = _img.Scan0
            Dim pos As Integer = x * 3 + _img.Stride * y
            Marshal.WriteByte(ptr, pos + 0, col.B)
            Marshal.WriteByte(ptr, pos + 1, col.G)
            Marshal.WriteByte(ptr, pos + 2, col.R)
        End If
    End Sub
End Class
