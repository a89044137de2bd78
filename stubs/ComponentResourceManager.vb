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
            If name.EndsWith(".ImageStream") Then
                Dim il As New Global.System.Windows.Forms.ImageList()
                For i As Integer = 1 To 32
                    il.Images.Add(New Global.System.Drawing.Bitmap(16, 16))
                Next
                Return il.ImageStream
            End If
            Return New Global.System.Drawing.Bitmap(16, 16)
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
