' Stand-in for the DStereo stereogram (SIRDS) generator, a separate program that cannot be had here.
' It reads Configuration_DStereo.txt from its working directory, each value on the line after its
' label in the order DStereo GUI writes them, draws a plain single-image stereogram and saves it as
' a BMP at the result path. It uses the depth map, the pattern (the loaded image, or for _aleatoire
' random colours within the red/green/blue min, max and pitch at the pattern width and height), the
' result size (9999: the depth map's size) and the vision (p parallel, c crossed).
' Read and left unused: depth compression, HD mode, antialiasing, left-to-right drawing, the initial
' pattern offset and "reproduce each pixel at max depth".
Module Generator
    Sub Main()
        Dim lines = IO.File.ReadAllLines("Configuration_DStereo.txt", Text.Encoding.Default)
        Dim v(22) As String
        For i = 0 To 22
            v(i) = lines(2 * i + 1).Trim()
        Next
        Dim depth As New Bitmap(v(0))
        Dim width = If(CInt(v(3)) = 9999, depth.Width, CInt(v(3)))
        Dim height = If(CInt(v(4)) = 9999, depth.Height, CInt(v(4)))
        Dim pattern = If(v(1) = "_aleatoire", RandomPattern(CInt(v(15)), CInt(v(16)), v), New Bitmap(v(1)))
        Dim crossed = v(5).ToLower() = "c"
        Dim result As New Bitmap(width, height)
        For y = 0 To height - 1
            For x = 0 To width - 1
                ' A lighter depth pixel is nearer: its copies sit closer together for parallel
                ' vision and further apart for crossed vision.
                Dim d = depth.GetPixel(x * depth.Width \ width, y * depth.Height \ height)
                Dim shift = (CInt(d.R) + d.G + d.B) * pattern.Width \ (765 * 4)
                Dim separation = If(crossed, pattern.Width + shift, pattern.Width - shift)
                If x < separation Then
                    result.SetPixel(x, y, pattern.GetPixel(x Mod pattern.Width, y Mod pattern.Height))
                Else
                    result.SetPixel(x, y, result.GetPixel(x - separation, y))
                End If
            Next
        Next
        result.Save(v(2), Imaging.ImageFormat.Bmp)
    End Sub

    Function RandomPattern(width As Integer, height As Integer, v As String()) As Bitmap
        Dim random As New Random()
        Dim pattern As New Bitmap(width, height)
        For y = 0 To height - 1
            For x = 0 To width - 1
                pattern.SetPixel(x, y, Color.FromArgb(Channel(random, v, 6), Channel(random, v, 9), Channel(random, v, 12)))
            Next
        Next
        Return pattern
    End Function

    ' A random channel value min + n * pitch up to max, from the min, max and pitch at v(first).
    Function Channel(random As Random, v As String(), first As Integer) As Integer
        Dim min = CInt(v(first)), max = CInt(v(first + 1)), pitch = Math.Max(1, CInt(v(first + 2)))
        Return min + pitch * random.Next((max - min) \ pitch + 1)
    End Function
End Module
