Imports System.Drawing.Imaging

''' <summary>
''' A 5x5 colour matrix (GDI+ row-vector convention) built by composing scale, translation, saturation
''' and hue operations, then applied with a gamma to a bitmap (scansione: photo and signature adjust).
''' </summary>
Public Class QColorMatrix

    Public Enum MatrixOrder
        MatrixOrderPrepend = 0
        MatrixOrderAppend = 1
    End Enum

    ' Luminance weights used for saturation and hue.
    Private Const lumR As Single = 0.3086F
    Private Const lumG As Single = 0.6094F
    Private Const lumB As Single = 0.082F

    Private m(4, 4) As Single

    Public Sub New()
        For i As Integer = 0 To 4
            m(i, i) = 1
        Next
    End Sub

    ' Prepend: the new matrix acts first (n x m); Append: it acts last (m x n).
    Private Sub Multiply(n(,) As Single, order As MatrixOrder)
        Dim a = If(order = MatrixOrder.MatrixOrderPrepend, n, m)
        Dim b = If(order = MatrixOrder.MatrixOrderPrepend, m, n)
        Dim r(4, 4) As Single
        For i As Integer = 0 To 4
            For j As Integer = 0 To 4
                For k As Integer = 0 To 4
                    r(i, j) += a(i, k) * b(k, j)
                Next
            Next
        Next
        m = r
    End Sub

    Private Shared Function Identity() As Single(,)
        Dim n(4, 4) As Single
        For i As Integer = 0 To 4
            n(i, i) = 1
        Next
        Return n
    End Function

    ''' <summary>Multiplies red, green and blue by the factor.</summary>
    Public Sub ScaleColors(scale As Single, Optional order As MatrixOrder = MatrixOrder.MatrixOrderPrepend)
        Dim n = Identity()
        For i As Integer = 0 To 2
            n(i, i) = scale
        Next
        Multiply(n, order)
    End Sub

    ''' <summary>Adds the offset (1 = full intensity) to red, green and blue.</summary>
    Public Sub TranslateColors(offset As Single, Optional order As MatrixOrder = MatrixOrder.MatrixOrderPrepend)
        Dim n = Identity()
        For j As Integer = 0 To 2
            n(4, j) = offset
        Next
        Multiply(n, order)
    End Sub

    ''' <summary>Saturation: 0 = grey, 1 = unchanged, above 1 = stronger colours.</summary>
    Public Sub SetSaturation(sat As Single, Optional order As MatrixOrder = MatrixOrder.MatrixOrderPrepend)
        Dim n = Identity()
        Dim lum() As Single = {lumR, lumG, lumB}
        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                n(i, j) = (1 - sat) * lum(i) + If(i = j, sat, 0)
            Next
        Next
        Multiply(n, order)
    End Sub

    ''' <summary>Rotates the hue by the angle in degrees, keeping the luminance.</summary>
    Public Sub RotateHue(phi As Single, Optional order As MatrixOrder = MatrixOrder.MatrixOrderPrepend)
        Dim c = CSng(Math.Cos(phi * Math.PI / 180)), s = CSng(Math.Sin(phi * Math.PI / 180))
        Dim lum() As Single = {lumR, lumG, lumB}
        ' Rotation around the grey axis, as coefficients of the output channel j from input channel i.
        Dim a(,) As Single = {{c * (1 - lum(0)), -c * lum(0), -c * lum(0)},
                              {-c * lum(1), c * (1 - lum(1)), -c * lum(1)},
                              {-c * lum(2), -c * lum(2), c * (1 - lum(2))}}
        Dim sn(,) As Single = {{-lum(0), 0.143F, -(1 - lum(0))},
                               {-lum(1), 0.14F, lum(1)},
                               {1 - lum(2), -0.283F, lum(2)}}
        Dim n = Identity()
        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                n(i, j) = lum(i) + a(i, j) + s * sn(i, j)
            Next
        Next
        Multiply(n, order)
    End Sub

    ''' <summary>Returns a copy of the bitmap with the matrix and the gamma applied.</summary>
    Public Function Adjust(source As Bitmap, Optional gamma As Single = 1) As Bitmap
        If source Is Nothing Then Return Nothing
        Dim cm As New ColorMatrix()
        For i As Integer = 0 To 4
            For j As Integer = 0 To 4
                cm(i, j) = m(i, j)
            Next
        Next
        Dim dest As New Bitmap(source.Width, source.Height)
        Using attr As New ImageAttributes(), g As Graphics = Graphics.FromImage(dest)
            attr.SetColorMatrix(cm)
            If gamma > 0 Then attr.SetGamma(gamma)
            g.DrawImage(source, New Rectangle(0, 0, source.Width, source.Height), 0, 0, source.Width, source.Height, GraphicsUnit.Pixel, attr)
        End Using
        Return dest
    End Function

End Class
