' Stand-in for System.ComponentModel.ComponentResourceManager as the forms' designers use it
' (resources.GetObject / GetString): the forms' .resx files are not part of the sources, so every
' designer that reads one would stop with MissingManifestResourceException. A form's own embedded
' resources are used when they exist; a missing picture gives a blank placeholder of the kind the
' designer casts to (Image, Icon, ImageListStreamer) and a missing text gives "".
Namespace Global.System.ComponentModel

    Public Class ComponentResourceManager
        Inherits Global.System.Resources.ResourceManager

        Public Sub New(t As Type)
            MyBase.New(t)
        End Sub

        Public Overrides Function GetObject(name As String) As Object
            Try
                Dim o As Object = MyBase.GetObject(name)
                If o IsNot Nothing Then Return o
            Catch ex As Global.System.Resources.MissingManifestResourceException
            End Try
            If name.EndsWith(".Icon") Then Return Global.System.Drawing.Icon.FromHandle(New Global.System.Drawing.Bitmap(16, 16).GetHicon())
            If name.EndsWith(".ImageStream") Then Return Streamer()
            Return New Global.System.Drawing.Bitmap(16, 16)
        End Function

        ''' <summary>
        ''' 32 blank 16x16 pictures, enough for the SetKeyName calls that follow. Mono's streamer is
        ''' read from its "images" and "image_size" fields (filled when deserialized), so they are
        ''' set directly; elsewhere a streamer made by an ImageList serves.
        ''' </summary>
        Private Shared Function Streamer() As Global.System.Windows.Forms.ImageListStreamer
            Dim immagini(31) As Global.System.Drawing.Image
            For i As Integer = 0 To 31
                immagini(i) = New Global.System.Drawing.Bitmap(16, 16)
            Next
            Dim t As Type = GetType(Global.System.Windows.Forms.ImageListStreamer)
            Dim flags = Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.NonPublic
            Dim campo = t.GetField("images", flags)
            If campo IsNot Nothing Then
                Dim s = CType(Global.System.Runtime.Serialization.FormatterServices.GetUninitializedObject(t), Global.System.Windows.Forms.ImageListStreamer)
                campo.SetValue(s, immagini)
                t.GetField("image_size", flags)?.SetValue(s, New Global.System.Drawing.Size(16, 16))
                t.GetField("back_color", flags)?.SetValue(s, Global.System.Drawing.Color.Transparent)
                Return s
            End If
            Dim il As New Global.System.Windows.Forms.ImageList()
            il.Images.AddRange(immagini)
            Return il.ImageStream
        End Function

        Public Overrides Function GetString(name As String) As String
            Try
                Return If(MyBase.GetString(name), "")
            Catch ex As Global.System.Resources.MissingManifestResourceException
                Return ""
            End Try
        End Function

        ''' <summary>Localised property values: none are shipped, the designer's values stay.</summary>
        Public Sub ApplyResources(value As Object, objectName As String)
        End Sub
    End Class

End Namespace
