' Gets a file's shell icon as a managed Bitmap through Win32 interop. GetShellIcon has Shell32
' fill a SHFILEINFO with an icon handle, copies that icon into a Bitmap, then frees the native
' handle.
Imports System.Runtime.InteropServices

Public Class NativeMethods
    Private Const MAX_PATH As Integer = 256
    Private Const NAMESIZE As Integer = 80
    Private Const SHGFI_ICON As Integer = &H100
    Public Shared Function GetShellIcon(ByVal path As String) As Bitmap
        Dim info As New SHFILEINFO()
        ' A zero return means the call failed and no handle was filled, so Nothing is returned.
        If SHGetFileInfo(path, 0, info, Marshal.SizeOf(info), SHGFI_ICON) <> IntPtr.Zero Then
            Dim ico As Bitmap = Icon.FromHandle(info.hIcon).ToBitmap()
            ' ToBitmap makes a new Bitmap first, so the handle can be destroyed before returning;
            ' skipping this would leak one native icon per call.
            DestroyIcon(info.hIcon)
            Return ico
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Sequential ANSI layout with fixed-size inline strings matches the native structure the call
    ''' writes into, and Marshal.SizeOf passes its byte count.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Private Structure SHFILEINFO
        Public hIcon As IntPtr
        Public iIcon As Integer
        Public dwAttributes As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=MAX_PATH)>
        Public szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=NAMESIZE)>
        Public szTypeName As String
    End Structure

    <DllImport("Shell32.dll")>
    Private Shared Function SHGetFileInfo(ByVal pszPath As String, ByVal dwFileAttributes As Integer, ByRef psfi As SHFILEINFO, ByVal cbFileInfo As Integer, ByVal uFlags As Integer) As IntPtr
    End Function

    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function DestroyIcon(ByVal hIcon As IntPtr) As Boolean
    End Function
End Class
