' Stand-in for the EZTwain library (TWAIN scanner access) used by scansione. There is no scanner here:
' the "device" delivers an image file. Its source is the file named by the environment variable
' EZTWAIN_SOURCE, or the one picked in SelectImageSource; AcquireToFilename writes that page as a
' BMP to the file the caller names. Return codes as the callers read them: IsAvailable/OpenDefaultSource
' 0 = no device; AcquireToFilename 0 = done, -1 = cancelled (no page), -2 = file not written.
Public Class EZTwain

    ' File picked in SelectImageSource; until then the one named by EZTWAIN_SOURCE.
    Private Shared scelta As String

    Private Shared Function sorgente() As String
        Return If(scelta, Environment.GetEnvironmentVariable("EZTWAIN_SOURCE"))
    End Function

    Public Shared Function IsAvailable() As Integer
        Return 1
    End Function

    Public Shared Function SelectImageSource(hwnd As IntPtr) As Integer
        Using dlg As New OpenFileDialog With {.Title = "Seleziona origine (immagine dello scanner)", .Filter = "Immagini|*.bmp;*.jpg;*.jpeg;*.png;*.gif;*.tif|Tutti i file|*.*"}
            If dlg.ShowDialog() <> DialogResult.OK Then Return 0
            scelta = dlg.FileName
        End Using
        Return 1
    End Function

    Public Shared Function OpenDefaultSource() As Integer
        Return If(Not String.IsNullOrEmpty(sorgente()) AndAlso IO.File.Exists(sorgente()), 1, 0)
    End Function

    Public Shared Function AcquireToFilename(hwnd As IntPtr, nomefile As String) As Integer
        If OpenDefaultSource() = 0 Then Return -1
        Try
            Using pagina As New Bitmap(sorgente())
                pagina.Save(nomefile, Imaging.ImageFormat.Bmp)
            End Using
        Catch ex As Exception
            Return -2
        End Try
        Return 0
    End Function

End Class
