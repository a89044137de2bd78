''' <summary>
''' Restores a minimized form through Win32 ShowWindow with the restore command; forms that are not
''' minimized are left untouched.
''' </summary>
Public Class Extensions
    Private Declare Function ShowWindow Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As UInteger) As Integer

    Const SW_RESTORE As UInt32 = 9

    Public Shared Sub Restore(ByVal frm As Form)
        If frm.WindowState = FormWindowState.Minimized Then
            ShowWindow(frm.Handle, SW_RESTORE)
        End If
    End Sub
End Class
