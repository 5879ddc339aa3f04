''' <summary>
''' Checks that Led repaints when a property changes, comparing Painted bitmaps pixel by pixel.
''' </summary>
Public Class LedTests

    <Fact>
    Public Sub ColourChangeRepaintsTheLed()
        Dim led As New Led()
        Dim before As Bitmap = Painted(led)
        led.Color1 = Color.Red
        Assert.False(SamePicture(before, Painted(led)))
        led.Color1 = Color.Blue
        ' Blue gives the same picture as a new Led, so a new Led must draw as a Blue Color1 does.
        Assert.True(SamePicture(before, Painted(led)))
    End Sub

    <Fact>
    Public Sub BorderStyleNoneDropsTheRings()
        Dim led As New Led()
        Dim rings As Bitmap = Painted(led)
        led.myBorderStyle = Led.myEnumBorderStyle.None
        Dim bare As Bitmap = Painted(led)
        Assert.False(SamePicture(rings, bare))
        led.myBorderStyle = Led.myEnumBorderStyle.All
        Assert.True(SamePicture(rings, Painted(led)))
    End Sub
End Class
