''' <summary>
''' Calls two helpers directly, checking that méthode_setpixel copies a small bitmap onto a big one
''' at an offset, and that alea's draws stay within its bounds and spread evenly.
''' </summary>
Public Class FonctionsTests

    <Fact>
    Public Sub SetpixelSkipsOpaqueMagentaAndDropsPixelsOutsideTheBigImage()
        Dim big As New Bitmap(3, 3)
        Dim small As New Bitmap(2, 2)
        For Each p In {New Point(0, 0), New Point(1, 0), New Point(0, 1), New Point(1, 1)}
            small.SetPixel(p.X, p.Y, Color.Red)
        Next
        small.SetPixel(0, 0, Color.FromArgb(255, 0, 255))
        méthode_setpixel(big, small, 0, 0)
        ' A new Bitmap starts at ARGB 0, so 0 here means the opaque magenta pixel was skipped
        ' rather than copied.
        Assert.Equal(0, big.GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), big.GetPixel(1, 1).ToArgb())
        ' Only (0, 1) of the small image lands inside, at (2, 2).
        méthode_setpixel(big, small, 2, 1)
        Assert.Equal(Color.Red.ToArgb(), big.GetPixel(2, 2).ToArgb())
        Assert.Equal(0, big.GetPixel(2, 1).ToArgb())
        ' Only (1, 1) lands inside, at (0, 0).
        méthode_setpixel(big, small, -1, -1)
        Assert.Equal(Color.Red.ToArgb(), big.GetPixel(0, 0).ToArgb())
    End Sub

    <Fact>
    Public Sub AleaGivesBothEndsAsOftenAsInnerValues()
        Dim counts(5) As Integer
        For n = 1 To 100000
            counts(alea(1, 4)) += 1
        Next
        Assert.Equal(0, counts(0) + counts(5))
        For v = 1 To 4
            ' Each of the four values expects about 25000 of the 100000 draws, and the range
            ' allows 1500 either way.
            Assert.InRange(counts(v), 23500, 26500)
        Next
    End Sub

End Class
