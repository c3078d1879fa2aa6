''' <summary>
''' Declares GDI+ flat-API entry points that build a native bitmap from a DIB's header and pixel
''' pointers, save that image handle to a file through an encoder CLSID, and then dispose of the
''' handle. Each returns a GDI+ status code, where zero means success. Installed image encoders are
''' cached once in a shared array when the type initializes.
''' </summary>
Public Class GdiPlusInterop

    <System.Runtime.InteropServices.DllImport("gdiplus.dll", ExactSpelling:=True)>
    Friend Shared Function GdipCreateBitmapFromGdiDib(ByVal bminfo As IntPtr, ByVal pixdat As IntPtr, ByRef image As IntPtr) As Integer
    End Function

    Private Shared codecs As Drawing.Imaging.ImageCodecInfo() = Drawing.Imaging.ImageCodecInfo.GetImageEncoders()

    <System.Runtime.InteropServices.DllImport("gdiplus.dll", CharSet:=System.Runtime.InteropServices.CharSet.Unicode, ExactSpelling:=True)>
    Friend Shared Function GdipSaveImageToFile(ByVal image As IntPtr, ByVal filename As String, <System.Runtime.InteropServices.[In]> ByRef clsid As Guid, ByVal encparams As IntPtr) As Integer
    End Function

    <System.Runtime.InteropServices.DllImport("gdiplus.dll", ExactSpelling:=True)>
    Friend Shared Function GdipDisposeImage(ByVal image As IntPtr) As Integer
    End Function

End Class
