Module workImage

    ''' <summary>The icon associated with the file, drawn at the given size.</summary>
    Public Function iconimage(ByVal path As String, ByVal width As Integer, ByVal height As Integer) As Image
        Using ikona As Icon = Icon.ExtractAssociatedIcon(path)
            Return New Bitmap(ikona.ToBitmap(), width, height)
        End Using
    End Function

    ''' <summary>
    ''' The image scaled to fit inside the size with its proportions kept, centred on a bitmap of
    ''' that size filled with the colour.
    ''' </summary>
    Public Function ResizeLogo(ByVal img As Image, ByVal size As Size, ByVal back As Color) As Image
        Dim poměr As Double = Math.Min(size.Width / img.Width, size.Height / img.Height)
        Dim w As Integer = CInt(img.Width * poměr), h As Integer = CInt(img.Height * poměr)
        Dim logo As New Bitmap(size.Width, size.Height)
        Using g As Graphics = Graphics.FromImage(logo)
            g.Clear(back)
            g.DrawImage(img, (size.Width - w) \ 2, (size.Height - h) \ 2, w, h)
        End Using
        Return logo
    End Function
End Module
